Imports System.IO
Imports System.Xml

''' <summary>
''' Flies a flight from Airborne onward by writing simulator values through Sim and ticking the
''' flight timers by hand, then checks what the program records. The whole-flight test follows
''' tracking, landing and block-in through to the upload panel, the signed flight file in Complete
''' and the HTML report in Flights. The other tests check that an excessive bank is charged only
''' once, that block-in waits for both 0894 and 092C to read zero, and that cancelling stops every
''' flight timer.
''' </summary>
Public Class FlightTests

    <Fact>
    Public Sub WholeFlightEndsWithReportAndSignedFlightFile()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = Airborne()
                   Assert.Equal("YOUR-FSUIPC-KEY", Sim.Value("8001"))
                   ' VB strings have no escape sequences, so the expected text holds a literal
                   ' backslash followed by n, not a line break.
                   Assert.Equal("System Notice:\nBlock Off Time Set", Sim.Value("3380"))
                   IXLETEC.MainFltCnt = 4319
                   Sim.SetValue("02B4", CStr(230 * 65536))
                   Sim.SetValue("30C0", "130000")
                   Sim.SetValue("0574", "1000")
                   ' 270/360 of 2^32 is 3221225472, and CStr of that Double gives the plain digits
                   ' with no exponent.
                   Sim.SetValue("0580", CStr(270 / 360 * 2 ^ 32))
                   Sim.SetValue("02A0", "1820")
                   Tick(main.tmrTrackFlight)
                   ' The expected 260 is not the 270 written into 0580, so the label does not show
                   ' that value as it stands.
                   Assert.Equal("260", main.lbl_Heading.Text)
                   Assert.StartsWith("3281 ::", main.lbl_Altitude.Text)
                   ' This ampersand has to be escaped when the flight file is written. The later
                   ' InnerText read gives the raw text back, and the service's LoadXml of the
                   ' upload would fail on a bare ampersand.
                   IXLETEC.myFlight.arname = "Logan Intl & Seaplane Base"
                   Sim.SetValue("31E4", CStr(100 * 65536))
                   Sim.SetValue("0842", "91")
                   Tick(main.tmrTrackFlight)
                   Sim.SetValue("04CC", "1")
                   Sim.SetValue("04CB", "1")
                   Land(main)
                   Assert.True(main.tmrAfterLanding.Enabled)
                   ' Both values go to zero before the tick because block-in waits for both, as
                   ' BlockInWaitsUntilEveryEngineIsOff shows.
                   Sim.SetValue("0894", "0")
                   Sim.SetValue("092C", "0")
                   Tick(main.tmrAfterLanding)

                   Assert.True(main.pnlUpload.Visible)
                   Assert.Equal({"Clear", "Light Rain"}, {IXLETEC.myFlight.toweather, IXLETEC.myFlight.landweather})
                   Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
                   Dim flight As XmlNode = LoadFlight(Path.Combine(folder, "Complete", IXLETEC.PositionID & ".xml"))
                   Dim signed As String = flight.Attributes("id").Value
                   ' The signature covers the id attribute and the text of the first 77 children
                   ' in document order, followed by a salt. Adding or moving a field ahead of the
                   ' 78th child changes the hash, and verify itself must lie after that range.
                   For i As Integer = 0 To 76
                       signed &= flight.ChildNodes(i).InnerText
                   Next
                   Assert.Equal(IXLETEC.MD5Encrypt(signed & "VERIFY_SALT_PLACEHOLDER"), flight("verify").InnerText)
                   Assert.Equal({"1.2", "2800.00", "8000", "Logan Intl & Seaplane Base"}, {flight("fhours").InnerText, flight("fuelcost").InnerText, flight("fuelburned").InnerText, flight("arname").InnerText})
                   Dim report As String = File.ReadAllText(Path.Combine(folder, "Flights", IXLETEC.PositionID & ".htm"))
                   ' Rows are matched as raw HTML fragments, so any change to the cell attributes
                   ' breaks these checks.
                   For Each row As String In {"Block Out Time:", "Block Off Time:", "Block On Time:", "Block In Time:", "[BEGIN DATA ENROUTE]", "[END DATA ENROUTE]",
                                              "VR Speed:</td><td height='19' width='68%'>150<", "V2 Speed:</td><td height='19' width='68%'>160<",
                                              "Labor:</td><td height='19' width='68%'>-1020.0<", "Your flight arrived on time"}
                       Assert.Contains(row, report)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub BankBeyond40DegreesOnPassengerFlightIsChargedOnce()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = Airborne()
                   Sim.SetValue("057C", CStr(45 / 360 * 2 ^ 32))
                   Tick(main.tmrTrackFlight)
                   ' Two tracking ticks with the bank held at 45 produce one deduction only, so
                   ' the rating is 100 - 5.25 = 94.75.
                   Tick(main.tmrTrackFlight)
                   Assert.Equal("Passengers were annoyed and scared at your excessive bank angle during flight,", IXLETEC.myFlight.penalty_disc)
                   Assert.Equal(100 - 5.25, IXLETEC.myFlight.pilot_rating)
               End Sub)
    End Sub

    <Fact>
    Public Sub BlockInWaitsUntilEveryEngineIsOff()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = Airborne()
                   Land(main)
                   Sim.SetValue("0894", "0")
                   ' With only 0894 at zero, block_in stays empty. It is set once 092C is zero
                   ' too, and that same tick stops tmrAfterLanding.
                   Tick(main.tmrAfterLanding)
                   Assert.Equal("", IXLETEC.myFlight.block_in)
                   Sim.SetValue("092C", "0")
                   Tick(main.tmrAfterLanding)
                   Assert.NotEqual("", IXLETEC.myFlight.block_in)
                   Assert.False(main.tmrAfterLanding.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelDuringTheFlightStopsEveryFlightTimer()
        UI.Run(Sub()
                   Dim main As IXLETEC.frmMain = Airborne()
                   Assert.True(main.tmrTrackFlight.Enabled)
                   Answering({DialogResult.Yes}, Sub() main.cmdCancelThisFlight.PerformClick())
                   ' Or evaluates all four operands and gives False only when every timer is
                   ' stopped.
                   Assert.False(main.tmrCheckEng.Enabled Or main.tmrBeforeTakeoff.Enabled Or main.tmrTrackFlight.Enabled Or main.tmrAfterLanding.Enabled)
                   Assert.True(main.pnlSelectFlight.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' The XPath is relative to the document node, so it matches only a file whose root element is
    ''' flightdata with a flight child.
    ''' </summary>
    Private Shared Function LoadFlight(file As String) As XmlNode
        Dim doc As New XmlDocument
        doc.Load(file)
        Return doc.SelectSingleNode("flightdata/flight")
    End Function

End Class
