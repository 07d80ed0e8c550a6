' Converts a bitmap into rows of the characters 0 to 9 and a to e by comparing each pixel with
' three colour sliders. Button1 makes a black and white preview and fills two lists of per-pixel
' bits, which Button2 or Button3 write to a temp CSV. The layer buttons choose a character and a
' matching colour. Button20 or Button30 then paint that colour onto the shared colpreviewbmp
' wherever a pixel passes the threshold, so several layers stack on one canvas. Button21 reads the
' canvas, or a bitmap loaded by Button28, back into text by matching colours, and Button29 saves
' that text.
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' This value is only shown on Label10. Button21 takes its characters from pixel colours, not
    ''' from this field.
    ''' </summary>
    Dim outputlayercolour As String
    ''' <summary>
    ''' This is the paint colour for the next layer. Until a layer button is pressed it holds
    ''' Color.Empty, whose ARGB value is 0, and Button21's table does not match it.
    ''' </summary>
    Dim previewcolour As Color
    ''' <summary>
    ''' The path is set by Button4 or Button28. It starts as Nothing, which VB's = "" comparison
    ''' treats as empty, so the converters' guard also catches a path that was never set.
    ''' </summary>
    Dim inputfile As String
    ''' <summary>
    ''' This canvas is shared by every Button20 and Button30 run and is replaced only by Button26.
    ''' It is 200 by 200, but the converters touch only columns 1 to 126 and rows 1 to 63.
    ''' </summary>
    Dim colpreviewbmp As New Bitmap(200, 200)

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Unchecked, this reads the path chosen earlier with Button4. Checked, it asks for a file
        ' on every click and does not store the path in inputfile.
        If CheckBox1.Checked = False Then
            'Old image capture script version 1.0

            If inputfile = "" Then
                MsgBox("Upload a bitmap first")
                Exit Sub
            End If
            Dim colnewbmp As New Bitmap(200, 200)
            ' The input must be at least 127 pixels wide and 64 high, or GetPixel throws
            ' ArgumentOutOfRangeException. PictureBox1 keeps this bitmap, and the image it held
            ' before is disposed first.
            Dim colinputimage As New Bitmap(inputfile)
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            PictureBox1.Image = colinputimage
            Dim col = 1
            Dim row = 1

            ' When col reaches 127 the loop only wraps to the next row and reads no pixel. Each
            ' run therefore reads 126 × 63 = 7938 pixels, and column 0 and row 0 are never read.
            While row <= 63
                If col = 127 Then
                    row = row + 1
                    col = 1
                Else
                    'pixel analysis
                    Dim colorred As Integer = colinputimage.GetPixel(col, row).R
                    Dim colorgreen As Integer = colinputimage.GetPixel(col, row).G
                    Dim colorblue As Integer = colinputimage.GetPixel(col, row).B

                    ' A pixel turns white if any one channel exceeds its slider, and black only
                    ' when all three are at or below. With all sliders at 150, (200, 10, 10) is
                    ' white and (150, 150, 150) is black.
                    If colorred > redslider.Value Or colorgreen > greenslider.Value Or colorblue > blueslider.Value Then
                        colnewbmp.SetPixel(col, row, Color.White)
                        ' ListBox1 gets 1 for white and ListBox2 gets the inverse. Nothing here
                        ' clears the lists, so each run appends another 7938 entries after the
                        ' earlier ones.
                        ListBox1.Items.Add("1")
                        ListBox2.Items.Add("0")
                    Else
                        ListBox1.Items.Add("0")
                        ListBox2.Items.Add("1")
                        colnewbmp.SetPixel(col, row, Color.Black)
                    End If
                    col += 1
                End If
            End While


            ' Saving and then reloading lets colnewbmp be disposed while PictureBox2 keeps an
            ' image read from the file. Image.FromFile keeps that file open for as long as the
            ' image lives.
            Dim Temppath As String = System.IO.Path.GetTempPath & "preview" & Date.Now.Millisecond & ".bmp"
            colnewbmp.Save(Temppath)
            Dim previewimage = Image.FromFile(Temppath)
            colnewbmp.Dispose()
            If PictureBox2.Image IsNot Nothing Then PictureBox2.Image.Dispose()
            PictureBox2.Image = previewimage

        ElseIf CheckBox1.Checked = True Then


            ' OLD IMAGE CAPTURE SCRIPT VERSION 2.x


            Dim colnewbmp As New Bitmap(200, 200)
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim colinputimage As New Bitmap(OpenFileDialog1.FileName)
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            PictureBox1.Image = colinputimage
            Dim col = 1
            Dim row = 1

            While row <= 63
                If col = 127 Then
                    row = row + 1
                    col = 1
                Else
                    'pixel analysis
                    Dim colorred As Integer = colinputimage.GetPixel(col, row).R
                    Dim colorgreen As Integer = colinputimage.GetPixel(col, row).G
                    Dim colorblue As Integer = colinputimage.GetPixel(col, row).B

                    ' The rule is the same as in the unchecked branch: a pixel is white if any
                    ' channel exceeds its slider.
                    If colorred > redslider.Value Or colorgreen > greenslider.Value Or colorblue > blueslider.Value Then
                        colnewbmp.SetPixel(col, row, Color.White)
                        ListBox1.Items.Add("1")
                        ListBox2.Items.Add("0")
                    Else
                        ListBox1.Items.Add("0")
                        ListBox2.Items.Add("1")
                        colnewbmp.SetPixel(col, row, Color.Black)
                    End If
                    col += 1
                End If
            End While


            Dim Temppath As String = System.IO.Path.GetTempPath & "preview" & Date.Now.Millisecond & ".bmp"
            colnewbmp.Save(Temppath)
            Dim previewimage = Image.FromFile(Temppath)
            colnewbmp.Dispose()
            If PictureBox2.Image IsNot Nothing Then PictureBox2.Image.Dispose()
            PictureBox2.Image = previewimage
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button3.Click
        'Download file
        Dim bits As ListBox = If(sender Is Button3, ListBox2, ListBox1)
        Dim Temppath As String = System.IO.Path.GetTempPath & "OUTPUT" & Date.Now.Millisecond & ".csv"
        ' File.Create makes an empty file, and Dispose releases its handle so FileOpen can open
        ' the same path.
        File.Create(Temppath).Dispose()
        ' The file number is fixed at 1, so FileClose must run before this handler can open number
        ' 1 again. Append mode adds after any content already in the file.
        FileOpen(1, Temppath, OpenMode.Append)
        Dim bitindex = 0
        While bitindex < bits.Items.Count
            ' VB's WriteLine wraps each string item in quotation marks and ends the line. Each CSV
            ' line is therefore one quoted bit.
            WriteLine(1, bits.Items.Item(bitindex))
            bitindex += 1
        End While
        FileClose(1)
        MsgBox("File saved to" & Temppath)
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' This only records the path. The image is not read until a converter runs.
        inputfile = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Each layer button sets a character and a colour. Button21 maps the colours back to the same
    ''' characters, so the pairs must match in both places and the colours must keep distinct ARGB
    ''' values.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'new layer
        outputlayercolour = "0"
        previewcolour = Color.White
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        outputlayercolour = "1"
        previewcolour = Color.SandyBrown
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        outputlayercolour = "2"
        previewcolour = Color.Orchid
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        outputlayercolour = "3"
        previewcolour = Color.CornflowerBlue
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        outputlayercolour = "4"
        previewcolour = Color.Khaki
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        outputlayercolour = "5"
        previewcolour = Color.YellowGreen
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        outputlayercolour = "6"
        previewcolour = Color.LightPink
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        outputlayercolour = "7"
        previewcolour = Color.DimGray
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        outputlayercolour = "8"
        previewcolour = Color.DarkGray
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        outputlayercolour = "9"
        previewcolour = Color.LightSeaGreen
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        outputlayercolour = "a"
        previewcolour = Color.BlueViolet
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        outputlayercolour = "b"
        previewcolour = Color.DodgerBlue
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        outputlayercolour = "c"
        previewcolour = Color.SaddleBrown
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        outputlayercolour = "d"
        previewcolour = Color.ForestGreen
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        outputlayercolour = "e"
        previewcolour = Color.IndianRed
        Label10.Text = outputlayercolour
        Label10.BackColor = previewcolour
    End Sub
    Private Sub Label8_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' These backgrounds show through any canvas pixel that no layer has painted, because a new
    ''' Bitmap starts transparent.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        PictureBox1.BackColor = Color.Fuchsia
        PictureBox2.BackColor = Color.Fuchsia
        PictureBox3.BackColor = Color.Fuchsia

    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        PictureBox1.BackColor = Color.Lime
        PictureBox2.BackColor = Color.Lime
        PictureBox3.BackColor = Color.Lime


    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        PictureBox1.BackColor = Color.Black
        PictureBox2.BackColor = Color.Black
        PictureBox3.BackColor = Color.Black

    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        PictureBox1.BackColor = Color.White
        PictureBox2.BackColor = Color.White
        PictureBox3.BackColor = Color.White

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        'Add layer
        'THIS IS THE MAIN CONVERTER
        If inputfile = "" Then
            MsgBox("Upload a bitmap first")
            Exit Sub
        End If
        Dim inputimage As New Bitmap(inputfile)
        Dim col = 1
        Dim row = 1
        While row <= 63
            If col = 127 Then
                row = row + 1
                col = 1
            Else
                'pixel analysis
                Dim colorred As Integer = inputimage.GetPixel(col, row).R
                Dim colorgreen As Integer = inputimage.GetPixel(col, row).G
                Dim colorblue As Integer = inputimage.GetPixel(col, row).B

                ' With all sliders at 100, (120, 50, 50) is painted, and (80, 80, 80) is painted
                ' only when CheckBox2 is checked. With CheckBox2 checked, every pixel in the
                ' region takes the layer colour. Unpainted pixels keep the colour of earlier
                ' layers, so a later layer overwrites an earlier one wherever both paint.
                If colorred > redslider.Value Or colorgreen > greenslider.Value Or colorblue > blueslider.Value Then
                    'pixel is outside threshold
                    colpreviewbmp.SetPixel(col, row, previewcolour)
                Else
                    'pixel is inside threshold
                    If CheckBox2.CheckState = CheckState.Checked Then colpreviewbmp.SetPixel(col, row, previewcolour)

                End If
                col += 1
            End If
        End While
        ' Disposing releases the input file, which the Bitmap constructor holds open.
        inputimage.Dispose()

        ' PictureBox3 shows the canvas object itself, so later layers draw straight into the
        ' displayed image.
        PictureBox3.Image = colpreviewbmp

    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        'WILL RESET OUTPUT TO NULL
        ' The new bitmap starts fully transparent, so the next layer is painted on an empty
        ' canvas.
        colpreviewbmp = New Bitmap(200, 200)
        ' With the image cleared, Button21 and Button27 refuse to run until a layer is added or a
        ' bitmap is loaded.
        PictureBox3.Image = Nothing

    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        inputfile = OpenFileDialog1.FileName
        Dim colinputimage As New Bitmap(inputfile)
        ' The loaded file goes straight into PictureBox3 so that Button21 can decode a saved layer
        ' bitmap. It also becomes inputfile for the converters. colpreviewbmp is left unchanged,
        ' so the next Button20 or Button30 run shows the canvas again.
        PictureBox3.Image = colinputimage

    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        'attempt #2
        If PictureBox3.Image Is Nothing Then
            MsgBox("Add a layer or upload a bitmap first")
            Exit Sub
        End If

        'CLEAR TEXT BOX
        RichTextBox1.Text = ""
        ' Copying PictureBox3's image means the loop reads from a separate bitmap rather than the
        ' displayed one.
        Dim cpinputimage As New Bitmap(PictureBox3.Image)

        ' x_stop must lie between 1 and the image width, and y_stop must be at most the image
        ' height. The values 127 and 64 cover the same area the converters write.
        Dim x_stop As Integer = Convert.ToInt32(NumericUpDown1.Value)
        Dim y_stop As Integer = Convert.ToInt32(NumericUpDown2.Value)
        Dim col = 1
        Dim row = 1



        ' With x_stop 127 and y_stop 64, this gives 63 lines of up to 126 characters each.
        While row <= y_stop - 1 'was 64
            If col = x_stop Then
                row = row + 1
                RichTextBox1.Text += Environment.NewLine
                col = 1
            Else
                'pixel analysis
                Dim pixel As Color = cpinputimage.GetPixel(col, row)
                Dim pixelcolour As Integer = pixel.ToArgb

                ' ToArgb includes alpha, so only exact, fully opaque table colours match. A
                ' transparent unpainted pixel adds nothing, which makes that line shorter. The
                ' colours are distinct, so at most one of these Ifs fires per pixel.
                If pixelcolour = Color.White.ToArgb Then RichTextBox1.Text += "0"
                If pixelcolour = Color.SandyBrown.ToArgb Then RichTextBox1.Text += "1"
                If pixelcolour = Color.Orchid.ToArgb Then RichTextBox1.Text += "2"
                If pixelcolour = Color.CornflowerBlue.ToArgb Then RichTextBox1.Text += "3"
                If pixelcolour = Color.Khaki.ToArgb Then RichTextBox1.Text += "4"
                If pixelcolour = Color.YellowGreen.ToArgb Then RichTextBox1.Text += "5"
                If pixelcolour = Color.LightPink.ToArgb Then RichTextBox1.Text += "6"
                If pixelcolour = Color.DimGray.ToArgb Then RichTextBox1.Text += "7"
                If pixelcolour = Color.DarkGray.ToArgb Then RichTextBox1.Text += "8"
                If pixelcolour = Color.LightSeaGreen.ToArgb Then RichTextBox1.Text += "9"
                If pixelcolour = Color.BlueViolet.ToArgb Then RichTextBox1.Text += "a"
                If pixelcolour = Color.DodgerBlue.ToArgb Then RichTextBox1.Text += "b"
                If pixelcolour = Color.SaddleBrown.ToArgb Then RichTextBox1.Text += "c"
                If pixelcolour = Color.ForestGreen.ToArgb Then RichTextBox1.Text += "d"
                If pixelcolour = Color.IndianRed.ToArgb Then RichTextBox1.Text += "e"
                col += 1
            End If
        End While

    End Sub

    Private Sub Button27_Click_1(sender As Object, e As EventArgs) Handles Button27.Click
        'DOWNLOAD COLOURLAYER AS BMP
        If PictureBox3.Image Is Nothing Then
            MsgBox("Add a layer or upload a bitmap first")
            Exit Sub
        End If
        ' The layer is written to the temp folder with a millisecond suffix, and no message
        ' reports the path.
        Dim dlcoltemppath As String = System.IO.Path.GetTempPath & "LAYERCOLBMP" & Date.Now.Millisecond & ".bmp"
        PictureBox3.Image.Save(dlcoltemppath)
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        'DOWNLOAD
        Dim dltexttemppath As String = System.IO.Path.GetTempPath & "CCPRAWR" & Date.Now.Millisecond
        File.Create(dltexttemppath).Dispose()
        ' Passing False replaces the file's contents rather than appending. The file name has no
        ' extension.
        My.Computer.FileSystem.WriteAllText(dltexttemppath, RichTextBox1.Text, False)
        MsgBox("Output saved to: " & dltexttemppath)


    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub redslider_Scroll(sender As Object, e As EventArgs) Handles redslider.Scroll

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        'Add layer
        'THIS IS THE MAIN CONVERTER
        If inputfile = "" Then
            MsgBox("Upload a bitmap first")
            Exit Sub
        End If
        Dim inputimage As New Bitmap(inputfile)
        Dim col = 1
        Dim row = 1
        While row <= 63
            If col = 127 Then
                row = row + 1
                col = 1
            Else
                'pixel analysis
                Dim colorred As Integer = inputimage.GetPixel(col, row).R
                Dim colorgreen As Integer = inputimage.GetPixel(col, row).G
                Dim colorblue As Integer = inputimage.GetPixel(col, row).B

                ' This mirrors Button20 but paints when any channel is below its slider. With all
                ' sliders at 100, (120, 50, 50) is painted because green is 50, and (120, 120,
                ' 120) is painted only when CheckBox2 is checked.
                If colorred < redslider.Value Or colorgreen < greenslider.Value Or colorblue < blueslider.Value Then
                    'pixel is outside threshold
                    colpreviewbmp.SetPixel(col, row, previewcolour)
                Else
                    'pixel is inside threshold
                    If CheckBox2.CheckState = CheckState.Checked Then colpreviewbmp.SetPixel(col, row, previewcolour)

                End If
                col += 1
            End If
        End While
        inputimage.Dispose()

        PictureBox3.Image = colpreviewbmp
    End Sub
End Class
