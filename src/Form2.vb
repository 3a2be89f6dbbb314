''' <summary>
''' When the form is first shown, it titles itself, shows fnme in a disabled bold box, and adds a
''' 6-row by 4-column grid of new text boxes; fnme must be set before Shown fires.
''' </summary>
Public Class Form2

    Private Sub fm2() Handles Me.Shown

        Me.Text = "工程表"
        TextBox1.Font = New Font("ＭＳゴシック", 12, FontStyle.Bold)
        TextBox1.Text = fnme
        TextBox1.Enabled = False

        For y As Integer = 0 To 5

            For x As Integer = 0 To 3

                Dim txtBox = New TextBox
                txtBox.BackColor = Color.White
                txtBox.Font = New Font("ＭＳゴシック", 12, FontStyle.Bold)
                txtBox.BorderStyle = BorderStyle.Fixed3D
                txtBox.Size = New Size(100, 12)
                ' Columns are 100 px apart and rows 24 px apart from y=200, so the last box (x=3,
                ' y=5) sits at (305, 320).
                txtBox.Location = New Point(5 + x * 100, 200 + y * 24)
                Me.Controls.Add(txtBox)
            Next x
        Next y


    End Sub

    Public _fnme As String

    Public Property fnme As String
        Get
            Return _fnme
        End Get
        Set(value As String)
            _fnme = value
        End Set
    End Property

End Class
