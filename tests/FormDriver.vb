Imports System.Reflection

''' <summary>Gives each test a new Form1, created as the program creates it and left unshown.</summary>
Public MustInherit Class FormTest
    Protected form As Form1

    <SetUp>
    Sub OpenForm()
        form = New Form1()
    End Sub

    <TearDown>
    Sub CloseForm()
        form.Dispose()
    End Sub
End Class

''' <summary>Drives the unshown Form1 as a user does: clicks, file dialogs, message boxes and the files it writes.</summary>
Module FormDriver
    ''' <summary>Raises the click through the button's protected OnClick, so the form's Handles wiring runs.</summary>
    Sub Click(button As Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks, then presses OK or Open (Cancel if cancel is set) on each modal dialog or message box that the click opens, and returns how many opened.</summary>
    Function ClickAndAccept(button As Button, Optional cancel As Boolean = False) As Integer
        Dim answered As New HashSet(Of Form)
        Dim accepter As New Timer With {.Interval = 100}
        AddHandler accepter.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f.AcceptButton IsNot Nothing)
                If dialog Is Nothing Then Return
                answered.Add(dialog)
                Call If(cancel, dialog.CancelButton, dialog.AcceptButton).PerformClick()
            End Sub
        accepter.Start()
        Try
            Click(button)
        Finally
            accepter.Stop()
        End Try
        Return answered.Count
    End Function

    ''' <summary>Types the path into the file dialog that the button opens and presses Open.</summary>
    Sub Upload(form As Form1, button As Button, path As String)
        form.OpenFileDialog1.FileName = path
        ClickAndAccept(button)
    End Sub

    ''' <summary>A folder of this run's own, so that the file dialog has few entries to list before Open is pressed.</summary>
    Private ReadOnly BitmapFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath, "kassio-tests-" & Guid.NewGuid.ToString("N"))).FullName

    ''' <summary>Saves a 128×64 bitmap whose pixel at (x, y) is colourAt(x, y), and returns its path.</summary>
    Function MakeBitmap(colourAt As Func(Of Integer, Integer, Color)) As String
        Dim path = IO.Path.Combine(BitmapFolder, Guid.NewGuid.ToString("N") & ".bmp")
        Using bmp As New Bitmap(128, 64)
            For x = 0 To 127
                For y = 0 To 63
                    bmp.SetPixel(x, y, colourAt(x, y))
                Next
            Next
            bmp.Save(path, Imaging.ImageFormat.Bmp)
        End Using
        Return path
    End Function

    ''' <summary>Runs the action and returns the one temp file starting with prefix that it wrote.</summary>
    Function WrittenFile(prefix As String, action As Action) As String
        Dim before = Directory.GetFiles(Path.GetTempPath, prefix & "*").ToDictionary(Function(f) f, Function(f) File.GetLastWriteTimeUtc(f))
        action()
        Return Directory.GetFiles(Path.GetTempPath, prefix & "*").Single(Function(f) Not before.ContainsKey(f) OrElse before(f) <> File.GetLastWriteTimeUtc(f))
    End Function

    Function Pixel(box As PictureBox, x As Integer, y As Integer) As Integer
        Return DirectCast(box.Image, Bitmap).GetPixel(x, y).ToArgb
    End Function
End Module
