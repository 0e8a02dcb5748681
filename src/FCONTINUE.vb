''' <summary>
''' Stores the typed password with SaveSetting under alreZo/FCONTINUE, then closes; empty text
''' instead calls FINAVB.gagal, shows a notice and leaves the window open.
''' </summary>
Public Class FCONTINUE

    Private Sub BTSET_Click(sender As Object, e As EventArgs) Handles BTSET.Click
        If TPASSWORD.Text = "" Then
            FINAVB.gagal()
            MsgBox("The password is empty." & vbNewLine & "Type a password, then click Set.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "- Notice -")
            Exit Sub
        End If
        SaveSetting("alreZo", "FCONTINUE", "Password", TPASSWORD.Text)
        Close()
    End Sub
End Class
