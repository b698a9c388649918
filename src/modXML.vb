Option Strict On
Imports System.Xml
Imports System.Math

''' <summary>
''' Fetches XML documents over HTTP with XmlDocument.Load and copies their values into module-level
''' state shared with the rest of the program: pilot and airline records, transactions, costs and
''' taxes, logbook, schedule, bookings, weather, fare shares and runway data. Each function builds a
''' query string, loads the document, selects nodes by absolute XPath and reads child elements by
''' position, so the order in which the server sends elements decides which field gets which value.
''' Most calls first read a chk or count attribute and stop or skip a section when it is zero.
''' RefreshPilotXML and PerformJumpseat depend on the records GrabLoginXML creates. Every function
''' catches all exceptions and returns False; most also log through ErrorLogger and append a warning
''' to the status bar.
''' </summary>
Module modXML

    'This function will grab logged in clients data
    Public Function GrabLoginXML(ByVal user As String, ByVal pass As String) As Boolean
        ' Signs a pilot in and replaces the session state from one server response: new VAData and
        ' PilotData records, the pilot and airline fields, and the transaction list. Returns True
        ' only when the login node's chk is nonzero and every read succeeds. A zero chk sets the
        ' login error label and returns False. Any exception is logged, shown in a message box and
        ' also returns False.
        Try
            Dim i As Integer = 0
            Dim node As XmlNode
            ' Both records are rebuilt on each call, so values from an earlier session do not
            ' carry over. RefreshPilotXML and PerformJumpseat later read and update these same
            ' records.
            myVAData = New VAData
            myPilotData = New PilotData With {.pilot_un = user, .pilot_pw = pass}
            Dim doc As XmlDocument = New XmlDocument
            ' User name and password go through Uri.EscapeDataString, so characters such as &, =
            ' or spaces stay inside their own query parameters instead of splitting the query
            ' string.
            doc.Load("http://www.skyledger.example/rio/rio_login_get.php?un=" + Uri.EscapeDataString(user) + "&pw=" + Uri.EscapeDataString(pass))
            Dim nList As XmlNodeList = doc.SelectNodes("/login")
            ' CheckLogin starts at 0, so a response without a /login root counts as a failed login
            ' rather than an error.
            Dim CheckLogin As Byte
            For Each node In nList
                ' A missing chk attribute makes GetNamedItem return Nothing, and the .Value read
                ' then throws. A value outside 0 to 255 makes CByte throw. Both cases end in the
                ' Catch. When several /login nodes are present, the last one decides.
                CheckLogin = CByte(node.Attributes.GetNamedItem("chk").Value)
            Next
            If CheckLogin = 0 Then
                frmMain.TSStatus.Text = StatusBarMessage(3)
                frmMain.lblPnlLoginErr.Text = "Login Failed, Please Try Again."
                Return False
            End If
            nList = doc.SelectNodes("/login/pilot")
            For Each node In nList
                ' Children are read by position, not by name: indices 0 to 22 map to the fields
                ' below, so the server must send these 23 elements in exactly this order. With
                ' fewer children, ChildNodes.Item returns Nothing and the InnerText read throws.
                myPilotData.pilot_un = user
                myPilotData.pilot_pw = pass
                myPilotData.pilot_id = CInt(node.ChildNodes.Item(0).InnerText)
                myPilotData.pilot_an = node.ChildNodes.Item(1).InnerText
                ' CDec, CInt and CDbl parse these texts with the current culture. An empty
                ' element, or a decimal separator that differs from the machine's setting, throws,
                ' and the whole login then returns False.
                myPilotData.pilot_ab = CDec(node.ChildNodes.Item(2).InnerText)
                myPilotData.pilot_fn = node.ChildNodes.Item(3).InnerText
                myPilotData.pilot_ln = node.ChildNodes.Item(4).InnerText
                myPilotData.pilot_cs = node.ChildNodes.Item(5).InnerText
                myPilotData.pilot_st = node.ChildNodes.Item(6).InnerText
                myPilotData.pilot_th = CDec(node.ChildNodes.Item(7).InnerText)
                myPilotData.pilot_mh = CDec(node.ChildNodes.Item(8).InnerText)
                myPilotData.pilot_tf = CInt(node.ChildNodes.Item(9).InnerText)
                myPilotData.pilot_mf = CInt(node.ChildNodes.Item(10).InnerText)
                myPilotData.pilot_rating = CDec(node.ChildNodes.Item(11).InnerText)
                myPilotData.pilot_lo = node.ChildNodes.Item(12).InnerText
                myPilotData.pilot_passengers = CInt(node.ChildNodes.Item(13).InnerText)
                myPilotData.pilot_cargo = CInt(node.ChildNodes.Item(14).InnerText)
                myPilotData.pilot_rankid = CInt(node.ChildNodes.Item(15).InnerText)
                myPilotData.pilot_rankname = node.ChildNodes.Item(16).InnerText
                myPilotData.pilot_salary = CDec(node.ChildNodes.Item(17).InnerText)
                myPilotData.pilot_othrs = CInt(node.ChildNodes.Item(18).InnerText)
                myPilotData.pilot_certs = node.ChildNodes.Item(19).InnerText
                myPilotData.pilot_hubid = CInt(node.ChildNodes.Item(20).InnerText)
                myPilotData.pilot_hubicao = node.ChildNodes.Item(21).InnerText
                myPilotData.pilot_hubname = node.ChildNodes.Item(22).InnerText
            Next
            nList = doc.SelectNodes("/login/vairline")
            For Each node In nList
                ' The airline node uses the same positional reading, with twelve elements at
                ' indices 0 to 11. The op_ flags go through CByte, so each must be a whole number
                ' from 0 to 255; hedge_fuel is read as a Long.
                myVAData.va_id = CInt(node.ChildNodes.Item(0).InnerText)
                myVAData.va_name = node.ChildNodes.Item(1).InnerText
                myVAData.va_pre = node.ChildNodes.Item(2).InnerText
                myVAData.va_ceo = node.ChildNodes.Item(3).InnerText
                myVAData.va_url = node.ChildNodes.Item(4).InnerText
                myVAData.va_rating = CDec(node.ChildNodes.Item(5).InnerText)
                myVAData.op_last_dest = CByte(node.ChildNodes.Item(6).InnerText)
                myVAData.op_lock_flts = CByte(node.ChildNodes.Item(7).InnerText)
                myVAData.op_any_aircraft = CByte(node.ChildNodes.Item(8).InnerText)
                myVAData.op_auto_rank = CByte(node.ChildNodes.Item(9).InnerText)
                myVAData.op_disp_frst = CByte(node.ChildNodes.Item(10).InnerText)
                myVAData.hedge_fuel = CLng(node.ChildNodes.Item(11).InnerText)
            Next
            ' numT stays 0 when there is no transactions node. That skips the rebuild below and
            ' leaves myTransactions as it was.
            Dim numT As Integer
            nList = doc.SelectNodes("/login/transactions")
            For Each node In nList
                ' The amt attribute is the count the server states. The array is sized from it,
                ' not from the number of transaction nodes.
                numT = CInt(node.Attributes.GetNamedItem("amt").Value)
            Next
            If numT > 0 Then
                ' ReDim takes an upper bound, so amt = 3 yields indices 0 to 3, four slots. If
                ' exactly three transaction nodes arrive, the last slot keeps default values. More
                ' nodes than amt + 1 run past the array and end in the Catch.
                ReDim myTransactions(numT)
                i = 0
                nList = doc.SelectNodes("/login/transactions/transaction")
                For Each node In nList
                    myTransactions(i).trans_id = CInt(node.ChildNodes.Item(0).InnerText)
                    myTransactions(i).trans_type = node.ChildNodes.Item(1).InnerText
                    myTransactions(i).trans_amount = CDec(node.ChildNodes.Item(2).InnerText)
                    myTransactions(i).trans_disc = node.ChildNodes.Item(3).InnerText
                    ' trans_date is stored as an Integer, so its element must hold a whole number.
                    myTransactions(i).trans_date = CInt(node.ChildNodes.Item(4).InnerText)
                    i += 1
                Next
            End If
            ' This point is reached only when chk was nonzero and every field converted.
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Login XML")
            ' MsgBoxStyle.OkCancel shows two buttons, but the result is not read, so either button
            ' leads to returning False.
            MsgBox("Could not connect to SKYLEDGER. Please check your internet connection and try again", MsgBoxStyle.OkCancel)
            ' The warning is appended to the status text rather than replacing it, so the stage
            ' message already showing stays visible.
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Updates a subset of the signed-in pilot's fields, copies the rank fields when the server
    ''' flags a rank change, and updates the fuel hedge, the airline rating and the transaction
    ''' list. It writes into the records GrabLoginXML created and leaves every field it does not
    ''' read untouched, so it must run after a successful login. Returns False when the refresh
    ''' node's chk is 0 or on any exception.
    ''' </summary>
    Public Function RefreshPilotXML(ByVal PilotID As Integer, ByVal RankID As Integer, ByVal VAID As Integer, ByVal ActNum As String) As Boolean
        Try
            Dim i As Integer = 0
            Dim node As XmlNode
            ' Refresh forces the form to repaint so the wait message appears before the blocking
            ' Load call, which runs on the calling thread.
            frmMain.TSStatus.Text = "Refreshing Pilot Data Please Wait..."
            frmMain.Refresh()
            Dim doc As XmlDocument = New XmlDocument
            ' ActNum is appended as given, so it must already be valid inside a query string; the
            ' three integer ids become plain digits.
            doc.Load("http://www.skyledger.example/rio/rio_refresh_get.php?pid=" + PilotID.ToString + "&rid=" + RankID.ToString + "&vid=" + VAID.ToString + "&an=" + ActNum)
            Dim nList As XmlNodeList = doc.SelectNodes("/refresh")
            Dim CheckRefresh As Byte
            For Each node In nList
                CheckRefresh = CByte(node.Attributes.GetNamedItem("chk").Value)
            Next
            ' As at login, a missing /refresh root leaves CheckRefresh at 0 and counts as a
            ' failure. Nothing in the records has changed at this point.
            If CheckRefresh = 0 Then
                frmMain.TSStatus.Text = "Pilot Refresh Failed Please Contact Support"
                Return False
            End If
            nList = doc.SelectNodes("/refresh/pilot")
            For Each node In nList
                ' This node orders its children differently from the login pilot node: element 0
                ' feeds pilot_th here, and pilot_ab comes last at index 8. The two layouts
                ' therefore cannot share the same index mapping.
                myPilotData.pilot_th = CDec(node.ChildNodes.Item(0).InnerText)
                myPilotData.pilot_mh = CDec(node.ChildNodes.Item(1).InnerText)
                myPilotData.pilot_tf = CInt(node.ChildNodes.Item(2).InnerText)
                myPilotData.pilot_mf = CInt(node.ChildNodes.Item(3).InnerText)
                myPilotData.pilot_rating = CDec(node.ChildNodes.Item(4).InnerText)
                myPilotData.pilot_lo = node.ChildNodes.Item(5).InnerText
                myPilotData.pilot_passengers = CInt(node.ChildNodes.Item(6).InnerText)
                myPilotData.pilot_cargo = CInt(node.ChildNodes.Item(7).InnerText)
                myPilotData.pilot_ab = CDec(node.ChildNodes.Item(8).InnerText)
            Next
            nList = doc.SelectNodes("/refresh/rank")
            ' CheckRefresh is reused for each section's flag, and the rank node's chk decides
            ' whether the rank children are copied.
            For Each node In nList
                CheckRefresh = CByte(node.Attributes.GetNamedItem("chk").Value)
            Next
            If CheckRefresh = 1 Then
                For Each node In nList
                    ' Element 2 of the rank node is not read: salary comes from index 3, othrs
                    ' from 4 and certs from 5.
                    myPilotData.pilot_rankid = CInt(node.ChildNodes.Item(0).InnerText)
                    myPilotData.pilot_rankname = node.ChildNodes.Item(1).InnerText
                    myPilotData.pilot_salary = CDec(node.ChildNodes.Item(3).InnerText)
                    myPilotData.pilot_othrs = CInt(node.ChildNodes.Item(4).InnerText)
                    myPilotData.pilot_certs = node.ChildNodes.Item(5).InnerText
                Next
                ' NewRank is a module-level flag left for other code to act on. Every pass that
                ' reaches this point sets it, to True when the rank fields were replaced and to
                ' False otherwise.
                NewRank = True
            Else
                NewRank = False
            End If
            nList = doc.SelectNodes("/refresh/vahedge")
            For Each node In nList
                CheckRefresh = CByte(node.Attributes.GetNamedItem("chk").Value)
            Next
            ' A hedge chk of 1 copies the hedged amount. Any other value sets hedge_fuel to 0, so
            ' a hedge from the login or an earlier refresh does not linger.
            If CheckRefresh = 1 Then
                For Each node In nList
                    myVAData.hedge_fuel = CLng(node.ChildNodes.Item(0).InnerText)
                Next
            Else
                myVAData.hedge_fuel = 0
            End If
            nList = doc.SelectNodes("/refresh/vairline")
            For Each node In nList
                ' Only the airline rating is refreshed; the other VAData fields keep their login
                ' values.
                myVAData.va_rating = CDec(node.ChildNodes.Item(0).InnerText)
            Next
            Dim numT As Integer
            nList = doc.SelectNodes("/refresh/transactions")
            For Each node In nList
                numT = CInt(node.Attributes.GetNamedItem("amt").Value)
            Next
            If numT > 0 Then
                ' Sizing works as at login: amt = 5 gives indices 0 to 5. When amt is 0 or
                ' missing, the previous transaction list is kept.
                ReDim myTransactions(numT)
                i = 0
                nList = doc.SelectNodes("/refresh/transactions/transaction")
                For Each node In nList
                    myTransactions(i).trans_id = CInt(node.ChildNodes.Item(0).InnerText)
                    myTransactions(i).trans_type = node.ChildNodes.Item(1).InnerText
                    myTransactions(i).trans_amount = CDec(node.ChildNodes.Item(2).InnerText)
                    myTransactions(i).trans_disc = node.ChildNodes.Item(3).InnerText
                    myTransactions(i).trans_date = CInt(node.ChildNodes.Item(4).InnerText)
                    i += 1
                Next
            End If
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Login XML")
            MsgBox("Could not connect to SKYLEDGER. Please check your internet connection and try again", MsgBoxStyle.OkCancel)
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
            Return False
        End Try
    End Function

    'This function will grab cost and tax rates
    Public Function GrabTaxXML() As Boolean
        ' Loads the start-up document: a version number into myVersion, then the cost and tax
        ' tables, updating the status bar at each stage. It takes no arguments and does not depend
        ' on login. Returns True after both tables are filled. On an exception it logs, marks the
        ' status bar and, with no Return in the Catch, yields the Boolean default False.
        Try
            Dim i As Integer = 0
            Dim node As XmlNode
            Dim doc As XmlDocument = New XmlDocument
            doc.Load("http://www.skyledger.example/rio/rio_start.php")
            Dim nList As XmlNodeList = doc.SelectNodes("/client")
            frmMain.TSStatus.Text = StatusBarMessage(1)
            For Each node In nList
                ' When several /client nodes are present, the last ver wins; without one,
                ' myVersion keeps its prior value.
                myVersion = CInt(node.Attributes.GetNamedItem("ver").Value)
            Next
            nList = doc.SelectNodes("/client/cost")
            ' The table is sized from the actual node count, so four cost nodes give indices 0 to
            ' 3 with no spare slot. With no cost nodes, ReDim to -1 produces an empty array.
            ReDim myCostData(nList.Count - 1)
            For Each node In nList
                myCostData(i).cost_id = CInt(node.ChildNodes.Item(0).InnerText)
                myCostData(i).cost_name = node.ChildNodes.Item(1).InnerText
                myCostData(i).cost_amount = CDec(node.ChildNodes.Item(2).InnerText)
                i = (i + 1)
            Next
            i = 0
            nList = doc.SelectNodes("/client/tax")
            ' The tax table uses the same exact-count sizing as the cost table.
            ReDim myTaxData(nList.Count - 1)
            frmMain.TSStatus.Text = StatusBarMessage(2)
            For Each node In nList
                myTaxData(i).tax_id = CInt(node.ChildNodes.Item(0).InnerText)
                myTaxData(i).tax_name = node.ChildNodes.Item(1).InnerText
                myTaxData(i).tax_amount = CDec(node.ChildNodes.Item(2).InnerText)
                i = (i + 1)
            Next
            ' This is reached only after both tables have loaded, so message 0 always follows a
            ' complete load.
            frmMain.TSStatus.Text = StatusBarMessage(0)
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Tax")
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
        End Try
    End Function

    'This function will grab logbook data
    Public Function GrabLogbookData(ByVal cs As String) As Boolean
        ' Loads every logbook flight for a callsign into myLogbookData, reading 26 positional
        ' elements per flight. Returns True when all entries convert. Errors are logged, flagged
        ' on the status bar and give the default False.
        Try
            Dim i As Integer = 0
            Dim node As XmlNode
            Dim numEnts As Integer
            Dim doc As XmlDocument = New XmlDocument
            ' cs is appended as given, so it must contain only characters valid in a query string.
            doc.Load("http://www.skyledger.example/rio/rio_logbook_get.php?callsign=" + cs)
            Dim nList As XmlNodeList = doc.SelectNodes("/logbook")
            For Each node In nList
                ' The entrys attribute sets the array's upper bound: entrys = 10 gives 11 slots,
                ' indices 0 to 10.
                numEnts = CInt(node.Attributes.GetNamedItem("entrys").Value)
            Next
            If numEnts > 0 Then
                ' When entrys is 0 or absent, the array keeps its previous size and contents, and
                ' any flight nodes present are written into it from index 0.
                ReDim myLogbookData(numEnts)
            End If
            nList = doc.SelectNodes("/logbook/flight")
            For Each node In nList
                myLogbookData(i).fltid = CInt(node.ChildNodes.Item(0).InnerText)
                myLogbookData(i).fltnum = node.ChildNodes.Item(1).InnerText
                myLogbookData(i).aircraft = node.ChildNodes.Item(2).InnerText
                myLogbookData(i).departed = node.ChildNodes.Item(3).InnerText
                myLogbookData(i).detime = node.ChildNodes.Item(4).InnerText
                myLogbookData(i).arrived = node.ChildNodes.Item(5).InnerText
                myLogbookData(i).artime = node.ChildNodes.Item(6).InnerText
                ' ftime and the revenue and pay figures are Decimals and the counts are Integers.
                ' Times and dates stay as text, so their formatting is left to the code that
                ' displays them.
                myLogbookData(i).ftime = CDec(node.ChildNodes.Item(7).InnerText)
                myLogbookData(i).fmiles = CInt(node.ChildNodes.Item(8).InnerText)
                myLogbookData(i).fdate = node.ChildNodes.Item(9).InnerText
                myLogbookData(i).floaded = CInt(node.ChildNodes.Item(10).InnerText)
                myLogbookData(i).fburned = CInt(node.ChildNodes.Item(11).InnerText)
                myLogbookData(i).fcpax = CInt(node.ChildNodes.Item(12).InnerText)
                myLogbookData(i).bcpax = CInt(node.ChildNodes.Item(13).InnerText)
                myLogbookData(i).ecpax = CInt(node.ChildNodes.Item(14).InnerText)
                myLogbookData(i).cargo = CInt(node.ChildNodes.Item(15).InnerText)
                myLogbookData(i).tout = node.ChildNodes.Item(16).InnerText
                myLogbookData(i).toff = node.ChildNodes.Item(17).InnerText
                myLogbookData(i).ton = node.ChildNodes.Item(18).InnerText
                myLogbookData(i).tin = node.ChildNodes.Item(19).InnerText
                myLogbookData(i).fcrev = CDec(node.ChildNodes.Item(20).InnerText)
                myLogbookData(i).bcrev = CDec(node.ChildNodes.Item(21).InnerText)
                myLogbookData(i).ecrev = CDec(node.ChildNodes.Item(22).InnerText)
                myLogbookData(i).crev = CDec(node.ChildNodes.Item(23).InnerText)
                myLogbookData(i).ppay = CDec(node.ChildNodes.Item(24).InnerText)
                myLogbookData(i).comments = node.ChildNodes.Item(25).InnerText
                i = (i + 1)
            Next
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Logbook Data")
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
        End Try
    End Function

    ''' <summary>
    ''' Loads the airline's route schedule into mySchedule, reading 41 positional elements per
    ''' route. Unlike the other loaders, it takes the route count from the chk attribute. A count of
    ''' 0 or a missing /routes root returns False and leaves mySchedule untouched.
    ''' </summary>
    Public Function GrabScheduleData(ByVal vaid As Integer) As Boolean
        Try
            Dim i As Integer = 0
            Dim node As XmlNode
            Dim numRtes As Integer
            Dim doc As XmlDocument = New XmlDocument
            doc.Load("http://www.skyledger.example/rio/rio_routes_get.php?vaid=" + vaid.ToString)
            Dim nList As XmlNodeList = doc.SelectNodes("/routes")
            For Each node In nList
                numRtes = CInt(node.Attributes.GetNamedItem("chk").Value)
            Next
            If numRtes > 0 Then
                ' This is an upper bound, not a length: chk = 20 gives 21 slots.
                ReDim mySchedule(numRtes)
                nList = doc.SelectNodes("/routes/route")
                For Each node In nList
                    mySchedule(i).schid = CInt(node.ChildNodes.Item(0).InnerText)
                    mySchedule(i).hubid = CInt(node.ChildNodes.Item(1).InnerText)
                    mySchedule(i).fleetid = CInt(node.ChildNodes.Item(2).InnerText)
                    mySchedule(i).actail = node.ChildNodes.Item(3).InnerText
                    mySchedule(i).acicao = node.ChildNodes.Item(4).InnerText
                    mySchedule(i).acname = node.ChildNodes.Item(5).InnerText
                    mySchedule(i).acweight = CInt(node.ChildNodes.Item(6).InnerText)
                    mySchedule(i).accruise = CInt(node.ChildNodes.Item(7).InnerText)
                    mySchedule(i).acrange = CInt(node.ChildNodes.Item(8).InnerText)
                    mySchedule(i).fcseats = CInt(node.ChildNodes.Item(9).InnerText)
                    mySchedule(i).bcseats = CInt(node.ChildNodes.Item(10).InnerText)
                    mySchedule(i).ecseats = CInt(node.ChildNodes.Item(11).InnerText)
                    mySchedule(i).cargo = CInt(node.ChildNodes.Item(12).InnerText)
                    mySchedule(i).asm = CInt(node.ChildNodes.Item(13).InnerText)
                    mySchedule(i).schtype = node.ChildNodes.Item(14).InnerText
                    mySchedule(i).schstat = node.ChildNodes.Item(15).InnerText
                    mySchedule(i).acstat = node.ChildNodes.Item(16).InnerText
                    mySchedule(i).fltnum = node.ChildNodes.Item(17).InnerText
                    mySchedule(i).deicao = node.ChildNodes.Item(18).InnerText
                    mySchedule(i).dename = node.ChildNodes.Item(19).InnerText
                    mySchedule(i).detime = node.ChildNodes.Item(20).InnerText
                    ' Coordinates are Doubles, while ticket prices, times and totals are Decimals;
                    ' all of them parse with the current culture.
                    mySchedule(i).delat = CDbl(node.ChildNodes.Item(21).InnerText)
                    mySchedule(i).delon = CDbl(node.ChildNodes.Item(22).InnerText)
                    mySchedule(i).aricao = node.ChildNodes.Item(23).InnerText
                    mySchedule(i).arname = node.ChildNodes.Item(24).InnerText
                    mySchedule(i).artime = node.ChildNodes.Item(25).InnerText
                    mySchedule(i).arlat = CDbl(node.ChildNodes.Item(26).InnerText)
                    mySchedule(i).arlon = CDbl(node.ChildNodes.Item(27).InnerText)
                    mySchedule(i).emiles = CInt(node.ChildNodes.Item(28).InnerText)
                    mySchedule(i).etime = CDec(node.ChildNodes.Item(29).InnerText)
                    mySchedule(i).fctick = CDec(node.ChildNodes.Item(30).InnerText)
                    mySchedule(i).bctick = CDec(node.ChildNodes.Item(31).InnerText)
                    mySchedule(i).ectick = CDec(node.ChildNodes.Item(32).InnerText)
                    mySchedule(i).ctick = CDec(node.ChildNodes.Item(33).InnerText)
                    mySchedule(i).avail = node.ChildNodes.Item(34).InnerText
                    mySchedule(i).tflights = CInt(node.ChildNodes.Item(35).InnerText)
                    mySchedule(i).mflights = CInt(node.ChildNodes.Item(36).InnerText)
                    mySchedule(i).schgross = CDec(node.ChildNodes.Item(37).InnerText)
                    mySchedule(i).schnet = CDec(node.ChildNodes.Item(38).InnerText)
                    mySchedule(i).prerte = node.ChildNodes.Item(39).InnerText
                    mySchedule(i).comments = node.ChildNodes.Item(40).InnerText
                    i += 1
                Next
            Else
                ' This False is returned without logging or marking the status bar, unlike the
                ' Catch path.
                Return False
            End If
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Schedule Data")
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
        End Try
    End Function

    ''' <summary>
    ''' Asks the server to move the pilot to another airport for a cost, passing the airline id from
    ''' myVAData, so a login must have run first. Returns True only when chk is 1; an OkOnly message
    ''' box can only return Ok, so the confirmation always leads to True. Any other chk, a missing
    ''' node or an exception falls through to the default False.
    ''' </summary>
    Public Function PerformJumpseat(ByVal pid As Integer, ByVal icao As String, ByVal cost As Decimal) As Boolean
        Try
            Dim node As XmlNode
            Dim jumpcheck As Integer
            Dim doc As XmlDocument = New XmlDocument
            ' cost.ToString follows the current culture, so the decimal separator sent in the
            ' query depends on the machine's settings; icao is appended as given.
            doc.Load("http://www.skyledger.example/rio/rio_jump_get.php?pid=" + pid.ToString + "&icao=" + icao + "&cost=" + cost.ToString + "&vaid=" + myVAData.va_id.ToString)
            Dim nList As XmlNodeList = doc.SelectNodes("/jumpseat")
            For Each node In nList
                jumpcheck = CInt(node.Attributes.GetNamedItem("chk").Value)
            Next
            If jumpcheck = 1 Then
                If MsgBox("Your Jumpseat To " + icao + " Is Complete. You Have Been Charged v$" + cost.ToString, MsgBoxStyle.OkOnly) = MsgBoxResult.Ok Then
                    Return True
                End If
            End If
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Perform Jumpseat")
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
        End Try
    End Function

    ''' <summary>
    ''' Loads fare shares and a fuel estimate for one schedule id. The first four children of the
    ''' /shares root go into FlightShare(0) to FlightShare(3) as Decimals, and the fifth goes into
    ''' EstFuel as text. With no /shares root nothing changes, but True is still returned.
    ''' </summary>
    Public Function GrabShareXML(ByVal schid As Integer) As Boolean
        Try
            Dim node As XmlNode
            Dim doc As XmlDocument = New XmlDocument
            doc.Load("http://www.skyledger.example/rio/rio_share_get.php?schid=" + schid.ToString)
            Dim nList As XmlNodeList = doc.SelectNodes("/shares")
            For Each node In nList
                FlightShare(0) = CDec(node.ChildNodes.Item(0).InnerText)
                FlightShare(1) = CDec(node.ChildNodes.Item(1).InnerText)
                FlightShare(2) = CDec(node.ChildNodes.Item(2).InnerText)
                FlightShare(3) = CDec(node.ChildNodes.Item(3).InnerText)
                EstFuel = node.ChildNodes.Item(4).InnerText
            Next
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            ' The user is told to restart the flight. Because an OkOnly box can only return Ok,
            ' the form always switches from the ACARS and pre-flight panels back to flight
            ' selection, and the function then returns the default False.
            If MsgBox("Could Not Connect To SKYLEDGER Please Try To Start This Flight Again With An Active Internet Connection", MsgBoxStyle.OkOnly) = MsgBoxResult.Ok Then
                frmMain.tcACARS.Visible = False
                frmMain.pnlPreFlight.Visible = False
                frmMain.pnlSelectFlight.Visible = True
            End If
        End Try

    End Function

    ''' <summary>
    ''' Fetches weather for one station and stores two text values, in DeWeather when wxloc is 0 and
    ''' in ArWeather for any other wxloc. Returns True on the first station node whose chk is 1.
    ''' Otherwise, or after a logged exception, it returns the default False. Unlike most loaders,
    ''' it leaves the status bar alone.
    ''' </summary>
    Public Function GrabWeather(ByVal icao As String, ByVal wxloc As Integer) As Boolean
        Try
            Dim xChecked As Integer
            Dim node As XmlNode
            Dim doc As XmlDocument = New XmlDocument
            doc.Load("http://www.skyledger.example/rio/getwx.php?station=" + icao)
            Dim nList As XmlNodeList = doc.SelectNodes("/station")
            For Each node In nList
                xChecked = CInt(node.Attributes.GetNamedItem("chk").Value)
                If xChecked = 1 Then
                    If wxloc = 0 Then
                        ' The two children are copied as text in document order, and nothing here
                        ' interprets them.
                        DeWeather(0) = node.ChildNodes.Item(0).InnerText
                        DeWeather(1) = node.ChildNodes.Item(1).InnerText
                    Else
                        ArWeather(0) = node.ChildNodes.Item(0).InnerText
                        ArWeather(1) = node.ChildNodes.Item(1).InnerText
                    End If
                    Return True
                End If
            Next
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Weather")
        End Try
    End Function

    ''' <summary>
    ''' Loads the pilot's dispatched and booked schedule ids into DispatchedFlights and
    ''' BookedFlights and sets HasDispatched and HasBooked. Each section's chk attribute is its
    ''' count. A count of 0 clears that section's flag and leaves the matching array as it was.
    ''' </summary>
    Public Function GrabBookedXML(ByVal pid As Integer) As Boolean
        Try
            Dim i As Integer = 0
            Dim node As XmlNode
            Dim numEnts As Integer
            Dim doc As XmlDocument = New XmlDocument
            doc.Load("http://www.skyledger.example/rio/rio_booked_get.php?pid=" + pid.ToString)
            Dim nList As XmlNodeList = doc.SelectNodes("/flights/dispatched")
            For Each node In nList
                numEnts = CInt(node.Attributes.GetNamedItem("chk").Value)
            Next
            If numEnts > 0 Then
                HasDispatched = True
                nList = doc.SelectNodes("/flights/dispatched/dschid")
                ' This is an upper bound again: chk = 2 gives three slots, and the last stays at 0
                ' when two dschid nodes arrive.
                ReDim DispatchedFlights(numEnts)
                For Each node In nList
                    ' For a node such as <dschid>42</dschid>, the first child is the text node, so
                    ' its InnerText yields 42.
                    DispatchedFlights(i) = CInt(node.ChildNodes.Item(0).InnerText)
                    i += 1
                Next
            Else
                HasDispatched = False
            End If
            ' i goes back to 0 so the booked array fills from its first slot.
            i = 0
            nList = doc.SelectNodes("/flights/booked")
            For Each node In nList
                ' numEnts is reused here for the booked count.
                numEnts = CInt(node.Attributes.GetNamedItem("chk").Value)
            Next
            If numEnts > 0 Then
                HasBooked = True
                nList = doc.SelectNodes("/flights/booked/bschid")
                ReDim BookedFlights(numEnts)
                For Each node In nList
                    BookedFlights(i) = CInt(node.ChildNodes.Item(0).InnerText)
                    i += 1
                Next
            Else
                HasBooked = False
            End If
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Booked")
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
        End Try
    End Function

    ''' <summary>
    ''' Reads the first three children of the /runways root for the departure airport into
    ''' DeNavData, as text. It returns True even when no /runways node comes back; deicao is
    ''' appended as given.
    ''' </summary>
    Public Function GrabDeNav(ByVal deicao As String) As Boolean
        Try
            Dim node As XmlNode
            Dim doc As XmlDocument = New XmlDocument
            doc.Load("http://www.skyledger.example/input/runways.php?id=" + deicao)
            Dim nList As XmlNodeList = doc.SelectNodes("/runways")
            For Each node In nList
                DeNavData(0) = node.ChildNodes.Item(0).InnerText
                DeNavData(1) = node.ChildNodes.Item(1).InnerText
                DeNavData(2) = node.ChildNodes.Item(2).InnerText
            Next
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab De Nav")
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
        End Try
    End Function

    ''' <summary>
    ''' Arrival counterpart of GrabDeNav, filling ArNavData from the same kind of response and
    ''' logging failures under its own label.
    ''' </summary>
    Public Function GrabArNav(ByVal aricao As String) As Boolean
        Try
            Dim node As XmlNode
            Dim doc As XmlDocument = New XmlDocument
            doc.Load("http://www.skyledger.example/input/runways.php?id=" + aricao)
            Dim nList As XmlNodeList = doc.SelectNodes("/runways")
            For Each node In nList
                ArNavData(0) = node.ChildNodes.Item(0).InnerText
                ArNavData(1) = node.ChildNodes.Item(1).InnerText
                ArNavData(2) = node.ChildNodes.Item(2).InnerText
            Next
            Return True
        Catch ex As Exception
            Dim errLogger As ErrorLogger = New ErrorLogger
            errLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Grab Ar Nav")
            frmMain.TSStatus.Text += " !! Errors occured please check error log !!"
        End Try
    End Function

End Module
