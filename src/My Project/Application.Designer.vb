Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.alreZo.FINAVB
        End Sub
    End Class
End Namespace
