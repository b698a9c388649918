Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub cmdPnlLoginCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPnlLoginCN.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' "Cancel This Flight" on the weights page: as Cancel on the preflight page, and the weights stop.
    ''' </summary>
    Private Sub cmdCancelReadyFlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelReadyFlight.Click
        tmrPreFlight.Enabled = False
        cmdCancelPreflight_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Stops the flight timers and the simulator link, then closes the program; the settings are
    ''' saved on exit.
    ''' </summary>
    Private Sub cmdExitApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitApp.Click
        tmrOpenFSUIPC.Enabled = False
        tmrCheckRdy.Enabled = False
        tmrPreFlight.Enabled = False
        tmrCheckEng.Enabled = False
        tmrBeforeTakeoff.Enabled = False
        tmrTrackFlight.Enabled = False
        tmrAfterLanding.Enabled = False
        FSUIPC_Close()
        Me.Close()
    End Sub

End Class
