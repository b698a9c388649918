Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Module modFunctions

    ''' <summary>
    ''' Holds 21 slots, 0 to 20, but CreateStatusBarMessages fills only some of them, so the others
    ''' stay Nothing until it is called and the gaps stay Nothing afterwards.
    ''' </summary>
    Public StatusBarMessage(20) As String
    'MAIN-DATA multi-use trigger (login = 0) : (myVAData = 1) : (myScheduleData = 2) : (booked/dispatched = 3)
    Public myData(3) As Boolean

    Public Sub CreateStatusBarMessages()
        StatusBarMessage(0) = "Cost and tax rates loaded"
        StatusBarMessage(1) = "Checking client version..."
        StatusBarMessage(2) = "Loading tax rates..."
        StatusBarMessage(3) = "Login failed"
        StatusBarMessage(4) = "Pilot Information"
        StatusBarMessage(7) = "Timetable Loaded"
        StatusBarMessage(8) = "The timetable could not be loaded"
        StatusBarMessage(10) = "All Flights"
        StatusBarMessage(11) = "Available Flights"
        StatusBarMessage(12) = "Your Booked Flights"
        StatusBarMessage(13) = "Your Dispatched Flights"
        StatusBarMessage(14) = "All Flights: use the filter to find a flight"
        StatusBarMessage(15) = "You have no booked flights"
        StatusBarMessage(16) = "You have no dispatched flights"
        StatusBarMessage(20) = "Aircraft ready: press Continue Preflight"
    End Sub

    ''' <summary>
    ''' Great-circle distance between two points in degrees: "M" statute miles, "K" kilometres,
    ''' "N" nautical miles.
    ''' </summary>
    Public Function distance(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double, ByVal unit As Char) As Double
        ' Uses the spherical law of cosines: cosAngle is the cosine of the central angle between
        ' the two points.
        Dim rad As Double = Math.PI / 180
        Dim cosAngle As Double = Math.Sin(lat1 * rad) * Math.Sin(lat2 * rad) + Math.Cos(lat1 * rad) * Math.Cos(lat2 * rad) * Math.Cos((lon1 - lon2) * rad)
        ' Rounding can push cosAngle just past ±1, where Acos gives NaN, so it is clamped first;
        ' each degree of arc counts as 60 nautical miles, and 1.1515 turns that into statute
        ' miles.
        Dim miles As Double = Math.Acos(Math.Max(-1, Math.Min(1, cosAngle))) / rad * 60 * 1.1515
        ' Two points one degree apart on the equator give 69.09 miles, 111.19 for "K" and 60.0 for
        ' "N"; any other unit returns miles.
        Select Case unit
            Case "K"c
                Return miles * 1.609344
            Case "N"c
                Return miles * 0.8684
        End Select
        Return miles
    End Function

    Public Function GetTime() As String
        ' Gives a 24-hour time with no leading zero on the hour, such as 9:05 or 17:30.
        Return Now.ToString("H:mm")
    End Function

    ''' <summary>
    ''' Today's position in the schedule's availability string MTWTFSS: Monday 1 to Sunday 7.
    ''' </summary>
    Public Function DayLocation() As Integer
        ' With Monday as the first day, Weekday returns 1 to 7, so Sunday is 7.
        Return Weekday(Now, FirstDayOfWeek.Monday)
    End Function

    Public Function MD5Encrypt(ByVal text As String) As String
        Using hasher As MD5 = MD5.Create()
            ' BitConverter writes the hash as dash-separated byte pairs; removing the dashes and
            ' lowering the case leaves 32 lowercase hex digits.
            Return BitConverter.ToString(hasher.ComputeHash(Encoding.UTF8.GetBytes(text))).Replace("-", "").ToLower()
        End Using
    End Function

    Public Function ConvertFromTimestamp(ByVal seconds As Integer) As String
        ' The date format follows the current culture.
        Return EPOCH.AddSeconds(seconds).ToShortDateString()
    End Function

    ''' <summary>
    ''' Starts a new PositionID for this flight; it also names the flight's report and XML files.
    ''' </summary>
    Public Function GenerateFName(ByVal callsign As String) As String
        ' The ID only changes each second, so two calls in the same second with the same callsign
        ' give the same ID.
        PositionID = callsign & Now.ToString("yyyyMMddHHmmss")
        Return PositionID
    End Function

    ''' <summary>
    ''' Mode 0 starts Flights\fileName.htm with the report's opening and its table; mode 1 appends
    ''' the text as it is.
    ''' </summary>
    Public Sub WriteToFlightLog(ByVal text As String, ByVal mode As Integer, ByVal fileName As String)
        Dim folder As String = Application.StartupPath & "\Flights\"
        If mode = 0 Then
            If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
            ' Mode 0 overwrites any existing report and reads myFlight, so myFlight must be filled
            ' first; it is also the only mode that creates the folder.
            File.WriteAllText(folder & fileName & ".htm", "<html><head><title>IXLETEC Flight Log " & fileName & "</title></head><body>" & _
                "<table border='0' width='650' style='font-family: Tahoma; font-size: 9pt'><tr><td colspan='2'><b>FLIGHT " & myFlight.flightnum & ": " & _
                myFlight.deicao & " To " & myFlight.aricao & " - " & myFlight.acname & " (" & myFlight.actail & ") - " & myFlight.pname & " (" & myFlight.callsign & ")</b></td></tr>" & vbCrLf)
        End If
        ' Runs in both modes, so in mode 0 the text follows the header row; no closing tags are
        ' ever written.
        File.AppendAllText(folder & fileName & ".htm", text & vbCrLf)
    End Sub

End Module
