' Stand-in for the airline's web service (www.skyledger.example, www.newsportal.example and
' www.flightreports.example), a game's server that is not to be had here. It listens on port PORT
' (the first argument, 8642 by default) for any host name; the program reaches it through
' http_proxy=http://127.0.0.1:PORT. It seeds its records from skyledger.xml beside it, answers from
' them and the request, and keeps every change in memory.
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Xml

Module Program
    Private ReadOnly data As New XmlDocument
    Private ReadOnly positions As New Dictionary(Of String, String)
    Private ReadOnly uploads As New Dictionary(Of String, String)
    Private ReadOnly inv As CultureInfo = CultureInfo.InvariantCulture

    Sub Main(args As String())
        Dim port As String = If(args.Length > 0, args(0), "8642")
        data.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "skyledger.xml"))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://*:" & port & "/") ' any host name: proxied requests name the airline's hosts
        listener.Start()
        Console.WriteLine("Airline web service stand-in: http_proxy=http://127.0.0.1:" & port)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Dim answer As String
            Try
                Dim body As String = New StreamReader(ctx.Request.InputStream, Encoding.GetEncoding(28591)).ReadToEnd()
                Dim q As NameValueCollection = ctx.Request.QueryString
                If ctx.Request.HttpMethod = "POST" AndAlso Not ctx.Request.ContentType.StartsWith("multipart") Then q = HttpUtility.ParseQueryString(body)
                answer = Respond(ctx.Request.Url.AbsolutePath, q, body, ctx.Request.ContentType)
                If answer Is Nothing Then ctx.Response.StatusCode = 404 : answer = "Not Found"
            Catch ex As Exception
                ctx.Response.StatusCode = 500
                answer = ex.Message
            End Try
            Try
                Dim bytes As Byte() = Encoding.UTF8.GetBytes(answer)
                ctx.Response.ContentType = If(answer.StartsWith("<html"), "text/html", "text/xml")
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                ctx.Response.Close()
            Catch ex As IOException
                ' the client went away without reading the answer
            End Try
        Loop
    End Sub

    Private Function Respond(path As String, q As NameValueCollection, body As String, contentType As String) As String
        Dim pilot As XmlElement = Find("pilot[id='" & Val(q("pid")) & "']")
        Select Case path
            Case "/rio/rio_start.php"
                Return Find("client").OuterXml
            Case "/rio/rio_login_get.php"
                pilot = Find("pilot[@un=" & Quote(q("un")) & " and @pw=" & Quote(q("pw")) & "]")
                If pilot Is Nothing Then Return "<login chk='0'/>"
                Dim shown As XmlElement = CType(pilot.CloneNode(True), XmlElement)
                shown.RemoveAllAttributes()
                Return "<login chk='1'>" & shown.OuterXml & Find("vairline").OuterXml & Transactions(pilot) & "</login>"
            Case "/rio/rio_refresh_get.php"
                If pilot Is Nothing Then Return "<refresh chk='0'/>"
                Dim sb As New StringBuilder("<refresh chk='1'><pilot>")
                For Each field As String In {"th", "mh", "tf", "mf", "rating", "lo", "pax", "cargo", "balance"}
                    sb.Append(pilot(field).OuterXml)
                Next
                sb.Append("</pilot>")
                Dim rank As XmlElement = Nothing
                For Each r As XmlElement In data.SelectNodes("/skyledger/ranks/rank")
                    If Number(pilot, "th") >= Number(r, "hours") Then rank = r
                Next
                If Find("vairline/op_auto_rank").InnerText = "1" AndAlso rank IsNot Nothing AndAlso Number(rank, "id") > Val(q("rid")) Then
                    For Each field As String In {"id", "name", "salary", "othrs", "certs"}
                        pilot(If(field = "id" Or field = "name", "rank" & field, field)).InnerText = rank(field).InnerText
                    Next
                    sb.Append("<rank chk='1'>" & rank.InnerXml & "</rank>")
                Else
                    sb.Append("<rank chk='0'/>")
                End If
                Dim hedge As String = Find("vairline/hedge_fuel").InnerText
                sb.Append("<vahedge chk='" & If(Val(hedge) > 0, 1, 0) & "'><fuel>" & hedge & "</fuel></vahedge>")
                sb.Append("<vairline>" & Find("vairline/rating").OuterXml & "</vairline>" & Transactions(pilot) & "</refresh>")
                Return sb.ToString()
            Case "/rio/rio_routes_get.php"
                Dim routes As XmlNodeList = data.SelectNodes("/skyledger/routes/route")
                If q("vaid") <> Find("vairline/id").InnerText Then Return "<routes chk='0'/>"
                Dim sb As New StringBuilder("<routes chk='" & routes.Count & "'>")
                For Each r As XmlNode In routes
                    sb.Append(r.OuterXml)
                Next
                Return sb.Append("</routes>").ToString()
            Case "/rio/rio_booked_get.php"
                Dim flights As XmlElement = Find("flights[@pid='" & Val(q("pid")) & "']")
                Dim sb As New StringBuilder("<flights>")
                For Each kind As String In {"dispatched", "booked"}
                    Dim list As XmlNode = If(flights Is Nothing, Nothing, flights(kind))
                    sb.Append("<" & kind & " chk='" & If(list Is Nothing, 0, list.ChildNodes.Count) & "'>" & If(list Is Nothing, "", list.InnerXml) & "</" & kind & ">")
                Next
                Return sb.Append("</flights>").ToString()
            Case "/rio/rio_share_get.php"
                Dim route As XmlElement = Find("routes/route[schid='" & Val(q("schid")) & "']")
                If route Is Nothing Then Return Nothing
                Return "<shares><fc>" & route.GetAttribute("fc") & "</fc><bc>" & route.GetAttribute("bc") & "</bc><ec>" & route.GetAttribute("ec") & _
                       "</ec><cargo>" & route.GetAttribute("cargo") & "</cargo><fuel>" & route.GetAttribute("fuel") & "</fuel></shares>"
            Case "/rio/rio_jump_get.php"
                Dim icao As String = If(q("icao"), "")
                Dim cost As Decimal = Decimal.Parse(If(q("cost"), "0"), inv)
                If pilot Is Nothing OrElse Find("routes/route[deicao=" & Quote(icao) & " or aricao=" & Quote(icao) & "]") Is Nothing OrElse _
                   Number(pilot, "balance") < cost Then Return "<jumpseat chk='0'/>"
                pilot("lo").InnerText = icao
                Pay(pilot, -cost, "0", "Jumpseat to " & icao)
                Return "<jumpseat chk='1'/>"
            Case "/rio/getwx.php"
                Dim station As XmlElement = Find("weather/station[@icao=" & Quote(q("station")) & "]")
                If station Is Nothing Then Return "<station chk='0'/>"
                Return "<station chk='1'>" & station.InnerXml & "</station>"
            Case "/input/runways.php"
                Dim runways As XmlElement = Find("runways[@id=" & Quote(q("id")) & "]")
                Return If(runways Is Nothing, "<runways><rwy/><hdg/><ils/></runways>", runways.OuterXml)
            Case "/rio/rio_news_get.php"
                Return "<html><body>" & Find("news").InnerXml & "</body></html>"
            Case "/rio/send_flight_status.php"
                Dim route As XmlElement = Find("routes/route[schid='" & Val(q("sid")) & "']")
                If route Is Nothing Then Return Nothing
                route("schstat").InnerText = q("sta")
                Return "OK"
            Case "/rio/rio_mposition.php"
                positions(q("posid")) = body
                Return "OK"
            Case "/client.php"
                Return Upload(body, contentType)
        End Select
        Return Nothing
    End Function

    ' Stores an uploaded file; a flight file is applied to its pilot.
    Private Function Upload(body As String, contentType As String) As String
        Dim boundary As String = contentType.Substring(contentType.IndexOf("boundary=") + 9)
        Dim nameAt As Integer = body.IndexOf("filename=""") + 10
        Dim fileName As String = body.Substring(nameAt, body.IndexOf(""""c, nameAt) - nameAt)
        Dim blankLine As Match = Regex.Match(body.Substring(nameAt), "\r?\n\r?\n")
        Dim start As Integer = nameAt + blankLine.Index + blankLine.Length
        Dim content As String = Encoding.UTF8.GetString(Encoding.GetEncoding(28591).GetBytes(body.Substring(start, body.LastIndexOf(vbCrLf & "--" & boundary) - start)))
        uploads(fileName) = content
        If content.Contains("<flightdata>") Then
            Dim doc As New XmlDocument
            doc.LoadXml(content)
            Dim flight As XmlElement = CType(doc.SelectSingleNode("/flightdata/flight"), XmlElement)
            Dim pilot As XmlElement = Find("pilot[id='" & Val(flight("pilotid").InnerText) & "']")
            If pilot Is Nothing Then Return "Unknown pilot"
            Dim hours As Decimal = Number(flight, "fhours")
            For Each pair As String() In {({"th", "fhours"}), ({"mh", "fhours"}), ({"pax", "fcpax"}), ({"pax", "bcpax"}), ({"pax", "ecpax"}), ({"cargo", "cargo"})}
                pilot(pair(0)).InnerText = (Number(pilot, pair(0)) + Number(flight, pair(1))).ToString(inv)
            Next
            pilot("tf").InnerText = CStr(Number(pilot, "tf") + 1)
            pilot("mf").InnerText = CStr(Number(pilot, "mf") + 1)
            pilot("lo").InnerText = flight("aricao").InnerText
            Pay(pilot, Number(flight, "pilotpay"), "1", "Pilot pay " & flight("fltnum").InnerText)
        End If
        Return "OK"
    End Function

    ' Moves money in or out of the pilot's account and records the transaction.
    Private Sub Pay(pilot As XmlElement, amount As Decimal, type As String, disc As String)
        pilot("balance").InnerText = (Number(pilot, "balance") + amount).ToString("0.00", inv)
        Dim list As XmlElement = Find("transactions[@pid='" & pilot("id").InnerText & "']")
        If list Is Nothing Then
            list = data.CreateElement("transactions")
            list.SetAttribute("pid", pilot("id").InnerText)
            data.DocumentElement.AppendChild(list)
        End If
        Dim lastId As Decimal = 5000
        For Each t As XmlElement In data.SelectNodes("//transaction")
            lastId = Math.Max(lastId, Number(t, "id"))
        Next
        Dim seconds As Long = CLng((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalSeconds)
        list.InnerXml &= "<transaction><id>" & (lastId + 1) & "</id><type>" & type & "</type><amount>" & Math.Abs(amount).ToString("0.00", inv) & _
                         "</amount><disc>" & System.Security.SecurityElement.Escape(disc) & "</disc><date>" & seconds & "</date></transaction>"
    End Sub

    ' The pilot's last ten transactions, newest first.
    Private Function Transactions(pilot As XmlElement) As String
        Dim all As New List(Of String)
        For Each t As XmlNode In data.SelectNodes("/skyledger/transactions[@pid='" & pilot("id").InnerText & "']/transaction")
            all.Insert(0, t.OuterXml)
        Next
        If all.Count > 10 Then all.RemoveRange(10, all.Count - 10)
        Return "<transactions amt='" & all.Count & "'>" & String.Join("", all) & "</transactions>"
    End Function

    Private Function Find(xpath As String) As XmlElement
        Return CType(data.SelectSingleNode("/skyledger/" & xpath), XmlElement)
    End Function

    Private Function Number(node As XmlElement, field As String) As Decimal
        Return Decimal.Parse(node(field).InnerText, inv)
    End Function

    Private Function Quote(value As String) As String
        Return "'" & If(value, "").Replace("'", "") & "'"
    End Function
End Module
