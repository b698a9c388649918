Imports System.IO
Imports System.Text
Imports System.Net
Imports System.Web.HttpUtility
Imports System.Xml

''' <summary>
''' Groups the client's HTTP traffic and flight-file handling: live status and position posts,
''' building a completed flight's XML file with a hash over its values, uploading the pending files,
''' and rendering a local HTML index of pending and uploaded flights.
''' </summary>
Module modHTTP
    ''' <summary>
    ''' Pipe-separated list of the flight IDs uploaded by the last UploadMainXML run. It is reset at
    ''' the start of each run, so after uploading flights A1 and then B2 it holds "A1|B2".
    ''' </summary>
    Public LogString As String

    ''' <summary>
    ''' Posts the schedule id, fleet id and a status string as a form-encoded body. It returns True
    ''' as soon as any response object comes back; the response body is never read.
    ''' </summary>
    Public Function SendFlightStatus(ByVal schid As Integer, ByVal fleetid As Integer, ByVal status As String) As Boolean
        Dim uriPost As System.Uri
        Dim requestData As Byte()
        Dim request_str As System.Text.StringBuilder
        Dim sendStream As Stream = Nothing
        Dim postRequest As HttpWebRequest
        Dim postResponse As HttpWebResponse = Nothing
        Try
            uriPost = New Uri("http://www.flightreports.example/rio/send_flight_status.php")
            postRequest = CType(HttpWebRequest.Create(uriPost), HttpWebRequest)
            ' Sends the body at once instead of first waiting for a 100-Continue reply from the
            ' server.
            postRequest.ServicePoint.Expect100Continue = False
            postRequest.Method = "POST"
            postRequest.ContentType = "application/x-www-form-urlencoded"
            request_str = New System.Text.StringBuilder
            ' The Integer arguments are implicitly converted to strings before UrlEncode, so 42 is
            ' sent as "42".
            request_str.Append("sid=" + UrlEncode(schid))
            request_str.Append("&fid=" + UrlEncode(fleetid))
            request_str.Append("&sta=" + UrlEncode(status))
            requestData = Encoding.UTF8.GetBytes(request_str.ToString)
            ' ContentLength must equal the number of bytes written to the request stream below, or
            ' the request fails when it is sent.
            postRequest.ContentLength = requestData.Length
            Try
                sendStream = postRequest.GetRequestStream
                sendStream.Write(requestData, 0, requestData.Length)
            Finally
                ' The request stream is closed before GetResponse. That completes the body, and
                ' the Finally closes it even when the write throws.
                If Not sendStream Is Nothing Then sendStream.Close()
            End Try
            Try
                ' HttpWebRequest.GetResponse throws a WebException for error status codes as well
                ' as for network failures. Those cases are logged and give False rather than
                ' reaching the outer handler.
                postResponse = CType(postRequest.GetResponse, System.Net.HttpWebResponse)
                Return True
            Catch e As Exception
                Dim el As New ErrorLogger
                el.WriteToErrorLog(e.Message, e.StackTrace, "Send Flight Status")
                Return False
            Finally
                ' Closes the response so its connection is released for reuse by later posts.
                If Not postResponse Is Nothing Then postResponse.Close()
            End Try
        Catch ex As Exception
            ' Reached when building the request, opening the stream or writing it fails. The
            ' status bar shows the failure and nothing is logged.
            frmMain.TSPosition.Text = "Could Not Connect To FLIGHTREPORTS"
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Posts a snapshot of the current flight and simulator state, read from the shared myVAData,
    ''' myPilotData, myFlight and mySimData objects plus PositionID and FlightStatus. There is no
    ''' outer Try, so an exception while building the body reaches the caller instead of producing
    ''' False.
    ''' </summary>
    Public Function SendPosStatus() As Boolean
        Dim uriPost As System.Uri
        Dim requestData As Byte()
        Dim request_str As System.Text.StringBuilder
        Dim sendStream As Stream = Nothing
        Dim postRequest As HttpWebRequest
        Dim postResponse As HttpWebResponse = Nothing

        uriPost = New Uri("http://www.flightreports.example/rio/rio_mposition.php")
        postRequest = CType(HttpWebRequest.Create(uriPost), HttpWebRequest)
        postRequest.ServicePoint.Expect100Continue = False
        postRequest.Method = "POST"
        postRequest.ContentType = "application/x-www-form-urlencoded"
        request_str = New System.Text.StringBuilder
        request_str.Append("posid=" + UrlEncode(PositionID))
        request_str.Append("&vaid=" + UrlEncode(myVAData.va_id))
        request_str.Append("&vapre=" + UrlEncode(myVAData.va_pre))
        request_str.Append("&callsign=" + UrlEncode((myPilotData.pilot_cs)))
        ' The pilot's first and last names are joined with a space and encoded as one field.
        request_str.Append("&pname=" + UrlEncode(myPilotData.pilot_fn + " " + myPilotData.pilot_ln))
        request_str.Append("&tail=" + UrlEncode(myFlight.actail))
        request_str.Append("&acicao=" + UrlEncode(myFlight.acicao))
        request_str.Append("&acload=" + UrlEncode(mySimData.sim_ac_loaded))
        request_str.Append("&fltnum=" + UrlEncode(myFlight.flightnum))
        request_str.Append("&deicao=" + UrlEncode(myFlight.deicao))
        request_str.Append("&dename=" + UrlEncode(myFlight.dename))
        request_str.Append("&delat=" + UrlEncode(myFlight.delat))
        request_str.Append("&delon=" + UrlEncode(myFlight.delon))
        request_str.Append("&aricao=" + UrlEncode(myFlight.aricao))
        request_str.Append("&arname=" + UrlEncode(myFlight.arname))
        request_str.Append("&arlat=" + UrlEncode(myFlight.arlat))
        request_str.Append("&arlon=" + UrlEncode(myFlight.arlon))
        request_str.Append("&stype=" + UrlEncode(myFlight.sch_type))
        request_str.Append("&souls=" + UrlEncode(myFlight.fcpax + myFlight.bcpax + myFlight.ecpax))
        request_str.Append("&cargo=" + UrlEncode(myFlight.cargo))
        request_str.Append("&ftime=" + UrlEncode(myFlight.f_hours))
        request_str.Append("&lat=" + UrlEncode(mySimData.sim_latitude))
        request_str.Append("&lon=" + UrlEncode(mySimData.sim_longitude))
        request_str.Append("&hdg=" + UrlEncode(mySimData.sim_hdg))
        request_str.Append("&al=" + UrlEncode(mySimData.sim_altitude))
        request_str.Append("&ias=" + UrlEncode(mySimData.sim_tas))
        request_str.Append("&tas=" + UrlEncode(mySimData.sim_ias))
        request_str.Append("&gs=" + UrlEncode(mySimData.sim_gs))
        request_str.Append("&mach=" + UrlEncode(mySimData.sim_mach))
        request_str.Append("&emiles=" + UrlEncode(myFlight.emiles))
        request_str.Append("&mflown=" + UrlEncode(myFlight.f_miles))
        request_str.Append("&sta=" + UrlEncode(FlightStatus))

        ' The whole form body is UTF-8 encoded once, so its byte length can be set as
        ' ContentLength before writing.
        requestData = Encoding.UTF8.GetBytes(request_str.ToString)
        postRequest.ContentLength = requestData.Length
        Try
            sendStream = postRequest.GetRequestStream
            sendStream.Write(requestData, 0, requestData.Length)
        Catch
            Return False
        Finally
            If Not sendStream Is Nothing Then sendStream.Close()
        End Try
        Try
            ' Only a failure while getting the response updates the status bar text.
            postResponse = CType(postRequest.GetResponse, System.Net.HttpWebResponse)
            Return True
        Catch e As Exception
            frmMain.TSPosition.Text = "Last Position Update: Could Not Connect To FLIGHTREPORTS"
            Return False
        Finally
            If Not postResponse Is Nothing Then postResponse.Close()
        End Try
    End Function

    ''' <summary>
    ''' Writes the current flight as Complete\&lt;PosID&gt;.xml. Each value is appended both to the
    ''' XML string and, in the same order, to regXML, whose hash becomes the &lt;verify&gt; element.
    ''' UploadMainXML rebuilds that hash from child nodes 0 to 76 and compares it with node 77, so
    ''' elements must not be added, removed or reordered without changing both places. ListAllLogs
    ''' also reads children by position.
    ''' </summary>
    Public Function GenerateXML(ByVal PosID As String) As Boolean
        Dim tempstring As String
        Dim tempdate As Date
        Dim dstring As String
        Dim result As Boolean
        Dim regXML As String
        Dim tempvar() As String
        Dim FilePath As String
        Dim mXMLString As String
        Dim fs As FileStream
        Dim sw As StreamWriter
        Dim fs2 As FileStream
        Dim sw2 As StreamWriter

        Try
            frmMain.TSStatus.Text = "Generating Flight File....."
            frmMain.Refresh()
            tempdate = Date.Now
            ' The date text has no zero padding. Month 3, day 7, hour 9 and minute 5 give
            ' "3/7/<year> 9:5". The same text goes into both the XML and the hash input.
            dstring = tempdate.Month & "/" & tempdate.Day & "/" & tempdate.Year & " " & tempdate.Hour & ":" & tempdate.Minute
            FilePath = Application.StartupPath & "/Complete/" & PosID & ".xml"
            mXMLString = "<?xml version='1.0' encoding='UTF-8'?>"
            ' The hash input starts with the flight id, mirroring UploadMainXML, which starts from
            ' the id attribute before appending the child texts.
            regXML = PosID
            mXMLString = mXMLString & "<flightdata>"
            mXMLString = mXMLString & "<flight id='" & PosID & "'>"
            regXML = regXML & myPilotData.pilot_id
            mXMLString = mXMLString & "<pilotid>" & myPilotData.pilot_id & "</pilotid>"
            regXML = regXML & myVAData.va_id
            mXMLString = mXMLString & "<vaid>" & myVAData.va_id & "</vaid>"
            regXML = regXML & myFlight.fleet_id
            mXMLString = mXMLString & "<fleetid>" & myFlight.fleet_id & "</fleetid>"
            regXML = regXML & myFlight.sch_id
            mXMLString = mXMLString & "<schid>" & myFlight.sch_id & "</schid>"
            regXML = regXML & myFlight.hub_id
            mXMLString = mXMLString & "<hubid>" & myFlight.hub_id & "</hubid>"
            regXML = regXML & myFlight.flightnum
            ' The XML gets HtmlEncode'd text while regXML gets the raw value. When the file is
            ' loaded, InnerText turns the entities back into the raw characters, so the verifier's
            ' rebuilt string matches.
            mXMLString = mXMLString & "<fltnum>" & HtmlEncode(myFlight.flightnum) & "</fltnum>"
            regXML = regXML & myPilotData.pilot_an
            mXMLString = mXMLString & "<acctnum>" & HtmlEncode(myPilotData.pilot_an) & "</acctnum>"
            regXML = regXML & myPilotData.pilot_cs
            mXMLString = mXMLString & "<callsign>" & HtmlEncode(myPilotData.pilot_cs) & "</callsign>"
            regXML = regXML & myFlight.acicao
            mXMLString = mXMLString & "<acicao>" & HtmlEncode(myFlight.acicao) & "</acicao>"
            regXML = regXML & myFlight.acname
            mXMLString = mXMLString & "<acname>" & HtmlEncode(myFlight.acname) & "</acname>"
            ' Strips the characters ! @ # $ % ^ & * from the aircraft-flown text before both uses.
            ' For example, "N12&3*" becomes "N123".
            tempstring = Replace(myFlight.acflown, "!", "")
            tempstring = Replace(tempstring, "@", "")
            tempstring = Replace(tempstring, "#", "")
            tempstring = Replace(tempstring, "$", "")
            tempstring = Replace(tempstring, "%", "")
            tempstring = Replace(tempstring, "^", "")
            tempstring = Replace(tempstring, "&", "")
            tempstring = Replace(tempstring, "*", "")
            regXML = regXML & tempstring
            mXMLString = mXMLString & "<acflown>" & HtmlEncode(tempstring) & "</acflown>"
            regXML = regXML & myFlight.deicao
            mXMLString = mXMLString & "<deicao>" & HtmlEncode(myFlight.deicao) & "</deicao>"
            regXML = regXML & myFlight.dename
            mXMLString = mXMLString & "<dename>" & HtmlEncode(myFlight.dename) & "</dename>"
            ' An empty departure time is written as the literal NA in both the XML and the hash
            ' input, so the element is never empty. Arrival time below follows the same rule.
            If myFlight.detime = "" Then
                regXML = regXML & "NA"
                mXMLString = mXMLString & "<detime>NA</detime>"
            Else
                regXML = regXML & myFlight.detime
                mXMLString = mXMLString & "<detime>" & HtmlEncode(myFlight.detime) & "</detime>"
            End If
            regXML = regXML & myFlight.aricao
            mXMLString = mXMLString & "<aricao>" & HtmlEncode(myFlight.aricao) & "</aricao>"
            regXML = regXML & myFlight.arname
            mXMLString = mXMLString & "<arname>" & HtmlEncode(myFlight.arname) & "</arname>"
            If myFlight.artime = "" Then
                regXML = regXML & "NA"
                mXMLString = mXMLString & "<artime>NA</artime>"
            Else
                regXML = regXML & myFlight.artime
                mXMLString = mXMLString & "<artime>" & HtmlEncode(myFlight.artime) & "</artime>"
            End If
            regXML = regXML & myFlight.block_out
            mXMLString = mXMLString & "<blockout>" & myFlight.block_out & "</blockout>"
            regXML = regXML & myFlight.block_off
            mXMLString = mXMLString & "<blockoff>" & myFlight.block_off & "</blockoff>"
            regXML = regXML & myFlight.block_on
            mXMLString = mXMLString & "<blockon>" & myFlight.block_on & "</blockon>"
            regXML = regXML & myFlight.block_in
            mXMLString = mXMLString & "<blockin>" & myFlight.block_in & "</blockin>"
            regXML = regXML & myFlight.fcpax
            mXMLString = mXMLString & "<fcpax>" & myFlight.fcpax & "</fcpax>"
            regXML = regXML & myFlight.bcpax
            mXMLString = mXMLString & "<bcpax>" & myFlight.bcpax & "</bcpax>"
            regXML = regXML & myFlight.ecpax
            mXMLString = mXMLString & "<ecpax>" & myFlight.ecpax & "</ecpax>"
            regXML = regXML & myFlight.cargo
            mXMLString = mXMLString & "<cargo>" & myFlight.cargo & "</cargo>"
            regXML = regXML & myFlight.fcrev
            mXMLString = mXMLString & "<fcrev>" & myFlight.fcrev & "</fcrev>"
            regXML = regXML & myFlight.bcrev
            mXMLString = mXMLString & "<bcrev>" & myFlight.bcrev & "</bcrev>"
            regXML = regXML & myFlight.ecrev
            mXMLString = mXMLString & "<ecrev>" & myFlight.ecrev & "</ecrev>"
            regXML = regXML & myFlight.crev
            mXMLString = mXMLString & "<crev>" & myFlight.crev & "</crev>"
            regXML = regXML & myFlight.asm
            mXMLString = mXMLString & "<asm>" & myFlight.asm & "</asm>"
            regXML = regXML & myFlight.f_hours
            mXMLString = mXMLString & "<fhours>" & myFlight.f_hours & "</fhours>"
            regXML = regXML & myFlight.f_miles
            mXMLString = mXMLString & "<fmiles>" & myFlight.f_miles & "</fmiles>"
            regXML = regXML & dstring
            mXMLString = mXMLString & "<fdate>" & dstring & "</fdate>"
            ' Only the part before the first "-" is kept. "PAX-Scheduled" gives "PAX"; text
            ' without a dash is kept whole; an empty string gives one empty element, so tempvar(0)
            ' is "".
            tempvar = Split(myFlight.sch_type, "-")
            regXML = regXML & tempvar(0)
            mXMLString = mXMLString & "<stype>" & HtmlEncode(tempvar(0)) & "</stype>"
            regXML = regXML & myFlight.labor
            mXMLString = mXMLString & "<labor>" & myFlight.labor & "</labor>"
            regXML = regXML & myFlight.airframe
            mXMLString = mXMLString & "<airframe>" & myFlight.airframe & "</airframe>"
            regXML = regXML & myFlight.terminal
            mXMLString = mXMLString & "<terminal>" & myFlight.terminal & "</terminal>"
            regXML = regXML & myFlight.proserv
            mXMLString = mXMLString & "<proserv>" & myFlight.proserv & "</proserv>"
            regXML = regXML & myFlight.food
            mXMLString = mXMLString & "<food>" & myFlight.food & "</food>"
            regXML = regXML & myFlight.landingfee
            mXMLString = mXMLString & "<landfee>" & myFlight.landingfee & "</landfee>"
            regXML = regXML & myFlight.maint
            mXMLString = mXMLString & "<maint>" & myFlight.maint & "</maint>"
            regXML = regXML & myFlight.acinsur
            mXMLString = mXMLString & "<acinsur>" & myFlight.acinsur & "</acinsur>"
            regXML = regXML & myFlight.nonacinsur
            mXMLString = mXMLString & "<nonacinsur>" & myFlight.nonacinsur & "</nonacinsur>"
            regXML = regXML & myFlight.commissions
            mXMLString = mXMLString & "<commissions>" & myFlight.commissions & "</commissions>"
            regXML = regXML & myFlight.communications
            mXMLString = mXMLString & "<communications>" & myFlight.communications & "</communications>"
            regXML = regXML & myFlight.advert
            mXMLString = mXMLString & "<advert>" & myFlight.advert & "</advert>"
            regXML = regXML & myFlight.utilities
            mXMLString = mXMLString & "<utilities>" & myFlight.utilities & "</utilities>"
            regXML = regXML & myFlight.otherops
            mXMLString = mXMLString & "<otherops>" & myFlight.otherops & "</otherops>"
            regXML = regXML & myFlight.transport
            mXMLString = mXMLString & "<transport>" & myFlight.transport & "</transport>"
            regXML = regXML & myFlight.tax_fare
            mXMLString = mXMLString & "<taxfare>" & myFlight.tax_fare & "</taxfare>"
            regXML = regXML & myFlight.tax_segment
            mXMLString = mXMLString & "<taxsegment>" & myFlight.tax_segment & "</taxsegment>"
            regXML = regXML & myFlight.tax_security
            mXMLString = mXMLString & "<taxsecurity>" & myFlight.tax_security & "</taxsecurity>"
            regXML = regXML & myFlight.tax_facility
            mXMLString = mXMLString & "<taxfacility>" & myFlight.tax_facility & "</taxfacility>"
            regXML = regXML & myFlight.tax_cargo
            mXMLString = mXMLString & "<taxcargo>" & myFlight.tax_cargo & "</taxcargo>"
            regXML = regXML & myFlight.flight_gross
            mXMLString = mXMLString & "<flightgross>" & myFlight.flight_gross & "</flightgross>"
            regXML = regXML & myFlight.flight_net
            mXMLString = mXMLString & "<flightnet>" & myFlight.flight_net & "</flightnet>"
            regXML = regXML & myFlight.fuel_loaded
            mXMLString = mXMLString & "<fuelloaded>" & myFlight.fuel_loaded & "</fuelloaded>"
            regXML = regXML & myFlight.fuel_burned
            mXMLString = mXMLString & "<fuelburned>" & myFlight.fuel_burned & "</fuelburned>"
            regXML = regXML & myFlight.fuel_cost
            mXMLString = mXMLString & "<fuelcost>" & myFlight.fuel_cost & "</fuelcost>"
            regXML = regXML & myFlight.pilot_pay
            mXMLString = mXMLString & "<pilotpay>" & myFlight.pilot_pay & "</pilotpay>"
            regXML = regXML & myFlight.ap_master
            mXMLString = mXMLString & "<apmaster>" & myFlight.ap_master & "</apmaster>"
            regXML = regXML & myFlight.ap_nav
            mXMLString = mXMLString & "<apnav>" & myFlight.ap_nav & "</apnav>"
            regXML = regXML & myFlight.ap_hdg
            mXMLString = mXMLString & "<aphdg>" & myFlight.ap_hdg & "</aphdg>"
            regXML = regXML & myFlight.ap_alt
            mXMLString = mXMLString & "<apalt>" & myFlight.ap_alt & "</apalt>"
            regXML = regXML & myFlight.at_arm
            mXMLString = mXMLString & "<atarm>" & myFlight.at_arm & "</atarm>"
            regXML = regXML & myFlight.at_ias
            mXMLString = mXMLString & "<atias>" & myFlight.at_ias & "</atias>"
            regXML = regXML & myFlight.at_mach
            mXMLString = mXMLString & "<atmach>" & myFlight.at_mach & "</atmach>"
            regXML = regXML & myFlight.land_rate
            mXMLString = mXMLString & "<landrate>" & myFlight.land_rate & "</landrate>"
            regXML = regXML & myFlight.land_speed
            mXMLString = mXMLString & "<landspeed>" & myFlight.land_speed & "</landspeed>"
            regXML = regXML & myFlight.tovis
            mXMLString = mXMLString & "<tovis>" & myFlight.tovis & "</tovis>"
            regXML = regXML & myFlight.toweather
            mXMLString = mXMLString & "<toweather>" & myFlight.toweather & "</toweather>"
            regXML = regXML & myFlight.landvis
            mXMLString = mXMLString & "<landvis>" & myFlight.landvis & "</landvis>"
            regXML = regXML & myFlight.landweather
            mXMLString = mXMLString & "<landweather>" & myFlight.landweather & "</landweather>"
            regXML = regXML & myFlight.penalty_disc
            mXMLString = mXMLString & "<penaltydisc>" & myFlight.penalty_disc & "</penaltydisc>"
            regXML = regXML & myFlight.penalty_rating
            mXMLString = mXMLString & "<penaltyrate>" & myFlight.penalty_rating & "</penaltyrate>"
            ' Drops the last character of each penalty list before joining them with "|". "A,B,"
            ' and "X," become "A,B|X". The trimmed values are written back to myFlight, so each
            ' further call removes one more character.
            If myFlight.penalty_type.Length > 0 Then
                myFlight.penalty_type = myFlight.penalty_type.Substring(0, myFlight.penalty_type.Length - 1)
            End If
            If myFlight.penalty_maint.Length > 0 Then
                myFlight.penalty_maint = myFlight.penalty_maint.Substring(0, myFlight.penalty_maint.Length - 1)
            End If
            regXML = regXML & myFlight.penalty_type & "|" & myFlight.penalty_maint
            mXMLString = mXMLString & "<penaltymaint>" & myFlight.penalty_type & "|" & myFlight.penalty_maint & "</penaltymaint>"
            regXML = regXML & myFlight.pilot_rating
            mXMLString = mXMLString & "<pilotrating>" & myFlight.pilot_rating & "</pilotrating>"
            ' A fixed suffix is appended before hashing. UploadMainXML appends the same suffix, so
            ' the two must stay identical.
            regXML = regXML & "VERIFY_SALT_PLACEHOLDER"
            regXML = MD5Encrypt(regXML)
            mXMLString = mXMLString & "<verify>" & regXML & "</verify>"
            mXMLString = mXMLString & "</flight></flightdata>"
            ' The directory must exist before the FileStream below is opened, or the open throws.
            If Not System.IO.Directory.Exists(Application.StartupPath & "\Complete\") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\Complete\")
            End If
            ' The first open with FileMode.Create creates or truncates the file to empty. The
            ' second open appends the whole XML string to that empty file.
            fs = New FileStream(FilePath, FileMode.Create, FileAccess.ReadWrite)
            sw = New StreamWriter(fs)
            sw.Close()
            fs.Close()
            fs2 = New FileStream(FilePath, FileMode.Append, FileAccess.Write)
            sw2 = New StreamWriter(fs2)
            sw2.Write(mXMLString)
            sw2.Close()
            fs2.Close()
            result = True
        Catch ex As Exception
            Dim el As New ErrorLogger
            el.WriteToErrorLog(ex.Message, ex.StackTrace, "Upload Flights")
            MsgBox("Errors occured while uploading flight information", MsgBoxStyle.OkCancel)
            frmMain.TSStatus.Text = frmMain.TSStatus.Text & " !! Errors occured please check error log !!"
            result = False
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Uploads every Complete\*.xml whose verify hash matches, together with its
    ''' Flights\&lt;id&gt;.htm, as two multipart POSTs. Each verified XML is moved to Saved after
    ''' its own upload succeeds. The first file that fails verification stops the run with False,
    ''' leaving files already moved in Saved and later files untouched.
    ''' </summary>
    Public Function UploadMainXML(ByVal wtd As Integer) As Boolean
        Dim path As String = Application.StartupPath & "\Complete"
        Dim di As New DirectoryInfo(path)
        ' The file list is taken outside the Try. If the Complete folder is missing, the exception
        ' goes to the caller.
        Dim fis() As FileInfo = di.GetFiles("*.xml")
        Dim fi As FileInfo
        Dim url As String = "http://www.flightreports.example/client.php"
        Dim boundary As String = "VAFSCLIENTBOUNDRY"
        Dim req As StringBuilder = New StringBuilder()
        ' The closing multipart boundary, written after the file bytes of each request.
        Dim endbytes As Byte() = Encoding.ASCII.GetBytes(vbCrLf & "--" & boundary & "--" & vbCrLf)
        Try
            frmMain.TSStatus.Text = "Connecting To IXLETEC Servers..."
            frmMain.Refresh()
            Dim savedFile As String = Application.StartupPath & "\Saved\"
            Dim uniq As String = ""
            Dim verify As String = ""
            Dim flightID As String = ""
            ' Cleared so LogString lists only the flights uploaded in this run.
            LogString = ""
            Dim valid As Integer = 0
            For Each fi In fis
                Dim xdoc As New System.Xml.XmlDocument
                xdoc.Load(Application.StartupPath & "\Complete\" & fi.Name)
                Dim flightnodes As XmlNodeList = xdoc.SelectNodes("flightdata/flight")
                ' uniq is rebuilt from scratch for each flight node, so the check below uses the
                ' last flight element in the file.
                For Each node As XmlNode In flightnodes
                    flightID = node.Attributes.GetNamedItem("id").Value
                    ' Child 77 is the <verify> element written by GenerateXML. Children 0 to 76
                    ' are the hashed values in their original order.
                    verify = node.ChildNodes.Item(77).InnerText
                    uniq = flightID
                    ' Appends the InnerText of children 0 through 76, which matches the order in
                    ' which GenerateXML built regXML.
                    For i = 0 To 76
                        uniq &= node.ChildNodes.Item(i).InnerText
                    Next
                    uniq &= "VERIFY_SALT_PLACEHOLDER"
                Next
                Debug.Print(MD5Encrypt(uniq) & " " & verify)
                ' Only a matching hash lets the file be uploaded. valid counts the files verified
                ' so far and drives the LogString format below.
                If verify = MD5Encrypt(uniq) Then
                    valid += 1
                    Dim uploadFile As String = Application.StartupPath & "\Complete\" & fi.Name
                    savedFile = Application.StartupPath & "\Saved\" & fi.Name
                    Dim byteData As Byte()
                    Dim uploadStream As Stream
                    Dim request As HttpWebRequest
                    frmMain.TSStatus.Text = "Uploading flight data..."
                    frmMain.Refresh()
                    ' Builds the multipart preamble: a user part, a pass part, and the header of
                    ' the file part. The raw file bytes are streamed after it rather than added to
                    ' the string.
                    req.AppendLine("--" & boundary) 'begin
                    req.Append("Content-Disposition: form-data; name=""user""")
                    req.AppendLine()
                    req.AppendLine()
                    req.Append("uploadclient")
                    req.AppendLine()

                    req.AppendLine("--" & boundary) 'next
                    req.Append("Content-Disposition: form-data; name=""pass""")
                    req.AppendLine()
                    req.AppendLine()
                    ' Fixed credential value sent with every upload.
                    req.Append("UPLOAD_PASSWORD_PLACEHOLDER")
                    req.AppendLine()

                    req.AppendLine("--" & boundary) 'next
                    req.Append("Content-Disposition: form-data; name=""uploaded_file"";")
                    req.AppendFormat("filename=""{0}""", System.IO.Path.GetFileName(uploadFile))
                    req.AppendLine()
                    req.AppendLine("Content-Type: application/octet-stream")
                    req.AppendLine()
                    ' The preamble is encoded separately because its byte count is needed for
                    ' ContentLength before anything is written.
                    byteData = Encoding.UTF8.GetBytes(req.ToString())
                    request = CType(WebRequest.Create(url), HttpWebRequest)
                    request.ContentType = "multipart/form-data; boundary=" & boundary
                    ' ContentLength is the preamble bytes plus the file size on disk plus the
                    ' closing boundary. It must equal exactly what the three Write calls send.
                    request.ContentLength = byteData.Length + (New FileInfo(uploadFile)).Length + endbytes.Length
                    request.Method = "POST"
                    uploadStream = request.GetRequestStream
                    uploadStream.Write(byteData, 0, byteData.Length)
                    Dim FileBytes As Byte() = My.Computer.FileSystem.ReadAllBytes(uploadFile)
                    uploadStream.Write(FileBytes, 0, FileBytes.Length)
                    uploadStream.Write(endbytes, 0, endbytes.Length)
                    uploadStream.Close()
                    ' The response is fetched only to complete the request and is closed at once.
                    ' An error status throws into the Catch.
                    request.GetResponse().Close()
                    frmMain.TSStatus.Text = "Flight Log XML Uploaded For: " & uploadFile
                    frmMain.Refresh()
                    ' Moving the XML to Saved removes it from the pending list. File.Move throws
                    ' if a file with that name is already in Saved.
                    File.Move(uploadFile, savedFile)
                    ' The shared StringBuilder is emptied so the HTM request starts a fresh
                    ' preamble.
                    req.Remove(0, req.Length)
                    ' The second upload sends the flight's HTML log. If Flights\<id>.htm is
                    ' missing, the size lookup throws into the Catch after the XML has already
                    ' been moved.
                    uploadFile = Application.StartupPath & "\Flights\" & flightID & ".htm"

                    req.AppendLine("--" & boundary) 'begin
                    req.Append("Content-Disposition: form-data; name=""user""")
                    req.AppendLine()
                    req.AppendLine()
                    req.Append("uploadclient")
                    req.AppendLine()

                    req.AppendLine("--" & boundary) 'next
                    req.Append("Content-Disposition: form-data; name=""pass""")
                    req.AppendLine()
                    req.AppendLine()
                    req.Append("UPLOAD_PASSWORD_PLACEHOLDER")
                    req.AppendLine()

                    req.AppendLine("--" & boundary) 'next
                    req.Append("Content-Disposition: form-data; name=""uploaded_file"";")
                    req.AppendFormat("filename=""{0}""", System.IO.Path.GetFileName(uploadFile))
                    req.AppendLine()
                    req.AppendLine("Content-Type: application/octet-stream")
                    req.AppendLine()
                    byteData = Encoding.UTF8.GetBytes(req.ToString())
                    request = CType(WebRequest.Create(url), HttpWebRequest)
                    request.ContentType = "multipart/form-data; boundary=" & boundary
                    request.ContentLength = byteData.Length + (New FileInfo(uploadFile)).Length + endbytes.Length
                    request.Method = "POST"
                    uploadStream = request.GetRequestStream
                    uploadStream.Write(byteData, 0, byteData.Length)
                    Dim FileBytes2 As Byte() = My.Computer.FileSystem.ReadAllBytes(uploadFile)
                    uploadStream.Write(FileBytes2, 0, FileBytes2.Length)
                    uploadStream.Write(endbytes, 0, endbytes.Length)
                    uploadStream.Close()
                    uploadStream.Dispose()
                    request.GetResponse().Close()
                    frmMain.TSStatus.Text = "Flight Log HTM Uploaded For: " & uploadFile
                    frmMain.Refresh()
                    request.Abort()
                    req.Remove(0, req.Length)
                    ' The first verified flight sets the list and later ones are added with "|",
                    ' giving for example "A1|B2|C3".
                    If valid = 1 Then
                        LogString = flightID
                    Else
                        LogString = LogString & "|" & flightID
                    End If
                    frmMain.TSStatus.Text = "Flight Upload Successful"
                Else
                    ' On a hash mismatch the run stops at once and later files are not tried.
                    MsgBox("Unable to verify data in flight file: " & Application.StartupPath & "\Complete\" & fi.Name)
                    Return False
                End If
            Next
            Return True
        Catch ex As Exception
            Dim el As New ErrorLogger
            el.WriteToErrorLog(ex.Message, ex.StackTrace, "Upload Logs")
        End Try
    End Function

    ''' <summary>
    ''' Regenerates Flights\view_flights.htm, listing Saved XML files as uploaded flights and
    ''' Complete XML files as pending flights, each newest first. Each row links to the flight's
    ''' .htm log. The upload button is enabled only when pending files exist.
    ''' </summary>
    Public Function ListAllLogs() As Boolean
        Dim x As Integer
        Dim path As String = Application.StartupPath & "\Complete"
        Dim di As New DirectoryInfo(path)
        ' Listed outside the Try, so a missing Complete folder throws to the caller.
        Dim fis() As FileInfo = di.GetFiles("*.xml")
        Dim filename() As String
        Dim credate() As Date
        Try
            Dim uploadedFlights As String = ""
            Dim pendingFlights As String = ""
            If fis.Length > 0 Then
                ReDim credate(0 To UBound(fis))
                ReDim filename(0 To UBound(fis))
                For x = 0 To UBound(fis)
                    filename(x) = fis(x).Name
                    credate(x) = fis(x).CreationTime
                Next
                ' Sorts the names by creation time using the dates as keys, then reverses both
                ' arrays. Times 09:00, 11:00 and 10:00 come out as 11:00, 10:00, 09:00, so the
                ' names stay paired with their dates.
                Array.Sort(credate, filename)
                Array.Reverse(credate)
                Array.Reverse(filename)
                For x = 0 To UBound(fis)
                    Dim xdoc As New System.Xml.XmlDocument
                    xdoc.Load(Application.StartupPath & "\Complete\" & filename(x))
                    Dim flightnodes As XmlNodeList = xdoc.SelectNodes("flightdata/flight")
                    For Each node As XmlNode In flightnodes
                        Dim myid As String = node.Attributes.GetNamedItem("id").Value
                        pendingFlights &= "<tr><td width='40%'>" & credate(x) & "</td>"
                        ' Children are read by position from the GenerateXML layout: 5 is the
                        ' flight number, 11 the departure code, 14 the arrival code and 8 the
                        ' aircraft code.
                        pendingFlights &= "<td width='60%'><a href='" & Application.StartupPath & "/Flights/" & myid & ".htm'>FLT:" & node.ChildNodes.Item(5).InnerText & " " & _
                        node.ChildNodes.Item(11).InnerText & " To " & node.ChildNodes.Item(14).InnerText & " (" & node.ChildNodes.Item(8).InnerText & ")</a></td></tr>"
                    Next
                Next
                ' Pending flights exist, so the upload command becomes available.
                frmMain.cmdUploadFlights.Enabled = True
            Else
                frmMain.cmdUploadFlights.Enabled = False
            End If
            path = Application.StartupPath & "\Saved"
            di = New DirectoryInfo(path)
            ' A missing Saved folder throws here, and the Catch logs it and returns False without
            ' writing the page.
            fis = di.GetFiles("*.xml")
            If fis.Length > 0 Then
                Dim filename2() As String
                Dim credate2() As Date
                ReDim filename2(0 To UBound(fis))
                ReDim credate2(0 To UBound(fis))
                For x = 0 To UBound(fis)
                    filename2(x) = fis(x).Name
                    credate2(x) = fis(x).CreationTime
                Next
                Array.Sort(credate2, filename2)
                Array.Reverse(credate2)
                Array.Reverse(filename2)
                For x = 0 To UBound(fis)
                    Dim xdoc As New System.Xml.XmlDocument
                    xdoc.Load(Application.StartupPath & "\Saved\" & filename2(x))
                    Dim flightnodes As XmlNodeList = xdoc.SelectNodes("flightdata/flight")
                    For Each node As XmlNode In flightnodes
                        Dim myid As String = node.Attributes.GetNamedItem("id").Value
                        uploadedFlights &= "<tr><td width='40%'>" & credate2(x) & "</td>"
                        ' Uploaded rows use "#" and an encoded arrow (-&gt;) where pending rows
                        ' use "FLT:" and "To".
                        uploadedFlights &= "<td width='60%'><a href='" & Application.StartupPath & "/Flights/" & myid & ".htm'>#" & node.ChildNodes.Item(5).InnerText & " " & _
                          node.ChildNodes.Item(11).InnerText & " -&gt; " & node.ChildNodes.Item(14).InnerText & " (" & node.ChildNodes.Item(8).InnerText & ")</a></td></tr>"
                    Next
                Next
            End If
            ' The page is a two-column table, with uploaded rows on the left and pending rows on
            ' the right.
            Dim llog As String = "<html><head><meta http-equiv='Content-Language' content='en-us'>"
            llog &= "<meta http-equiv='Content-Type' content='text/html; charset=windows-1252'><title>IXLETEC Flight Logs</title>"
            llog &= "<style>table.main{font-family: Tahoma;font-size: 9pt;color: #000000;}"
            llog &= "table.links{font-family: Tahoma;font-size: 8pt;color: #000000;}"
            llog &= "a{color: #0033CC;text-decoration: none;}a:hover{color: #0033CC;text-decoration: underline;}</style></head>"
            llog &= "<body><table class='main' border='0' width='650' id='table1' cellpadding='5'>"
            llog &= "<tr><td colspan='2'><b>IXLETEC FLIGHT LOGS AND UPLOAD STATUS<br></b>Click link to view your log of that flight.<br>"
            llog &= "Click on the Upload Flights button to upload all flights in the Flights To Upload Column</td></tr>"
            llog &= "<tr><td width='350'>&nbsp;</td><td width='350'>&nbsp;</td></tr><tr><td width='350'><b>UPLOADED FLIGHTS</b></td>"
            llog &= "<td width='350'><b>FLIGHTS TO UPLOAD</b></td></tr><tr><td valign='top' width='350'>"
            llog &= "<table class='links' border='0' width='100%' id='table2' cellspacing='1' cellpadding='3'>"
            llog &= uploadedFlights
            llog &= "</table></td><td valign='top' width='350'>"
            llog &= "<table class='links' border='0' width='100%' id='table3' cellspacing='1' cellpadding='3'>"
            llog &= pendingFlights
            llog &= "</table></td></tr></table></body></html>"
            ' The Flights folder is created if needed so the page can be written even before any
            ' flight log exists.
            If Not System.IO.Directory.Exists(Application.StartupPath & "\Flights\") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\Flights\")
            End If
            ' Opening with OpenOrCreate only makes sure the file exists. The next open with
            ' FileMode.Create truncates it, so no leftover text from a longer earlier page stays
            ' at the end.
            Dim fs As New FileStream(Application.StartupPath & "\Flights\view_flights.htm", FileMode.OpenOrCreate, FileAccess.ReadWrite)
            Dim sw As New StreamWriter(fs)
            sw.Close()
            fs.Close()
            Dim fs2 As New FileStream(Application.StartupPath & "\Flights\view_flights.htm", FileMode.Create, FileAccess.Write)
            Dim sw2 As New StreamWriter(fs2)
            sw2.Write(llog)
            sw2.Close()
            fs2.Close()
            Return True
        Catch ex As Exception
            Dim el As New ErrorLogger
            el.WriteToErrorLog(ex.Message, ex.StackTrace, "List All Logs")
        End Try

    End Function

End Module
