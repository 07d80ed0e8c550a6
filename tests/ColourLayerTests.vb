''' <summary>Right half of the window: colour layers, their preview, the digit text and the downloads.</summary>
Public Class ColourLayerTests
    Inherits FormTest
    ''' <summary>
    ''' Integer ARGB of a fully transparent pixel; Pixel returns ToArgb values, so the checks below
    ''' compare against this directly.
    ''' </summary>
    Private ReadOnly Transparent As Integer = Color.FromArgb(0, 0, 0, 0).ToArgb

    ''' <summary>Uploads an input that is 250 bright in columns 0–31, 200 in 32–63 and black on the right half.</summary>
    Private Sub UploadBrightLeftDarkRight()
        ' Columns 10, 40 and 100 are where the tests probe, and they read 250, 200 and 0 on every
        ' channel.
        Upload(form, form.Button4, MakeBitmap(Function(x, y) If(x < 32, Color.FromArgb(250, 250, 250), If(x < 64, Color.FromArgb(200, 200, 200), Color.Black))))
    End Sub

    <Test>
    Sub LayerButtonsSetTheirDigitAndColour()
        ' Each of these fifteen buttons must leave Label10 with its own back colour and with its
        ' caption in lower case, so upper-case captions still match.
        For Each button In {form.Button5, form.Button6, form.Button7, form.Button8, form.Button9, form.Button10, form.Button16, form.Button15,
                            form.Button14, form.Button13, form.Button12, form.Button11, form.Button19, form.Button18, form.Button17}
            Click(button)
            Assert.That(form.Label10.Text, [Is].EqualTo(button.Text.ToLower))
            Assert.That(form.Label10.BackColor, [Is].EqualTo(button.BackColor))
        Next
    End Sub

    <Test>
    Sub AddLayerPaintsAboveTheSlidersAndLayersAddUp()
        ' A count of 1 means that exactly one message box opened and was dismissed with OK.
        Assert.That(ClickAndAccept(form.Button20), [Is].EqualTo(1), "before an upload, a message asks for a bitmap")
        UploadBrightLeftDarkRight()
        Click(form.Button6)
        Click(form.Button20)
        ' With all three sliders at 225, column 10 (250) is above them and column 40 (200) is
        ' below, so the second layer covers only the brightest band.
        form.redslider.Value = 225
        form.greenslider.Value = 225
        form.blueslider.Value = 225
        Click(form.Button7)
        Click(form.Button20)
        ' Where both layers apply, the later one shows. Column 10 takes the second layer's Orchid,
        ' column 40 keeps the first layer's SandyBrown, and black column 100 stays transparent.
        Assert.That({Pixel(form.PictureBox3, 10, 10), Pixel(form.PictureBox3, 40, 10), Pixel(form.PictureBox3, 100, 10)},
                    [Is].EqualTo({Color.Orchid.ToArgb, Color.SandyBrown.ToArgb, Transparent}))
    End Sub

    <Test>
    Sub FloodBgPaintsBelowTheSlidersToo()
        UploadBrightLeftDarkRight()
        Click(form.Button6)
        ' With CheckBox2 set, even black column 100, which no slider threshold reaches, gets the
        ' layer colour.
        form.CheckBox2.Checked = True
        Click(form.Button20)
        Assert.That(Pixel(form.PictureBox3, 100, 10), [Is].EqualTo(Color.SandyBrown.ToArgb))
    End Sub

    <Test>
    Sub AddReverseLayerPaintsBelowTheSliders()
        Assert.That(ClickAndAccept(form.Button30), [Is].EqualTo(1), "before an upload, a message asks for a bitmap")
        UploadBrightLeftDarkRight()
        Click(form.Button8)
        Click(form.Button30)
        ' A reverse layer is the mirror case: bright column 10 stays transparent and black column
        ' 100 is painted.
        Assert.That({Pixel(form.PictureBox3, 10, 10), Pixel(form.PictureBox3, 100, 10)}, [Is].EqualTo({Transparent, Color.CornflowerBlue.ToArgb}))
    End Sub

    <Test>
    Sub ResetAllClearsTheLayersAndThePreview()
        UploadBrightLeftDarkRight()
        Click(form.Button6)
        Click(form.Button20)
        Click(form.Button26)
        Assert.That(form.PictureBox3.Image, [Is].Null)
        Assert.That({ClickAndAccept(form.Button21), ClickAndAccept(form.Button27)}, [Is].EqualTo({1, 1}), "Magic and Download Bitmap Preview ask for a layer")
        ' The upload survives the reset, since a reverse layer can still be added without a new
        ' upload and paints as before.
        Click(form.Button30)
        Assert.That(Pixel(form.PictureBox3, 10, 10), [Is].EqualTo(Transparent))
    End Sub

    <Test>
    Sub DirectBitmapUploadShowsTheBitmapAndTakesItAsInput()
        ' Cancelling the file dialog must leave the preview empty.
        ClickAndAccept(form.Button28, cancel:=True)
        Assert.That(form.PictureBox3.Image, [Is].Null)
        Upload(form, form.Button28, MakeBitmap(Function(x, y) If(x < 64, Color.White, Color.Black)))
        ' The uploaded picture itself appears in PictureBox3, so black column 100 reads black.
        Assert.That(Pixel(form.PictureBox3, 100, 10), [Is].EqualTo(Color.Black.ToArgb))
        Click(form.Button9)
        Click(form.Button20)
        ' Once a layer is added, column 100 reads transparent, so the directly uploaded picture is
        ' not kept under the layers.
        Assert.That({Pixel(form.PictureBox3, 10, 10), Pixel(form.PictureBox3, 100, 10)}, [Is].EqualTo({Color.Khaki.ToArgb, Transparent}))
    End Sub

    <Test>
    Sub DownloadBitmapPreviewSavesTheLayers()
        UploadBrightLeftDarkRight()
        Click(form.Button6)
        Click(form.Button20)
        ' The save is found as the one temp file with this prefix that is new or rewritten by the
        ' click.
        Dim saved = WrittenFile("LAYERCOLBMP", Sub() Click(form.Button27))
        Using bmp As New Bitmap(saved)
            Assert.That(bmp.GetPixel(10, 10).ToArgb, [Is].EqualTo(Color.SandyBrown.ToArgb))
        End Using
    End Sub

    <Test>
    Sub MagicWritesTheDigitOfEachLayerColourARowALine()
        UploadBrightLeftDarkRight()
        Click(form.Button5)
        form.CheckBox2.Checked = True
        Click(form.Button20)
        Click(form.Button21)
        Dim rows = form.RichTextBox1.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' The layer covers every pixel, so each character is the digit 0. Note the 63 rows of 126,
        ' not the bitmap's 64 by 128.
        Assert.That(rows, Has.Length.EqualTo(63).And.All.EqualTo(New String("0"c, 126)))
    End Sub

    <Test>
    Sub MagicSkipsColoursOfNoLayerAndStopsAtXAndY()
        Upload(form, form.Button28, MakeBitmap(Function(x, y) If(x = 2 AndAlso y = 1, Color.FromArgb(1, 2, 3), Color.IndianRed)))
        form.NumericUpDown1.Value = 5
        form.NumericUpDown2.Value = 3
        Click(form.Button21)
        ' No layer was added, yet IndianRed still yields e. The odd pixel at (2,1) adds no
        ' character, and limits 5 and 3 give just these two rows.
        Assert.That(form.RichTextBox1.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries), [Is].EqualTo({"eee", "eeee"}))
    End Sub

    <Test>
    Sub DownloadWritesTheText()
        ' The trailing newline is included, so the saved file must keep line ends exactly.
        form.RichTextBox1.Text = "01" & Environment.NewLine & "ae" & Environment.NewLine
        Dim saved = WrittenFile("CCPRAWR", Sub() ClickAndAccept(form.Button29))
        Assert.That(File.ReadAllText(saved), [Is].EqualTo(form.RichTextBox1.Text))
    End Sub

    <Test>
    Sub NullColourButtonsSetThePreviewBackgrounds()
        ' Each button is paired with the colour that all three preview boxes must take as
        ' background.
        For Each choice In {(form.Button22, Color.Fuchsia), (form.Button25, Color.Lime), (form.Button23, Color.Black), (form.Button24, Color.White)}
            Click(choice.Item1)
            Assert.That({form.PictureBox1.BackColor, form.PictureBox2.BackColor, form.PictureBox3.BackColor}, Has.All.EqualTo(choice.Item2))
        Next
    End Sub
End Class
