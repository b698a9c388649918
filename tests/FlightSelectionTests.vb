''' <summary>
''' Drives the main form through choosing a flight: the lists filled after New Flight, the booked
''' and dispatched lists, a row's details, the preflight checks against the simulator, loading a
''' flight, and buying a jumpseat. Each test runs inside UI.Run and starts from LogIn, Preflight or
''' ReadyToStart. It then reads grid columns and labels. Several tests steer the form by changing
''' shared values on the IXLETEC module directly, such as myVAData, mySchedule and myFlight.
''' </summary>
Public Class FlightSelectionTests

    <Fact>
    Public Sub LocationListHoldsTodaysFlightsInPilotsCertificates()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   main.cmdNewFlight.PerformClick()
                   Assert.Equal({"11", "12"}, Column(main.DGVLocationFlights, 0))
                   ' The all-flights grid also holds 13 and 14, so the location grid is a narrower
                   ' pick from the same timetable.
                   Assert.Equal({"11", "12", "13", "14"}, Column(main.DGVAllFlights, 0))
                   main.tcSelectFlight.SelectedIndex = 3
                   ' The code is entered in lower case, but the status text expects KSEA, so the
                   ' filter upper-cases it.
                   main.txtAFDeICAO.Text = "ksea"
                   main.cmdFilterAllFlights.PerformClick()
                   Assert.EndsWith("Departing KSEA", main.TSStatus.Text)
                   ' Both changed values take effect on the next New Flight click, which turns the
                   ' location list from 11,12 into 11,16.
                   IXLETEC.myVAData.op_lock_flts = 0
                   IXLETEC.mySchedule(1).avail = "-------"
                   main.cmdNewFlight.PerformClick()
                   Assert.Equal({"11", "16"}, Column(main.DGVLocationFlights, 0))
                   ' This password holds an ampersand. The service reads parameters with
                   ' ParseQueryString or the query string, so the ampersand would split the value
                   ' unless the client encodes it.
                   main = LogIn("asmith", "pilot&456")
                   main.cmdNewFlight.PerformClick()
                   ' A different pilot gets a different location list from the same timetable.
                   Assert.Equal({"14"}, Column(main.DGVLocationFlights, 0))
               End Sub)
    End Sub

    <Fact>
    Public Sub BookedAndDispatchedListsAndRowDetails()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   main.cmdNewFlight.PerformClick()
                   ' The service fills both lists from the pilot's flights record. When the pilot
                   ' has no such record, each list comes back empty with chk 0.
                   Assert.Equal({"13"}, Column(main.DGVBookedFlights, 0))
                   Assert.Equal({"14"}, Column(main.DGVDispatchedFlights, 0))
                   ClickRow(main.DGVLocationFlights, 11)
                   Assert.Equal("SLV100", main.lblAFFlightNumber.Text)
                   Assert.Equal("KBOS - Boston Logan Intl", main.lblAFServiceTo.Text)
                   Assert.Equal("Jumpseat To KBOS", main.cmdJumpseat.Text)
                   Assert.True(main.cmdContinueFlight.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PreflightWaitsForTheSimulatorThenForTheAircraft()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = Preflight("jdoe", "pilot123", 11)
                   ' Removing FSUIPC_SIM before the first tick leaves no simulator to find, which
                   ' gives NO and the waiting status.
                   Environment.SetEnvironmentVariable("FSUIPC_SIM", Nothing)
                   Tick(main.tmrOpenFSUIPC)
                   Assert.Equal("NO", main.lblPFSimDetected.Text)
                   Assert.Equal("Awaiting connection to flight sim...", main.TSStatus.Text)
                   Sim.Start()
                   Tick(main.tmrOpenFSUIPC)
                   ' The YES values and the enabled Start Flight button are asserted only after
                   ' both timers have ticked, the connect timer first and then the readiness
                   ' timer.
                   Tick(main.tmrCheckRdy)
                   Assert.Equal("YES", main.lblPFSimDetected.Text)
                   Assert.Equal("YES", main.lblPFCorrectLocation.Text)
                   Assert.True(main.cmdStartFlight.Enabled)
                   ' Once connected, the program has written the key text, which is read back
                   ' under 8001.
                   Assert.Equal("YOUR-FSUIPC-KEY", Sim.Value("8001"))
               End Sub)
    End Sub

    <Fact>
    Public Sub StartingTheFlightLoadsItAndShowsTheWeights()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = ReadyToStart("jdoe", "pilot123", 11)
                   main.cmdStartFlight.PerformClick()
                   ' A single tick of the preflight timer is enough to load the passenger, cargo
                   ' and weight figures asserted below.
                   Tick(main.tmrPreFlight)
                   Assert.Equal({9, 19, 113, 6958}, {IXLETEC.myFlight.fcpax, IXLETEC.myFlight.bcpax, IXLETEC.myFlight.ecpax, IXLETEC.myFlight.cargo})
                   Assert.Equal(31918.5D, IXLETEC.myFlight.flight_gross)
                   Assert.Equal({"91300", "174200", "116200", "138000", "21800"}, {main.lbl_wempty.Text, main.lbl_wmtw.Text, main.lbl_wzfw.Text, main.lbl_wclw.Text, main.lbl_wfuel.Text})
                   ' Cancel has to stop the preflight timer as well as return to the flight
                   ' selection panel.
                   main.cmdCancelReadyFlight.PerformClick()
                   Assert.False(main.tmrPreFlight.Enabled)
                   Assert.True(main.pnlSelectFlight.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub JumpseatMovesThePilotAndChargesTheFare()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123")
                   main.cmdNewFlight.PerformClick()
                   ClickRow(main.DGVLocationFlights, 11)
                   ' The first dialog is answered Yes and the second OK. The service refuses with
                   ' chk 0 when no route departs from or arrives at the code, or when the balance
                   ' is below the fare. Otherwise it moves the pilot and deducts the fare in Pay.
                   Answering({DialogResult.Yes, DialogResult.OK}, Sub() main.cmdJumpseat.PerformClick())
                   Assert.Equal("KBOS", main.lblPilotLocation.Text)
                   ' Pay writes the balance with two decimals, and the form shows it with a
                   ' thousands separator and the v$ prefix.
                   Assert.Equal("v$2,050.00", main.lblAccountBalance.Text)
               End Sub)
    End Sub

End Class
