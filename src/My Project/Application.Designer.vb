Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UPDATE.VerUP
        End Sub
    End Class
End Namespace
