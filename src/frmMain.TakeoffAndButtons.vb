Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the main form straight away. Unlike cmdExitApp_Click, it stops no timers and does not
    ''' close the simulator link first.
    ''' </summary>
    Private Sub cmdPnlLoginCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPnlLoginCN.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' "Cancel This Flight" on the weights page: as Cancel on the preflight page, and the weights stop.
    ''' </summary>
    Private Sub cmdCancelReadyFlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelReadyFlight.Click
        ' tmrPreFlight is switched off before handing off to the preflight page's Cancel handler,
        ' which does the rest of the cancelling.
        tmrPreFlight.Enabled = False
        cmdCancelPreflight_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Stops the flight timers and the simulator link, then closes the program; the settings are
    ''' saved on exit.
    ''' </summary>
    Private Sub cmdExitApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitApp.Click
        ' Every flight timer is disabled before FSUIPC_Close so that no tick handler calls
        ' FSUIPC_Process_All after the link is closed.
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

    ''' <summary>
    ''' "Start This Flight" on the weights page: the flight timers take over with this flight's counters
    ''' and penalty latches started afresh.
    ''' </summary>
    Private Sub cmdFlightReady_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFlightReady.Click
        tmrPreFlight.Enabled = False
        pnlPreflight2.Visible = False
        tcACARS.Visible = True
        ' These counters and penalty latches are form-level and would otherwise carry over from an
        ' earlier flight. A latch re-arms only when its counter equals 60 exactly, so each counter
        ' has to start again at 0.
        Array.Clear(APCnt, 0, APCnt.Length)
        VSValue = 0 : VSCount = 0 : LogCnt = 0 : PosCnt = 0
        BankCheck = False : BCnt = 0 : PitchCheck = False : PCnt = 0 : GForceCheck = False : GFCnt = 0
        GearCheck = False : GCnt = 0 : FlapCheck = False : FCnt = 0 : OSCheck = False : OSCnt = 0
        StallCheck = False : SCnt = 0 : ReverseCheck = False : RCnt = False
        VRChk = False : V2Chk = False
        ' Both extremes start at 1 g, so MaxGForce changes only for readings above 1 g and
        ' MinGForce only for readings below it.
        MaxGForce = 1 : MinGForce = 1
        FlightProgress = 0
        ' From here tmrCheckEng drives the flight.
        tmrCheckEng.Enabled = True
    End Sub

    ''' <summary>
    ''' From block out to the climb past 35 ft: taxi out, then block off at lift-off (VR, the take-off
    ''' weather and the start of the en-route log), then V2, and tmrTrackFlight takes over.
    ''' </summary>
    Private Sub tmrBeforeTakeoff_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBeforeTakeoff.Tick
        Try
            ' When the read fails, the rest of the tick is skipped and only the radio check runs.
            If FSUIPC_Process_All() = True Then
                If mySimData.sim_on_ground = 1 Then
                    lbl_Status.Text = "Taxi To Runway"
                    myFlight.f_status = "Taxi To Runway"
                    ' PosCnt counts from 0 to 30 and a send happens on the 31st tick. The counter
                    ' resets even when SendPosStatus fails and the label shows ERR.
                    If PosCnt = 30 Then
                        PosCnt = 0
                        TSPosition.Text = "Last Position Update: " & If(SendPosStatus(), GetTime(), "ERR")
                    Else
                        PosCnt += 1
                    End If
                Else
                    ' VRChk makes the lift-off steps run once. The first airborne tick records VR,
                    ' block off and the weather, and later ticks only wait for the 35 ft climb.
                    If VRChk = False Then
                        VRChk = True
                        myFlight.vr = mySimData.sim_ias
                        Dim strLOTC As String = ""
                        ' Any SavedBlocks value other than 0, 1 or 2 leaves block_off unchanged
                        ' and strLOTC empty in the log row.
                        Select Case My.Settings.SavedBlocks
                            Case 0
                                myFlight.block_off = GetTime()
                                strLOTC = " Local Time (System)"
                            Case 1
                                myFlight.block_off = mySimData.sim_fstime
                                strLOTC = " Local Time (Flight Sim)"
                            Case 2
                                myFlight.block_off = mySimData.sim_ztime
                                strLOTC = " Zulu Time (Flight Sim)"
                        End Select
                        lbl_BlockOff.Text = myFlight.block_off
                        Dim strengths() As String = {"", "Light ", "Light To Moderate ", "Moderate ", "Moderate To Heavy ", "Heavy "}
                        Dim kinds() As String = {"Clear", "Rain", "Snow"}
                        myFlight.toweather = "Clear"
                        ' The bounds tests keep both indexes inside the arrays. For example, level
                        ' 3 with type 1 gives "Moderate Rain", while level 0, a level above 5 or a
                        ' type above 2 leaves "Clear".
                        If mySimData.sim_precip_lvl > 0 AndAlso mySimData.sim_precip_lvl <= 5 AndAlso mySimData.sim_precip_type <= 2 Then
                            myFlight.toweather = strengths(mySimData.sim_precip_lvl) & kinds(mySimData.sim_precip_type)
                        End If
                        myFlight.tovis = Math.Round(mySimData.sim_vis, 0) & " SM"
                        ' FlightStatus 3 is the same value tmrTrackFlight_Tick sets while airborne
                        ' and not behind the estimated time.
                        FlightStatus = 3
                        WriteToFlightLog("<tr><td height='19' width='31%'>Block Off Time:</td><td height='19' width='68%'>" & myFlight.block_off & strLOTC & "</td></tr>", 1, myFlight.file_name)
                        WriteToFlightLog("<tr><td height='19' width='31%'>Weather @ Block Off:</td><td height='19' width='68%'>" & myFlight.toweather & " / Visibility " & myFlight.tovis & "</td></tr>", 1, myFlight.file_name)
                        ' This row leaves a table cell open for the en-route N and P lines.
                        ' tmrTrackFlight_Tick closes that cell at touchdown, so these three writes
                        ' must stay in this order.
                        WriteToFlightLog("<tr><td height='19' width='99%' colspan='2'>[BEGIN DATA ENROUTE]</td></tr><tr><td height='19' width='99%' colspan='2'>", 1, myFlight.file_name)
                        WriteMessage("System Notice:" & vbLf & "Block Off Time Set")
                    End If
                    ' Above 35 ft the flight is handed to tmrTrackFlight, whose gear and flap
                    ' logging starts above 25 ft.
                    If mySimData.sim_radioalt > 35 Then
                        V2Chk = True
                        myFlight.v2 = mySimData.sim_ias
                        ' This timer is disabled before tmrTrackFlight is enabled, so only one of
                        ' the two handlers works on the flight state at a time.
                        tmrBeforeTakeoff.Enabled = False
                        tmrTrackFlight.Enabled = True
                    End If
                End If
            End If
            ' The radio check runs on every tick that does not throw, whether or not the read
            ' succeeded.
            CheckRadio(1)
        Catch ex As Exception
            Dim errHandle As New ErrorLogger
            errHandle.WriteToErrorLog(ex.Message, ex.StackTrace, "TMR Before Takeoff")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

    Private Sub cmdRefreshWeather_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshWeather.Click
        ' Each airport is refreshed separately, so a failed grab leaves only that box's text
        ' unchanged.
        If GrabWeather(myFlight.deicao, 0) = True Then txt_DeWeather.Text = WeatherText(DeWeather)
        If GrabWeather(myFlight.aricao, 1) = True Then txt_ArWeather.Text = WeatherText(ArWeather)
    End Sub

    ''' <summary>
    ''' A weather report as the pages show it: the report, a blank line, then its detail lines, with
    ''' ";" replaced by Chr(176), the degree sign.
    ''' </summary>
    Private Function WeatherText(ByVal report() As String) As String
        ' report needs at least two elements. The loop stops at UBound - 1, which drops whatever
        ' follows the last "|". For example, "A|B|" gives the lines A and B.
        Dim text As String = report(0) & vbNewLine & vbNewLine
        Dim lines() As String = Split(report(1), "|")
        For i As Integer = 0 To UBound(lines) - 1
            text &= lines(i).Replace(";", Chr(176)) & vbNewLine
        Next
        Return text
    End Function

    Private Sub cmdViewLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewLogs.Click
        cmdPilotLogbook_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Uploads the flights; closing the log then refreshes the pilot's data.
    ''' </summary>
    Private Sub cmdUploadFlights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUploadFlights.Click
        ' Both the FlightsUploaded flag and the logbook call happen only when UploadMainXML
        ' reports success.
        If UploadMainXML(0) = True Then
            FlightsUploaded = True
            cmdPilotLogbook_Click(sender, e)
        End If
    End Sub

    Private Sub cmdCloseOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCloseOptions.Click
        ' These codes match the block-time Select Cases: FS Zulu is 2, FS local is 1, and anything
        ' else is 0, meaning system time.
        My.Settings.SavedBlocks = If(rbBlockFSZuluTime.Checked, 2, If(rbBlockFSLocal.Checked, 1, 0))
        My.Settings.SavedRadioStatus = If(rbRadioEnabled.Checked, 1, 0)
        My.Settings.SavedRadioFreq = txtCOMM2.Text
        My.Settings.SavedRadioVol = tbVolume.Value
        ' The tick handlers read My.Settings directly, so a new block-time choice applies from the
        ' next block event.
        My.Settings.Save()
        pnlOptions.Visible = False
    End Sub

    Private Sub tbVolume_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbVolume.Scroll
        ' CurrentVol follows the slider so that unmuting restores the last volume chosen.
        mpRadio.settings.volume = tbVolume.Value
        CurrentVol = tbVolume.Value
    End Sub

    ''' <summary>
    ''' MUTE: the radio goes silent, remembering its volume; clicked again, the volume comes back.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' If the slider was dragged to 0, CurrentVol is also 0. In that case a click takes the
        ' Else branch and restores 0, so the radio stays silent.
        If mpRadio.settings.volume > 0 Then
            CurrentVol = mpRadio.settings.volume
            mpRadio.settings.volume = 0
        Else
            mpRadio.settings.volume = CurrentVol
        End If
        ' The slider is updated after either branch so that it always shows the actual player
        ' volume.
        tbVolume.Value = mpRadio.settings.volume
    End Sub

End Class
