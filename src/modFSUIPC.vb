' Links the application to a running flight simulator through the FSUIPC client library.
' Module-level Offset objects name the sim's shared-memory addresses, and each function calls
' FSUIPCConnection.Process to exchange them with the sim in one batch. FSUIPC_Open must succeed
' before any other call, and FSUIPC_Close ends the link. In between, FSUIPC_Process_All turns the
' raw readings into the shared mySimData snapshot that StartThisFlight, GrabWeights and other
' callers read. Library errors are reported through frmMain's status controls, and other
' exceptions are either logged through ErrorLogger or passed to the caller.
Option Strict Off
Option Explicit On

Imports FSUIPC

Module modFSUIPC

    ' Declare some offsets
    Public fshour As New Offset(Of Byte)(&H238) '568
    Public fsmin As New Offset(Of Byte)(&H239) '569
    Public fszhr As New Offset(Of Byte)(&H23B) '571
    Public fszmin As New Offset(Of Byte)(&H23C) '572
    ''' <summary>
    ''' season and today are single raw bytes that FSUIPC_Process_All turns into text through its
    ''' Select blocks.
    ''' </summary>
    Public season As New Offset(Of Byte)(&H248) '584
    Public today As New Offset(Of Byte)(&H115E) '4446
    ''' <summary>
    ''' Shared snapshot filled in place by the functions below. A field changes only when a call
    ''' assigns it, so a skipped branch or a failed Process leaves the value from the previous call.
    ''' </summary>
    Public mySimData As SimData
    Public SimVersion As String

    ''' <summary>
    ''' For string offsets the second argument is the declared length: 24 here, 256 for airfile and
    ''' acsimname, 128 for fsmsg and 32 for msgtitle.
    ''' </summary>
    Public acloaded As New Offset(Of String)(&H3160, 24) '12640
    Public airfile As New Offset(Of String)(&H3C00, 256) '15360
    Public altitude As New Offset(Of Integer)(&H574) '1396
    ''' <summary>
    ''' Latitude and longitude are 64-bit Long readings. The code that reads them scales them in
    ''' Decimal, which holds the products and divisors without overflow.
    ''' </summary>
    Public latitude As New Offset(Of Long)(&H560) '1376
    Public longitude As New Offset(Of Long)(&H568) '1384
    Public ias As New Offset(Of Integer)(&H2BC) '700
    Public tas As New Offset(Of Integer)(&H2B8) '696
    Public magvar As New Offset(Of Short)(&H2A0) '672
    Public heading As New Offset(Of Integer)(&H580) '1408
    Public vspeed As New Offset(Of Short)(&H842) '2114
    Public pbrake As New Offset(Of Short)(&HBC8) '3016
    Public ponground As New Offset(Of Short)(&H366) '870
    Public flaps As New Offset(Of Integer)(&HBDC) '3036
    Public gear As New Offset(Of Integer)(&HBE8) '3048
    Public gspeed As New Offset(Of Integer)(&H2B4) '692
    Public mach As New Offset(Of Integer)(&H11C6) '4550
    Public zfw As New Offset(Of Integer)(&H3BFC) '15356
    ''' <summary>
    ''' clw is the only Double offset, and FSUIPC_Process_All only rounds it, with no scaling.
    ''' </summary>
    Public clw As New Offset(Of Double)(&H30C0) ' 12480
    Public simrate As New Offset(Of Short)(&HC1A) '3098
    Public crashed As New Offset(Of Short)(&H840) '2112
    Public paused As New Offset(Of Short)(&H264) '612
    Public stall As New Offset(Of Byte)(&H36C) '876
    Public overspeed As New Offset(Of Byte)(&H36D) '877
    Public apmaster As New Offset(Of Integer)(&H7BC) '1980
    Public apnav As New Offset(Of Integer)(&H7C4) '1988
    Public aphdg As New Offset(Of Integer)(&H7C8) '1992
    Public apalt As New Offset(Of Integer)(&H7D0) '2000
    Public apspd As New Offset(Of Integer)(&H7DC) '2012
    Public apmach As New Offset(Of Integer)(&H7E4) '2020
    Public atarm As New Offset(Of Integer)(&H810) '2064
    Public fweight As New Offset(Of Integer)(&HAF4) '2804
    Public visibility As New Offset(Of Short)(&HE8A) '3722
    Public acsimname As New Offset(Of String)(&H3D00, 256) '15616
    Public fsmsg As New Offset(Of String)(&H3380, 128) '13184
    Public msgtime As New Offset(Of Short)(&H32FA) '13050
    Public flapdetents As New Offset(Of Short)(&H3BFA) '15354
    Public pitch As New Offset(Of Integer)(&H578) '1400
    Public bank As New Offset(Of Integer)(&H57C) '1404
    ''' <summary>
    ''' Offsets built with the "engines" group name are exchanged only by
    ''' FSUIPCConnection.Process("engines"), so a default Process() call leaves them unchanged.
    ''' CheckEngines_Process relies on this to refresh and write the engine values on their own.
    ''' </summary>
    Public amountofeng As New Offset(Of Short)("engines", &HAEC) '2796
    Public engone As New Offset(Of Short)("engines", &H894) '2196
    Public engtwo As New Offset(Of Short)("engines", &H92C) '2348
    Public engthree As New Offset(Of Short)("engines", &H9C4) '2500
    Public engfour As New Offset(Of Short)("engines", &HA5C) '2652
    ''' <summary>
    ''' Precipitation type, precipitation rate and windturb are copied into mySimData as raw bytes,
    ''' with no scaling.
    ''' </summary>
    Public preptype As New Offset(Of Byte)(&H4CC) '1228
    Public preprate As New Offset(Of Byte)(&H4CB) '1227
    Public slew As New Offset(Of Short)(&H5DC) '1500
    Public upperturb As New Offset(Of Short)(&HED2) '3794
    Public middleturb As New Offset(Of Short)(&HEDE) '3806
    Public lowerturb As New Offset(Of Short)(&HEEA) '3818
    Public gforce As New Offset(Of Short)(&H11BA) '4538
    ''' <summary>
    ''' IsPlaneReady tests pready against 0 to decide whether the plane is ready.
    ''' </summary>
    Public pready As New Offset(Of Byte)(&H3364) '13156
    ''' <summary>
    ''' freecode is only ever written, by SetFreewareCode, never read into mySimData.
    ''' </summary>
    Public freecode As New Offset(Of String)(&H8001, 24) '32769
    Public windturb As New Offset(Of Byte)(&HC104) '49412
    Public radioalt As New Offset(Of Integer)(&H31E4) '12772
    ''' <summary>
    ''' msgtitle, fsmsg and msgtime are set together by WriteMessage and sent to the sim in a single
    ''' Process call.
    ''' </summary>
    Public msgtitle As New Offset(Of String)(&H6D60, 32) '28000
    ''' <summary>
    ''' comm sits in the "engines" group with the engine offsets, so FSUIPC_Process_All and
    ''' CheckEngines_Process both get it from their Process("engines") call.
    ''' </summary>
    Public comm As New Offset(Of Short)("engines", &H3118) '12568

    ''' <summary>
    ''' Holds converted, display-ready values. Because SimData is a Structure, code that copies
    ''' mySimData into a local gets a snapshot that later Process calls do not update.
    ''' </summary>
    Public Structure SimData
        Public sim_time As String
        Public sim_altitude As Integer
        Public sim_latitude As Double
        Public sim_longitude As Double
        Public sim_start_fuel As Integer
        Public sim_ias As Integer
        Public sim_tas As Integer
        Public sim_hdg As Integer
        Public sim_vs As Integer
        Public sim_gs As Integer
        Public sim_mach As Decimal
        Public sim_zfw As Integer
        Public sim_clw As Integer
        Public sim_rate As Integer
        Public sim_vis As Integer
        Public sim_cur_flaps As Integer
        Public sim_old_flaps As Integer
        Public sim_cur_gear As Integer
        Public sim_gear_status As Boolean
        Public sim_pitch As Decimal
        Public sim_bank As Decimal
        Public sim_ac_loaded As String
        Public sim_gforce As Decimal
        Public sim_num_eng As Integer
        Public sim_on_ground As Short
        Public sim_paused As Short
        Public sim_slewed As Short
        Public sim_detents As Integer
        Public sim_precip_type As Byte
        Public sim_precip_lvl As Byte
        Public sim_turbulance As Byte
        Public sim_visibility As Short
        Public sim_radioalt As Integer
        Public sim_ap_master As Integer
        Public sim_ap_nav As Integer
        Public sim_ap_hdg As Integer
        Public sim_ap_alt As Integer
        Public sim_at_arm As Integer
        Public sim_at_ias As Integer
        Public sim_at_mach As Integer
        Public sim_overspeed As Byte
        Public sim_stall As Byte
        Public sim_cfgfile As String
        Public sim_fstime As String
        Public sim_ztime As String
        Public sim_season As String
        Public sim_today As String
        Public sim_comm As String
    End Structure

    ''' <summary>
    ''' Returns 1 when the link opens or is already open. For every other outcome the function value
    ''' is never assigned, so the Integer default 0 comes back; callers should test for 1.
    ''' </summary>
    Public Function FSUIPC_Open() As Integer

        'Opens the link to the flight sim
        'This function should be called only once and all errors should be watched for
        Try
            FSUIPCConnection.Open()
            FSUIPC_Open = 1

        Catch exc As FSUIPCException
            ' Each named failure marks the sim as not detected and shows its message in the status
            ' strip. An error code not listed here changes nothing on the form.
            Select Case exc.FSUIPCErrorCode
                Case FSUIPCError.FSUIPC_ERR_OPEN
                    ' An already open link counts as success, so calling again after a successful
                    ' open still returns 1.
                    FSUIPC_Open = 1
                Case FSUIPCError.FSUIPC_ERR_NODLL
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Awaiting connection to flight sim..."
                Case FSUIPCError.FSUIPC_ERR_REGMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to register common message with Windows..."
                Case FSUIPCError.FSUIPC_ERR_ATOM
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create ATOM for mapping filename..."
                Case FSUIPCError.FSUIPC_ERR_MAP
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create mapping object..."
                Case FSUIPCError.FSUIPC_ERR_VIEW
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to open a view to the file map..."
                Case FSUIPCError.FSUIPC_ERR_VERSION
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Incorrect version of FSUIPC or not FSUIPC"
                Case FSUIPCError.FSUIPC_ERR_WRONGFS
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Flight Sim is not version requested by this application..."
                Case FSUIPCError.FSUIPC_ERR_NOTOPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Attempted to call Process but FSUIPC link is not open..."
                Case FSUIPCError.FSUIPC_ERR_NODATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Call cannot execute, no requests accumulated..."
                Case FSUIPCError.FSUIPC_ERR_TIMEOUT
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: TIMEOUT IPC SendMessage timed out (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_SENDMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: SendMessage failed (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_DATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: IPC Request contains bad data..."
                Case FSUIPCError.FSUIPC_ERR_RUNNING
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Wrong version of FSUIPC..."
                Case FSUIPCError.FSUIPC_ERR_SIZE
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Read or Write request cannot be added to the shared memory..."
                ' 999 is matched as a raw code; there is no named FSUIPCError member for it in
                ' this Select.
                Case 999
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Tried to write a string or byte array that was longer than declared length..."
            End Select
        Catch ex As Exception
            ' Non-FSUIPC exceptions are written to the error log with the "FSUIPC Open" context.
            ' They return 0 without touching the form.
            Dim _ErrorLogger As New ErrorLogger
            _ErrorLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "FSUIPC Open")
        End Try

    End Function

    ''' <summary>
    ''' Returns True only after both Process calls succeed and every conversion has run. An
    ''' FSUIPCException yields False, and any other exception reaches the caller because there is no
    ''' general Catch here.
    ''' </summary>
    Public Function FSUIPC_Process_All() As Boolean

        'Reads all net data from the sim
        'Process can be called only once to read all of the data. Try/Catch should be used to
        'watch for errors
        Try
            ' The default group is read first. If that call throws, the "engines" group is not
            ' read and mySimData keeps all its previous values.
            FSUIPCConnection.Process()
            FSUIPCConnection.Process("engines")

            ' Metres to feet, as radio altitude and vertical speed below: 1000 gives 3281.
            mySimData.sim_altitude = CInt(Math.Round((altitude.Value) * 3.28084, 0))
            'Longitude and Latitude
            mySimData.sim_latitude = latitude.Value * 90D / (10001750D * 65536D * 65536D)
            ' Latitude (previous line) divides by 10001750 * 2^32, so a raw 10001750 * 2^32 gives
            ' 90. Longitude divides by 2^64 after multiplying by 360, so a raw 2^62 gives 90 and a
            ' negative Long gives a negative result.
            mySimData.sim_longitude = longitude.Value * 360D / (65536D * 65536D * 65536D * 65536D)
            ' Divides by 128 and rounds with Math.Round's default to-even rule. A raw 12800 gives
            ' 100, and a raw 320 (2.5) gives 2.
            mySimData.sim_ias = CInt(Math.Round(ias.Value / 128))
            mySimData.sim_tas = CInt(Math.Round(tas.Value / 128))
            ' The autopilot and autothrottle values are copied raw, with no scaling or conversion.
            mySimData.sim_ap_master = apmaster.Value
            mySimData.sim_ap_nav = apnav.Value
            mySimData.sim_ap_hdg = aphdg.Value
            mySimData.sim_ap_alt = apalt.Value
            mySimData.sim_at_arm = atarm.Value
            mySimData.sim_at_ias = apspd.Value
            mySimData.sim_at_mach = apmach.Value
            ' Maps 65536 to 360 degrees, so a raw 910 gives about 5.0. The value stays a Double
            ' until it is subtracted from the heading below.
            Dim magv As Double = magvar.Value * 360D / 65536D
            ' Maps 2^32 to 360 degrees, so a raw 1073741824 gives 90. Because the Integer is
            ' signed, raw values past 2^31 read as negative and give -180 to 0, which the next
            ' test wraps.
            mySimData.sim_hdg = CInt(Math.Round(heading.Value * 360D / 4294967296D, 0))

            ' A negative reading is wrapped into 0..360, then every reading has the variation
            ' subtracted.
            If mySimData.sim_hdg < 0 Then
                ' A wrapped reading of -90, for example, becomes 270 before the variation is
                ' applied.
                mySimData.sim_hdg = mySimData.sim_hdg + 360
            End If
            ' CInt rounds the Double difference to a whole degree, rounding halves to even.
            mySimData.sim_hdg = CInt(mySimData.sim_hdg - magv)
            ' Subtracting the variation can push the heading out of 0..360, e.g. 3 - 5 = -2, which
            ' wraps to 358, or 358 + 5 = 363, which wraps to 3.
            If mySimData.sim_hdg < 0 Then
                mySimData.sim_hdg = mySimData.sim_hdg + 360
            ElseIf mySimData.sim_hdg > 360 Then
                mySimData.sim_hdg = mySimData.sim_hdg - 360
            End If
            ' Readings of exactly -32768 or 32767 are skipped, leaving sim_vs at its previous
            ' value.
            If vspeed.Value > -32768 Then
                If vspeed.Value < 32767 Then
                    ' Scaled by 3.28084 and negated: a raw -10 gives 32.8084, which CInt rounds to
                    ' 33.
                    mySimData.sim_vs = CInt((vspeed.Value * 3.28084) * -1)
                End If
            End If

            'Grab the groundspeed
            mySimData.sim_gs = CInt(gspeed.Value / 65536D * 3600 / 1852)
            ' Ground speed on the previous line divides by 65536, multiplies by 3600 and divides
            ' by 1852, so a raw 6553600 gives 194.4, which CInt rounds to 194. Mach here divides
            ' by 20480 to two decimals, so a raw 16384 gives 0.8.
            mySimData.sim_mach = CDec(Math.Round(mach.Value / 20480, 2))
            ' Divides by 256, so a raw 25600 gives 100. StartThisFlight subtracts this value from
            ' sim_clw to get the fuel on board.
            mySimData.sim_zfw = CInt((Math.Round(zfw.Value / (2 ^ 8), 0)))
            mySimData.sim_clw = CInt((Math.Round(clw.Value, 0)))
            ' Divides by 256 and rounds to even, so a raw 512 gives 2 and a raw 128 (0.5) gives 0.
            mySimData.sim_rate = CInt((Math.Round((simrate.Value / (2 ^ 8)), 0)))
            ' Divides by 100, so a raw 1500 gives 15. The same value is stored again as a Short in
            ' sim_visibility a few lines below.
            mySimData.sim_vis = CInt((Math.Round((visibility.Value / 100), 0)))
            mySimData.sim_detents = flapdetents.Value
            ' With zero detents the division is skipped, so sim_cur_flaps keeps its previous
            ' value. With 4 detents and a raw flaps value of 8192 the result is 2048, and a raw
            ' value of 0 or less gives 0.
            If mySimData.sim_detents > 0 Then
                If flaps.Value > 0 Then
                    mySimData.sim_cur_flaps = CInt(Math.Round((flaps.Value / mySimData.sim_detents), 0))
                Else
                    mySimData.sim_cur_flaps = 0
                End If
            End If
            ' A raw gear value of 0 sets sim_gear_status True and any other value sets it False.
            ' StartThisFlight copies the result into myFlight.GearStatus.
            If gear.Value = 0 Then
                mySimData.sim_gear_status = True
            Else
                mySimData.sim_gear_status = False
            End If
            ' Pitch and bank use the same 2^32-to-360 mapping as the heading, kept to two
            ' decimals. They are not wrapped, so negative readings stay negative.
            mySimData.sim_pitch = Math.Round(pitch.Value * 360D / 4294967296D, 2)
            mySimData.sim_bank = Math.Round(bank.Value * 360D / 4294967296D, 2)
            mySimData.sim_ac_loaded = acsimname.Value
            ' Divides by 624 to four decimals, so a raw 624 gives 1.0 and a raw 1248 gives 2.0.
            mySimData.sim_gforce = CDec(Math.Round(gforce.Value / 624, 4))
            mySimData.sim_on_ground = ponground.Value
            mySimData.sim_paused = paused.Value
            mySimData.sim_visibility = CShort(Math.Round((visibility.Value / 100), 0))
            mySimData.sim_precip_type = preptype.Value
            mySimData.sim_precip_lvl = preprate.Value
            mySimData.sim_turbulance = windturb.Value
            ' Divides by 65536 and applies the feet factor, so a raw 6553600 gives 328.084, which
            ' CInt rounds to 328.
            mySimData.sim_radioalt = CInt(radioalt.Value * 3.28084D / 65536D)
            mySimData.sim_overspeed = overspeed.Value
            mySimData.sim_stall = stall.Value
            ' Only the minutes are padded: hour 9 and minute 5 give "9:05", while hour 14 and
            ' minute 30 give "14:30". StartThisFlight can use the result as the block-out time.
            If fsmin.Value < 10 Then
                mySimData.sim_fstime = fshour.Value & ":0" & fsmin.Value
            Else
                mySimData.sim_fstime = fshour.Value & ":" & fsmin.Value
            End If
            ' Zulu time uses the same padding rule with its own hour and minute offsets.
            If fszmin.Value < 10 Then
                mySimData.sim_ztime = fszhr.Value & ":0" & fszmin.Value
            Else
                mySimData.sim_ztime = fszhr.Value & ":" & fszmin.Value
            End If

            ' comm is in the "engines" group, read by the second Process call above. The hex
            ' digits are not zero-padded, so a raw &H800 gives "800", fails the length test and is
            ' reported as "0".
            mySimData.sim_comm = comm.Value.ToString("X")

            ' A four-digit hex string is reshaped by prefixing "1" and inserting a point after two
            ' digits, so a raw &H2345 gives "2345" and then "123.45".
            If mySimData.sim_comm.Length = 4 Then
                mySimData.sim_comm = "1" & mySimData.sim_comm.Substring(0, 2) & "." & mySimData.sim_comm.Substring(2, 2)
            Else
                mySimData.sim_comm = "0"
            End If
            ' Raw values other than 0 to 3 match no case and leave sim_season as it was.
            Select Case season.Value
                Case 0
                    mySimData.sim_season = "Winter"
                Case 1
                    mySimData.sim_season = "Spring"
                Case 2
                    mySimData.sim_season = "Summer"
                Case 3
                    mySimData.sim_season = "Fall"
            End Select
            ' Only 0, 1 and 4 are mapped. Any other value, 2 and 3 included, leaves sim_today as
            ' it was.
            Select Case today.Value
                Case 0
                    mySimData.sim_today = "Day"
                Case 1
                    mySimData.sim_today = "Dusk/Dawn"
                Case 4
                    mySimData.sim_today = "Night"
            End Select

            ' Reached only when both Process calls and all the conversions above finished without
            ' an exception.
            Return True

        Catch exc As FSUIPCException
            ' Unlike FSUIPC_Open, FSUIPC_ERR_OPEN is reported here as a failure. After any case
            ' the function ends without Return and yields False, which StartThisFlight and
            ' GrabWeights treat as no data.
            Select Case exc.FSUIPCErrorCode
                Case FSUIPCError.FSUIPC_ERR_OPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Connection to flight sim is already open..."
                Case FSUIPCError.FSUIPC_ERR_NODLL
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Awaiting connection to flight sim..."
                Case FSUIPCError.FSUIPC_ERR_REGMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to register common message with Windows..."
                Case FSUIPCError.FSUIPC_ERR_ATOM
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create ATOM for mapping filename..."
                Case FSUIPCError.FSUIPC_ERR_MAP
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create mapping object..."
                Case FSUIPCError.FSUIPC_ERR_VIEW
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to open a view to the file map..."
                Case FSUIPCError.FSUIPC_ERR_VERSION
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Incorrect version of FSUIPC or not FSUIPC"
                Case FSUIPCError.FSUIPC_ERR_WRONGFS
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Flight Sim is not version requested by this application..."
                Case FSUIPCError.FSUIPC_ERR_NOTOPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Attempted to call Process but FSUIPC link is not open..."
                Case FSUIPCError.FSUIPC_ERR_NODATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Call cannot execute, no requests accumulated..."
                Case FSUIPCError.FSUIPC_ERR_TIMEOUT
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: TIMEOUT IPC SendMessage timed out (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_SENDMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: SendMessage failed (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_DATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: IPC Request contains bad data..."
                Case FSUIPCError.FSUIPC_ERR_RUNNING
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Wrong version of FSUIPC..."
                Case FSUIPCError.FSUIPC_ERR_SIZE
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Read or Write request cannot be added to the shared memory..."
                Case 999
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Tried to write a string or byte array that was longer than declared length..."
            End Select
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when the test chosen by wtd passes. A failing test, a wtd above 3 or a
    ''' library error falls off the end and yields the Boolean default False.
    ''' </summary>
    Public Function CheckEngines_Process(ByVal wtd As Byte) As Boolean
        'wtd = 0 (reads only) reset all the engines
        'wtd = 1 (reads only) check to see if engine one is started
        'wtd = 2 (reads only) check to see if engine one is shutdown
        'wtd = 3 (reads only) check to see if all engines are shutdown
        Try
            ' Only the "engines" group is exchanged, so the default-group offsets and the rest of
            ' mySimData are not refreshed by this call.
            FSUIPCConnection.Process("engines")

            ' Rebuilds sim_comm with the same four-digit hex rule as FSUIPC_Process_All, so this
            ' call also keeps that string current.
            mySimData.sim_comm = comm.Value.ToString("X")


            If mySimData.sim_comm.Length = 4 Then
                mySimData.sim_comm = "1" & mySimData.sim_comm.Substring(0, 2) & "." & mySimData.sim_comm.Substring(2, 2)
            Else
                mySimData.sim_comm = "0"
            End If

            If wtd = 0 Then
                ' Setting each engine Value to 0 and processing the group a second time sends the
                ' zeros to the sim. wtd 0 returns True once that second Process succeeds.
                engone.Value = 0
                engtwo.Value = 0
                engthree.Value = 0
                engfour.Value = 0
                FSUIPCConnection.Process("engines")
                Return True
            ElseIf wtd = 1 Then
                ' Compares with exactly 1, so any other nonzero reading counts as not started.
                If engone.Value = 1 Then
                    Return True
                End If
            ElseIf wtd = 2 Then
                If engone.Value = 0 Then
                    Return True
                End If
            ElseIf wtd = 3 Then
                'Now check for the number of currently running engines
                Select Case CShort(amountofeng.Value - 1)
                    ' The engine count minus one decides how many engine values must all read 0. A
                    ' count of 2 gives case 1, which checks engines one and two; a count of 0 or
                    ' above 4 matches no case and returns False.
                    Case 0
                        If engone.Value = 0 Then
                            Return True
                        End If
                    Case 1
                        If engone.Value = 0 AndAlso engtwo.Value = 0 Then
                            Return True
                        End If
                    Case 2
                        If engone.Value = 0 AndAlso engtwo.Value = 0 AndAlso engthree.Value = 0 Then
                            Return True
                        End If
                    Case 3
                        If engone.Value = 0 AndAlso engtwo.Value = 0 AndAlso engthree.Value = 0 AndAlso engfour.Value = 0 Then
                            Return True
                        End If
                End Select
            End If

        Catch exc As FSUIPCException
            ' Reports library errors the same way as FSUIPC_Process_All, after which the function
            ' yields False.
            Select Case exc.FSUIPCErrorCode
                Case FSUIPCError.FSUIPC_ERR_OPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Connection to flight sim is already open..."
                Case FSUIPCError.FSUIPC_ERR_NODLL
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Awaiting connection to flight sim..."
                Case FSUIPCError.FSUIPC_ERR_REGMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to register common message with Windows..."
                Case FSUIPCError.FSUIPC_ERR_ATOM
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create ATOM for mapping filename..."
                Case FSUIPCError.FSUIPC_ERR_MAP
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create mapping object..."
                Case FSUIPCError.FSUIPC_ERR_VIEW
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to open a view to the file map..."
                Case FSUIPCError.FSUIPC_ERR_VERSION
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Incorrect version of FSUIPC or not FSUIPC"
                Case FSUIPCError.FSUIPC_ERR_WRONGFS
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Flight Sim is not version requested by this application..."
                Case FSUIPCError.FSUIPC_ERR_NOTOPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Attempted to call Process but FSUIPC link is not open..."
                Case FSUIPCError.FSUIPC_ERR_NODATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Call cannot execute, no requests accumulated..."
                Case FSUIPCError.FSUIPC_ERR_TIMEOUT
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: TIMEOUT IPC SendMessage timed out (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_SENDMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: SendMessage failed (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_DATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: IPC Request contains bad data..."
                Case FSUIPCError.FSUIPC_ERR_RUNNING
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Wrong version of FSUIPC..."
                Case FSUIPCError.FSUIPC_ERR_SIZE
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Read or Write request cannot be added to the shared memory..."
                Case 999
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Tried to write a string or byte array that was longer than declared length..."
            End Select
        Catch ex As Exception
            ' Other exceptions are logged with the "FSUIPC Chk Engines" context and also yield
            ' False.
            Dim _ErrorLogger As New ErrorLogger
            _ErrorLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "FSUIPC Chk Engines")
        End Try

    End Function

    ''' <summary>
    ''' Refreshes only the default group and, as a side effect, updates the position and aircraft
    ''' name in mySimData. Returns True when pready reads 0 and False otherwise, including on any
    ''' error.
    ''' </summary>
    Public Function IsPlaneReady() As Boolean

        'Read the status of the World (planeLoaded item)
        Try
            FSUIPCConnection.Process()
            mySimData.sim_latitude = latitude.Value * 90D / (10001750D * 65536D * 65536D)
            mySimData.sim_longitude = longitude.Value * 360D / (65536D * 65536D * 65536D * 65536D)
            mySimData.sim_ac_loaded = acsimname.Value
            If pready.Value = 0 Then
                Return True
            End If

        Catch exc As FSUIPCException
            ' The same status messages are shown as in the other readers; the function then yields
            ' False.
            Select Case exc.FSUIPCErrorCode
                Case FSUIPCError.FSUIPC_ERR_OPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Connection to flight sim is already open..."
                Case FSUIPCError.FSUIPC_ERR_NODLL
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Awaiting connection to flight sim..."
                Case FSUIPCError.FSUIPC_ERR_REGMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to register common message with Windows..."
                Case FSUIPCError.FSUIPC_ERR_ATOM
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create ATOM for mapping filename..."
                Case FSUIPCError.FSUIPC_ERR_MAP
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create mapping object..."
                Case FSUIPCError.FSUIPC_ERR_VIEW
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to open a view to the file map..."
                Case FSUIPCError.FSUIPC_ERR_VERSION
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Incorrect version of FSUIPC or not FSUIPC"
                Case FSUIPCError.FSUIPC_ERR_WRONGFS
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Flight Sim is not version requested by this application..."
                Case FSUIPCError.FSUIPC_ERR_NOTOPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Attempted to call Process but FSUIPC link is not open..."
                Case FSUIPCError.FSUIPC_ERR_NODATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Call cannot execute, no requests accumulated..."
                Case FSUIPCError.FSUIPC_ERR_TIMEOUT
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: TIMEOUT IPC SendMessage timed out (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_SENDMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: SendMessage failed (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_DATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: IPC Request contains bad data..."
                Case FSUIPCError.FSUIPC_ERR_RUNNING
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Wrong version of FSUIPC..."
                Case FSUIPCError.FSUIPC_ERR_SIZE
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Read or Write request cannot be added to the shared memory..."
                Case 999
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Tried to write a string or byte array that was longer than declared length..."
            End Select
        Catch ex As Exception
            Dim _ErrorLogger As New ErrorLogger
            _ErrorLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "FSUIPC Plane Ready")
        End Try

    End Function

    ''' <summary>
    ''' Writes the string in the literal, ended with Chr(0), to freecode and sends it with a
    ''' default-group Process. Returns True on success and False on any error.
    ''' </summary>
    Public Function SetFreewareCode() As Boolean
        Try
            ' freecode is declared 24 characters long. The Case 999 message below reports a string
            ' longer than its declared length.
            freecode.Value = "YOUR-FSUIPC-KEY" & Chr(0)
            FSUIPCConnection.Process()
            Return True

        Catch exc As FSUIPCException
            Select Case exc.FSUIPCErrorCode
                Case FSUIPCError.FSUIPC_ERR_OPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Connection to flight sim is already open..."
                Case FSUIPCError.FSUIPC_ERR_NODLL
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Awaiting connection to flight sim..."
                Case FSUIPCError.FSUIPC_ERR_REGMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to register common message with Windows..."
                Case FSUIPCError.FSUIPC_ERR_ATOM
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create ATOM for mapping filename..."
                Case FSUIPCError.FSUIPC_ERR_MAP
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create mapping object..."
                Case FSUIPCError.FSUIPC_ERR_VIEW
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to open a view to the file map..."
                Case FSUIPCError.FSUIPC_ERR_VERSION
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Incorrect version of FSUIPC or not FSUIPC"
                Case FSUIPCError.FSUIPC_ERR_WRONGFS
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Flight Sim is not version requested by this application..."
                Case FSUIPCError.FSUIPC_ERR_NOTOPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Attempted to call Process but FSUIPC link is not open..."
                Case FSUIPCError.FSUIPC_ERR_NODATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Call cannot execute, no requests accumulated..."
                Case FSUIPCError.FSUIPC_ERR_TIMEOUT
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: TIMEOUT IPC SendMessage timed out (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_SENDMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: SendMessage failed (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_DATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: IPC Request contains bad data..."
                Case FSUIPCError.FSUIPC_ERR_RUNNING
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Wrong version of FSUIPC..."
                Case FSUIPCError.FSUIPC_ERR_SIZE
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Read or Write request cannot be added to the shared memory..."
                Case 999
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Tried to write a string or byte array that was longer than declared length..."
            End Select
        Catch ex As Exception
            ' Non-FSUIPC exceptions are logged with the "Set Code" context and the function yields
            ' False.
            Dim _ErrorLogger As New ErrorLogger
            _ErrorLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Set Code")

        End Try

    End Function

    ''' <summary>
    ''' Starts a flight record. One FSUIPC_Process_All snapshot supplies the fuel, altitude, gear,
    ''' flap and aircraft values copied into myFlight. The SavedBlocks setting chooses the block-out
    ''' time, and the opening rows are written to a newly named flight log. Returns False without
    ''' touching myFlight when the snapshot fails.
    ''' </summary>
    Public Function StartThisFlight() As Boolean

        ' msg stays empty when SavedBlocks is outside 0 to 2, and block_out then keeps whatever
        ' value it held before.
        Dim msg As String = ""
        If FSUIPC_Process_All() Then
            LandCheck = False
            ' Fuel is the current weight less the zero-fuel weight, so a sim_clw of 150000 and a
            ' sim_zfw of 120000 give 30000.
            myFlight.fuel_loaded = mySimData.sim_clw - mySimData.sim_zfw
            ChkAlt = mySimData.sim_altitude
            myFlight.GearStatus = mySimData.sim_gear_status
            myFlight.FlapStatus = mySimData.sim_cur_flaps
            ' HasHedge depends only on myVAData.hedge_fuel: any positive value sets it True, and
            ' zero or a negative value sets it False.
            If myVAData.hedge_fuel > 0 Then
                HasHedge = True
            Else
                HasHedge = False
            End If

            ' 0 takes the system clock via GetTime, 1 the sim's local time and 2 its zulu time.
            ' FSUIPC_Process_All has already formatted both sim times as hours and padded minutes.
            Select Case My.Settings.SavedBlocks
                Case Is = 0
                    myFlight.block_out = GetTime()
                    msg = " Local Time (System)"
                Case Is = 1
                    myFlight.block_out = (mySimData.sim_fstime)
                    msg = " Local Time (Flight Sim)"
                Case Is = 2
                    myFlight.block_out = mySimData.sim_ztime
                    msg = " Zulu Time (Flight Sim)"
            End Select
            ' The file name must be set before the log writes below, because each of them passes
            ' myFlight.file_name.
            myFlight.file_name = GenerateFName(myPilotData.pilot_cs)
            myFlight.f_status = "Taxi To Runway / Block Out"
            'Create a new file to begin logging
            WriteToFlightLog("", 0, myFlight.file_name)
            'Write the blockout time to the file
            WriteToFlightLog("<tr><td height='19' width='31%'>Block Out Time:</td><td height='19' width='68%'>" & myFlight.block_out & msg & "</td></tr>", 1, myFlight.file_name)
            'Write the amount of fuel we are carrying
            WriteToFlightLog("<tr><td height='19' width='31%'>Aircraft CLW @ Block Out:</td><td height='19' width='68%'>" & mySimData.sim_clw & " lbs</td></tr>", 1, myFlight.file_name)

            ' Recomputes the same difference as fuel_loaded and rounds it through Decimal for the
            ' log row.
            WriteToFlightLog("<tr><td height='19' width='31%'>Fuel Onboard @ Block Out:</td><td height='19' width='68%'>" & (Math.Round(CDec(mySimData.sim_clw - mySimData.sim_zfw), 0)) & " lbs</td></tr>", 1, myFlight.file_name)

            WriteToFlightLog("<tr><td height='19' width='31%'>&nbsp;</td><td height='19' width='68%'>&nbsp;</td></tr>", 1, myFlight.file_name)
            ' FlightStatus is set before SendPosStatus runs. The function returns True whether or
            ' not the position update was sent; a failed send only changes the position text on
            ' the form.
            FlightStatus = 2 'Made it to block
            If SendPosStatus() = True Then
                myFlight.penalty_rating = ""
            Else
                frmMain.TSPosition.Text = "Last Position Update: Error Sending Update"
            End If
            myFlight.acflown = mySimData.sim_ac_loaded
            ' The pilot rating starts at 100 for each flight begun here.
            myFlight.pilot_rating = 100
            Return True

        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Refreshes mySimData and recomputes fuel_loaded from it, returning False when
    ''' FSUIPC_Process_All returns False. Non-FSUIPC exceptions that FSUIPC_Process_All lets through
    ''' are logged here with the "FSUIPC Start Flt" context.
    ''' </summary>
    Public Function GrabWeights() As Boolean

        Try
            If FSUIPC_Process_All() Then
                ' Uses the same current-weight-minus-zero-fuel-weight rule as StartThisFlight.
                myFlight.fuel_loaded = mySimData.sim_clw - mySimData.sim_zfw
                Return True
            End If

        Catch exc As FSUIPCException
            ' The same status messages are shown as in the other functions; the function then
            ' yields False.
            Select Case exc.FSUIPCErrorCode
                Case FSUIPCError.FSUIPC_ERR_OPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Connection to flight sim is already open..."
                Case FSUIPCError.FSUIPC_ERR_NODLL
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Awaiting connection to flight sim..."
                Case FSUIPCError.FSUIPC_ERR_REGMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to register common message with Windows..."
                Case FSUIPCError.FSUIPC_ERR_ATOM
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create ATOM for mapping filename..."
                Case FSUIPCError.FSUIPC_ERR_MAP
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create mapping object..."
                Case FSUIPCError.FSUIPC_ERR_VIEW
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to open a view to the file map..."
                Case FSUIPCError.FSUIPC_ERR_VERSION
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Incorrect version of FSUIPC or not FSUIPC"
                Case FSUIPCError.FSUIPC_ERR_WRONGFS
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Flight Sim is not version requested by this application..."
                Case FSUIPCError.FSUIPC_ERR_NOTOPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Attempted to call Process but FSUIPC link is not open..."
                Case FSUIPCError.FSUIPC_ERR_NODATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Call cannot execute, no requests accumulated..."
                Case FSUIPCError.FSUIPC_ERR_TIMEOUT
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: TIMEOUT IPC SendMessage timed out (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_SENDMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: SendMessage failed (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_DATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: IPC Request contains bad data..."
                Case FSUIPCError.FSUIPC_ERR_RUNNING
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Wrong version of FSUIPC..."
                Case FSUIPCError.FSUIPC_ERR_SIZE
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Read or Write request cannot be added to the shared memory..."
                Case 999
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Tried to write a string or byte array that was longer than declared length..."
            End Select
        Catch ex As Exception
            Dim _ErrorLogger As New ErrorLogger
            _ErrorLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "FSUIPC Start Flt")
        End Try

    End Function

    ''' <summary>
    ''' Shows Msg in the sim. The title, the text and a msgtime of 10 are set together and sent by
    ''' one default-group Process. Returns True on success and False on any error, and logs other
    ''' exceptions with the "Set Code" context.
    ''' </summary>
    Public Function WriteMessage(ByVal Msg As String) As Boolean
        Try
            msgtitle.Value = "IXLETEC Message" & Chr(0)
            ' fsmsg is declared 128 characters long and msgtitle 32. The Case 999 message below
            ' describes a string longer than its declared length.
            fsmsg.Value = Msg & Chr(0)
            msgtime.Value = 10
            FSUIPCConnection.Process()
            Return True

        Catch exc As FSUIPCException
            ' Reports library errors the same way as the other functions before yielding False.
            Select Case exc.FSUIPCErrorCode
                Case FSUIPCError.FSUIPC_ERR_OPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Connection to flight sim is already open..."
                Case FSUIPCError.FSUIPC_ERR_NODLL
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "Awaiting connection to flight sim..."
                Case FSUIPCError.FSUIPC_ERR_REGMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to register common message with Windows..."
                Case FSUIPCError.FSUIPC_ERR_ATOM
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create ATOM for mapping filename..."
                Case FSUIPCError.FSUIPC_ERR_MAP
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to create mapping object..."
                Case FSUIPCError.FSUIPC_ERR_VIEW
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Failed to open a view to the file map..."
                Case FSUIPCError.FSUIPC_ERR_VERSION
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Incorrect version of FSUIPC or not FSUIPC"
                Case FSUIPCError.FSUIPC_ERR_WRONGFS
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Flight Sim is not version requested by this application..."
                Case FSUIPCError.FSUIPC_ERR_NOTOPEN
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Attempted to call Process but FSUIPC link is not open..."
                Case FSUIPCError.FSUIPC_ERR_NODATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Call cannot execute, no requests accumulated..."
                Case FSUIPCError.FSUIPC_ERR_TIMEOUT
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: TIMEOUT IPC SendMessage timed out (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_SENDMSG
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: SendMessage failed (all retries)..."
                Case FSUIPCError.FSUIPC_ERR_DATA
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: IPC Request contains bad data..."
                Case FSUIPCError.FSUIPC_ERR_RUNNING
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Wrong version of FSUIPC..."
                Case FSUIPCError.FSUIPC_ERR_SIZE
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Read or Write request cannot be added to the shared memory..."
                Case 999
                    frmMain.lblPFSimDetected.Text = "NO"
                    frmMain.TSStatus.Text = "FSUIPC ERROR: Tried to write a string or byte array that was longer than declared length..."
            End Select
        Catch ex As Exception
            Dim _ErrorLogger As New ErrorLogger
            _ErrorLogger.WriteToErrorLog(ex.Message, ex.StackTrace, "Set Code")
        End Try
    End Function

    ''' <summary>
    ''' Ends the link opened by FSUIPC_Open. Until it is reopened, Process calls in the functions
    ''' above fall into their FSUIPC_ERR_NOTOPEN case.
    ''' </summary>
    Public Sub FSUIPC_Close()

        'Closes the link to the flight sim
        FSUIPCConnection.Close()

    End Sub
End Module
