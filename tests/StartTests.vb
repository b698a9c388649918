''' <summary>
''' Checks that a new start of the program, after a login with remember set, opens on the login
''' panel with the user name filled in. A timer inspects the new form inside the program's own
''' message loop on the shared UI thread.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsLoginPanelWithRememberedUser()
        UI.Run(Sub()
                   LogIn("jdoe", "pilot123", remember:=True)
                   IXLETEC.My.MyProject.Forms.frmMain = Nothing
                   Dim loginShown As Boolean, user As String = Nothing
                   Dim look As New Timer With {.Interval = 200, .Enabled = True}
                   AddHandler look.Tick, Sub()
                                             ' Stopping first keeps the check to one tick, and
                                             ' closing the form ends the run below.
                                             look.Stop()
                                             Dim main As IXLETEC.frmMain = IXLETEC.My.MyProject.Forms.frmMain
                                             loginShown = main.pnlLogin.Visible AndAlso Not main.pnlMain.Visible
                                             user = main.txtPnlLoginUN.Text
                                             main.Close()
                                         End Sub
                   IXLETEC.My.MyProject.Application.Run(New String() {})
                   IXLETEC.My.MySettings.Default.RememberMe = 0
                   Assert.True(loginShown)
                   Assert.Equal("jdoe", user)
               End Sub)
    End Sub

End Class
