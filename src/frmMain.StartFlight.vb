' Runs the steps from a ready aircraft to engine start on the main form. A ready-check timer waits
' until the aircraft is ready and within 15 miles of the check position, then enables the start
' button. The start click copies the selected schedule entry into the shared myFlight record,
' works out loads and revenue, and fills the display. It also reports the flight with status "IF",
' lists runway navaids, resets FlightProgress to 0 and starts the preflight timer. The preflight
' timer builds the aircraft.cfg path and shows weights, while the engine-check timer moves
' FlightProgress from 0 to 3 and then enables the before-takeoff timer.
Option Strict On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick until both checks pass. Only then does it enable cmdStartFlight and stop
    ''' itself, so a plane that is not ready or is too far away is simply checked again on the next
    ''' tick.
    ''' </summary>
    Private Sub tmrCheckRdy_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheckRdy.Tick
        Try
            If IsPlaneReady() = True Then
                TSStatus.Text = "Checking if your aircraft is at correct airport, please stand by..."

                lblPFReadyToFly.Text = "YES"
                lblPFReadyToFly.ForeColor = Color.Green
                'check if plane is at airport, accuracy within 15 miles
                Dim milesAway As Integer
                ' The distance is in miles ("M"c), and CInt rounds half to even before the
                ' compare. For example, 14.5 miles becomes 14 and passes, 15.5 becomes 16 and
                ' fails, and 14.6 becomes 15 and also fails.
                milesAway = CInt(distance(ChkLat, ChkLon, mySimData.sim_latitude, mySimData.sim_longitude, "M"c))
                If milesAway < 15 Then
                    lblPFCorrectLocation.Text = "YES"
                    lblPFCorrectLocation.ForeColor = Color.Green
                    TSStatus.Text = StatusBarMessage(20)
                    cmdStartFlight.Enabled = True
                    ' Stopping the timer here keeps later ticks from rewriting the status bar
                    ' message that was just set.
                    tmrCheckRdy.Enabled = False
                End If
            End If
        Catch ex As Exception
            ' The timer is not disabled on error, so the next tick tries the whole check again.
            Dim _logger As New ErrorLogger
            _logger.WriteToErrorLog(ex.Message, ex.StackTrace, "TMR Check Ready")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

    ''' <summary>
    ''' Builds the flight from the schedule entry whose schid equals SelFltID, shows it, and
    ''' switches to the second preflight panel. Any exception is logged, and the cursor is always
    ''' restored afterwards.
    ''' </summary>
    Private Sub cmdStartFlight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdStartFlight.Click
        Me.Cursor = Cursors.WaitCursor
        pnlPreFlight.Visible = False
        pnlUpload.Visible = False
        Try
            'find schedule id and fill the flight object


            For i = 0 To UBound(mySchedule) - 1
                ' Exit For makes the first matching entry win. If no entry matches, myFlight keeps
                ' whatever it already held, and the display code below still runs.
                If mySchedule(i).schid = SelFltID Then
                    myFlight.va_id = myVAData.va_id
                    myFlight.fleet_id = mySchedule(i).fleetid
                    myFlight.sch_id = mySchedule(i).schid
                    ' Any type other than "SP" gets the cargo label, but passenger and cargo loads
                    ' are set only for "SP" and "SC".
                    If (mySchedule(i).schtype = "SP") Then
                        myFlight.sch_type = "SP - Scheduled Passenger"
                    Else
                        myFlight.sch_type = "SC - Scheduled Cargo"
                    End If
                    myFlight.hub_id = mySchedule(i).hubid
                    myFlight.rank_id = myPilotData.pilot_rankid
                    myFlight.flightnum = mySchedule(i).fltnum
                    myFlight.pname = myPilotData.pilot_fn & " " & myPilotData.pilot_ln
                    myFlight.rank = myPilotData.pilot_rankname
                    myFlight.pacctnum = myPilotData.pilot_an
                    myFlight.callsign = myPilotData.pilot_cs
                    myFlight.actail = mySchedule(i).actail
                    myFlight.acicao = mySchedule(i).acicao
                    myFlight.accruise = mySchedule(i).accruise
                    myFlight.acweight = mySchedule(i).acweight
                    myFlight.acname = mySchedule(i).acname
                    myFlight.deicao = mySchedule(i).deicao
                    myFlight.delat = mySchedule(i).delat
                    myFlight.delon = mySchedule(i).delon
                    myFlight.dename = mySchedule(i).dename
                    myFlight.detime = mySchedule(i).detime
                    myFlight.aricao = mySchedule(i).aricao
                    myFlight.arlat = mySchedule(i).arlat
                    myFlight.arlon = mySchedule(i).arlon
                    myFlight.arname = mySchedule(i).arname
                    myFlight.artime = mySchedule(i).artime
                    ' Block times start blank so a new flight carries no times from an earlier
                    ' one.
                    myFlight.acflown = ""
                    myFlight.block_out = ""
                    myFlight.block_off = ""
                    myFlight.block_on = ""
                    myFlight.block_in = ""

                    If mySchedule(i).schtype = "SP" Then
                        ' FlightShare entries are percentages, and Math.Round rounds half to even.
                        ' For example, 20 first-class seats at a share of 75 give 20 * 0.75 = 15
                        ' passengers, and 12.5 would round to 12.
                        myFlight.fcpax = CInt(Math.Round(mySchedule(i).fcseats * (FlightShare(0) * 0.01), 0))
                        myFlight.bcpax = CInt(Math.Round(mySchedule(i).bcseats * (FlightShare(1) * 0.01), 0))
                        myFlight.ecpax = CInt(Math.Round(mySchedule(i).ecseats * (FlightShare(2) * 0.01), 0))
                        ' Each passenger counts as 185 weight units, so 15 + 30 + 100 = 145
                        ' passengers gives 26825. PaxWeight is a form field that the preflight
                        ' timer later shows in lbl_wpax.
                        PaxWeight = (myFlight.fcpax + myFlight.bcpax + myFlight.ecpax) * 185
                        ' Passenger weight is taken from the scheduled cargo capacity first, and
                        ' what remains is scaled by FlightShare(3). For example, 40000 - 26825 =
                        ' 13175, and at 50 percent that is 6587.5, which rounds half to even to
                        ' 6588.
                        myFlight.cargo = mySchedule(i).cargo - PaxWeight
                        myFlight.cargo = CInt(Math.Round(myFlight.cargo * (FlightShare(3) * 0.01), 0))
                        ' When passengers outweigh the cargo capacity the result is negative, so
                        ' it is clamped to 0. In both branches CarWeight ends up equal to the
                        ' final cargo value.
                        If myFlight.cargo < 0 Then
                            myFlight.cargo = 0
                            CarWeight = myFlight.cargo
                        Else
                            CarWeight = myFlight.cargo
                        End If
                    ElseIf mySchedule(i).schtype = "SC" Then
                        myFlight.fcpax = 0
                        myFlight.bcpax = 0
                        myFlight.ecpax = 0
                        ' Cargo flights have no passengers, so the whole scheduled cargo capacity
                        ' is scaled by FlightShare(3).
                        myFlight.cargo = CInt(Math.Round(mySchedule(i).cargo * (FlightShare(3) * 0.01), 0))
                        If myFlight.cargo < 0 Then
                            myFlight.cargo = 0
                            CarWeight = myFlight.cargo
                        Else
                            CarWeight = myFlight.cargo
                        End If
                    End If
                    ' Revenue for each class is the head count times the ticket price, rounded to
                    ' cents. For example, 15 * 250 = 3750.00; cargo revenue uses the cargo amount
                    ' the same way.
                    myFlight.fcrev = Math.Round(myFlight.fcpax * mySchedule(i).fctick, 2)
                    myFlight.bcrev = Math.Round(myFlight.bcpax * mySchedule(i).bctick, 2)
                    myFlight.ecrev = Math.Round(myFlight.ecpax * mySchedule(i).ectick, 2)
                    myFlight.crev = Math.Round(myFlight.cargo * mySchedule(i).ctick, 2)
                    ' Estimated time and miles come from the schedule, while the flown hours,
                    ' miles and date start at zero or blank.
                    myFlight.asm = mySchedule(i).asm
                    myFlight.etime = mySchedule(i).etime
                    myFlight.emiles = mySchedule(i).emiles
                    myFlight.f_hours = 0
                    myFlight.f_miles = 0
                    myFlight.f_date = ""
                    myFlight.f_type = mySchedule(i).schtype
                    'costs
                    myFlight.labor = 0
                    ' Every cost, tax, fuel, autopilot and landing field starts at zero, so no
                    ' figures from an earlier flight remain in the shared record.
                    myFlight.airframe = 0
                    myFlight.terminal = 0
                    myFlight.proserv = 0
                    myFlight.food = 0
                    myFlight.landingfee = 0
                    myFlight.maint = 0
                    myFlight.acinsur = 0
                    myFlight.nonacinsur = 0
                    myFlight.commissions = 0
                    myFlight.communications = 0
                    myFlight.advert = 0
                    myFlight.utilities = 0
                    myFlight.otherops = 0
                    myFlight.transport = 0
                    myFlight.simrate = 0
                    myFlight.tax_fare = 0
                    myFlight.tax_segment = 0
                    myFlight.tax_security = 0
                    myFlight.tax_facility = 0
                    myFlight.tax_cargo = 0
                    ' Gross is the sum of the four revenue figures. Net stays 0 at this point.
                    myFlight.flight_gross = myFlight.fcrev + myFlight.bcrev + myFlight.ecrev + myFlight.crev
                    myFlight.flight_net = 0
                    myFlight.fuel_loaded = 0
                    myFlight.fuel_burned = 0
                    myFlight.fuel_cost = 0
                    myFlight.pilot_pay = 0
                    myFlight.ap_master = 0
                    myFlight.ap_nav = 0
                    myFlight.ap_hdg = 0
                    myFlight.ap_alt = 0
                    myFlight.at_arm = 0
                    myFlight.at_ias = 0
                    myFlight.at_mach = 0
                    myFlight.land_rate = 0
                    myFlight.land_speed = 0
                    myFlight.tovis = ""
                    myFlight.toweather = ""
                    myFlight.landvis = ""
                    myFlight.landweather = ""
                    myFlight.comments = ""
                    myFlight.penalty_disc = ""
                    myFlight.penalty_rating = ""
                    myFlight.penalty_type = ""
                    myFlight.penalty_maint = ""
                    ' Every new flight starts with a pilot rating of 90.
                    myFlight.pilot_rating = 90
                    ' The dispatched and booked flags are copied from the form's current state.
                    myFlight.is_dispatched = IsDispatched
                    myFlight.is_booked = IsBooked
                    myFlight.f_status = "At Gate / Boarding / Awaiting Engine Start..."
                    Exit For
                End If
            Next

            'load up all flight data
            lbl_AircraftName.Text = myFlight.acname
            lbl_AircraftTail.Text = myFlight.actail
            lbl_ArriveTime.Text = myFlight.artime
            lbl_BCRev.Text = CStr(myFlight.bcrev)
            lbl_BusinessClass.Text = CStr(myFlight.bcpax)
            lbl_Callsign.Text = myFlight.callsign
            lbl_CargoLoaded.Text = CStr(myFlight.cargo)
            lbl_CRev.Text = CStr(myFlight.crev)
            lbl_DepartTime.Text = myFlight.detime
            lbl_EconomyClass.Text = CStr(myFlight.ecpax)
            lbl_ECRev.Text = CStr(myFlight.ecrev)
            lbl_EstFltTime.Text = CStr(myFlight.etime)
            lbl_EstFltMiles.Text = CStr(myFlight.emiles)
            lbl_FCRev.Text = CStr(myFlight.fcrev)
            lbl_FirstClass.Text = CStr(myFlight.fcpax)
            ' The net label shows the gross value, because flight_net is still 0 at this point.
            lbl_FlightNet.Text = CStr(myFlight.flight_gross)
            lbl_FlightNetHdr.BackColor = Color.LightGreen
            lbl_FlightNumber.Text = myFlight.flightnum
            lbl_IsBooked.Text = IsBooked.ToString
            lbl_IsDispatched.Text = IsDispatched.ToString
            lbl_MilesLeft.Text = CStr(myFlight.emiles)
            lbl_NavArAirport.Text = myFlight.aricao & " - " & myFlight.arname
            lbl_NavDeAirport.Text = myFlight.deicao & " - " & myFlight.dename
            lbl_PilotAcctBal.Text = CStr(myPilotData.pilot_ab)
            lbl_PilotAcctNum.Text = myPilotData.pilot_an
            lbl_PilotMthHrs.Text = CStr(myPilotData.pilot_mh)
            lbl_PilotName.Text = myPilotData.pilot_fn & " " & myPilotData.pilot_ln
            lbl_PilotRank.Text = myFlight.rank
            lbl_PilotSalary.Text = CStr(myPilotData.pilot_salary)
            lbl_PilotTotalHrs.Text = CStr(myPilotData.pilot_th)
            lbl_SchType.Text = myFlight.sch_type
            lbl_ServiceFrom.Text = myFlight.deicao & " - " & myFlight.dename
            lbl_ServiceTo.Text = myFlight.aricao & " - " & myFlight.arname
            lbl_Status.Text = "Checking Engine Status..."
            lbl_TodaysDate.Text = Now.ToString
            lbl_TotalRevenue.Text = CStr(myFlight.flight_gross)
            lbl_TotalSouls.Text = CStr(myFlight.fcpax + myFlight.bcpax + myFlight.ecpax)
            txt_ArNavaids.Text = ""
            ' Weather is copied from the first preflight panel's text boxes rather than fetched
            ' again.
            txt_ArWeather.Text = txtPFArWeather.Text
            txt_DeNavaids.Text = ""
            txt_DeWeather.Text = txtPFDeWeather.Text
            ' FlightProgress is 0 whatever GetManifest returns, so the call only matters for its
            ' own effects. The value 0 is the first state read by tmrCheckEng_Tick.
            If GetManifest() = True Then
                FlightProgress = 0
            Else
                FlightProgress = 0
            End If
            'send flight to the website
            If SendFlightStatus(myFlight.sch_id, myFlight.fleet_id, "IF") = True Then
                ' The last-position time is updated only when SendFlightStatus reports success for
                ' status "IF".
                TSPosition.Text = "Last Position Update: " & GetTime()
                FlightProgress = 0
            End If
            Dim NavaidNames() As String
            Dim RwyHeadings() As String
            Dim NavFreq() As String
            Dim Freq As String
            'dep nav aids
            If GrabDeNav(myFlight.deicao) = True Then
                ' DeNavData holds three comma-separated lists that line up by index. Item i of
                ' each list is printed as one row, and a frequency of "0.00" is shown as dashes.
                ' The loop stops one short of UBound, so the last split piece is left out; for
                ' "09,27," that is the empty piece after the trailing comma.
                RwyHeadings = Split(DeNavData(0), ",")
                NavaidNames = Split(DeNavData(1), ",")
                NavFreq = Split(DeNavData(2), ",")
                txt_DeNavaids.Text = "Runway" & vbTab & vbTab & "Heading" & vbTab & vbTab & "ILS Freq." & vbCrLf
                For i = 0 To UBound(RwyHeadings) - 1
                    ' A frequency of "0.00" is shown as a row of dashes, meaning there is no ILS
                    ' frequency to list.
                    If NavFreq(i) = "0.00" Then
                        Freq = "------"
                    Else
                        Freq = NavFreq(i)
                    End If
                    txt_DeNavaids.Text = txt_DeNavaids.Text & RwyHeadings(i) & vbTab & vbTab & NavaidNames(i) & vbTab & vbTab & Freq & vbCrLf
                Next
            End If
            'arr nav aids
            If GrabArNav(myFlight.aricao) Then
                ' Builds the arrival table the same way as the departure table, from ArNavData.
                RwyHeadings = Split(ArNavData(0), ",")
                NavaidNames = Split(ArNavData(1), ",")
                NavFreq = Split(ArNavData(2), ",")
                txt_ArNavaids.Text = "Runway" & vbTab & vbTab & "Heading" & vbTab & vbTab & "ILS Freq." & vbCrLf
                For i = 0 To UBound(RwyHeadings) - 1
                    If NavFreq(i) = "0.00" Then
                        Freq = "------"
                    Else
                        Freq = NavFreq(i)
                    End If
                    txt_ArNavaids.Text = txt_ArNavaids.Text & RwyHeadings(i) & vbTab & vbTab & NavaidNames(i) & vbTab & vbTab & Freq & vbCrLf
                Next
            End If
            ' MainFltCnt is reset, and the view switches to the second preflight panel.
            ' tmrPreFlight then starts refreshing aircraft data and weights.
            MainFltCnt = 0
            pnlPreFlight.Visible = False
            pnlPreflight2.Visible = True
            tmrPreFlight.Enabled = True
            TSStatus.Text = "Preflight Aircraft Information"
            Me.Refresh()
        Catch ex As Exception
            Dim _logger As New ErrorLogger
            _logger.WriteToErrorLog(ex.Message, ex.StackTrace, "TMR Check Ready")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
        ' This line sits outside the Try, so the wait cursor is cleared on both success and error.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Blanks every flight label and the navaid and weather text boxes, so no values from a
    ''' previous flight are left on screen.
    ''' </summary>
    Private Sub ClearFlightLabels()
        lbl_ACInsur.Text = ""
        lbl_ACLoaded.Text = ""
        lbl_Advert.Text = ""
        lbl_AircraftName.Text = ""
        lbl_AircraftTail.Text = ""
        lbl_Airframe.Text = ""
        lbl_Altitude.Text = ""
        lbl_ArriveTime.Text = ""
        lbl_BCRev.Text = ""
        lbl_BlockIn.Text = ""
        lbl_BlockOff.Text = ""
        lbl_BlockOn.Text = ""
        lbl_BlockOut.Text = ""
        lbl_BusinessClass.Text = ""
        lbl_Callsign.Text = ""
        lbl_CargoLoaded.Text = ""
        lbl_Commish.Text = ""
        lbl_Commun.Text = ""
        lbl_CRev.Text = ""
        lbl_DepartTime.Text = ""
        lbl_EconomyClass.Text = ""
        lbl_ECRev.Text = ""
        lbl_EstFltMiles.Text = ""
        lbl_EstFltTime.Text = ""
        lbl_FacilityFee.Text = ""
        lbl_FareTax.Text = ""
        lbl_FCRev.Text = ""
        lbl_FirstClass.Text = ""
        lbl_FlightNet.Text = ""
        lbl_FlightNumber.Text = ""
        lbl_FlightTime.Text = ""
        lbl_FoodBev.Text = ""
        lbl_FuelBurned.Text = ""
        lbl_FuelCost.Text = ""
        lbl_FuelLoaded.Text = ""
        lbl_GS.Text = ""
        lbl_Heading.Text = ""
        lbl_TAS.Text = ""
        lbl_IsBooked.Text = ""
        lbl_IsDispatched.Text = ""
        lbl_Labor.Text = ""
        lbl_LandingFees.Text = ""
        lbl_Latitude.Text = ""
        lbl_Longitude.Text = ""
        lbl_Mach.Text = ""
        lbl_Maintenance.Text = ""
        lbl_MilesFlown.Text = ""
        lbl_MilesLeft.Text = ""
        lbl_NavArAirport.Text = ""
        lbl_NavDeAirport.Text = ""
        lbl_NonACInsur.Text = ""
        lbl_Other.Text = ""
        lbl_PilotAcctBal.Text = ""
        lbl_PilotAcctNum.Text = ""
        lbl_PilotMthHrs.Text = ""
        lbl_PilotName.Text = ""
        lbl_PilotPay.Text = ""
        lbl_PilotRank.Text = ""
        lbl_PilotSalary.Text = ""
        lbl_PilotTotalHrs.Text = ""
        lbl_Proserv.Text = ""
        lbl_SchType.Text = ""
        lbl_SecurityFee.Text = ""
        lbl_SegmentTax.Text = ""
        lbl_ServiceFrom.Text = ""
        lbl_ServiceTo.Text = ""
        lbl_Status.Text = ""
        lbl_IAS.Text = ""
        lbl_Terminal.Text = ""
        lbl_TodaysDate.Text = ""
        lbl_TotalExpense.Text = ""
        lbl_TotalRevenue.Text = ""
        lbl_TotalSouls.Text = ""
        lbl_Transport.Text = ""
        lbl_Util.Text = ""
        lbl_WaybillTax.Text = ""
        txt_ArNavaids.Text = ""
        txt_ArWeather.Text = ""
        txt_DeNavaids.Text = ""
        txt_DeWeather.Text = ""
    End Sub
    ''' <summary>
    ''' Runs on every tick with no Try block, so an exception here leaves the handler unhandled. It
    ''' rebuilds the aircraft.cfg path from airfile.Value and, when both loads succeed, refreshes
    ''' the weight labels.
    ''' </summary>
    Private Sub tmrPreFlight_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPreFlight.Tick
        Dim X As Integer
        Dim sAircraftPath As String
        sAircraftPath = ""
        mySimData.sim_cfgfile = airfile.Value
        ' Every piece except the last is joined back with "\", which drops the file name and keeps
        ' the folder. For example, "C:\Sim\B737\b737.air" becomes "C:\Sim\B737\aircraft.cfg". A
        ' value with no backslash gives just "aircraft.cfg".
        Dim pieces() As String = Split(mySimData.sim_cfgfile, "\")
        For X = 0 To UBound(pieces) - 1
            sAircraftPath += pieces(X) & "\"
        Next
        sAircraftPath += "aircraft.cfg"
        mySimData.sim_cfgfile = sAircraftPath

        ' The weight labels change only when both GetAircraftData and GrabWeights return True;
        ' otherwise the old values stay on screen.
        If GetAircraftData() Then
            'let the weights be loaded into the preflight page and make available to the user
            If GrabWeights() = True Then
                lbl_wfcpax.Text = CStr(myFlight.fcpax)
                lbl_wbcpax.Text = CStr(myFlight.bcpax)
                lbl_wecpax.Text = CStr(myFlight.ecpax)
                lbl_wacloaded.Text = mySimData.sim_ac_loaded
                lbl_wempty.Text = CStr(myFlight.empty_weight)
                lbl_wfuel.Text = CStr(myFlight.fuel_loaded)
                lbl_wzfw.Text = CStr(mySimData.sim_zfw)
                lbl_wclw.Text = CStr(mySimData.sim_clw)
                ' PaxWeight was set by the start click, and only flights of type "SP" update it
                ' there.
                lbl_wpax.Text = CStr(PaxWeight)
                lbl_wcargo.Text = CStr(myFlight.cargo)
                lbl_wmtw.Text = CStr(myFlight.max_gross_weight)
                lbl_MaxWeight.Text = CStr(myFlight.max_gross_weight)
                lbl_EmptyWeight.Text = CStr(myFlight.empty_weight)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A state machine driven by FlightProgress, which the start click set to 0. States 0 and 1
    ''' advance once their CheckEngines_Process call returns True. State 2 advances to 3 on engine
    ''' start, and any other value only refreshes the status label. CheckRadio(1) runs on every tick
    ''' in states 0 to 2.
    ''' </summary>
    Private Sub tmrCheckEng_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheckEng.Tick
        Try
            Select Case FlightProgress
                Case 0
                    lbl_Status.Text = "Shutting Down Engine(s)..."
                    If CheckEngines_Process(0) = True Then
                        TSStatus.Text = "IXLETEC ACARS Running..."
                        lbl_ACLoaded.Text = mySimData.sim_ac_loaded
                        FlightProgress = 1
                    End If
                    CheckRadio(1)
                    Exit Select
                Case 1
                    lbl_Status.Text = "Confirming Engine(s) Shutdown..."
                    If CheckEngines_Process(2) = True Then
                        FlightProgress = 2
                        WriteMessage("System Running" & vbLf & "Awaiting Engine Start")
                    End If
                    CheckRadio(1)
                    Exit Select
                Case 2
                    ' This repeats on every tick while waiting, so the loaded-aircraft label
                    ' follows the simulator until the engines start.
                    lbl_ACLoaded.Text = mySimData.sim_ac_loaded
                    lbl_Status.Text = "At Gate / Boarding / Awaiting Engine Start..."
                    If CheckEngines_Process(1) = True Then
                        FlightProgress = 3
                        ' The timer is stopped before StartThisFlight runs, so the start is
                        ' attempted only once. If StartThisFlight returns False, neither this
                        ' timer nor tmrBeforeTakeoff runs afterwards.
                        tmrCheckEng.Enabled = False
                        lbl_Status.Text = "Engines Starting.."
                        If StartThisFlight() = True Then
                            lbl_FuelLoaded.Text = CStr(myFlight.fuel_loaded)
                            lbl_BlockOut.Text = myFlight.block_out
                            WriteMessage("System Notice" & vbLf & "Block Out Time Set")
                            ' Only after the block-out time is shown does control pass to the
                            ' before-takeoff timer.
                            tmrBeforeTakeoff.Enabled = True
                        End If
                    End If
                    CheckRadio(1)
                    Exit Select
            End Select
            lbl_Status.Refresh()
        Catch ex As Exception
            ' The timer keeps running after an error, so the same FlightProgress state is tried
            ' again on the next tick.
            Dim _logger As New ErrorLogger
            _logger.WriteToErrorLog(ex.Message, ex.StackTrace, "TMR Check Eng")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub
End Class
