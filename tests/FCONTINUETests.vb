''' <summary>
''' Opens the password window from the main window's menu and checks that Set stores a password and
''' closes the window, and that an empty password is refused.
''' </summary>
Public Class FCONTINUETests
    ''' <summary>
    ''' Built again for each test, since xUnit creates a new instance of the class per test.
    ''' </summary>
    Private ReadOnly main As alreZo.FINAVB = ShownFINAVB()

    Private Function OpenedFromMenu() As alreZo.FCONTINUE
        main.SetPasswordToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of alreZo.FCONTINUE).Single()
    End Function

    <Fact>
    Sub MenuOpensTheWindow()
        Assert.True(OpenedFromMenu().Visible)
    End Sub

    <Fact>
    Sub PasswordIsKeptAndTheWindowCloses()
        Dim window = OpenedFromMenu()
        window.TPASSWORD.Text = "s3cret"
        window.BTSET.PerformClick()
        Assert.Equal("s3cret", GetSetting("alreZo", "FCONTINUE", "Password"))
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Sub EmptyPasswordIsRefused()
        SaveSetting("alreZo", "FCONTINUE", "Password", "kept")
        Dim window = OpenedFromMenu()
        window.TPASSWORD.Text = ""
        ' The notice is modal, so ClickAnswering dismisses it.
        Assert.Contains("- Notice -", ClickAnswering(window.BTSET))
        Assert.Equal("kept", GetSetting("alreZo", "FCONTINUE", "Password"))
        Assert.True(window.Visible)
    End Sub
End Class
