''' <summary>
''' Starts the program through its entry point while a 200 ms timer closes the first Form1 that
''' appears, proving that startup opens that form.
''' </summary>
Public Class StartTests
    <Test>
    Sub EntryPointRunsForm1()
        Dim opened As Form1 = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                opened = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
                If opened Is Nothing Then Return
                closer.Stop()
                opened.Close()
            End Sub
        closer.Start()
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Assert.That(opened, [Is].Not.Null)
    End Sub
End Class
