' Drives the form's start-up and login flow: the load handler restores saved preferences into the
' controls, and the login button validates input, checks the build number, fetches login data and
' fills the pilot, airline and transaction views. Saved credentials are kept in user settings,
' with the password encrypted through the Windows data protection API for the current user, so
' only that Windows account can read it back at load time. Loaded data is shared with other parts
' of the class through myVAData, myPilotData, myTransactions and myData. GetWebUri turns the
' airline's stored site address into an opening link.
Imports System.Threading
Imports System.Globalization
Imports System.Web


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'display version
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Me.Text = "IXLETEC :: " & Application.ProductVersion

        'setup initial visible status for controls
        pnlPilotNews.Visible = False
        pnlMain.Visible = False
        pnlSchedule.Visible = False
        pnlSelectFlight.Visible = False
        pnlLogin.Visible = True
        pnlPreFlight.Visible = False
        gbAllRoutes.Visible = False
        lblClickContinue.Visible = False
        cmdContinueFlight.Visible = False
        cmdJumpseat.Visible = False
        cmdStartFlight.Enabled = False
        tcACARS.Visible = False
        pnlUpload.Visible = False
        pnlPreflight2.Visible = False
        pnlOptions.Visible = False
        mpRadio.Visible = False
        pnlRadio.Visible = False
        lblNowPlaying.Visible = False

        TSPosition.Text = "" 'clear ets position auto set to "DATA"

        'setup volume trackbar
        tbVolume.SetRange(0, 100)

        'check to see if remember me is checked
        If My.Settings.RememberMe = 1 Then
            chkRemember.Checked = True
            txtPnlLoginUN.Text = My.Settings.SavedUser
            ' Reverses the Protect and Base64 step done at login; it only decrypts for the same
            ' Windows user who saved it.
            txtPnlLoginPW.Text = System.Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(My.Settings.SavedPass), Nothing, DataProtectionScope.CurrentUser))
        End If

        'check to see if  enable inflight radio was checked
        If My.Settings.SavedRadioStatus = 0 Then
            rbRadioEnabled.Checked = False
        Else
            rbRadioEnabled.Checked = True
        End If

        txtCOMM2.Text = My.Settings.SavedRadioFreq 'get saved COMM2 frequency
        mpRadio.settings.volume = My.Settings.SavedRadioVol 'get saved volume
        ' The trackbar range was set to 0–100 above, and that must come first, because a TrackBar
        ' throws if Value falls outside its range.
        tbVolume.Value = My.Settings.SavedRadioVol 'ste trckbar level

        'check for block status
        If My.Settings.SavedBlocks = 0 Then
            ' SavedBlocks picks exactly one of three block-time modes: 0 local, 1 sim local, 2 sim
            ' Zulu; any other value leaves the designer defaults untouched.
            rbLocalTime.Checked = True
            rbBlockFSLocal.Checked = False
            rbBlockFSZuluTime.Checked = False
        ElseIf My.Settings.SavedBlocks = 1 Then
            rbLocalTime.Checked = False
            rbBlockFSLocal.Checked = True
            rbBlockFSZuluTime.Checked = False
        ElseIf My.Settings.SavedBlocks = 2 Then
            rbLocalTime.Checked = False
            rbBlockFSLocal.Checked = False
            rbBlockFSZuluTime.Checked = True
        End If

        'clear ui for preflight
        ClearFlightLabels()

    End Sub

    Private Sub cmdPnlLoginLG_Click(sender As System.Object, e As System.EventArgs) Handles cmdPnlLoginLG.Click
        Dim strTranDate As String
        Dim strTranType As String
        Dim loopCounter As Integer

        'display status msg
        TSStatus.Text = "Logging In..."

        ' The handler blocks the UI thread during network calls, so repainting now lets the
        ' "Logging In..." text show.
        Me.Refresh() 'refresh statusbar
        Me.Cursor = Cursors.WaitCursor 'change cursor to waitcursor

        Try 'attempt routine

            'check for blank user
            If txtPnlLoginUN.Text = "" Then
                MsgBox("Please enter your username")
            ElseIf txtPnlLoginPW.Text = "" Then
                MsgBox("Please enter your password")
            Else


                ' Without "remember me", both saved fields are overwritten with "none", so no
                ' usable password stays in settings.
                If chkRemember.Checked Then
                    My.Settings.RememberMe = 1
                    My.Settings.SavedUser = txtPnlLoginUN.Text
                    My.Settings.SavedPass = Convert.ToBase64String(ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(txtPnlLoginPW.Text), Nothing, DataProtectionScope.CurrentUser))
                Else
                    My.Settings.RememberMe = 0
                    My.Settings.SavedUser = "none"
                    My.Settings.SavedPass = "none"
                End If

                CreateStatusBarMessages() 'set status bar messages
                GrabTaxXML() 'get taxi speeds

                Dim strVer As String 'version string
                Dim intVer As Integer 'version number

                'remove ".", form version string
                strVer = Replace(Application.ProductVersion, ".", "")

                'convert version string to int
                intVer = CInt(strVer)

                'check if valid acars verions
                If intVer <> myVersion Then
                    ' An OK-only message box returns a non-zero result, which converts to True, so
                    ' closing it opens the download page and exits.
                    If MsgBox("Your version of IXLETEC is out of date. Please download the current version from www.skyledger.example. A browser window will now open and direct you to the download page.") Then
                        Process.Start("http://www.skyledger.example/newsite/downloads.php")
                        Application.Exit()
                        Exit Sub
                    End If
                End If

                'grab login xml data
                If GrabLoginXML(txtPnlLoginUN.Text, txtPnlLoginPW.Text) Then
                    pnlLogin.Visible = False
                    pnlMain.Visible = True
                    pnlPilotNews.Visible = True

                    DGVTransactions.RowTemplate.Height = 20

                    'place last 10 transactions in datagridview
                    If UBound(myTransactions) > 0 Then

                        For loopCounter = 0 To UBound(myTransactions) - 1
                            ' trans_type "0" is a withdrawal and "1" a deposit; any other code is
                            ' shown as an interest payment.
                            If myTransactions(loopCounter).trans_type = "0" Then
                                strTranType = "Withdrawl"
                            ElseIf myTransactions(loopCounter).trans_type = "1" Then
                                strTranType = "Deposit"
                            Else
                                strTranType = "Interest Payment"
                            End If

                            strTranDate = ConvertFromTimestamp(myTransactions(loopCounter).trans_date)

                            DGVTransactions.Rows.Add(myTransactions(loopCounter).trans_id, strTranType, myTransactions(loopCounter).trans_disc, strTranDate, myTransactions(loopCounter).trans_amount)
                        Next

                        ' Rows(0) is sure to exist here because the loop ran at least once, and
                        ' clearing it stops the grid showing a default selection.
                        DGVTransactions.Rows(0).Selected = False 'clear selected

                    End If


                    ' The news panel loads a page chosen by the airline id that GrabLoginXML just
                    ' filled in.
                    WBNews.Navigate("http://www.skyledger.example/rio/rio_news_get.php?id=" & myVAData.va_id)

                    'load data into labels

                    'va 
                    lblVAName.Text = myVAData.va_name 'va name
                    lblCEOInfo.Text = myVAData.va_ceo & " : Chief Executive Officer"
                    linkVAUrl.Text = myVAData.va_url 'va url
                    lblVARating.Text = myVAData.va_rating 'va rating
                    lblTransactionHdr.Text = "Last 10 Account Transactions For " & myPilotData.pilot_an

                    'set pilot data

                    ' pilot tab
                    lblPilotName.Text = myPilotData.pilot_fn & " " & myPilotData.pilot_ln
                    lblPilotCallsign.Text = myPilotData.pilot_cs
                    lblPilotRank.Text = myPilotData.pilot_rankname
                    ' Only the codes AV, IA and LA get a description; any other status leaves the
                    ' label's previous text as it was.
                    If myPilotData.pilot_st = "AV" Then 'status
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
                    ' "N" under en-US gives grouping and two decimals, e.g. 12345 becomes
                    ' "12,345.00".
                    lblPilotCargo.Text = myPilotData.pilot_cargo.ToString("N")

                    'account balance
                    lblAccountBalance.Text = "v" & myPilotData.pilot_ab.ToString("C")

                End If

                ' This is reached whenever both fields were filled in, whatever GrabLoginXML
                ' returned.
                myData(0) = True

            End If
            ' Runs after the validation branches too, so a blank-field message still ends with
            ' this status text.
            TSStatus.Text = StatusBarMessage(4)
        Catch ex As Exception 'log exceptions
            Dim errLogger As New ErrorLogger
            ' Logging goes under the fixed tag "cmdPNLogin_LG", and the status bar is marked so
            ' the user knows to look at the log.
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace,
          "cmdPNLogin_LG")
            TSStatus.Text = TSStatus.Text & " !! Errors occured please check error log !!"

        End Try

        ' Sitting after the Try block, this restores the cursor after both success and logged
        ' errors; only the outdated-version exit skips it.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub linkVAUrl_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkVAUrl.LinkClicked
        e.Link.Visited = True
        ' The link follows the stored va_url, not the label's text, and nothing opens if GetWebUri
        ' rejects it.
        Dim vaUri As Uri = GetWebUri(myVAData.va_url)
        If vaUri IsNot Nothing Then
            Process.Start(vaUri.AbsoluteUri)
        End If
    End Sub

    ''' <summary>
    ''' Returns an absolute http or https Uri, or Nothing; blank input gives Nothing at once.
    ''' </summary>
    Private Shared Function GetWebUri(value As String) As Uri
        Dim target As Uri = Nothing
        If String.IsNullOrWhiteSpace(value) Then Return Nothing
        If Not Uri.TryCreate(value.Trim(), UriKind.Absolute, target) Then
            Uri.TryCreate("http://" & value.Trim(), UriKind.Absolute, target)
        End If
        ' Values that parse with another scheme, such as ftp or mailto, are rejected here, so
        ' Process.Start only gets web addresses.
        If target IsNot Nothing AndAlso (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) Then
            Return target
        End If
        Return Nothing
    End Function

End Class
