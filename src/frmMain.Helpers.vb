Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads empty_weight and max_gross_weight from the [WEIGHT_AND_BALANCE] section of the
    ''' aircraft.cfg that mySimData.sim_cfgfile names. False when the file can't be read.
    ''' </summary>
    Private Function GetAircraftData() As Boolean
        ' The whole read sits in one Try, so a missing or unreadable file, or a value too large
        ' for CInt, is logged and returns False. Any weight already stored before the failure
        ' keeps its new value.
        Try
            Dim section As String = ""
            For Each cfgLine As String In File.ReadAllLines(mySimData.sim_cfgfile)
                ' Text after the first ";" is dropped as a comment, then the rest is split on "=".
                ' So "empty_weight = 1500 ; lbs" gives two parts, "empty_weight " and " 1500 ". A
                ' line with a second "=" has UBound above 1 and is skipped.
                Dim pair() As String = Split(Split(cfgLine, ";")(0), "=")
                ' The header test uses the whole trimmed line, not the comment-stripped part, so
                ' only a line that trims to exactly [WEIGHT_AND_BALANCE], in any letter case,
                ' opens the section read below.
                If cfgLine.Trim.StartsWith("[") Then
                    section = cfgLine.Trim.ToUpper
                ElseIf section = "[WEIGHT_AND_BALANCE]" AndAlso UBound(pair) = 1 Then
                    Select Case pair(0).Trim.ToLower
                        Case "empty_weight"
                            ' Val reads the leading number and stops at the first other character,
                            ' so "1500.6 lbs" gives 1500.6, which CInt rounds to 1501. Text with
                            ' no leading number gives 0.
                            myFlight.empty_weight = CInt(Val(pair(1)))
                        Case "max_gross_weight"
                            myFlight.max_gross_weight = CInt(Val(pair(1)))
                    End Select
                End If
            Next
            ' True is returned even when neither key was found, and then both weights keep their
            ' earlier values.
            Return True
        Catch ex As Exception
            Dim el As New ErrorLogger
            el.WriteToErrorLog(ex.Message, ex.StackTrace, "Get Aircraft Data")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills the manifest tab: the passengers by class and the souls on board, and the cargo with
    ''' its waybill revenue.
    ''' </summary>
    Private Function GetManifest() As Boolean
        ' Souls on board is the sum of the three classes, so 8, 20 and 150 passengers give 178.
        rtbPass.Text = "First Class: " & myFlight.fcpax & vbLf & "Business Class: " & myFlight.bcpax & vbLf & _
                       "Economy Class: " & myFlight.ecpax & vbLf & vbLf & "Souls On Board: " & (myFlight.fcpax + myFlight.bcpax + myFlight.ecpax)
        rtbCargo.Text = "Cargo: " & myFlight.cargo & " lbs" & vbLf & "Waybill Revenue: v$ " & myFlight.crev
        Return True
    End Function

    ''' <summary>
    ''' Prices the flight so far: each cost rate per flight hour, fuel per lb burned (nothing while
    ''' the fuel is hedged), the taxes on revenue and passengers, and the pilot's pay.
    ''' </summary>
    Private Function CalcCosts() As Boolean
        ' Both rate lists must be loaded first. Otherwise the call is logged and returns False,
        ' and neither myFlight nor the labels are touched.
        If myCostData Is Nothing OrElse myTaxData Is Nothing Then
            Dim el As New ErrorLogger
            el.WriteToErrorLog("No cost or tax rates were loaded", "", "Calc Costs")
            Return False
        End If
        ' Each rate except fuel and the taxes is scaled by these hours, so a labor rate of 120.50
        ' over 2.5 h gives 301.25.
        Dim h As Decimal = myFlight.f_hours
        Dim pax As Integer = myFlight.fcpax + myFlight.bcpax + myFlight.ecpax
        With myFlight
            For Each cost As CostData In myCostData
                Dim amount As Decimal = Math.Round(cost.cost_amount * h, 2)
                ' Names not listed are ignored. If a name appears twice, the later entry
                ' overwrites the earlier one.
                Select Case cost.cost_name
                    Case "labor" : .labor = amount
                    Case "airframe" : .airframe = amount
                    Case "terminal" : .terminal = amount
                    Case "proserv" : .proserv = amount
                    Case "food" : .food = amount
                    Case "maint" : .maint = amount
                    Case "acinsur" : .acinsur = amount
                    Case "nonacinsur" : .nonacinsur = amount
                    Case "commissions" : .commissions = amount
                    Case "communications" : .communications = amount
                    Case "advert" : .advert = amount
                    Case "utilities" : .utilities = amount
                    Case "otherops" : .otherops = amount
                    Case "transport" : .transport = amount
                    ' Fuel is priced per lb burned, not per hour: 4000 lb at 0.35 gives 1400.00.
                    Case "fuel" : .fuel_cost = If(HasHedge, 0D, Math.Round(.fuel_burned * cost.cost_amount, 2))
                End Select
            Next
            For Each tax As TaxData In myTaxData
                Select Case tax.tax_name
                    ' Fare and cargo taxes are percentages of revenue, so 10000 at 7.5 gives
                    ' 750.00. The per-passenger taxes multiply by pax, so 178 at 4.10 gives
                    ' 729.80.
                    Case "fare" : .tax_fare = Math.Round((.fcrev + .bcrev + .ecrev) * tax.tax_amount / 100, 2)
                    Case "segment" : .tax_segment = Math.Round(pax * tax.tax_amount, 2)
                    Case "security" : .tax_security = Math.Round(pax * tax.tax_amount, 2)
                    Case "facility" : .tax_facility = Math.Round(pax * tax.tax_amount, 2)
                    Case "cargo" : .tax_cargo = Math.Round(.crev * tax.tax_amount / 100, 2)
                End Select
            Next
            ' Pilot pay uses the same hours, so a salary of 40 over 2.5 h gives 100.00.
            .pilot_pay = Math.Round(myPilotData.pilot_salary * h, 2)
            ' The sum reads every field, including those this call did not set because their name
            ' was absent from the rate lists. Such fields add whatever value myFlight already
            ' held.
            Dim expense As Decimal = .labor + .airframe + .terminal + .proserv + .food + .maint + .acinsur + .nonacinsur + _
                .commissions + .communications + .advert + .utilities + .otherops + .transport + .fuel_cost + _
                .tax_fare + .tax_segment + .tax_security + .tax_facility + .tax_cargo + .pilot_pay
            ' flight_gross is read as already set elsewhere. The net may come out negative.
            .flight_net = .flight_gross - expense

            lbl_Labor.Text = .labor : lbl_Airframe.Text = .airframe : lbl_Terminal.Text = .terminal
            lbl_Proserv.Text = .proserv : lbl_FoodBev.Text = .food : lbl_Maintenance.Text = .maint
            lbl_ACInsur.Text = .acinsur : lbl_NonACInsur.Text = .nonacinsur : lbl_Commish.Text = .commissions
            lbl_Commun.Text = .communications : lbl_Advert.Text = .advert : lbl_Util.Text = .utilities
            lbl_Other.Text = .otherops : lbl_Transport.Text = .transport : lbl_FareTax.Text = .tax_fare
            lbl_SegmentTax.Text = .tax_segment : lbl_SecurityFee.Text = .tax_security : lbl_FacilityFee.Text = .tax_facility
            lbl_WaybillTax.Text = .tax_cargo : lbl_FuelCost.Text = .fuel_cost : lbl_PilotPay.Text = .pilot_pay
            lbl_TotalExpense.Text = expense : lbl_FlightNet.Text = .flight_net
        End With
        Return True
    End Function

    ''' <summary>
    ''' 1: with the IPG radio on in the options, plays the airline's stream while COMM 2 is tuned to
    ''' its frequency, and stops it when tuned away. 0: stops the radio.
    ''' </summary>
    Private Sub CheckRadio(ByVal wtd As Integer)
        If wtd = 1 AndAlso rbRadioEnabled.Checked Then
            CheckEngines_Process(4)
            ' The match is an exact string comparison, so "122.8" does not match "122.80".
            If mySimData.sim_comm = txtCOMM2.Text Then
                ' RadioOn keeps repeated calls on the same frequency from restarting the stream.
                If Not RadioOn Then
                    mpRadio.URL = "http://www.skyledger.example/rio/rio_radio.php?id=" & myVAData.va_id
                    mpRadio.Ctlcontrols.play()
                    RadioOn = True
                    lblNowPlaying.Text = "Your Listening To: " & myVAData.va_name & " IPG Radio"
                    lblNowPlaying.Visible = True
                    pnlRadio.Visible = True
                End If
                ' Leaving here skips the stop block below while the radio should keep playing.
                Exit Sub
            End If
        End If
        ' Reached when wtd is not 1, the radio is disabled, or COMM 2 is tuned elsewhere. The
        ' player is stopped and hidden on every such call, even when it is already stopped.
        mpRadio.Ctlcontrols.stop()
        RadioOn = False
        pnlRadio.Visible = False
        lblNowPlaying.Visible = False
    End Sub

    ''' <summary>
    ''' Fetches the pilot's figures again and shows them; tells the pilot of a new rank.
    ''' </summary>
    Private Function Refresh_PilotData() As Boolean
        ' On a failed refresh, False is returned before any label or message changes.
        If Not RefreshPilotXML(myPilotData.pilot_id, myPilotData.pilot_rankid, myVAData.va_id, myPilotData.pilot_an) Then Return False
        ' The Pilot Info button handler is reused to redraw the refreshed figures.
        cmdPilotInfo_Click(cmdPilotInfo, EventArgs.Empty)
        If NewRank Then MsgBox("Congratulations, you have been promoted to " & myPilotData.pilot_rankname & "!")
        Return True
    End Function

End Class
