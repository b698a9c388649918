Imports System.IO
Imports System.Net

''' <summary>
''' Checks the flight log and upload screen, the client options and the radio player. The upload
''' test flies one flight and reads view_flights.htm split at the table3 marker. Before a successful
''' upload the flight sits after the marker, and afterwards it sits before it, with the file moved
''' from Complete to Saved. It first routes one upload through a listener that answers 500, and
''' asserts the file is not moved to Saved. The options tests write settings, build a new form and
''' check that the form reads them back.
''' </summary>
Public Class LogAndOptionsTests

    <Fact>
    Public Sub FlownFlightIsListedUploadedAndRefreshesThePilot()
        UI.Run(Sub()
                   Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
                   ' Leftover flight files from earlier runs would appear in the listing and in
                   ' Saved, so both folders are emptied first.
                   For Each old As String In Directory.GetFiles(Path.Combine(folder, "Complete")).Concat(Directory.GetFiles(Path.Combine(folder, "Saved")))
                       File.Delete(old)
                   Next
                   Dim main As IXLETEC.frmMain = Airborne()
                   IXLETEC.MainFltCnt = 4319
                   Tick(main.tmrTrackFlight)
                   Land(main)
                   Sim.SetValue("0894", "0")
                   Sim.SetValue("092C", "0")
                   Tick(main.tmrAfterLanding)
                   ' This is a function rather than a value, so each call reads the listing page
                   ' as it stands after the latest click.
                   Dim listing As Func(Of String()) = Function() File.ReadAllText(Path.Combine(folder, "Flights", "view_flights.htm")).Split({"id='table3'"}, StringSplitOptions.None)

                   main.cmdViewLogs.PerformClick()
                   Assert.DoesNotContain(IXLETEC.PositionID, listing()(0))
                   Assert.Contains(IXLETEC.PositionID & ".htm'>FLT:SLV100 KJFK To KBOS", listing()(1))
                   Dim service As IWebProxy = WebRequest.DefaultWebProxy
                   Dim refusing As New HttpListener
                   refusing.Prefixes.Add("http://*:8699/")
                   refusing.Start()
                   ' The task serves one request: it drains the body so the client's upload
                   ' completes, then answers 500.
                   Task.Run(Sub()
                                Dim ctx As HttpListenerContext = refusing.GetContext()
                                ctx.Request.InputStream.CopyTo(Stream.Null)
                                ctx.Response.StatusCode = 500
                                ctx.Response.Close()
                            End Sub)
                   ' DefaultWebProxy is process-wide, so every request goes to the refusing
                   ' listener until the proxy is put back below.
                   WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:8699")
                   main.cmdUploadFlights.PerformClick()
                   refusing.Close()
                   Assert.False(File.Exists(Path.Combine(folder, "Saved", IXLETEC.PositionID & ".xml")))
                   WebRequest.DefaultWebProxy = service
                   ' The copy is a second flight file for the same pilot. The service applies
                   ' every uploaded file that holds flightdata, adding its hours and one flight to
                   ' the pilot, so the totals asserted at the end count this flight twice.
                   File.Copy(Path.Combine(folder, "Complete", IXLETEC.PositionID & ".xml"), Path.Combine(folder, "Complete", "again.xml"))
                   main.cmdUploadFlights.PerformClick()
                   Assert.True(File.Exists(Path.Combine(folder, "Saved", IXLETEC.PositionID & ".xml")))
                   Assert.True(File.Exists(Path.Combine(folder, "Saved", "again.xml")))
                   Assert.Contains(IXLETEC.PositionID, listing()(0))
                   Assert.DoesNotContain(IXLETEC.PositionID, listing()(1))
                   main.cmdCloseLogs.PerformClick()
                   Assert.False(main.pnlUpload.Visible)
                   ' The service keeps these changes in memory and sets the pilot's location to
                   ' the flight's arrival code, so the refreshed pilot shows them.
                   Assert.Equal({"122.9", "47", "KBOS"}, {main.lblPilotTotalHours.Text, main.lblPilotTotalFlights.Text, main.lblPilotLocation.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionsAreSavedAndReadBackByTheNextLoad()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = LogIn("jdoe", "pilot123", remember:=True)
                   ' The remembered password is not stored as the plain text.
                   Assert.NotEqual("pilot123", IXLETEC.My.MySettings.Default.SavedPass)
                   main.cmdClientOptions.PerformClick()
                   main.rbBlockFSZuluTime.Checked = True
                   main.rbRadioEnabled.Checked = True
                   main.txtCOMM2.Text = "123.45"
                   main.tbVolume.Value = 40
                   main.cmdCloseOptions.PerformClick()
                   Assert.False(main.pnlOptions.Visible)
                   ' The new form has already read the saved settings. Resetting them afterwards
                   ' clears them for later tests without changing what this form shows.
                   main = NewForm()
                   IXLETEC.My.MySettings.Default.Reset()
                   Assert.Equal({True, True, False}, {main.rbBlockFSZuluTime.Checked, main.rbRadioEnabled.Checked, main.rbLocalTime.Checked})
                   ' The password box shows the plain password again, so the stored form is turned
                   ' back into it on load.
                   Assert.Equal({"123.45", "40", "40", "pilot123"}, {main.txtCOMM2.Text, CStr(main.tbVolume.Value), CStr(main.mpRadio.settings.volume), main.txtPnlLoginPW.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub RadioPlaysWhileComm2IsTunedToItsFrequency()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = ReadyToStart("jdoe", "pilot123", 11)
                   main.cmdStartFlight.PerformClick()
                   main.cmdFlightReady.PerformClick()
                   main.rbRadioEnabled.Checked = True
                   main.txtCOMM2.Text = "136.92"
                   ' Playback and the radio panel follow this value on each tmrCheckEng tick.
                   Sim.SetValue("3118", "0x3692")
                   Tick(main.tmrCheckEng)
                   Assert.True(main.mpRadio.Ctlcontrols.playing)
                   Assert.True(main.pnlRadio.Visible)
                   Assert.EndsWith("?id=1", main.mpRadio.URL)
                   ' A value that does not match COMM2 stops playback and hides the panel on the
                   ' next tick.
                   Sim.SetValue("3118", "0x2345")
                   Tick(main.tmrCheckEng)
                   Assert.False(main.mpRadio.Ctlcontrols.playing)
                   Assert.False(main.pnlRadio.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub VolumeFollowsTheTrackBarAndMuteRestoresIt()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = NewForm()
                   main.tbVolume.Value = 30
                   ' Setting Value in code does not fire the TrackBar's Scroll event, so the event
                   ' is raised here for the player volume to follow it.
                   Raise(main.tbVolume, "Scroll")
                   Assert.Equal(30, main.mpRadio.settings.volume)
                   Raise(main.Label2, "Click")
                   Assert.Equal({0, 0}, {main.mpRadio.settings.volume, main.tbVolume.Value})
                   ' The second click restores the volume held before the mute, 30, on both the
                   ' player and the track bar.
                   Raise(main.Label2, "Click")
                   Assert.Equal({30, 30}, {main.mpRadio.settings.volume, main.tbVolume.Value})
               End Sub)
    End Sub

End Class
