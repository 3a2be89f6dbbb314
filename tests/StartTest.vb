''' <summary>
''' Runs the application through its startup object with one command-line argument, then checks
''' which form it opened and the file name that form shows.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub StartShowsForm2WithTheArgumentAsFileName()
        ' Passing True lets Activator use a non-public constructor.
        Dim app = Activator.CreateInstance(GetType(WindowsApplication1.Form2).Assembly.GetType("WindowsApplication1.My.MyApplication"), True)
        Dim shown As Form = Nothing
        Dim fileName As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        ' The handler runs on the message loop that Run starts, about 200 ms in, and stops the
        ' timer first so it fires once.
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   shown = Application.OpenForms(0)
                                   fileName = shown.Controls("TextBox1").Text
                                   shown.Close()
                               End Sub
        timer.Start()
        Try
            app.Run(New String() {"工程A.xls"})
        Finally
            timer.Dispose()
        End Try
        Assert.IsType(Of WindowsApplication1.Form2)(shown)
        Assert.Equal("工程A.xls", fileName)
    End Sub

End Class
