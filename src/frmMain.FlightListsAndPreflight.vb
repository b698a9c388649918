' Handles the main form's flight-selection and preflight steps: it filters the schedule into a
' grid, shows the details of a flight picked from any of four grids, jumpseats the pilot, and
' opens the preflight panel that waits for the simulator. Each grid click handler stores the
' chosen schedule id in SelFltID, fills the shared AF labels from the matching mySchedule entry,
' and sets IsBooked and IsDispatched to record which list the flight came from. cmdContinueFlight
' later reads SelFltID to fill the PF labels, fetch share data and weather, and enable
' tmrOpenFSUIPC. That timer retries FSUIPC_Open until it returns 1 and then hands off to
' tmrCheckRdy, while cancel stops both timers and closes the connection. Each handler catches its
' own exceptions, logs them through ErrorLogger and flags them in the status bar instead of
' letting them escape.
#Region "Imports"
Imports System
Imports System.Web
Imports System.Security.Cryptography
Imports FSUIPC
Imports System.Math
Imports System.Drawing.Drawing2D
#End Region
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "user Select A Flight"
    ''' <summary>
    ''' Filters mySchedule into DGVAllFlights by departure ICAO, arrival ICAO or both, and a blank
    ''' box means that side is not checked. When both boxes are blank, no rows are added and only
    ''' the status message is shown. Matching is exact string equality, so both boxes are uppercased
    ''' first, and the user sees the uppercased text too. For example, departure "kjfk" with a blank
    ''' arrival becomes "KJFK" and lists every entry whose deicao is "KJFK".
    ''' </summary>
    Private Sub cmdFilterAllFlights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFilterAllFlights.Click
        Cursor = Cursors.WaitCursor
        ' The grid and the detail labels are cleared up front so nothing from an earlier filter or
        ' selection stays on screen.
        DGVAllFlights.Rows.Clear()
        ClearSelectedFlightLabels()
        txtAFDeICAO.Text = txtAFDeICAO.Text.ToUpper
        txtAFArICAO.Text = txtAFArICAO.Text.ToUpper
        Try
            ' Both boxes empty: the grid stays empty and the status bar only shows the base
            ' message.
            If txtAFDeICAO.Text = "" Then
                If txtAFArICAO.Text = "" Then
                    TSStatus.Text = StatusBarMessage(10)
                Else

                    ' Arrival-only branch: departure is ignored and each entry is matched on
                    ' aricao alone.
                    For i As Integer = 0 To UBound(mySchedule) - 1
                        If mySchedule(i).aricao = txtAFArICAO.Text Then
                            ' Column order puts schid first, and the click handler depends on that
                            ' because it reads cell 0 as the schedule id.
                            DGVAllFlights.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                        End If
                    Next
                    ' The grid selects the first row as rows are added, so that selection is
                    ' cleared here. The detail panel is then filled only after the user actually
                    ' clicks a row, because DGVAllFlights_Click requires the current row to be
                    ' selected.
                    If DGVAllFlights.Rows.Count > 0 Then DGVAllFlights.Rows(0).Selected = False
                    TSStatus.Text = StatusBarMessage(10) & " Arriving " & txtAFArICAO.Text
                End If
            Else
                If txtAFArICAO.Text = "" Then
                    ' Departure-only branch, the mirror of the arrival-only loop above.
                    For i As Integer = 0 To UBound(mySchedule) - 1
                        If mySchedule(i).deicao = txtAFDeICAO.Text Then
                            DGVAllFlights.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                        End If

                    Next
                    If DGVAllFlights.Rows.Count > 0 Then DGVAllFlights.Rows(0).Selected = False
                    TSStatus.Text = StatusBarMessage(10) & " Departing " & txtAFDeICAO.Text
                Else
                    ' Both boxes filled: an entry must match the departure and the arrival to be
                    ' listed.
                    For i As Integer = 0 To UBound(mySchedule) - 1
                        If mySchedule(i).deicao = txtAFDeICAO.Text Then
                            If mySchedule(i).aricao = txtAFArICAO.Text Then
                                DGVAllFlights.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                            End If
                        End If
                    Next
                    TSStatus.Text = StatusBarMessage(10) & " Departing " & txtAFDeICAO.Text & " And Arriving " & txtAFArICAO.Text
                    If DGVAllFlights.Rows.Count > 0 Then DGVAllFlights.Rows(0).Selected = False
                End If
            End If

        Catch ex As Exception
            ' The Catch swallows the exception, so the cursor reset after End Try still runs.
            Dim myEL As New ErrorLogger()
            myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "CMD Filter All")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the details of a flight picked from the location list and enables Continue and
    ''' Jumpseat for it. The click is refused when the pilot has dispatched flights and the VA
    ''' option op_disp_frst is 1.
    ''' </summary>
    Private Sub DGVLocationFlights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVLocationFlights.Click
        Try
            If HasDispatched = True Then
                If myVAData.op_disp_frst = 1 Then
                    ' An OkOnly box can only return Ok, so whenever this message appears the
                    ' handler exits.
                    If MsgBox("Your VA does not allow you to select any flights until you fly your dispatched flights first.", MsgBoxStyle.OkOnly) = MsgBoxResult.Ok Then
                        Exit Sub
                    End If
                End If
            End If
            ' An empty grid, or a click that leaves the current row unselected, exits without
            ' changing any state.
            If DGVLocationFlights.Rows.Count > 0 Then
                If DGVLocationFlights.CurrentRow.Selected <> True Then
                    Exit Sub
                Else
                    ' The same id goes to SelFltID, which Continue uses, and to JumpSchID, which
                    ' cmdJumpseat_Click uses.
                    SelFltID = DGVLocationFlights.SelectedCells(0).Value
                    JumpSchID = DGVLocationFlights.SelectedCells(0).Value
                End If
            Else
                Exit Sub
            End If
            ' Linear search by schid in which the first match wins. If nothing matches, the labels
            ' keep their previous text but the flags below are still reset.
            For i As Integer = 0 To UBound(mySchedule) - 1
                If SelFltID = mySchedule(i).schid Then
                    With mySchedule(i)
                        lblAFFlightNumber.Text = .fltnum
                        lblAFServiceFrom.Text = .deicao & " - " & .dename
                        lblAFDepartTime.Text = .detime
                        lblAFServiceTo.Text = .aricao & " - " & .arname
                        lblAFArriveTime.Text = .artime
                        lblAFEstTime.Text = .etime & " hrs"
                        lblAFEstMiles.Text = .emiles
                        ' Any schtype other than "SP" is shown as cargo.
                        If .schtype = "SP" Then
                            lblAFScheduleType.Text = "SP - Scheduled Passenger"
                        Else
                            lblAFScheduleType.Text = "SC - Scheduled Cargo"
                        End If
                        lblAFAircraft.Text = .actail & " - " & .acname
                        txtAFPreRoute.Text = .prerte
                        txtAFComments.Text = .comments
                        lblClickContinue.Visible = True
                        cmdContinueFlight.Visible = True
                        ' The jumpseat button is labelled with the destination of the selected
                        ' flight.
                        cmdJumpseat.Text = "Jumpseat To " & mySchedule(i).aricao
                        cmdJumpseat.Visible = True
                    End With
                    Exit For
                End If
            Next
            ' Marks the selection as coming from neither the booked list nor the dispatched list.
            IsBooked = False
            IsDispatched = False
        Catch ex As Exception
            Dim myEL As New ErrorLogger()
            myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "DGV Loc Flts Clk")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

    ''' <summary>
    ''' Booked-list version of the click handler. It does not touch JumpSchID or the jumpseat
    ''' button, and it looks the flight up only when HasBooked is True.
    ''' </summary>
    Private Sub DGVBookedFlights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVBookedFlights.Click
        Try
            If HasDispatched = True Then
                If myVAData.op_disp_frst = 1 Then
                    If MsgBox("Your VA does not allow you to select any flights until you fly your dispatched flights first.", MsgBoxStyle.OkOnly) = MsgBoxResult.Ok Then
                        Exit Sub
                    End If
                End If
            End If
            If HasBooked = True Then
                If DGVBookedFlights.CurrentRow.Selected <> True Then
                    Exit Sub
                Else
                    SelFltID = DGVBookedFlights.SelectedCells(0).Value
                End If

                For i As Integer = 0 To UBound(mySchedule) - 1
                    If SelFltID = mySchedule(i).schid Then
                        With mySchedule(i)
                            lblAFFlightNumber.Text = .fltnum
                            lblAFServiceFrom.Text = .deicao & " - " & .dename
                            lblAFDepartTime.Text = .detime
                            lblAFServiceTo.Text = .aricao & " - " & .arname
                            lblAFArriveTime.Text = .artime
                            lblAFEstTime.Text = .etime & " hrs"
                            lblAFEstMiles.Text = .emiles
                            If .schtype = "SP" Then
                                lblAFScheduleType.Text = "SP - Scheduled Passenger"
                            Else
                                lblAFScheduleType.Text = "SC - Scheduled Cargo"
                            End If
                            lblAFAircraft.Text = .actail & " - " & .acname
                            txtAFPreRoute.Text = .prerte
                            txtAFComments.Text = .comments
                            lblClickContinue.Visible = True
                            cmdContinueFlight.Visible = True
                        End With
                        Exit For
                    End If
                Next
            End If
            ' These flags are set after the If block whether or not a lookup happened.
            IsBooked = True
            IsDispatched = False
        Catch ex As Exception
            Dim myEL As New ErrorLogger()
            myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "DGV Booked Flts Clk")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

    ''' <summary>
    ''' Dispatched-list version. It has no dispatch-first check, and it fills the details only when
    ''' HasDispatched is True.
    ''' </summary>
    Private Sub DGVDispatchedFlights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVDispatchedFlights.Click
        Try
            If HasDispatched = True Then
                If DGVDispatchedFlights.CurrentRow.Selected <> True Then
                    Exit Sub
                Else
                    SelFltID = DGVDispatchedFlights.SelectedCells(0).Value
                End If
                For i As Integer = 0 To UBound(mySchedule) - 1
                    If SelFltID = mySchedule(i).schid Then
                        With mySchedule(i)
                            lblAFFlightNumber.Text = .fltnum
                            lblAFServiceFrom.Text = .deicao & " - " & .dename
                            lblAFDepartTime.Text = .detime
                            lblAFServiceTo.Text = .aricao & " - " & .arname
                            lblAFArriveTime.Text = .artime
                            lblAFEstTime.Text = .etime & " hrs"
                            lblAFEstMiles.Text = .emiles
                            If .schtype = "SP" Then
                                lblAFScheduleType.Text = "SP - Scheduled Passenger"
                            Else
                                lblAFScheduleType.Text = "SC - Scheduled Cargo"
                            End If
                            lblAFAircraft.Text = .actail & " - " & .acname
                            txtAFPreRoute.Text = .prerte
                            txtAFComments.Text = .comments
                            lblClickContinue.Visible = True
                            cmdContinueFlight.Visible = True
                        End With
                        Exit For
                    End If
                Next
            End If
            ' Marks the selection as dispatched so later steps can tell it apart from booked and
            ' free flights.
            IsBooked = False
            IsDispatched = True
        Catch ex As Exception
            Dim myEL As New ErrorLogger()
            myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "DGV Dispatched Flts Clk")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

    ''' <summary>
    ''' All-flights version. Besides the dispatch-first rule, it refuses every click when
    ''' op_last_dest is 1, which makes this grid browse-only for such VAs.
    ''' </summary>
    Private Sub DGVAllFlights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVAllFlights.Click
        Try
            If HasDispatched = True Then
                If myVAData.op_disp_frst = 1 Then
                    If MsgBox("Your VA does not allow you to select any flights until you fly your dispatched flights first.", MsgBoxStyle.OkOnly) = MsgBoxResult.Ok Then
                        Exit Sub
                    End If
                End If
            End If
            If myVAData.op_last_dest = 1 Then
                If MsgBox("Your VA only allows you to fly from your current location or jumpseat.", MsgBoxStyle.OkOnly) = MsgBoxResult.Ok Then
                    Exit Sub
                End If
            End If
            ' When the grid is empty, CurrentRow is Nothing and reading Selected throws. That
            ' exception lands in the Catch, which logs it.
            If DGVAllFlights.CurrentRow.Selected = True Then
                SelFltID = DGVAllFlights.SelectedCells(0).Value
                JumpSchID = DGVAllFlights.SelectedCells(0).Value
            Else
                Exit Sub
            End If
            For i As Integer = 0 To UBound(mySchedule) - 1
                If SelFltID = mySchedule(i).schid Then
                    With mySchedule(i)
                        lblAFFlightNumber.Text = .fltnum
                        lblAFServiceFrom.Text = .deicao & " - " & .dename
                        lblAFDepartTime.Text = .detime
                        lblAFServiceTo.Text = .aricao & " - " & .arname
                        lblAFArriveTime.Text = .artime
                        lblAFEstTime.Text = .etime & " hrs"
                        lblAFEstMiles.Text = .emiles
                        If .schtype = "SP" Then
                            lblAFScheduleType.Text = "SP - Scheduled Passenger"
                        Else
                            lblAFScheduleType.Text = "SC - Scheduled Cargo"
                        End If
                        lblAFAircraft.Text = .actail & " - " & .acname
                        txtAFPreRoute.Text = .prerte
                        txtAFComments.Text = .comments
                        lblClickContinue.Visible = True
                        cmdContinueFlight.Visible = True
                        ' Continue and Jumpseat get the same lookup as in the location grid, with
                        ' the jumpseat target taken from aricao.
                        cmdContinueFlight.Visible = True
                        cmdJumpseat.Text = "Jumpseat To " & mySchedule(i).aricao
                    End With
                    Exit For
                End If
            Next
            IsBooked = False
            IsDispatched = False
        Catch ex As Exception
            Dim myEL As New ErrorLogger()
            myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "DGV All Flts Clk")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub
#End Region

#Region "Preflight And Jumpseat"

    ''' <summary>
    ''' Moves the pilot to the arrival airport of the flight identified by JumpSchID after a Yes
    ''' confirmation. It looks up the cost, calls PerformJumpseat, reloads the login data on
    ''' success, and then refreshes the pilot info view.
    ''' </summary>
    Private Sub cmdJumpseat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJumpseat.Click
        Dim myJumpICAO As String = ""

        If MsgBox("Are you sure you want to jumpseat?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Cursor = Cursors.WaitCursor
            Try
                ' If no entry matches JumpSchID, myJumpICAO stays empty and myAirCost stays 0 when
                ' PerformJumpseat is called.
                Dim myAirCost As Decimal
                For i As Integer = 0 To UBound(mySchedule) - 1
                    If JumpSchID = mySchedule(i).schid Then
                        With mySchedule(i)
                            myJumpICAO = .aricao
                            ' The cost is fctick when it is positive, otherwise 165 times ctick.
                            ' For example, fctick 0 and ctick 2 give 330.
                            If .fctick > 0 Then
                                myAirCost = .fctick
                            Else
                                myAirCost = 165 * .ctick
                            End If
                        End With
                        Exit For
                    End If
                Next

                If PerformJumpseat(myPilotData.pilot_id, myJumpICAO, myAirCost) = True Then
                    ' This entry is cleared only after PerformJumpseat reports success, and before
                    ' the login data is fetched again.
                    myData(0) = False

                    ' Reloads the pilot data with the stored username and password. Only if that
                    ' succeeds does the form leave flight selection and show the news panel.
                    If GrabLoginXML(myPilotData.pilot_un, myPilotData.pilot_pw) = True Then
                        pnlSelectFlight.Visible = False
                        pnlPilotNews.Visible = True
                    End If
                End If

                ' Runs on success and on failure alike, passing the pilot info button as the
                ' sender.
                cmdPilotInfo_Click(cmdPilotInfo, e)
            Catch ex As Exception
                Dim myEL As New ErrorLogger()
                myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "CMD Jumpseat")
                TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
            End Try
            Cursor = Cursors.Default
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Builds the preflight panel for SelFltID by filling the PF labels, fetching share figures and
    ''' both airports' weather, and storing the departure coordinates. It then starts the simulator
    ''' connection timer.
    ''' </summary>
    Private Sub cmdContinueFlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinueFlight.Click
        Cursor = Cursors.WaitCursor
        ' Old preflight values are cleared before the new ones are written.
        ClearPreFlightLabels()

        Try
            For i As Integer = 0 To UBound(mySchedule) - 1
                If SelFltID = mySchedule(i).schid Then
                    With mySchedule(i)
                        lblPFFlightNumber.Text = .fltnum
                        lblPFAircraft.Text = .actail & " - " & .acname & " (" & .acicao & ")"
                        lblPFPilotCallsign.Text = myPilotData.pilot_cs
                        lblPFPilotName.Text = "(" & myPilotData.pilot_rankname & ") " & myPilotData.pilot_fn & " " & myPilotData.pilot_ln
                        lblPFServiceFrom.Text = .deicao & " - " & .dename
                        lblPFDepartTime.Text = .detime
                        lblPFServiceTo.Text = .aricao & " - " & .arname
                        lblPFArriveTime.Text = .artime
                        lblPFEstTime.Text = .etime & " hrs"
                        lblPFEstMiles.Text = .emiles
                        If .schtype = "SP" Then
                            lblPFSchType.Text = .schtype & " - Scheduled Passenger"
                        Else
                            lblPFSchType.Text = .schtype & " - Scheduled Cargo"
                        End If
                        txtPFPreRoute.Text = .prerte
                        txtPFComments.Text = .comments

                        ' Share data is required. If GrabShareXML fails, the handler tells the
                        ' user and returns before the panel is shown or the timer is started. The
                        ' cursor is reset here because the early exit skips the reset at the end.
                        If GrabShareXML(.schid) = True Then
                            lblPFFC.Text = .fcseats
                            lblPFBC.Text = .bcseats
                            lblPFEC.Text = .ecseats
                            lblPFCargo.Text = .cargo
                            ' The seat, cargo and fuel values are read only after GrabShareXML
                            ' returns True.
                            lblPFEstFuel.Text = EstFuel
                        Else
                            MsgBox("Could Not Grab Share Information From VAFINANCIALS, Can Not Start Flight")
                            Cursor = Cursors.Default
                            Exit Sub
                        End If

                        ' Weather is optional: a failed fetch for either airport leaves that text
                        ' box as it was, and preflight still goes on.
                        If GrabWeather(.deicao, 0) = True Then txtPFDeWeather.Text = WeatherText(DeWeather)
                        If GrabWeather(.aricao, 1) = True Then txtPFArWeather.Text = WeatherText(ArWeather)
                        ' The departure coordinates are kept in shared fields so they remain
                        ' available after this handler ends.
                        ChkLat = .delat
                        ChkLon = .delon
                    End With
                    Exit For
                End If
            Next

        Catch ex As Exception
            Dim myEL As New ErrorLogger()
            myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "CMD Continue Flight")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
        ' Also reached after an exception in the lookup, so the panel opens and polling starts
        ' even then. Only the failed share fetch prevents this.
        pnlPreFlight.Visible = True
        tmrOpenFSUIPC.Enabled = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Undoes preflight: hides both preflight panels, returns to flight selection, stops both
    ''' timers so no polling continues, and closes FSUIPC. It also disables Start Flight.
    ''' </summary>
    Private Sub cmdCancelPreflight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelPreflight.Click
        ClearPreFlightLabels()
        pnlPreFlight.Visible = False
        pnlPreflight2.Visible = False
        pnlSelectFlight.Visible = True
        tmrOpenFSUIPC.Enabled = False
        tmrCheckRdy.Enabled = False
        FSUIPC_Close()
        TSStatus.Text = StatusBarMessage(11)
        cmdStartFlight.Enabled = False

        ' The three indicators go back to the red "NO" state that tmrOpenFSUIPC_Tick and the ready
        ' check turn green.
        lblPFSimDetected.Text = "NO"
        lblPFSimDetected.ForeColor = Color.Firebrick

        lblPFReadyToFly.Text = "NO"
        lblPFReadyToFly.ForeColor = Color.Firebrick

        lblPFCorrectLocation.Text = "NO"
        lblPFCorrectLocation.ForeColor = Color.Firebrick

    End Sub

    ''' <summary>
    ''' Each tick tries to open FSUIPC. Any result other than 1 leaves the timer running, so the
    ''' open is retried on the next tick.
    ''' </summary>
    Private Sub tmrOpenFSUIPC_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOpenFSUIPC.Tick
        Try
            If FSUIPC_Open() = 1 Then
                ' On success the timer stops itself first, so the connection is not opened again
                ' by later ticks.
                tmrOpenFSUIPC.Enabled = False
                TSStatus.Text = "Awaiting for your aircraft to be ready to fly..."
                lblPFSimDetected.Text = "YES"
                lblPFSimDetected.ForeColor = Color.Green
                ' The ready check timer starts only when SetFreewareCode returns True. Otherwise
                ' the sim stays marked as detected but nothing is polled further.
                If SetFreewareCode = True Then
                    tmrCheckRdy.Enabled = True
                End If
                Exit Sub
            End If

        Catch ex As Exception
            Dim myEL As New ErrorLogger()
            myEL.WriteToErrorLog(ex.Message, ex.StackTrace, "TMR Open FSUIPC")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

#End Region

End Class
