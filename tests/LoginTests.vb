Imports System.Net

''' <summary>
''' Logs in against the service and checks what the main form shows: the pilot's name, balance and
''' transactions, a failed login, the timetable with its filters, a route's details, and exiting.
''' The service answers chk 0 when no pilot has that user name and password. Otherwise it returns
''' the pilot, the airline record and the transactions. One test points the process-wide proxy at a
''' dead port to make a pilot-info fetch fail, then restores the proxy and fetches again.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub LoginShowsPilotDataFromService()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   Assert.True(main.pnlMain.Visible)
                   Assert.Equal("John Doe", main.lblPilotName.Text)
                   Assert.Equal("v$2,500.00", main.lblAccountBalance.Text)
                   ' The service sends at most ten transactions, newest first, and this column
                   ' keeps that order.
                   Assert.Equal({"Monthly interest", "Jumpseat to KBOS", "Pilot pay SLV100"}, Column(main.DGVTransactions, 2))
                   ' The ampersand in this password survives only if the client encodes it, since
                   ' the service parses the parameters as a query string.
                   main = LogIn("asmith", "pilot&456")
                   Assert.Equal("Anna Smith", main.lblPilotName.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PilotInfoFetchesTheDataAgainAfterAFailedFetch()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   Dim service As IWebProxy = WebRequest.DefaultWebProxy
                   IXLETEC.myData(0) = False ' as a jumpseat leaves it
                   ' Nothing is expected to listen on port 1 of the loopback, so the fetch fails,
                   ' and a single OK answers the error dialog.
                   WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:1")
                   Answering({DialogResult.OK}, Sub() main.cmdPilotInfo.PerformClick())
                   ' The proxy is put back before the retry because DefaultWebProxy is shared by
                   ' every request in the process.
                   WebRequest.DefaultWebProxy = service
                   main.cmdPilotInfo.PerformClick()
                   Assert.Equal("John Doe", main.lblPilotName.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordStaysOnLoginPanel()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "wrong")
                   Assert.True(main.pnlLogin.Visible)
                   Assert.False(main.pnlMain.Visible)
                   Assert.Equal("Login Failed, Please Try Again.", main.lblPnlLoginErr.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TimetableListsRoutesAndFilters()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   main.cmdTimetable.PerformClick()
                   Assert.Equal({"11", "12", "13", "14", "15", "16"}, Column(main.DGVRoutes, 0))
                   main.txtDeICAO.Text = "kbos"
                   main.cmdFilter.PerformClick()
                   ' The KBOS filter leaves only 13, and input typed in lower case still matches.
                   Assert.Equal({"13"}, Column(main.DGVRoutes, 0))
                   Assert.Equal("Available Flights Departing KBOS", main.TSStatus.Text)
                   ' Checking the hub box refilters at once without a Filter click. The list drops
                   ' 14 and no longer keeps to KBOS departures.
                   main.cbxHub.Checked = True
                   Assert.Equal({"11", "12", "13", "15", "16"}, Column(main.DGVRoutes, 0))
               End Sub)
    End Sub

    <Fact>
    Public Sub RouteRowClickShowsItsDetails()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   main.cmdTimetable.PerformClick()
                   ClickRow(main.DGVRoutes, 12)
                   Assert.Equal("SLV200", main.lblRFlightNumber.Text)
                   Assert.Equal("SC - Scheduled Cargo", main.lblRScheduleType.Text)
                   Assert.Equal("v$ 0.85 /lb", main.lblRCargoWaybill.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   main.tmrTrackFlight.Enabled = True
                   main.cmdExitApp.PerformClick()
                   ' Exit stops a running tracking timer as well as disposing the form.
                   Assert.False(main.tmrTrackFlight.Enabled)
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub

End Class
