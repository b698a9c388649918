' Handles the landing phase and the close-out of a tracked flight on the main form. While the
' after-landing timer runs, each tick reads fresh simulator data, refreshes the instrument labels,
' sends a position report whenever PosCnt has counted up to 30, and waits for the engine check to
' succeed. When it does, the tick records the block-in time, stops its own timer and hands over to
' ProcessEndFlight. ProcessEndFlight scores arrival time against the scheduled time, appends the
' closing rows of the HTML flight log and, if XML generation succeeds, switches the form to its
' upload panel. Cancel stops every flight timer and closes the simulator link. All of these share
' state through myFlight, mySimData, APCnt, PosCnt and the form's controls.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Landing And End Of Flight Events"

#Region "After Landing - tmrAfterLanding_Tick"
    ''' <summary>
    ''' Each tick refreshes the display and the reporting counters, and it ends the flight only once
    ''' the engine check passes. If FSUIPC_Process_All fails on a tick, every update is skipped for
    ''' that tick, but CheckRadio(1) at the bottom still runs.
    ''' </summary>
    Private Sub tmrAfterLanding_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAfterLanding.Tick

        'If you got here, then you've landed

        Dim BlkInTime As String = ""

        ' Every value below comes from mySimData, so it is used only after a successful read from
        ' the simulator.
        If FSUIPC_Process_All() = True Then

            ' Fuel on board is current weight minus zero-fuel weight. For example, fuel_loaded
            ' 20000, sim_clw 150000 and sim_zfw 140000 give 10000 on board, so the label shows
            ' 10000 burned.
            lbl_FuelBurned.Text = (myFlight.fuel_loaded - (mySimData.sim_clw - mySimData.sim_zfw))
            ' The "M" unit argument is passed to distance, and the result is rounded to whole
            ' units. This measures the distance left to the arrival coordinates, while the
            ' miles-flown label below measures from the departure coordinates.
            lbl_MilesLeft.Text = Math.Round(distance(mySimData.sim_latitude, mySimData.sim_longitude, myFlight.arlat, myFlight.arlon, "M"), 0)

            Me.lbl_MilesFlown.Text = Math.Round(distance(myFlight.delat, myFlight.delon, mySimData.sim_latitude, mySimData.sim_longitude, "M"), 0)
            lbl_Latitude.Text = Math.Round(mySimData.sim_latitude, 6)
            lbl_Longitude.Text = Math.Round(mySimData.sim_longitude, 6)
            lbl_Heading.Text = mySimData.sim_hdg
            lbl_Altitude.Text = mySimData.sim_altitude & " :: " & mySimData.sim_vs & " fpm"
            lbl_TAS.Text = mySimData.sim_tas
            lbl_IAS.Text = mySimData.sim_ias
            lbl_Mach.Text = mySimData.sim_mach
            lbl_GS.Text = mySimData.sim_gs

            ' Recomputes the same departure-to-current distance as the label above. It stores the
            ' value in MilesFlown and in myFlight.f_miles, which later supplies the "Total Flight
            ' Miles" row of the log.
            MilesFlown = Math.Round(distance(myFlight.delat, myFlight.delon, mySimData.sim_latitude, mySimData.sim_longitude, "M"), 0)
            myFlight.f_miles = MilesFlown


            ' PosCnt is incremented on every tick until it equals 30, and a report is sent on the
            ' following tick. This gives one position report per 31 successful ticks after each
            ' reset.
            If PosCnt = 30 Then
                ' The counter is reset whether or not the send succeeds, so a failed report is not
                ' retried on the next tick. The next attempt waits for a full cycle, and the
                ' status strip shows ERR until then.
                If SendPosStatus() = True Then
                    PosCnt = 0
                    TSPosition.Text = "Last Position Update: " & GetTime()
                Else
                    PosCnt = 0
                    TSPosition.Text = "Last Position Update: ERR"
                End If
            Else
                PosCnt = PosCnt + 1
            End If


            ' The argument 3 is passed to CheckEngines_Process. Only a True result closes out the
            ' flight; otherwise the timer keeps ticking and updating the display.
            If CheckEngines_Process(3) = True Then

                FlightStatus = 5

                ' SavedBlocks chooses the clock for block-in: 0 is system time, 1 is simulator
                ' local time and 2 is simulator Zulu time. Any other value leaves block_in
                ' unchanged.
                Select Case My.Settings.SavedBlocks
                    Case 0
                        myFlight.block_in = GetTime()
                        BlkInTime = " Local Time (System)"
                    Case 1
                        myFlight.block_in = mySimData.sim_fstime
                        BlkInTime = " Local Time (Flight Sim)"
                    Case 2
                        myFlight.block_in = mySimData.sim_ztime
                        BlkInTime = " Zulu Time (Flight Sim)"
                End Select

                lbl_BlockIn.Text = myFlight.block_in
                ' The timer is stopped before the long end-of-flight processing, so that no later
                ' tick repeats the block-in and closing steps.
                tmrAfterLanding.Enabled = False

                WriteMessage("System Notice:" & vbLf & "Block In Time Set" & vbLf & "IXLETEC Flight Saved")

                ProcessEndFlight()

            End If


        End If

        'Realtime Update Tracking to Server
        CheckRadio(1)

    End Sub
#End Region

#Region "Cancel This Flight - cmdCancelThisFlight_Click"
    ''' <summary>
    ''' Cancelling only runs after a Yes answer. It resets the form to flight selection, and any
    ''' exception is written to the error log instead of being raised.
    ''' </summary>
    Private Sub cmdCancelThisFlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelThisFlight.Click

        Try
            If MsgBox("Are you sure you want to cancel this flight?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                ClearFlightLabels()
                tcACARS.Visible = False
                pnlSelectFlight.Visible = True

                ' All six flight timers are disabled before the simulator link is closed. This
                ' keeps any tick handler from running against a closed connection or cleared
                ' labels.
                tmrOpenFSUIPC.Enabled = False
                tmrCheckRdy.Enabled = False
                tmrCheckEng.Enabled = False
                tmrTrackFlight.Enabled = False
                tmrBeforeTakeoff.Enabled = False
                tmrAfterLanding.Enabled = False

                FSUIPC_Close()
                CheckRadio(0)

                TSStatus.Text = "Cancelled Flight Following.."
            End If
        Catch ex As Exception
            Dim errHandle As New ErrorLogger
            errHandle.WriteToErrorLog(ex.Message, ex.StackTrace, "CMD Cancel Flt")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try


    End Sub


#End Region

#Region "Process End Flight - ProcessEndFlight"
    ''' <summary>
    ''' Finalises a completed flight. It converts the autopilot counters, applies the arrival-time
    ''' rating, settles the finances, reports status and appends the closing sections of the HTML
    ''' log. Because it expects block_in to be set already, it is called only from the after-landing
    ''' tick. Errors are logged, and a notice is appended to the status text.
    ''' </summary>
    Private Sub ProcessEndFlight()

        Try

            Dim InstType As String
            Dim cnt As Integer
            Dim penType() As String
            Dim penDisc As String()
            Dim penMaint() As String
            Dim penRating() As String

            CheckRadio(0)
            InstType = ""

            ' Each counter is divided by the integer 3600 and rounded to one decimal; a count of
            ' 5400 becomes 1.5. Counters at zero leave the matching myFlight field untouched.
            If APCnt(0) > 0 Then myFlight.ap_master = Math.Round(APCnt(0) / 3600%, 1)
            If APCnt(1) > 0 Then myFlight.ap_nav = Math.Round(APCnt(1) / 3600%, 1)
            If APCnt(2) > 0 Then myFlight.ap_hdg = Math.Round(APCnt(2) / 3600%, 1)
            If APCnt(3) > 0 Then myFlight.ap_alt = Math.Round(APCnt(3) / 3600%, 1)
            If APCnt(4) > 0 Then myFlight.at_arm = Math.Round(APCnt(4) / 3600%, 1)
            If APCnt(5) > 0 Then myFlight.at_ias = Math.Round(APCnt(5) / 3600%, 1)
            If APCnt(6) > 0 Then myFlight.at_mach = Math.Round(APCnt(6) / 3600%, 1)

            Dim UOT, uTime, lTime As Double

            ' Builds the arrival window from the scheduled time etime. Taking etime 2.0 as an
            ' example, uTime is 3.0 and lTime is first 2.6, which makes UOT 0.6. lTime then
            ' becomes 2.0 - 0.6 = 1.4, and UOT is finally reset to 2.0 - 0.4 = 1.6.
            uTime = Math.Round((myFlight.etime * 1.5), 1)
            lTime = Math.Round((myFlight.etime * 1.3), 1)
            UOT = (lTime - myFlight.etime)
            lTime = myFlight.etime - UOT
            UOT = myFlight.etime - 0.4

            ' With the example window, more than 3.0 hours costs -6.25 and less than 1.4 hours
            ' costs -2.25. Between 1.6 and 2.0 hours earns +2.25, and from 2.0 to 3.0 hours counts
            ' as on time. Between 1.4 and 1.6 hours, inclusive of 1.6, nothing at all is recorded.
            If (myFlight.f_hours > uTime) Then
                'Aircraft arrived late 
                myFlight.penalty_disc = myFlight.penalty_disc & "Passengers were angry that you arrived late,"
                ' The four penalty strings are parallel, comma-terminated lists, and every branch
                ' appends one entry to each so that they stay aligned. The entry text itself must
                ' contain no comma, or the split below would shift the columns.
                myFlight.penalty_type = myFlight.penalty_type & "1,"
                myFlight.penalty_rating = myFlight.penalty_rating & "-6.25,"
                myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                myFlight.pilot_rating = myFlight.pilot_rating + -6.25
            ElseIf (myFlight.f_hours < lTime) Then
                'odd penalty for being to quick
                myFlight.penalty_disc = myFlight.penalty_disc & "You arrived too early which cause your airline gate conflicts,"
                myFlight.penalty_type = myFlight.penalty_type & "1,"
                myFlight.penalty_rating = myFlight.penalty_rating & "-2.25,"
                myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                myFlight.pilot_rating = myFlight.pilot_rating + -2.25
            Else
                If (myFlight.f_hours < myFlight.etime) Then

                    If (myFlight.f_hours > UOT) Then
                        'commedate by rewarding bonus for arriving faster than the ETA time
                        myFlight.penalty_disc = myFlight.penalty_disc & "You arrived early which the passengers appreciated,"
                        myFlight.penalty_type = myFlight.penalty_type & "0,"
                        myFlight.penalty_rating = myFlight.penalty_rating & "2.25,"
                        myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                        myFlight.pilot_rating = myFlight.pilot_rating + 2.25
                    End If

                Else
                    myFlight.penalty_disc = myFlight.penalty_disc & "Your flight arrived on time,"
                    myFlight.penalty_type = myFlight.penalty_type & "0,"
                    myFlight.penalty_rating = myFlight.penalty_rating & "0,"
                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                End If
            End If

            ' Only the landing fee is subtracted from flight_net at this stage. The other costs
            ' listed in the log are shown without being deducted here.
            myFlight.f_status = "Completed"
            myFlight.flight_net = (myFlight.flight_net - myFlight.landingfee)
            ' Recomputes fuel burned from the final weights, using the same weight difference as
            ' the after-landing label but rounded to a whole number.
            myFlight.fuel_burned = (myFlight.fuel_loaded - Math.Round(CDec(mySimData.sim_clw - mySimData.sim_zfw), 0))

            lbl_LandingFees.Text = myFlight.landingfee
            lbl_FlightNet.Text = myFlight.flight_net

            If SendPosStatus() = True Then myFlight.f_status = "Completed"
            If SendFlightStatus(myFlight.sch_id, myFlight.fleet_id, "AV") = True Then myFlight.f_status = "Completed"

            '--------------------------------------

            If APCnt(0) > 0 Then APCnt(0) = (Math.Round(APCnt(0) / 3600%, 1))
            If APCnt(1) > 0 Then APCnt(1) = (Math.Round(APCnt(1) / 3600%, 1))
            If APCnt(2) > 0 Then APCnt(2) = (Math.Round(APCnt(2) / 3600%, 1))
            If APCnt(3) > 0 Then APCnt(3) = (Math.Round(APCnt(3) / 3600%, 1))
            If APCnt(4) > 0 Then APCnt(4) = (Math.Round(APCnt(4) / 3600%, 1))
            If APCnt(5) > 0 Then APCnt(5) = (Math.Round(APCnt(5) / 3600%, 1))
            If APCnt(6) > 0 Then APCnt(6) = (Math.Round(APCnt(6) / 3600%, 1))

            ' Picks the clock label that matches the clock the after-landing tick used for
            ' block_in, so the log states which time source the block-in value came from.
            Select Case My.Settings.SavedBlocks
                Case 0
                    InstType = " Local Time (System)"
                Case 1
                    InstType = " Local Time (Flight Sim)"
                Case 2
                    InstType = " Zulu Time (Flight Sim)"
            End Select

            ' Every row is appended to the log named by myFlight.file_name with mode 1. The rows
            ' continue the table that earlier parts of the log were written into.
            WriteToFlightLog("<tr><td height='19' width='31%'>Block In Time:</td><td height='19' width='68%'>" & myFlight.block_in & InstType & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Aircraft CLW @ Block In:</td><td height='19' width='68%'>" & mySimData.sim_clw & " lbs</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Fuel Onboard @ Block In:</td><td height='19' width='68%'>" & Math.Round(CDec(mySimData.sim_clw - mySimData.sim_zfw), 0) & " lbs</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'><b>FLIGHT INFORMATION</b></td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>VR Speed:</td><td height='19' width='68%'>" & myFlight.vr & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>V2 Speed:</td><td height='19' width='68%'>" & myFlight.v2 & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Speed @ Touchdown:</td><td height='19' width='68%'>" & myFlight.land_speed & "</td></tr>", 1, myFlight.file_name)
            ' Touchdown vertical speed is reported as the average VSValue / VSCount, rounded to
            ' whole feet per minute.
            WriteToFlightLog("<tr><td height='19' width='31%'>VS @ Touchdown:</td><td height='19' width='68%'>" & Math.Round(VSValue / VSCount, 0) & "</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>AP Time:</td><td height='19' width='68%'>" & APCnt(0) & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>AP NAV Hold:</td><td height='19' width='68%'>" & APCnt(1) & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>AP HDG Hold:</td><td height='19' width='68%'>" & APCnt(2) & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>AP ALT Hold:</td><td height='19' width='68%'>" & APCnt(3) & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>AT ARM:</td><td height='19' width='68%'>" & APCnt(4) & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>AT Spd Hold:</td><td height='19' width='68%'>" & APCnt(5) & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>AT Mach Hold:</td><td height='19' width='68%'>" & APCnt(6) & "</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>Total Flight Time:</td><td height='19' width='68%'>" & myFlight.f_hours & " hrs</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Total Flight Miles:</td><td height='19' width='68%'>" & myFlight.f_miles & " miles</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Pilot Rating:</td><td height='19' width='68%'>" & myFlight.pilot_rating & "</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>FINANCIALS</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Flight Revenue:</td><td height='19' width='68%'><b>" & myFlight.flight_gross & "</b></td></tr>", 1, myFlight.file_name)

            ' A fuel cost of zero or less is written as a hedged zero, with no minus sign.
            If (myFlight.fuel_cost > 0) Then
                WriteToFlightLog("<tr><td height='19' width='31%'>Fuel:</td><td height='19' width='68%'>-" & myFlight.fuel_cost & "</td></tr>", 1, myFlight.file_name)
            Else
                WriteToFlightLog("<tr><td height='19' width='31%'>Fuel:</td><td height='19' width='68%'>0 (Hedged)</td></tr>", 1, myFlight.file_name)
            End If

            WriteToFlightLog("<tr><td height='19' width='31%'>Labor:</td><td height='19' width='68%'>-" & myFlight.labor & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Airframe:</td><td height='19' width='68%'>-" & myFlight.airframe & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Terminal Rents:</td><td height='19' width='68%'>-" & myFlight.terminal & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Professional Services:</td><td height='19' width='68%'>-" & myFlight.proserv & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Food & Beverage:</td><td height='19' width='68%'>-" & myFlight.food & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Landing Fees:</td><td height='19' width='68%'>-" & myFlight.landingfee & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Maintenance:</td><td height='19' width='68%'>-" & myFlight.maint & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Aircraft Insurance:</td><td height='19' width='68%'>-" & myFlight.acinsur & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Non Aircraft Insur:</td><td height='19' width='68%'>-" & myFlight.nonacinsur & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Commissions:</td><td height='19' width='68%'>-" & myFlight.commissions & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Communications:</td><td height='19' width='68%'>-" & myFlight.communications & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Advertisments:</td><td height='19' width='68%'>-" & myFlight.advert & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Utilities:</td><td height='19' width='68%'>-" & myFlight.utilities & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Other Operation Costs:</td><td height='19' width='68%'>-" & myFlight.otherops & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Transportation Fees:</td><td height='19' width='68%'>-" & myFlight.transport & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Fare Tax:</td><td height='19' width='68%'>-" & myFlight.tax_fare & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Segment Fees:</td><td height='19' width='68%'>-" & myFlight.tax_segment & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Security Fees:</td><td height='19' width='68%'>-" & myFlight.tax_security & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Facility Fees:</td><td height='19' width='68%'>-" & myFlight.tax_facility & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Cargo Waybill Tax:</td><td height='19' width='68%'>-" & myFlight.tax_cargo & "</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'>Flight Net:</td><td height='19' width='68%'><b>" & myFlight.flight_net & "</b></td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)
            WriteToFlightLog("<tr><td height='19' width='31%'><b>PASSENGER/CUSTOMER FEEDBACK</b></td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='99%' colspan='2'>", 1, myFlight.file_name)

            ' The feedback rows, and the closing tags for the table, body and document, are
            ' written only when at least one rating entry exists.
            If myFlight.penalty_rating.Length > 0 Then

                penDisc = Split(myFlight.penalty_disc, ",")
                penType = Split(myFlight.penalty_type, ",")
                penRating = Split(myFlight.penalty_rating, ",")
                penMaint = Split(myFlight.penalty_maint, ",")

                ' Splitting a comma-terminated list leaves an empty last element, so the loop
                ' stops at UBound - 1. For example, "a,b," splits into three elements, and only
                ' "a" and "b" are written.
                For cnt = 0 To UBound(penDisc) - 1
                    WriteToFlightLog(penDisc(cnt) & " (" & penRating(cnt) & ") (" & penMaint(cnt) & ")<br>", 1, myFlight.file_name)
                Next
                WriteToFlightLog("</td></tr><tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)
                WriteToFlightLog("<tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)
                WriteToFlightLog("<tr><td height='19' width='99%' colspan='2'>Created By IXLETEC - http://www.flightreports.example (c) Contoso Ltd</td></tr></table></body></html>", 1, myFlight.file_name)

            End If

            ' The upload panel, with the log loaded in the browser, is shown only when GenerateXML
            ' succeeds. Otherwise the form stays as it is and no status message is set.
            If GenerateXML(PositionID) = True Then

                TSStatus.Text = "Flight Saved and Ready For Upload..."

                pnlUpload.Visible = True

                lbl_UploadTab.Text = "Flight " & myFlight.flightnum & " Completed"
                ' Loads the HTML log from the Flights folder under the startup path, named after
                ' PositionID.
                wbLogs.Navigate(Application.StartupPath & "\Flights\" & PositionID & ".htm")
                tcACARS.Visible = False

                pnlPreFlight.Visible = False
                cmdUploadFlights.Enabled = True

            End If

        Catch ex As Exception
            Dim errHandle As New ErrorLogger
            errHandle.WriteToErrorLog(ex.Message, ex.StackTrace, "Process End Flight")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try


    End Sub
#End Region

    ''' <summary>
    ''' Hides the upload panel. After an upload, the panel is hidden and FlightsUploaded is cleared
    ''' only if Refresh_PilotData succeeds; otherwise the panel stays open.
    ''' </summary>
    Private Sub cmdCloseLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If FlightsUploaded = True Then

            If Refresh_PilotData() = True Then
                FlightsUploaded = False
                Me.pnlUpload.Visible = False
            End If

        Else
            Me.pnlUpload.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Swaps the upload panel for the options panel.
    ''' </summary>
    Private Sub cmdClientOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClientOptions.Click

        pnlUpload.Visible = False
        pnlOptions.Visible = True

    End Sub

    ''' <summary>
    ''' This handler is the one bound to cmdCloseLogs.Click, and it applies the same rule. If
    ''' Refresh_PilotData fails after an upload, the flag stays set and the panel stays visible, so
    ''' the next click retries the refresh.
    ''' </summary>
    Private Sub cmdCloseLogs_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCloseLogs.Click

        If FlightsUploaded = True Then

            If Refresh_PilotData() = True Then
                FlightsUploaded = False
                Me.pnlUpload.Visible = False
            End If

        Else
            Me.pnlUpload.Visible = False
        End If

    End Sub

#End Region

End Class
