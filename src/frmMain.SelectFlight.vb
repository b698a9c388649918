' Builds the flight-selection page of frmMain. The New Flight button loads the schedule through
' GrabScheduleData once, using myData(2) as the done-flag. It then fills four grids: flights
' leaving the pilot's current location, all flyable flights, and the pilot's booked and dispatched
' flights, which come from GrabBookedXML once, flagged by myData(3). The filter button searches
' the same in-memory mySchedule array by departure and/or arrival code into DGVRoutes. Tab changes
' clear the shared selected-flight labels and pick a status message from the HasBooked and
' HasDispatched flags.
Option Strict Off
Option Explicit On
Imports FSUIPC
Imports System.Runtime.InteropServices
Imports System.Math
Imports Microsoft.Win32

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Select Flight Page Code"

    ''' <summary>
    ''' Fills the four flight grids on each click, but fetches the schedule and the
    ''' booked/dispatched lists only on the first click whose fetch returns True. Later clicks
    ''' rebuild the grids from the data already in memory.
    ''' </summary>
    Private Sub cmdNewFlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewFlight.Click

        Dim DayMatch As Integer
        Dim ScheduleAvail As Integer
        Dim AircraftAvail As Integer
        Dim i As Integer
        Dim DayLoopStr As String
        Dim DayAvail As String
        Dim CheckCount As Integer
        Dim HasCert As Integer
        Dim LocationMatch As Integer
        Dim myCertAcft() As String
        Dim DebugTime As System.Diagnostics.Stopwatch = New System.Diagnostics.Stopwatch


        ' Starts at 0 so a schedule row is only counted as certified if the certificate loop below
        ' sets it to 1.
        HasCert = 0

        ' Times the whole load, including any fetch, for the status message at the end.
        DebugTime.Start()

        pnlPilotNews.Visible = False
        pnlSchedule.Visible = False
        gbAllRoutes.Visible = False

        TSStatus.Text = StatusBarMessage(11)

        Dim myLoc As String
        myLoc = myPilotData.pilot_lo

        tpLocationFlights.Text = "Flights Originating From " & myLoc

        TSStatus.Text = "Loading schedule data, please wait..."
        ' Forces a repaint so the loading message shows before the long work below blocks the UI
        ' thread.
        Me.Refresh()

        Me.Cursor = Cursors.WaitCursor

        ' All grids are emptied first because every click re-adds its rows; without this each
        ' click would duplicate them.
        DGVLocationFlights.Rows.Clear()
        DGVBookedFlights.Rows.Clear()
        DGVDispatchedFlights.Rows.Clear()

        DGVAllFlights.Rows.Clear()

        ClearSelectedFlightLabels()

        ' Certificates are one semicolon-separated string; "B738;A320" becomes two entries, each
        ' matched against a row's aircraft code below.
        myCertAcft = Split(myPilotData.pilot_certs, ";")

        ' myData(2) records that the schedule is already loaded. If GrabScheduleData returns False
        ' the flag stays False, so the next click tries again, and the loops below run on whatever
        ' mySchedule already holds.
        If Not myData(2) Then
            If GrabScheduleData(myVAData.va_id) = True Then
                HasCert = 0
                DayAvail = ""
                LocationMatch = 0
                DayMatch = 0
                ScheduleAvail = 0
                AircraftAvail = 0
                CheckCount = 0
                i = 0
                myData(2) = True
            End If
        Else
            ' Schedule already cached: only the counters are reset, and no fetch is made.
            HasCert = 0
            DayAvail = ""
            LocationMatch = 0
            DayMatch = 0
            ScheduleAvail = 0
            AircraftAvail = 0
            CheckCount = 0
            i = 0
        End If

        ' The upper bound is UBound - 1, so the entry at the highest index of mySchedule is never
        ' examined, here or in the later loops that use the same bound.
        For q = 0 To UBound(mySchedule) - 1

            ' Debug.Print only writes in debug builds; it has no effect on the grids.
            Debug.Print(mySchedule(q).schid)

            DayLoopStr = ""

            ' Maps DayLocation 1 to 7 to the letter expected in that day's position of the avail
            ' string. Tuesday and Thursday share "T", and Saturday and Sunday share "S", so the
            ' position chosen below, not the letter, separates them.
            Select Case DayLocation

                Case 1
                    DayLoopStr = "M"
                Case 2
                    DayLoopStr = "T"
                Case 3
                    DayLoopStr = "W"
                Case 4
                    DayLoopStr = "T"
                Case 5
                    DayLoopStr = "F"
                Case 6
                    DayLoopStr = "S"
                Case 7
                    DayLoopStr = "S"
            End Select

            DayAvail = mySchedule(q).avail
            ' Takes the single character for today. With avail "MTWTFSS" and DayLocation 3 this is
            ' "W". Substring throws if avail is shorter than DayLocation characters.
            DayAvail = DayAvail.Substring(DayLocation - 1, 1)

            ' InStr gives a position, not a True/False. Each check adds 1 only when its text is
            ' found at the very start (a match later or no match adds 0). When all five checks
            ' match at the start, the sum below is 5.
            LocationMatch = If(InStr(myLoc, mySchedule(q).deicao) = 1, 1, 0)
            ' DayAvail is one character, so InStr gives 1 when it equals the day letter and 0
            ' otherwise. "W" against "W" gives 1; a "-" in that slot gives 0, and the row is
            ' dropped.
            DayMatch = InStr(DayAvail, DayLoopStr)
            AircraftAvail = If(InStr(mySchedule(q).acstat, "AV") = 1, 1, 0)
            ScheduleAvail = If(InStr(mySchedule(q).schstat, "AV") = 1, 1, 0)

            ' Stops at the first certificate that starts with the aircraft code, leaving
            ' HasCert at 1. If none does, it is 0.
            For i = 0 To UBound(myCertAcft)

                HasCert = If(InStr(myCertAcft(i), mySchedule(q).acicao) = 1, 1, 0)

                If HasCert = 1 Then
                    Exit For
                End If

            Next

            ' With op_lock_flts = 1 a flight also needs its aircraft and its schedule marked
            ' available. Otherwise those two checks are left out of the sum.
            If myVAData.op_lock_flts = 1 Then

                ' Each term is 0 or 1, so 5 means every check passed. One failure, for example an
                ' aircraft status that does not start with "AV", gives 4 and the row is skipped.
                CheckCount = LocationMatch + DayMatch + AircraftAvail + ScheduleAvail + HasCert

                If CheckCount = 5 Then
                    DGVLocationFlights.Rows.Add(mySchedule(q).schid, _
                                        mySchedule(q).fltnum, _
                                        mySchedule(q).deicao, _
                                        mySchedule(q).aricao, _
                                        mySchedule(q).acicao & " - " & mySchedule(q).actail, _
                                        mySchedule(q).etime, _
                                        mySchedule(q).emiles, _
                                        mySchedule(q).avail)
                End If
            Else

                ' Without the lock, only location, day and certificate count, so 3 is the pass
                ' mark.
                CheckCount = LocationMatch + DayMatch + HasCert

                If CheckCount = 3 Then
                    DGVLocationFlights.Rows.Add(mySchedule(q).schid, _
                                        mySchedule(q).fltnum, _
                                        mySchedule(q).deicao, _
                                        mySchedule(q).aricao, _
                                        mySchedule(q).acicao & " - " & mySchedule(q).actail, _
                                        mySchedule(q).etime, _
                                        mySchedule(q).emiles, _
                                        mySchedule(q).avail)
                End If
            End If

        Next

        ' Second pass over the same schedule for the all-flights grid. It runs the same checks
        ' minus the location test, so flights from any departure airport qualify.
        For q = 0 To UBound(mySchedule) - 1

            DayLoopStr = ""

            Select Case DayLocation

                Case 1
                    DayLoopStr = "M"
                Case 2
                    DayLoopStr = "T"
                Case 3
                    DayLoopStr = "W"
                Case 4
                    DayLoopStr = "T"
                Case 5
                    DayLoopStr = "F"
                Case 6
                    DayLoopStr = "S"
                Case 7
                    DayLoopStr = "S"
            End Select

            ' Same one-character day lookup as in the first loop, with the same length requirement
            ' on avail.
            DayAvail = mySchedule(q).avail.Substring(DayLocation - 1, 1)

            DayMatch = InStr(DayAvail, DayLoopStr)
            AircraftAvail = If(InStr(mySchedule(q).acstat, "AV") = 1, 1, 0)
            ScheduleAvail = If(InStr(mySchedule(q).schstat, "AV") = 1, 1, 0)

            For i = 0 To UBound(myCertAcft)

                HasCert = If(InStr(myCertAcft(i), mySchedule(q).acicao) = 1, 1, 0)

                If HasCert = 1 Then
                    Exit For
                End If

            Next

            ' This sum is replaced in both branches below; only the branch value decides whether
            ' the row is added.
            CheckCount = DayMatch + AircraftAvail + ScheduleAvail + HasCert

            If myVAData.op_lock_flts = 1 Then
                CheckCount = DayMatch + AircraftAvail + ScheduleAvail + HasCert
                If CheckCount = 4 Then
                    DGVAllFlights.Rows.Add(mySchedule(q).schid, _
                                        mySchedule(q).fltnum, _
                                        mySchedule(q).deicao, _
                                        mySchedule(q).aricao, _
                                        mySchedule(q).acicao & " - " & mySchedule(q).actail, _
                                        mySchedule(q).etime, _
                                        mySchedule(q).emiles, _
                                        mySchedule(q).avail)
                End If
            Else
                ' Unlocked case: only day and certificate are counted, so 2 is the pass mark.
                CheckCount = DayMatch + HasCert
                If CheckCount = 2 Then
                    DGVAllFlights.Rows.Add(mySchedule(q).schid, _
                                        mySchedule(q).fltnum, _
                                        mySchedule(q).deicao, _
                                        mySchedule(q).aricao, _
                                        mySchedule(q).acicao & " - " & mySchedule(q).actail, _
                                        mySchedule(q).etime, _
                                        mySchedule(q).emiles, _
                                        mySchedule(q).avail)
                End If
            End If

        Next

        ' DataGridView highlights the first added row by default; clearing it leaves the grid with
        ' no row selected after the load.
        If DGVLocationFlights.Rows.Count > 0 Then
            DGVLocationFlights.Rows(0).Selected = False
        End If

        If DGVAllFlights.Rows.Count > 0 Then
            DGVAllFlights.Rows(0).Selected = False
        End If

        pnlSelectFlight.Visible = True

        TSStatus.Text = StatusBarMessage(11)
        Me.Cursor = Cursors.Default

        ' myData(3) marks the booked/dispatched lists as fetched. The grids are still refilled
        ' from the cached arrays on later clicks, because they were cleared above.
        If Not myData(3) Then
            If GrabBookedXML(myPilotData.pilot_id) = True Then
                If HasDispatched = True Then
                    ' Schedule ids sit at the even indexes of DispatchedFlights, so Step 2 skips
                    ' the odd entries. With UBound 4 the loop runs to 3, visiting indexes 0 and 2
                    ' only.
                    For j = 0 To UBound(DispatchedFlights) - 1 Step 2
                        ' Linear search through mySchedule for each id. Exit For keeps only the
                        ' first matching schedule row, and an id with no match adds nothing.
                        For t = 0 To UBound(mySchedule) - 1
                            If mySchedule(t).schid = DispatchedFlights(j) Then
                                DGVDispatchedFlights.Rows.Add(mySchedule(t).schid, _
                                                      mySchedule(t).fltnum, _
                                                      mySchedule(t).deicao, _
                                                      mySchedule(t).aricao, _
                                                      mySchedule(t).acicao & " - " & mySchedule(t).actail, _
                                                      mySchedule(t).etime, _
                                                      mySchedule(t).emiles, _
                                                      mySchedule(t).avail)
                                Exit For
                            End If
                        Next t
                    Next j
                End If
                If HasBooked = True Then
                    ' Same even-index walk and first-match search as the dispatched list, feeding
                    ' the booked grid.
                    For j = 0 To UBound(BookedFlights) - 1 Step 2
                        For t = 0 To UBound(mySchedule) - 1
                            If mySchedule(t).schid = BookedFlights(j) Then
                                DGVBookedFlights.Rows.Add(mySchedule(t).schid, _
                                                      mySchedule(t).fltnum, _
                                                      mySchedule(t).deicao, _
                                                      mySchedule(t).aricao, _
                                                      mySchedule(t).acicao & " - " & mySchedule(t).actail, _
                                                      mySchedule(t).etime, _
                                                      mySchedule(t).emiles, _
                                                      mySchedule(t).avail)
                                Exit For
                            End If
                        Next t
                    Next j
                End If
                myData(3) = True
            End If
        Else
            ' Lists already fetched: the grids are rebuilt from the DispatchedFlights and
            ' BookedFlights arrays held from the first fetch.
            If HasDispatched = True Then
                For j = 0 To UBound(DispatchedFlights) - 1 Step 2
                    For t = 0 To UBound(mySchedule) - 1
                        If mySchedule(t).schid = DispatchedFlights(j) Then
                            DGVDispatchedFlights.Rows.Add(mySchedule(t).schid, _
                                                  mySchedule(t).fltnum, _
                                                  mySchedule(t).deicao, _
                                                  mySchedule(t).aricao, _
                                                  mySchedule(t).acicao & " - " & mySchedule(t).actail, _
                                                  mySchedule(t).etime, _
                                                  mySchedule(t).emiles, _
                                                  mySchedule(t).avail)
                            Exit For
                        End If
                    Next t
                Next j
            End If
            If HasBooked = True Then
                For j = 0 To UBound(BookedFlights) - 1 Step 2
                    For t = 0 To UBound(mySchedule) - 1
                        If mySchedule(t).schid = BookedFlights(j) Then
                            DGVBookedFlights.Rows.Add(mySchedule(t).schid, _
                                                  mySchedule(t).fltnum, _
                                                  mySchedule(t).deicao, _
                                                  mySchedule(t).aricao, _
                                                  mySchedule(t).acicao & " - " & mySchedule(t).actail, _
                                                  mySchedule(t).etime, _
                                                  mySchedule(t).emiles, _
                                                  mySchedule(t).avail)
                            Exit For
                        End If
                    Next t
                Next j
            End If
        End If

        ' Rows(0) is read when HasDispatched is True and a dispatched id matched a schedule row.
        If HasDispatched = True AndAlso DGVDispatchedFlights.Rows.Count > 0 Then
            DGVDispatchedFlights.Rows(0).Selected = False
        End If

        ' Same rule for the booked grid.
        If HasBooked = True AndAlso DGVBookedFlights.Rows.Count > 0 Then
            DGVBookedFlights.Rows(0).Selected = False
        End If

        DebugTime.Stop()
        ' The whole seconds of the load: a 75-second load shows as 75 sec.
        TSStatus.Text = "Routes Loaded: (" & Int(DebugTime.Elapsed.TotalSeconds) & " sec.)"

    End Sub

    ''' <summary>
    ''' Filters mySchedule into DGVRoutes by the departure and/or arrival code typed by the user,
    ''' showing the matches and a status message. Any exception is written to the error log and
    ''' flagged in the status bar instead of being raised.
    ''' </summary>
    Private Sub cmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFilter.Click

        Dim myErrorLogger As ErrorLogger

        Dim q As Integer

        Me.Cursor = Cursors.WaitCursor

        ' The route detail labels are blanked so details from a previously selected route don't
        ' stay beside a new result set.
        lblRFlightNumber.Text = ""
        lblRServiceFrom.Text = ""
        lblRDepartTime.Text = ""
        lblRServiceTo.Text = ""
        lblRArriveTime.Text = ""
        lblREstFlightTime.Text = ""
        lblREstFlightMiles.Text = ""
        lblRScheduleType.Text = ""
        lblRAircraftAssigned.Text = ""
        lblRAircraftIATA.Text = ""
        lblRAvailability.Text = ""

        lblRFCSeats.Text = ""
        lblRBCSeats.Text = ""
        lblRECSeats.Text = ""
        lblRCargo.Text = ""
        lblRFCTick.Text = ""
        lblRBCTick.Text = ""
        lblRECTick.Text = ""
        lblRCargoWaybill.Text = ""

        txtRPreRoute.Text = ""
        txtRComments.Text = ""

        ' Cleared before the Try, so an exception partway through the loop leaves only the rows
        ' added before it.
        DGVRoutes.Rows.Clear()

        ' Codes are upper-cased before comparing because the comparisons below are plain equality,
        ' which is case-sensitive by default. "egll" becomes "EGLL" and matches only schedule
        ' codes stored in upper case.
        txtDeICAO.Text = txtDeICAO.Text.ToUpper
        txtArICAO.Text = txtArICAO.Text.ToUpper

        Try
            ' With both boxes empty nothing is searched, and only status message 10 is shown.
            If txtDeICAO.Text = "" Then
                If txtArICAO.Text = "" Then
                    TSStatus.Text = StatusBarMessage(10)
                Else
                    ' Only an arrival code was given: rows whose arrival code equals it exactly
                    ' are added, in schedule order.
                    For q = 0 To UBound(mySchedule) - 1
                        If mySchedule(q).aricao = txtArICAO.Text Then
                            DGVRoutes.Rows.Add(mySchedule(q).schid, _
                                                      mySchedule(q).fltnum, _
                                                      mySchedule(q).deicao, _
                                                      mySchedule(q).aricao, _
                                                      mySchedule(q).acicao & " - " & mySchedule(q).actail, _
                                                      mySchedule(q).etime, _
                                                      mySchedule(q).emiles, _
                                                      mySchedule(q).avail)
                        End If
                    Next
                    If DGVRoutes.Rows.Count > 0 Then
                        DGVRoutes.Rows(0).Selected = False
                    End If
                    TSStatus.Text = StatusBarMessage(11) & " Arriving " & txtArICAO.Text
                End If
            Else
                If txtArICAO.Text = "" Then
                    ' Only a departure code was given: rows whose departure code equals it exactly
                    ' are added.
                    For q = 0 To UBound(mySchedule) - 1
                        If mySchedule(q).deicao = txtDeICAO.Text Then
                            DGVRoutes.Rows.Add(mySchedule(q).schid, _
                                                      mySchedule(q).fltnum, _
                                                      mySchedule(q).deicao, _
                                                      mySchedule(q).aricao, _
                                                      mySchedule(q).acicao & " - " & mySchedule(q).actail, _
                                                      mySchedule(q).etime, _
                                                      mySchedule(q).emiles, _
                                                      mySchedule(q).avail)

                        End If
                    Next
                    If DGVRoutes.Rows.Count > 0 Then
                        DGVRoutes.Rows(0).Selected = False
                    End If
                    TSStatus.Text = StatusBarMessage(11) & " Departing " & txtDeICAO.Text
                Else
                    ' Both codes given: a row must match both, so "EGLL" to "KJFK" leaves out EGLL
                    ' flights to anywhere else.
                    For q = 0 To UBound(mySchedule) - 1
                        If mySchedule(q).deicao = txtDeICAO.Text Then
                            If mySchedule(q).aricao = txtArICAO.Text Then
                                DGVRoutes.Rows.Add(mySchedule(q).schid, _
                                                      mySchedule(q).fltnum, _
                                                      mySchedule(q).deicao, _
                                                      mySchedule(q).aricao, _
                                                      mySchedule(q).acicao & " - " & mySchedule(q).actail, _
                                                      mySchedule(q).etime, _
                                                      mySchedule(q).emiles, _
                                                      mySchedule(q).avail)

                            End If
                        End If
                    Next
                    TSStatus.Text = StatusBarMessage(11) & " Departing " & txtDeICAO.Text & " And Arriving " & txtArICAO.Text
                    If DGVRoutes.Rows.Count > 0 Then
                        DGVRoutes.Rows(0).Selected = False
                    End If
                End If
            End If
        Catch ex As Exception
            ' A new logger is created for each failure. The message and stack trace are written
            ' under the "CMD Filter" tag, and the note is appended to the status text already
            ' shown.
            myErrorLogger = New ErrorLogger
            myErrorLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "CMD Filter")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Resets the shared selected-flight panel whenever a tab is selected. The branch is chosen by
    ''' tcSelectFlight.SelectedIndex, not by e.TabPageIndex; an index outside 0 to 3 changes
    ''' nothing.
    ''' </summary>
    Private Sub tcSelectFlight_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tcSelectFlight.Selecting

        Select Case tcSelectFlight.SelectedIndex
            Case 0
                gbAllRoutes.Visible = False
                ClearSelectedFlightLabels()
                cmdJumpseat.Visible = False
                TSStatus.Text = StatusBarMessage(11)
            Case 1
                gbAllRoutes.Visible = False
                ClearSelectedFlightLabels()
                cmdJumpseat.Visible = False
                ' The booked tab shows message 12 when the pilot has bookings and 15 when not. The
                ' dispatched tab below uses 13 and 16 in the same way.
                If HasBooked = True Then
                    TSStatus.Text = StatusBarMessage(12)
                Else
                    TSStatus.Text = StatusBarMessage(15)
                End If
            Case 2
                gbAllRoutes.Visible = False
                ClearSelectedFlightLabels()
                cmdJumpseat.Visible = False
                If HasDispatched = True Then
                    TSStatus.Text = StatusBarMessage(13)
                Else
                    TSStatus.Text = StatusBarMessage(16)
                End If
            ' Only this tab shows the all-routes filter box; every other case hides it.
            Case 3
                gbAllRoutes.Visible = True
                cmdJumpseat.Visible = False
                ClearSelectedFlightLabels()
                TSStatus.Text = StatusBarMessage(14)
        End Select

    End Sub

    ''' <summary>
    ''' Blanks the selected-flight detail fields used by the grid tabs. It also hides the continue
    ''' button and its prompt, so a flight has to be selected again before the pilot can continue.
    ''' </summary>
    Private Sub ClearSelectedFlightLabels()

        lblAFFlightNumber.Text = ""
        lblAFServiceFrom.Text = ""
        lblAFDepartTime.Text = ""
        lblAFServiceTo.Text = ""
        lblAFArriveTime.Text = ""
        lblAFEstTime.Text = ""
        lblAFEstMiles.Text = ""
        lblAFScheduleType.Text = ""
        lblAFAircraft.Text = ""
        txtAFPreRoute.Text = ""
        txtAFComments.Text = ""
        lblClickContinue.Visible = False
        cmdContinueFlight.Visible = False

    End Sub

    ''' <summary>
    ''' Blanks every field of the pre-flight page, including both weather boxes and the route and
    ''' comment text.
    ''' </summary>
    Private Sub ClearPreFlightLabels()

        lblPFFlightNumber.Text = ""
        lblPFAircraft.Text = ""
        lblPFPilotCallsign.Text = ""
        lblPFPilotName.Text = ""
        lblPFServiceFrom.Text = ""
        lblPFDepartTime.Text = ""
        lblPFServiceTo.Text = ""
        lblPFArriveTime.Text = ""
        lblPFEstTime.Text = ""
        lblPFEstMiles.Text = ""
        lblPFEstFuel.Text = ""
        lblPFFC.Text = ""
        lblPFBC.Text = ""
        lblPFEC.Text = ""
        lblPFCargo.Text = ""
        lblPFSchType.Text = ""
        txtPFDeWeather.Text = ""
        txtPFArWeather.Text = ""
        txtPFPreRoute.Text = ""
        txtPFComments.Text = ""

    End Sub

#End Region

End Class
