' Drives the pilot info, flight log and timetable views of the main form. It switches panels and
' fills labels and grids from the shared myPilotData, myVAData, myTransactions and mySchedule
' state. The myData flags act as load-once caches: pilot info calls GrabLoginXML only while
' myData(0) is False, and the timetable calls GrabScheduleData only while myData(2) is False.
' After that, both rebuild their grids from the arrays already held. The hub and location check
' boxes list nothing until the timetable has loaded mySchedule. Each handler logs exceptions
' through ErrorLogger and appends a warning to the status bar instead of rethrowing.
Partial Public Class frmMain
    Inherits Form

#Region " Pilot Info "

    ''' <summary>
    ''' Hides the upload, schedule and flight-selection panels and shows the pilot panels. When
    ''' login data is already cached it only redraws from memory; otherwise it logs in again with
    ''' the stored user name and password first. The cursor is reset after the Try block, so it
    ''' returns to default even when an error is logged.
    ''' </summary>
    Private Sub cmdPilotInfo_Click(sender As Object, e As EventArgs) Handles cmdPilotInfo.Click
        pnlUpload.Visible = False
        pnlSchedule.Visible = False
        pnlSelectFlight.Visible = False
        Cursor = Cursors.WaitCursor

        Try
            Dim td, ti As String
            Dim i As Integer

            ' Clearing first keeps repeated clicks from stacking duplicate transaction rows.
            DGVTransactions.Rows.Clear()

            If myData(0) = True Then
                pnlLogin.Visible = False
                pnlMain.Visible = True
                pnlPilotNews.Visible = True

                DGVTransactions.RowTemplate.Height = 20
                ' Covers indices 0 to UBound-1, so the element at UBound is never shown; with
                ' UBound 10 this adds ten rows, indices 0 to 9.
                For i = 0 To (UBound(myTransactions) - 1)
                    ' Type code "0" is a withdrawal, "1" a deposit, and any other value, including
                    ' empty, is shown as an interest payment.
                    If myTransactions(i).trans_type = "0" Then
                        ti = "Withdrawl"
                    ElseIf myTransactions(i).trans_type = "1" Then
                        ti = "Deposit"
                    Else
                        ti = "Interest Payment"
                    End If

                    ' Dates go through ConvertFromTimestamp before the row is added; Rows.Add
                    ' takes the values in column order, so this order must follow the grid's
                    ' columns.
                    td = ConvertFromTimestamp(myTransactions(i).trans_date)
                    DGVTransactions.Rows.Add(myTransactions(i).trans_id, ti, myTransactions(i).trans_disc, td, myTransactions(i).trans_amount)
                Next

                ' UBound above zero means the loop added at least one row, so Rows(0) exists;
                ' clearing its selection stops the grid opening with the first transaction
                ' highlighted.
                If UBound(myTransactions) > 0 Then
                    DGVTransactions.Rows(0).Selected = False
                End If

                ' The news page is chosen by passing the VA id as a query parameter.
                WBNews.Navigate("http://www.newsportal.example/rio/rio_news_get.php?id=" & myVAData.va_id)

                lblVAName.Text = myVAData.va_name
                lblCEOInfo.Text = myVAData.va_ceo & " : Chief Executive Officer"
                linkVAUrl.Text = myVAData.va_url
                lblVARating.Text = myVAData.va_rating

                lblTransactionHdr.Text = "Last 10 Account Transactions For " & myPilotData.pilot_an

                lblPilotName.Text = myPilotData.pilot_fn & " " & myPilotData.pilot_ln
                lblPilotCallsign.Text = myPilotData.pilot_cs
                lblPilotRank.Text = myPilotData.pilot_rankname
                ' Only the three known status codes get a description; any other code leaves the
                ' label with whatever text it held before.
                If myPilotData.pilot_st = "AV" Then
                    lblPilotStatus.Text = myPilotData.pilot_st & " - Available"
                ElseIf myPilotData.pilot_st = "IA" Then
                    lblPilotStatus.Text = myPilotData.pilot_st & " - InActive"
                ElseIf myPilotData.pilot_st = "LA" Then
                    lblPilotStatus.Text = myPilotData.pilot_st & " - On Leave"
                End If
                lblPilotAssignedHub.Text = myPilotData.pilot_hubname
                lblPilotLocation.Text = myPilotData.pilot_lo
                lblPilotAccountNumber.Text = myPilotData.pilot_an
                lblPilotRating.Text = myPilotData.pilot_rating

                lblPilotMonthFlights.Text = myPilotData.pilot_mf
                lblPilotTotalFlights.Text = myPilotData.pilot_tf
                lblPilotMonthHours.Text = myPilotData.pilot_mh
                lblPilotTotalHours.Text = myPilotData.pilot_th
                lblPilotPassengers.Text = myPilotData.pilot_passengers
                lblPilotCargo.Text = myPilotData.pilot_cargo.ToString("N")

                ' Currency formatting follows the current culture, with a "v" marker in front.
                lblAccountBalance.Text = "v" & myPilotData.pilot_ab.ToString("C")

                TSStatus.Text = StatusBarMessage(4)
                Cursor = Cursors.Default
            Else
                ' Runs when no login data is cached. If GrabLoginXML fails, the transaction grid
                ' stays empty and the flag stays False, so the next click tries again, but the
                ' labels below are still filled from whatever myPilotData and myVAData already
                ' hold.
                If GrabLoginXML(myPilotData.pilot_un, myPilotData.pilot_pw) = True Then
                    pnlLogin.Visible = False
                    pnlMain.Visible = True
                    pnlPilotNews.Visible = True
                    pnlSelectFlight.Visible = False
                    DGVTransactions.RowTemplate.Height = 20
                    For i = 0 To (UBound(myTransactions) - 1)
                        If myTransactions(i).trans_type = "0" Then
                            ti = "Withdrawl"
                        ElseIf myTransactions(i).trans_type = "1" Then
                            ti = "Deposit"
                        Else
                            ti = "Interest Payment"
                        End If

                        td = ConvertFromTimestamp(myTransactions(i).trans_date)
                        DGVTransactions.Rows.Add(myTransactions(i).trans_id, ti, myTransactions(i).trans_disc, td, myTransactions(i).trans_amount)
                    Next

                    If UBound(myTransactions) > 0 Then
                        DGVTransactions.Rows(0).Selected = False
                    End If

                    WBNews.Navigate("http://www.newsportal.example/rio/rio_news_get.php?id=" & myVAData.va_id)
                    ' Set only after a successful login, so later clicks take the cached branch
                    ' above.
                    myData(0) = True 'MAIN-DATA multi-use trigger (login = 0) : (myVAData = 1) : (myScheduleData = 2)
                End If

                lblVAName.Text = myVAData.va_name
                lblCEOInfo.Text = myVAData.va_ceo & " : Chief Executive Officer"
                linkVAUrl.Text = myVAData.va_url
                lblVARating.Text = myVAData.va_rating

                lblTransactionHdr.Text = "Last 10 Account Transactions For " & myPilotData.pilot_an

                lblPilotName.Text = myPilotData.pilot_fn & " " & myPilotData.pilot_ln
                lblPilotCallsign.Text = myPilotData.pilot_cs
                lblPilotRank.Text = myPilotData.pilot_rankname
                ' Unlike the cached branch, this path shows the raw status code with no
                ' description.
                lblPilotStatus.Text = myPilotData.pilot_st
                lblPilotAssignedHub.Text = myPilotData.pilot_hubname
                lblPilotLocation.Text = myPilotData.pilot_lo
                lblPilotAccountNumber.Text = myPilotData.pilot_an
                lblPilotRating.Text = myPilotData.pilot_rating

                lblPilotMonthFlights.Text = myPilotData.pilot_mf
                lblPilotTotalFlights.Text = myPilotData.pilot_tf
                lblPilotMonthHours.Text = myPilotData.pilot_mh
                lblPilotTotalHours.Text = myPilotData.pilot_th
                lblPilotPassengers.Text = myPilotData.pilot_passengers
                lblPilotCargo.Text = myPilotData.pilot_cargo.ToString("N")

                lblAccountBalance.Text = "v" & myPilotData.pilot_ab.ToString("C")
                TSStatus.Text = StatusBarMessage(4)
            End If
        Catch x As Exception
            ' Errors are logged with a tag naming this handler and flagged on the status bar
            ' rather than shown in a dialog or rethrown.
            Dim err As New ErrorLogger()
            err.WriteToErrorLog(x.Message, x.StackTrace, "CMD Pilot Info")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the flight log page only when ListAllLogs reports success; on False nothing on screen
    ''' changes. The page is read from the Flights folder under the application's start-up path.
    ''' </summary>
    Private Sub cmdPilotLogbook_Click(sender As Object, e As EventArgs) Handles cmdPilotLogbook.Click
        If ListAllLogs() = True Then
            wbLogs.Navigate(Application.StartupPath & "\Flights\view_flights.htm")
            lbl_UploadTab.Text = "Viewing Flight Log List"
            pnlUpload.Visible = True
            pnlSchedule.Visible = False
            TSStatus.Text = "Viewing Flight Logs"
        End If
    End Sub

    ''' <summary>
    ''' Blanks every route detail label so no earlier flight stays on screen, then fills the route
    ''' grid. The schedule is downloaded through GrabScheduleData only while myData(2) is False;
    ''' later clicks rebuild from the mySchedule array in memory. If the download fails, the status
    ''' shows message 8 and the schedule panel's visibility is not changed here.
    ''' </summary>
    Private Sub cmdTimetable_Click(sender As Object, e As EventArgs) Handles cmdTimetable.Click
        Cursor = Cursors.WaitCursor
        pnlPilotNews.Visible = False
        pnlUpload.Visible = False
        pnlSelectFlight.Visible = False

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

        ' Cleared in both paths so the grid is always rebuilt from scratch.
        DGVRoutes.Rows.Clear()
        Try
            Dim i As Integer
            If myData(2) = False Then 'MAIN-DATA multi-use trigger (myScheduleData = 2)
                If GrabScheduleData(myVAData.va_id) = True Then

                    'put table together and show it to user
                    For i = 0 To (UBound(mySchedule) - 1)
                        ' Column 0 holds schid, which DGVRoutes_Click reads back to find the
                        ' record; the aircraft column joins the ICAO type and tail with " - ".
                        DGVRoutes.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                    Next
                    ' Deselecting the first row means route details appear only after the user
                    ' clicks a row.
                    If DGVRoutes.Rows.Count > 0 Then DGVRoutes.Rows(0).Selected = False
                    pnlSchedule.Visible = True
                    TSStatus.Text = StatusBarMessage(7)
                    Cursor = Cursors.Default
                    ' Set only after a successful download, so a failed download is retried on the
                    ' next click.
                    myData(2) = True 'MAIN-DATA multi-use trigger (myScheduleData = 2)
                Else
                    TSStatus.Text = StatusBarMessage(8)
                    Cursor = Cursors.Default
                End If
            Else
                'put table together and show it to user
                For i = 0 To (UBound(mySchedule) - 1)
                    DGVRoutes.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                Next
                If DGVRoutes.Rows.Count > 0 Then DGVRoutes.Rows(0).Selected = False
                pnlSchedule.Visible = True
                TSStatus.Text = StatusBarMessage(7)
                Cursor = Cursors.Default
            End If

        Catch x As Exception
            Dim err As New ErrorLogger()
            err.WriteToErrorLog(x.Message, x.StackTrace, "CMD Timetable")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the route grid from the full mySchedule array each time, so this filter does not
    ''' combine with the location filter; unchecking either box lists every route. Nothing is listed
    ''' while myData(2) is False.
    ''' </summary>
    Private Sub cbxHub_CheckedChanged(sender As Object, e As EventArgs) Handles cbxHub.CheckedChanged
        Dim hub As String = myPilotData.pilot_hubicao
        Cursor = Cursors.WaitCursor
        Try
            Dim i As Integer

            DGVRoutes.Rows.Clear()
            ' A route matches when the pilot's hub ICAO is its departure or its arrival; the
            ' ElseIf adds a route once even if both ends are the hub. For hub KXYZ, both KXYZ to
            ' KABC and KABC to KXYZ appear.
            If cbxHub.Checked = True Then 'Display only your schedules for the hub
                If myData(2) = True Then 'MAIN-DATA multi-use trigger (myScheduleData = 2)
                    For i = 0 To (UBound(mySchedule) - 1)
                        If hub = mySchedule(i).deicao Then
                            DGVRoutes.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                        ElseIf hub = mySchedule(i).aricao Then
                            DGVRoutes.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                        End If
                    Next
                End If
            Else 'Display all schedules - user can select location
                If myData(2) = True Then 'MAIN-DATA multi-use trigger (myScheduleData = 2)
                    For i = 0 To (UBound(mySchedule) - 1)
                        DGVRoutes.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                    Next
                    ' Only the unfiltered branch clears the first-row selection, shows the panel
                    ' and sets the status; the filtered branch leaves those as they were.
                    If DGVRoutes.Rows.Count > 0 Then DGVRoutes.Rows(0).Selected = False
                    pnlSchedule.Visible = True
                    TSStatus.Text = StatusBarMessage(7)
                End If
            End If
        Catch x As Exception
            Dim err As New ErrorLogger()
            err.WriteToErrorLog(x.Message, x.StackTrace, "CMD Hub Checked Changed")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same rebuild-from-full-list pattern as the hub filter, but a route matches only when its
    ''' departure ICAO equals the pilot's current location; routes arriving there are not listed.
    ''' </summary>
    Private Sub cbxLocation_CheckedChanged(sender As Object, e As EventArgs) Handles cbxLocation.CheckedChanged
        Dim location As String = myPilotData.pilot_lo
        Cursor = Cursors.WaitCursor
        Try
            Dim i As Integer

            DGVRoutes.Rows.Clear()
            If cbxLocation.Checked = True Then 'Display only your schedules departing from your location
                If myData(2) = True Then 'MAIN-DATA multi-use trigger (myScheduleData = 2)
                    For i = 0 To (UBound(mySchedule) - 1)
                        If location = mySchedule(i).deicao Then
                            DGVRoutes.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                        End If
                    Next
                End If
            Else 'Display all schedules - user can select location
                If myData(2) = True Then 'MAIN-DATA multi-use trigger (myScheduleData = 2)
                    For i = 0 To (UBound(mySchedule) - 1)
                        DGVRoutes.Rows.Add(mySchedule(i).schid, mySchedule(i).fltnum, mySchedule(i).deicao, mySchedule(i).aricao, mySchedule(i).acicao & " - " & mySchedule(i).actail, mySchedule(i).etime, mySchedule(i).emiles, mySchedule(i).avail)
                    Next
                    If DGVRoutes.Rows.Count > 0 Then DGVRoutes.Rows(0).Selected = False
                    pnlSchedule.Visible = True
                    TSStatus.Text = StatusBarMessage(7)
                End If
            End If
        Catch x As Exception
            Dim err As New ErrorLogger()
            err.WriteToErrorLog(x.Message, x.StackTrace, "CMD Location Checked Changed")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the route detail labels for the clicked row. The id comes from the first selected
    ''' cell, so it expects that cell to be the schid column. The array is then searched in order
    ''' and the first matching schid is shown.
    ''' </summary>
    Private Sub DGVRoutes_Click(sender As Object, e As EventArgs) Handles DGVRoutes.Click
        Try
            Dim i, num As Integer

            ' If the current row is not selected nothing is updated, leaving the previous details
            ' on screen. With an empty grid CurrentRow has no value, and the resulting exception
            ' is logged by the Catch below, as is a CInt failure on a non-numeric cell.
            If (DGVRoutes.CurrentRow.Selected) = True Then
                num = CInt(DGVRoutes.SelectedCells(0).Value)
            Else
                Exit Sub
            End If

            ' Same UBound-1 bound as the grid fill, so every id listed in the grid is inside the
            ' searched range.
            For i = 0 To (UBound(mySchedule) - 1)
                If num = mySchedule(i).schid Then
                    With mySchedule(i)
                        lblRFlightNumber.Text = .fltnum
                        lblRServiceFrom.Text = .deicao & " - " & .dename
                        lblRDepartTime.Text = .detime
                        lblRServiceTo.Text = .aricao & " - " & .arname
                        lblRArriveTime.Text = .artime
                        lblREstFlightTime.Text = .etime & " hrs"
                        lblREstFlightMiles.Text = .emiles

                        ' Only "SP" is labelled passenger; every other type code, including empty,
                        ' is labelled cargo.
                        If .schtype = "SP" Then
                            lblRScheduleType.Text = "SP - Scheduled Passenger"
                        Else
                            lblRScheduleType.Text = "SC - Scheduled Cargo"
                        End If
                        lblRAircraftAssigned.Text = .actail & " - " & .acname
                        lblRAircraftIATA.Text = .acicao
                        lblRAvailability.Text = .avail

                        lblRFCSeats.Text = .fcseats
                        lblRBCSeats.Text = .bcseats
                        lblRECSeats.Text = .ecseats
                        lblRCargo.Text = .cargo

                        ' Ticket prices get a "v$ " prefix and the cargo rate a per-pound suffix;
                        ' values are joined as stored, with no number formatting.
                        lblRFCTick.Text = "v$ " & .fctick
                        lblRBCTick.Text = "v$ " & .bctick
                        lblRECTick.Text = "v$ " & .ectick
                        lblRCargoWaybill.Text = "v$ " & .ctick & " /lb"

                        txtRPreRoute.Text = .prerte
                        txtRComments.Text = .comments

                    End With
                    ' Stops at the first match, so duplicate schid values show only the earliest
                    ' record.
                    Exit For
                End If
            Next
        Catch x As Exception
            Dim err As New ErrorLogger()
            err.WriteToErrorLog(x.Message, x.StackTrace, "DGV Routes Click")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"
        End Try
    End Sub

#End Region

End Class
