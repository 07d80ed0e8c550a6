Imports System.Reflection

''' <summary>Left half of the window: upload, threshold preview and the two CSV downloads.</summary>
Public Class MonochromeTests
    Inherits FormTest

    ''' <summary>Uploads and processes a picture that is red on the left half and grey on the right.</summary>
    Private Sub UploadAndProcessRedAndGrey()
        ' With the default sliders, the red half (200) comes out white and the grey half (100)
        ' comes out black.
        Upload(form, form.Button4, MakeBitmap(Function(x, y) If(x < 64, Color.FromArgb(200, 0, 0), Color.FromArgb(100, 100, 100))))
        Click(form.Button1)
    End Sub

    <Test>
    Sub UploadKeepsTheChosenFileAsInputAndACancelledUploadNone()
        ' The private field inputfile is read by reflection, because no public member exposes the
        ' chosen file.
        Dim input = GetType(Form1).GetField("inputfile", BindingFlags.Instance Or BindingFlags.NonPublic)
        ClickAndAccept(form.Button4, cancel:=True)
        Assert.That(input.GetValue(form), [Is].Null)
        Dim path = MakeBitmap(Function(x, y) Color.Red)
        Upload(form, form.Button4, path)
        Assert.That(input.GetValue(form), [Is].EqualTo(path))
    End Sub

    <Test>
    Sub ProcessShowsInputAndThresholdedPreviewAndListsTheBits()
        Assert.That(ClickAndAccept(form.Button1), [Is].EqualTo(1), "before an upload, a message asks for a bitmap")
        UploadAndProcessRedAndGrey()
        Assert.That(form.PictureBox1.Image.Size, [Is].EqualTo(New Size(128, 64)))
        Assert.That(Pixel(form.PictureBox2, 10, 10), [Is].EqualTo(Color.White.ToArgb))
        Assert.That(Pixel(form.PictureBox2, 100, 10), [Is].EqualTo(Color.Black.ToArgb))
        ' 7938 is 126 × 63, the same grid the colour tests expect from the digit text.
        Assert.That(form.ListBox1.Items.Count, [Is].EqualTo(7938))
        Assert.That(form.ListBox2.Items.Count, [Is].EqualTo(7938))
        ' ListBox2 holds the complement of ListBox1, as the paired entries at indices 0 and 125
        ' show.
        Assert.That({form.ListBox1.Items(0), form.ListBox1.Items(125), form.ListBox2.Items(0), form.ListBox2.Items(125)}, [Is].EqualTo({"1", "0", "0", "1"}))
    End Sub

    <Test>
    Sub PixelIsWhiteWhenAnyChannelIsAboveItsSliderAndBlackOnlyWhenAllAreAtOrBelow()
        ' Each of columns 1–4 raises one channel to 151, then all three to 150. The expected bits
        ' 1, 1, 1, 0 show that list items 0–3 come from columns 1–4.
        Dim columns = {Color.FromArgb(151, 0, 0), Color.FromArgb(0, 151, 0), Color.FromArgb(0, 0, 151), Color.FromArgb(150, 150, 150)}
        Upload(form, form.Button4, MakeBitmap(Function(x, y) If(x >= 1 AndAlso x <= 4, columns(x - 1), Color.Black)))
        Click(form.Button1)
        Assert.That(Enumerable.Range(0, 4).Select(Function(i) form.ListBox1.Items(i)), [Is].EqualTo({"1", "1", "1", "0"}))
    End Sub

    <Test>
    Sub AbandonedVersionTwoProcessesTheFileItAsksForWithNoMessageAPixel()
        ' With CheckBox1 set, Button1 opens the file dialog itself, and a cancel leaves the bit
        ' list empty.
        form.CheckBox1.Checked = True
        ClickAndAccept(form.Button1, cancel:=True)
        Assert.That(form.ListBox1.Items, [Is].Empty)
        form.OpenFileDialog1.FileName = MakeBitmap(Function(x, y) If(x = 1 AndAlso y = 1, Color.White, Color.Black))
        ' Exactly one modal opens, the file dialog, and no message box follows it. White pixel
        ' (1,1) then becomes item 0.
        Assert.That(ClickAndAccept(form.Button1), [Is].EqualTo(1), "only the file dialog opens")
        Assert.That(form.ListBox1.Items(0), [Is].EqualTo("1"))
    End Sub

    Private Sub AssertDownloadWritesEveryBit(button As Button, bits As ListBox)
        UploadAndProcessRedAndGrey()
        Dim csv = WrittenFile("OUTPUT", Sub() ClickAndAccept(button))
        ' The CSV has one line per list entry, in the same order, with each bit wrapped in double
        ' quotes.
        Assert.That(File.ReadAllLines(csv), [Is].EqualTo(bits.Items.Cast(Of String).Select(Function(bit) """" & bit & """")))
    End Sub

    <Test>
    Sub DownloadCsvWritesEveryBitOfTheResponse()
        AssertDownloadWritesEveryBit(form.Button2, form.ListBox1)
    End Sub

    <Test>
    Sub DownloadInvertedCsvWritesEveryInvertedBit()
        AssertDownloadWritesEveryBit(form.Button3, form.ListBox2)
    End Sub
End Class
