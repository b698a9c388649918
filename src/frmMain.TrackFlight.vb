' Runs once per tick of the flight-tracking timer, turning a fresh snapshot of simulator data into
' screen labels, flight-record fields, HTML flight-log rows and penalty entries. Each tick pulls
' data with FSUIPC_Process_All and fills mySimData. It then takes one of two paths. The on-ground
' path records block-on details once, guarded by LandCheck, and hands control to tmrAfterLanding
' when ground speed drops below 30. The airborne path keeps status, flight time, penalty latches,
' vertical-speed samples, log and position-report counters and autopilot tallies. The form-level
' fields those counters and latches live in persist from tick to tick.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Tick counts are read as seconds: flight time is MainFltCnt / 3600. Any exception ends the
    ''' tick early and is written to the error log. The timer is not stopped, so the next tick tries
    ''' again.
    ''' </summary>
    Private Sub tmrTrackFlight_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTrackFlight.Tick
        'Read FSUIPC Data
        Try

            'Set the string for zulu or local time
            Dim strLOTC As String = ""
            'Declare needed variables
            Dim strLines() As String
            ' Loop index used only when the comma-separated penalty descriptions are split into
            ' lines for txt_Dynamics.
            Dim i As Integer

            'FSUIPC OK, Write Position Data
            If FSUIPC_Process_All() = True Then

                'write to form
                lbl_FuelBurned.Text = (myFlight.fuel_loaded) - (mySimData.sim_clw - mySimData.sim_zfw)
                ' Everything inside this block runs only when FSUIPC_Process_All returns True; on
                ' False the tick goes straight to CheckRadio. Miles left is the straight-line "M"
                ' distance from the current position to the arrival coordinates, rounded to whole
                ' miles.
                lbl_MilesLeft.Text = Math.Round(distance(mySimData.sim_latitude, mySimData.sim_longitude, myFlight.arlat, myFlight.arlon, "M"), 0)
                ' Miles flown is the straight-line distance from the departure point, not the path
                ' actually flown, so a detour or holding pattern does not add to it.
                lbl_MilesFlown.Text = Math.Round(distance(myFlight.delat, myFlight.delon, mySimData.sim_latitude, mySimData.sim_longitude, "M"), 0)

                ' Latitude and longitude are shown to six decimals, the same precision used later
                ' in the "P" position rows of the flight log.
                lbl_Latitude.Text = Math.Round(mySimData.sim_latitude, 6)
                lbl_Longitude.Text = Math.Round(mySimData.sim_longitude, 6)
                lbl_Heading.Text = mySimData.sim_hdg
                lbl_Altitude.Text = mySimData.sim_altitude & " :: " & mySimData.sim_vs & " fpm"
                lbl_TAS.Text = mySimData.sim_tas
                lbl_IAS.Text = mySimData.sim_ias
                lbl_Mach.Text = mySimData.sim_mach
                lbl_GS.Text = mySimData.sim_gs

                'Calculate Variables
                myFlight.fuel_burned = (myFlight.fuel_loaded) - (mySimData.sim_clw - mySimData.sim_zfw)
                ' Recomputes the same rounded distance as the label above and stores it in
                ' MilesFlown and f_miles. fuel_burned, set just above, is fuel_loaded minus the
                ' fuel now on board, where fuel on board is CLW minus ZFW.
                MilesFlown = Math.Round(distance(myFlight.delat, myFlight.delon, mySimData.sim_latitude, mySimData.sim_longitude, "M"), 0)
                myFlight.f_miles = MilesFlown
                ' Remaining miles are measured against the planned distance emiles, not the
                ' straight-line distance to arrival shown on lbl_MilesLeft. For example, emiles
                ' 500 and 320 miles flown give 180.
                Dim MilesLeft As Integer = myFlight.emiles - MilesFlown
                ' Hours left at current ground speed: 180 miles at 360 knots gives 0.5. VB's "/"
                ' always divides in floating point, so zero ground speed gives Infinity rather
                ' than an exception.
                Dim TimeLeft As Double = Math.Round((MilesLeft / mySimData.sim_gs), 1)

                ' Any tick with the on-ground flag set takes the landing path, and the airborne
                ' checks below are skipped entirely. Flight time, penalties, logging and position
                ' reports therefore stop while the aircraft is on the ground.
                If mySimData.sim_on_ground = 1 Then
                    'Check to see if aircraft already landed before
                    If LandCheck = False Then
                        ' The SavedBlocks setting picks the clock for block-on time: 0 is system
                        ' time, 1 is simulator local time, 2 is simulator zulu time. Any other
                        ' value leaves block_on unchanged and strLOTC empty.
                        Select Case My.Settings.SavedBlocks
                            Case 0
                                'System Time
                                myFlight.block_on = GetTime()
                                strLOTC = " Local Time (System)"
                            Case 1
                                'Flight Sim Local
                                myFlight.block_on = mySimData.sim_fstime
                                strLOTC = " Local Time (Flight Sim)"
                            Case 2
                                'Flight Sim Zulu
                                myFlight.block_on = mySimData.sim_ztime
                                strLOTC = " Zulu Time (Flight Sim)"
                        End Select

                        ' Landing sets FlightStatus to 4. The airborne path sets 3 or 6 on each
                        ' tick.
                        FlightStatus = 4

                        ' Precipitation type chooses the weather word, and the level then adds a
                        ' prefix and a bonus. For example, type 1 with level 3 gives "Moderate
                        ' Rain" and adds 5 to pilot_rating. A type outside 0–2 leaves landweather
                        ' holding its earlier value, which the prefix is then added to.
                        If mySimData.sim_precip_lvl > 0 Then

                            Select Case mySimData.sim_precip_type
                                Case 0
                                    myFlight.landweather = "Clear"
                                Case 1
                                    myFlight.landweather = "Rain"
                                Case 2
                                    myFlight.landweather = "Snow"
                            End Select

                            ' Levels 1 through 5 each give the same +5 bonus. A level above 5
                            ' keeps the bare type word and gives no bonus.
                            Select Case mySimData.sim_precip_lvl
                                Case 0
                                    myFlight.landweather = "Clear"
                                Case 1
                                    myFlight.landweather = "Light " & myFlight.landweather
                                    ' The four penalty strings are parallel, comma-terminated
                                    ' lists. Every entry appends exactly one item to each, so the
                                    ' items stay aligned by position. Type "0" marks this entry as
                                    ' a bonus, and the rating text must match the amount added to
                                    ' pilot_rating.
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers are pleased for a good arrival in bad weather,"
                                    myFlight.penalty_type = myFlight.penalty_type & "0,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "5,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating + 5
                                Case 2
                                    myFlight.landweather = "Light To Moderate " & myFlight.landweather
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers are pleased for a good arrival in bad weather,"
                                    myFlight.penalty_type = myFlight.penalty_type & "0,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "5,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating + 5
                                Case 3
                                    myFlight.landweather = "Moderate " & myFlight.landweather
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers are pleased for a good arrival in bad weather,"
                                    myFlight.penalty_type = myFlight.penalty_type & "0,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "5,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating + 5
                                Case 4
                                    myFlight.landweather = "Moderate To Heavy " & myFlight.landweather
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers are pleased for a good arrival in bad weather,"
                                    myFlight.penalty_type = myFlight.penalty_type & "0,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "5,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating + 5
                                Case 5
                                    myFlight.landweather = "Heavy " & myFlight.landweather
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers are pleased for a good arrival in bad weather,"
                                    myFlight.penalty_type = myFlight.penalty_type & "0,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "5,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating + 5
                            End Select
                        Else
                            ' With no precipitation the landing weather is "Clear" and no bonus
                            ' entry is added.
                            myFlight.landweather = "Clear"
                        End If

                        'Add landing weather information into database
                        myFlight.landvis = Math.Round(mySimData.sim_vis, 0) & " SM"
                        ' The landing rate is the mean of the vertical speeds sampled on airborne
                        ' ticks below 500 ft radio altitude. For example, samples summing to -1500
                        ' over 3 ticks give -500.
                        myFlight.land_rate = Math.Round((VSValue / VSCount), 0)
                        ' Speed is captured on the first on-ground tick only, because LandCheck
                        ' blocks this section afterwards.
                        myFlight.land_speed = mySimData.sim_ias

                        'Write to form
                        lbl_BlockOn.Text = myFlight.block_on
                        ' From here on the status on screen and in the flight record stays
                        ' "Landed" until the taxi-speed check below replaces it.
                        lbl_Status.Text = "Landed"
                        myFlight.f_status = "Landed"

                        'Write to Flight Log File
                        WriteToFlightLog("</td></tr>" & _
                                      "<tr>" & _
                                      "<td height='19' width='99%' colspan='2'>[END DATA ENROUTE]</td>" & _
                                      "</tr>", 1, myFlight.file_name)


                        ' The call just before this closes the en-route data cell and row of the
                        ' HTML log. The block-on rows must follow it so the table stays well
                        ' formed. Blank spacer rows come before and after the block-on summary.
                        WriteToFlightLog("<tr>" & _
                                         "<td height='19' width='31%'>&nbsp;</td>" & _
                                         "<td height='19' width='68%'>&nbsp;</td>" & _
                                         "</tr>", 1, myFlight.file_name)

                        ' strLOTC names the clock chosen by SavedBlocks. It is empty when the
                        ' setting was outside 0–2.
                        WriteToFlightLog("<tr>" & _
                                         "<td height='19' width='31%'>Block On Time:</td>" & _
                                         "<td height='19' width='68%'>" & myFlight.block_on & strLOTC & "</td>" & _
                                         "</tr>", 1, myFlight.file_name)

                        WriteToFlightLog("<tr>" & _
                                         "<td height='19' width='31%'>Aircraft CLW @ Block On:</td>" & _
                                         "<td height='19' width='68%'>" & mySimData.sim_clw & " lbs</td>" & _
                                         "</tr>", 1, myFlight.file_name)

                        ' Fuel on board is CLW minus ZFW, rounded to whole pounds. For example,
                        ' 150000 minus 142000 gives 8000 lbs; with 10000 lbs loaded, the burn
                        ' shown above is 2000.
                        WriteToFlightLog("<tr>" & _
                                         "<td height='19' width='31%'>Fuel Onboard @ Block On:</td>" & _
                                         "<td height='19' width='68%'>" & Math.Round((mySimData.sim_clw - mySimData.sim_zfw), 0) & " lbs</td>" & _
                                         "</tr>", 1, myFlight.file_name)

                        ' Visibility is rounded to whole statute miles, matching landvis stored
                        ' just above.
                        WriteToFlightLog("<tr>" & _
                                         "<td height='19' width='31%'>Weather @ Block On:</td>" & _
                                         "<td height='19' width='68%'>" & myFlight.landweather & " / Visibility " & Math.Round(mySimData.sim_vis, 0) & " SM</td>" & _
                                         "</tr>", 1, myFlight.file_name)

                        ' After this spacer row the landing fee is CLW / 2000 × 1.9, rounded to
                        ' cents. For example, 150000 lbs gives 75 × 1.9 = 142.50. LandCheck is set
                        ' only at the end of this block, so an exception partway through repeats
                        ' the block, and its log rows, on the next tick.
                        WriteToFlightLog("<tr>" & _
                                         "<td height='19' width='31%'>&nbsp;</td>" & _
                                         "<td height='19' width='68%'>&nbsp;</td>" & _
                                         "</tr>", 1, myFlight.file_name)

                        'Calculate Landing Fee
                        myFlight.landingfee = Math.Round(((mySimData.sim_clw / 2000) * 1.9), 2)

                        'Write To Screen
                        WriteMessage("System Notice:" & vbLf & "Block On Time Set")

                        'Set check
                        LandCheck = True

                    End If

                    'Check to see if aircraft slowed down to taxi speed
                    If mySimData.sim_gs < 30 Then
                        'Write to form
                        lbl_Status.Text = "Taxi To Gate"
                        ' This check runs on every on-ground tick, including the one that set
                        ' block-on. A touchdown already below 30 knots hands off at once.
                        myFlight.f_status = "Taxi To Gate"

                        'Turn off tracking place in landing sequence
                        tmrTrackFlight.Enabled = False
                        ' Turning this timer off and tmrAfterLanding on hands the rest of the
                        ' landing sequence to that timer. No further tracking ticks run here.
                        tmrAfterLanding.Enabled = True
                    End If

                Else

                    'Check to see if time left is greater than estimated left
                    If TimeLeft > myFlight.etime Then
                        ' FlightStatus becomes 6 when the hours left at current ground speed
                        ' exceed etime, and 3 otherwise. Zero ground speed gives infinite time
                        ' left, so the status is 6.
                        FlightStatus = 6
                    Else
                        FlightStatus = 3
                    End If

                    ' Vertical speed above 100 fpm shows Climbing and below -100 shows Descending.
                    If mySimData.sim_vs > 100 Then
                        'Write to form
                        lbl_Status.Text = "Climbing"
                        myFlight.f_status = "Climbing"

                    ElseIf mySimData.sim_vs < -100 Then
                        'Write to form
                        lbl_Status.Text = "Descending"
                        myFlight.f_status = "Descending"

                    ElseIf mySimData.sim_vs < 100 Or mySimData.sim_vs > -100 Then
                        'Write to form
                        lbl_Status.Text = "Cruising"
                        myFlight.f_status = "Cruising"

                    End If

                    ' Paused ticks add no flight time. For example, 5400 unpaused ticks give 5400
                    ' / 3600 = 1.5 hours, rounded to one decimal.
                    If mySimData.sim_paused = 0 Then
                        'Count the Flight time seconds
                        MainFltCnt += 1
                        myFlight.f_hours = Math.Round((MainFltCnt / 3600), 1)
                        'Write to form
                        lbl_FlightTime.Text = myFlight.f_hours
                        lbl_FTBig.Text = "Flight Time: " & myFlight.f_hours & " hrs"
                    End If


                    'Verify Gear Condition
                    If mySimData.sim_radioalt > 25 Then

                        'Gear Status
                        If myFlight.GearStatus <> mySimData.sim_gear_status Then
                            ' Gear and flap changes are logged only above 25 ft radio altitude.
                            ' Below that, the stored state is not updated, so a change is logged
                            ' once the aircraft is above 25 ft again. "N," rows are event lines;
                            ' "P," rows written further down carry position.
                            myFlight.GearStatus = mySimData.sim_gear_status
                            ' A True gear status is logged as gear up. The overspeed check below
                            ' likewise treats False as gear extended.
                            If myFlight.GearStatus = True Then
                                WriteToFlightLog("N," & GetTime() & ",Gear Up " & mySimData.sim_ias & " IAS<br>", 1, myFlight.file_name)
                            Else
                                WriteToFlightLog("N," & GetTime() & ",Gear Down " & mySimData.sim_ias & " IAS<br>", 1, myFlight.file_name)
                            End If
                        End If


                        'Flap Status
                        If myFlight.FlapStatus <> mySimData.sim_cur_flaps Then
                            myFlight.FlapStatus = mySimData.sim_cur_flaps
                            ' The row records the new flap value with the indicated airspeed at
                            ' the moment of change.
                            WriteToFlightLog("N," & GetTime() & ",Flaps " & myFlight.FlapStatus & " -- " & mySimData.sim_ias & " IAS<br>", 1, myFlight.file_name)
                        End If

                        'Verify Banking
                        If mySimData.sim_bank > 40 Or mySimData.sim_bank < -40 Then
                            ' The penalty is charged once, then BankCheck blocks further charges
                            ' until the counter block below clears it. BCnt is raised here and
                            ' again in the counter block on the same tick. As a result, a bank
                            ' held beyond 40 degrees is charged once every 60 ticks. A flight type
                            ' (f_type) other than SP or SC charges nothing and never sets the latch.
                            If BankCheck = False Then
                                Select Case myFlight.f_type
                                    Case "SP"
                                        myFlight.penalty_disc = myFlight.penalty_disc & "Passengers were annoyed and scared at your excessive bank angle during flight,"
                                        myFlight.penalty_type = myFlight.penalty_type & "1,"
                                        myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                        myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                        myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                        BankCheck = True
                                        BCnt += 1
                                    Case "SC"
                                        myFlight.penalty_disc = myFlight.penalty_disc & "Some of your cargo has been damaged by your excessive band angle during flight,"
                                        myFlight.penalty_type = myFlight.penalty_type & "1,"
                                        myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                        myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                        myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                        BankCheck = True
                                        BCnt += 1
                                End Select

                            End If
                        End If

                    End If

                    'Verify PItch
                    If mySimData.sim_pitch > 40 Then
                        ' A nose-up pitch above 40 and a nose-down pitch below -40 share one
                        ' latch, PitchCheck, and one counter, PCnt. At most one pitch penalty is
                        ' charged per 60-tick window, whichever direction comes first. As with
                        ' bank, a flight type other than SP or SC is never charged.
                        If PitchCheck = False Then
                            Select Case myFlight.f_type
                                Case "SP"
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers were frightened by your excessive dive,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                    PitchCheck = True
                                    PCnt += 1
                                Case "SC"
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Some cargo was damaged by your excessive dive,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                    PitchCheck = True
                                    PCnt += 1
                            End Select
                        End If
                    End If

                    ' The message texts for the two pitch directions are kept exactly as written.
                    ' Both charge the same -5.25.
                    If mySimData.sim_pitch < -40 Then
                        If PitchCheck = False Then
                            Select Case myFlight.f_type
                                Case "SP"
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers were frightened by your excessive climb,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                    PitchCheck = True
                                    PCnt += 1
                                Case "SC"
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Some cargo was damaged by your excessive climb,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                    PitchCheck = True
                                    PCnt += 1
                            End Select
                        End If
                    End If

                    'Verify G Forces
                    If mySimData.sim_gforce > 2 Or mySimData.sim_gforce < 0 Then
                        ' G load above 2 or below 0 is charged once per window through GForceCheck
                        ' and GFCnt, for SP and SC flights only.
                        If GForceCheck = False Then
                            Select Case myFlight.f_type
                                Case "SP"
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Passengers were frightened by your excessive G Forces,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                    GForceCheck = True
                                    GFCnt += 1
                                Case "SC"
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Some cargo was damaged by your excessive G Forces,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-5.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 5.25

                                    GForceCheck = True
                                    GFCnt += 1
                            End Select
                        End If
                    End If

                    'Verify Gear using knots
                    If mySimData.sim_gear_status = False Then
                        If mySimData.sim_ias > 255 Then
                            If mySimData.sim_ias > 305 Then
                                If GearCheck = False Then
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Gear were extended beyond 300 knots some major damage has occured,"
                                    myFlight.penalty_type = myFlight.penalty_type & "2,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-8.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0.05,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 8.25

                                    GearCheck = True
                                    GCnt += 1
                                End If
                            Else
                                If GearCheck = False Then
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Gear were extended beyond 250 knots some damage has occured,"
                                    myFlight.penalty_type = myFlight.penalty_type & "2,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-8.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0.05,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 8.25

                                    GearCheck = True
                                    GCnt += 1
                                End If
                            End If
                        End If
                    End If

                    'Verify Flaps using knots
                    If mySimData.sim_cur_flaps > 0 Then
                        ' Flaps set above 0 are charged at IAS above 285. Above 305 the "major
                        ' damage" text is used. Both cases charge -8.25 and maintenance 0.05 under
                        ' penalty type 1.
                        If mySimData.sim_ias > 285 Then
                            If mySimData.sim_ias > 305 Then
                                If FlapCheck = False Then
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Flaps were extended beyond 300 knots some major damage has occured,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-8.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0.05,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 8.25

                                    FlapCheck = True
                                    FCnt += 1
                                End If
                            Else
                                If FlapCheck = False Then
                                    myFlight.penalty_disc = myFlight.penalty_disc & "Flaps were extended beyond 280 knots some damage has occured,"
                                    myFlight.penalty_type = myFlight.penalty_type & "1,"
                                    myFlight.penalty_rating = myFlight.penalty_rating & "-8.25,"
                                    myFlight.penalty_maint = myFlight.penalty_maint & "0.05,"
                                    myFlight.pilot_rating = myFlight.pilot_rating - 8.25

                                    FlapCheck = True
                                    FCnt += 1
                                End If
                            End If
                        End If
                    End If

                    'Checking Counters
                    If BankCheck = True Then
                        ' The counter blocks run only after all checks, so a latch set on this
                        ' tick advances its counter on the same tick. Once a counter reaches 60 it
                        ' goes back to 0 and its latch clears. A condition still present on the
                        ' next tick is then charged again.
                        If BCnt = 60 Then
                            BCnt = 0
                            BankCheck = False
                        Else
                            BCnt += 1
                        End If
                    End If

                    If PitchCheck = True Then
                        If PCnt = 60 Then
                            PCnt = 0
                            PitchCheck = False
                        Else
                            PCnt += 1
                        End If
                    End If

                    If GForceCheck = True Then
                        If GFCnt = 60 Then
                            GFCnt = 0
                            GForceCheck = False
                        Else
                            GFCnt += 1
                        End If
                    End If

                    ' Gear and flap latches follow the same 60-count cycle as the others. Each
                    ' keeps its own counter, so different penalties do not share a window.
                    If GearCheck = True Then
                        If GCnt = 60 Then
                            GCnt = 0
                            GearCheck = False
                        Else
                            GCnt += 1
                        End If
                    End If

                    If FlapCheck = True Then
                        If FCnt = 60 Then
                            FCnt = 0
                            FlapCheck = False
                        Else
                            FCnt += 1
                        End If
                    End If

                    'Display penalty and turbulance information
                    txt_Dynamics.Text = ""
                    ' The box is rebuilt on every airborne tick. The check uses penalty_rating,
                    ' which is non-empty exactly when penalty_disc is, because entries are
                    ' appended in step.
                    If myFlight.penalty_rating.Length > 0 Then

                        txt_Dynamics.Text = ""
                        strLines = Split(myFlight.penalty_disc, ",")
                        For i = 0 To UBound(strLines) - 1
                            txt_Dynamics.Text = txt_Dynamics.Text & strLines(i) & vbNewLine
                        Next
                    End If

                    ' Turbulence levels 1–5 add one line after the penalties. Any other value adds
                    ' nothing.
                    If mySimData.sim_turbulance > 0 Then
                        Select Case mySimData.sim_turbulance
                            Case 1
                                txt_Dynamics.Text = txt_Dynamics.Text & "Passengers are coping with the slight turbulance" & vbNewLine
                            Case 2
                                txt_Dynamics.Text = txt_Dynamics.Text & "Passengers are coping with the slight to moderate turbulance" & vbNewLine
                            Case 3
                                txt_Dynamics.Text = txt_Dynamics.Text & "Passengers are worried about the moderate turbulance" & vbNewLine
                            Case 4
                                txt_Dynamics.Text = txt_Dynamics.Text & "Passengers are frightened about the moderate to heavy turbulance" & vbNewLine
                            Case 5
                                txt_Dynamics.Text = txt_Dynamics.Text & "Passengers are very scared about the heavy turbulance" & vbNewLine
                        End Select
                    End If

                    'Load Landing/Takeoff VVI variables
                    If mySimData.sim_radioalt < 500 Then
                        ' Samples are taken on every airborne tick below 500 ft radio altitude,
                        ' during the climb-out as well as the approach. This handler never resets
                        ' them, so the landing rate averages both.
                        VSValue += mySimData.sim_vs

                        VSCount += 1
                    End If

                    'Write track data variables to the log file
                    If LogCnt = 180 Then

                        'Log Values
                        WriteToFlightLog("P," & GetTime() & "," & _
                                         Math.Round(mySimData.sim_latitude, 6) & "," & _
                                         Math.Round(mySimData.sim_longitude, 6) & "," & _
                                         mySimData.sim_hdg & "," & _
                                         mySimData.sim_tas & "," & _
                                         mySimData.sim_gs & "," & _
                                         mySimData.sim_altitude & "<br>", 1, myFlight.file_name)

                        'Reset the log count
                        LogCnt = 0
                    Else
                        ' A "P" row is written when LogCnt reaches 180, then the count restarts at
                        ' 0. This gives one position row every 181 airborne ticks.
                        LogCnt += 1
                    End If

                    'Send website information
                    If PosCnt = 30 Then
                        ' A position report is sent every 31st airborne tick. PosCnt resets
                        ' whether the send succeeds or fails, so a failed report is not retried
                        ' until the next full cycle.
                        If SendPosStatus() = True Then
                            PosCnt = 0

                            'Write Position Update Message
                            TSPosition.Text = "Last Position Update: " & GetTime()
                        Else
                            PosCnt = 0

                            'Write Position Update Message
                            TSPosition.Text = "Last Position Update: ERR"
                        End If
                    Else
                        PosCnt += 1
                    End If

                    'Autopilot Status Check and Counter
                    If mySimData.sim_ap_master = 1 Then
                        ' Each APCnt slot counts airborne ticks with one mode engaged: 0 master, 1
                        ' nav, 2 heading, 3 altitude, 4 autothrottle arm, 5 IAS, 6 Mach.
                        APCnt(0) += 1
                    End If

                    If mySimData.sim_ap_nav = 1 Then
                        APCnt(1) += 1
                    End If

                    If mySimData.sim_ap_hdg = 1 Then
                        APCnt(2) += 1
                    End If

                    If mySimData.sim_ap_alt = 1 Then
                        APCnt(3) += 1
                    End If

                    If mySimData.sim_at_arm = 1 Then
                        APCnt(4) += 1
                    End If

                    If mySimData.sim_at_ias = 1 Then
                        APCnt(5) += 1
                    End If

                    If mySimData.sim_at_mach = 1 Then
                        APCnt(6) += 1
                    End If



                    'Calculate Salary/Expenses
                    If CalcCosts() = True Then

                        'Find highest G Forces
                        If mySimData.sim_gforce > MaxGForce Then
                            ' Maximum and minimum G are tracked only on ticks where CalcCosts
                            ' returns True. The status bar then shows the tick count, pitch, bank,
                            ' those G extremes, and the overspeed and stall values.
                            MaxGForce = mySimData.sim_gforce
                        End If

                        If mySimData.sim_gforce < MinGForce Then
                            MinGForce = mySimData.sim_gforce
                        End If

                        'Write to form
                        TSStatus.Text = "ACARS Running: (" & MainFltCnt & ") " & mySimData.sim_pitch & " " & _
                                                        mySimData.sim_bank & " " & MaxGForce & " " & _
                                                        MinGForce & " " & mySimData.sim_overspeed & " " & _
                                                        mySimData.sim_stall
                    End If


                End If

            End If

            'Check Radio Message
            CheckRadio(1)

        Catch myError As Exception
            Dim log As New ErrorLogger

            ' CheckRadio sits inside the Try, so a failing tick skips it. The status text gains
            ' another warning on each failing tick.
            log.WriteToErrorLog(myError.Message, myError.StackTrace, "TMR Track Flt")

            'Write to form
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

End Class
