Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            If Me.CommandLineArgs.Count > 0 Then Global.WindowsApplication1.My.Forms.Form2.fnme = Me.CommandLineArgs(0)
            Me.MainForm = Global.WindowsApplication1.My.Forms.Form2
        End Sub

    End Class

End Namespace
