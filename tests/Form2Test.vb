''' <summary>
''' Shows Form2 with a file name set before Show, pumps messages once so the form is built, then
''' checks the caption, the disabled file-name box and a grid of 24 enabled boxes, closing the form
''' in every case.
''' </summary>
Public Class Form2Test

    <Fact>
    Public Sub ShowsFileNameAboveSixRowsOfFourCells()
        Dim form As New WindowsApplication1.Form2
        form.fnme = "工程A.xls"
        form.Show()
        Application.DoEvents()
        Try
            Dim fileBox = form.Controls("TextBox1")
            Assert.Equal("工程表", form.Text)
            Assert.Equal("工程A.xls", fileBox.Text)
            Assert.False(fileBox.Enabled)
            Dim cells = form.Controls.OfType(Of TextBox)().Where(Function(t) t IsNot fileBox).ToList()
            Assert.Equal(24, cells.Count)
            For y As Integer = 0 To 5
                For x As Integer = 0 To 3
                    ' Indexing by y*4+x assumes the collection lists the cells row by row, four to
                    ' a row.
                    Assert.True(cells(y * 4 + x).Enabled)
                    Assert.Equal(New Point(5 + x * 100, 200 + y * 24), cells(y * 4 + x).Location)
                Next x
            Next y
            ' Last cell, with x=3 and y=5: 5+3*100=305 and 200+5*24=320.
            Assert.Equal(New Point(305, 320), cells(23).Location)
        Finally
            form.Close()
        End Try
    End Sub

End Class
