' Declares the program's shared state and has no methods. It holds record structures that mirror
' downloaded and uploaded data, single instances or arrays of those records, and flags and
' counters used while a flight is tracked. Every field starts at its type's default (0, False or
' Nothing) until something assigns it. Array fields declared with a bound have upper index equal
' to that bound, and the others stay Nothing until they are sized.
Option Strict On
Option Explicit On

Imports FSUIPC

Module modMain
    'Define some constants
    Public ReadOnly EPOCH As DateTime = New System.DateTime(1970, 1, 1, 0, 0, 0, 0)
    Public myVersion As Integer
    Public PositionID As String

#Region "API Data Structures"
#Region "DOWNLOAD DATA STRUCTURES"
    ''' <summary>
    ''' This is a value type, so assigning myPilotData to another variable copies every field. Its
    ''' String members are Nothing until they are filled.
    ''' </summary>
    Public Structure PilotData
        Dim pilot_un As String
        Dim pilot_pw As String
        Dim pilot_id As Integer
        Dim pilot_an As String
        Dim pilot_ab As Decimal
        Dim pilot_fn As String
        Dim pilot_ln As String
        Dim pilot_cs As String
        Dim pilot_st As String
        Dim pilot_th As Decimal
        Dim pilot_mh As Decimal
        Dim pilot_tf As Integer
        Dim pilot_mf As Integer
        Dim pilot_rating As Decimal
        Dim pilot_lo As String
        Dim pilot_passengers As Integer
        Dim pilot_cargo As Integer
        Dim pilot_rankid As Integer
        Dim pilot_rankname As String
        Dim pilot_salary As Decimal
        Dim pilot_othrs As Integer
        Dim pilot_certs As String
        Dim pilot_hubid As Integer
        Dim pilot_hubicao As String
        Dim pilot_hubname As String
    End Structure
    Public myPilotData As PilotData

    ''' <summary>
    ''' Latitude and longitude use Decimal here, while Schedule and FlightData keep coordinates as
    ''' Double. Moving a value between them needs an explicit conversion under Option Strict.
    ''' </summary>
    Public Structure AirportData
        Dim iAirportID As Integer
        Dim sAirportN As String
        Dim sAirportICAO As String
        Dim sAirportCity As String
        Dim sAirportState As String
        Dim sAirportCountry As String
        Dim dcAirportLat As Decimal
        Dim dcAirportLon As Decimal
    End Structure

    ''' <summary>
    ''' One row per schedule entry. Departure and arrival times are held as Strings, so comparing
    ''' them as times requires parsing first.
    ''' </summary>
    Public Structure Schedule
        Dim schid As Integer
        Dim hubid As Integer
        Dim fleetid As Integer
        Dim actail As String
        Dim acicao As String
        Dim acname As String
        Dim acweight As Integer
        Dim accruise As Integer
        Dim acrange As Integer
        Dim fcseats As Integer
        Dim bcseats As Integer
        Dim ecseats As Integer
        Dim cargo As Integer
        Dim asm As Integer
        Dim schtype As String
        Dim schstat As String
        Dim acstat As String
        Dim fltnum As String
        Dim deicao As String
        Dim dename As String
        Dim detime As String
        Dim delat As Double
        Dim delon As Double
        Dim aricao As String
        Dim arname As String
        Dim artime As String
        Dim arlat As Double
        Dim arlon As Double
        Dim emiles As Integer
        Dim etime As Decimal
        Dim fctick As Decimal
        Dim bctick As Decimal
        Dim ectick As Decimal
        Dim ctick As Decimal
        Dim avail As String
        Dim tflights As Integer
        Dim mflights As Integer
        Dim schgross As Decimal
        Dim schnet As Decimal
        Dim prerte As String
        Dim comments As String
    End Structure
    ''' <summary>
    ''' This and the arrays declared without a size stay Nothing until they are sized with ReDim
    ''' or assigned. Reading Length or UBound before that throws, so check for Nothing first.
    ''' </summary>
    Public mySchedule() As Schedule

    ''' <summary>
    ''' The op_ fields are Bytes rather than Booleans. With Option Strict On they cannot be used
    ''' directly as conditions and must be compared to a number or converted with CBool.
    ''' </summary>
    Public Structure VAData
        Dim va_id As Integer
        Dim va_name As String
        Dim va_pre As String
        Dim va_ceo As String
        Dim va_url As String
        Dim va_rating As Decimal
        Dim op_last_dest As Byte
        Dim op_lock_flts As Byte
        Dim op_any_aircraft As Byte
        Dim op_auto_rank As Byte
        Dim op_disp_frst As Byte
        Dim hedge_fuel As Long
    End Structure
    Public myVAData As VAData
#End Region

#Region "UPLOAD DATA STRUCTURES"
    Public Structure CostData
        Dim cost_id As Integer
        Dim cost_name As String
        Dim cost_amount As Decimal
    End Structure
    ''' <summary>
    ''' Like the other upload arrays, this one is Nothing until it is sized with ReDim or assigned.
    ''' </summary>
    Public myCostData() As CostData

    Public Structure Penalty
        Dim PDisc As String
        Dim PType As Byte
        Dim PAmnt As Decimal
        Dim MAmnt As Decimal
    End Structure
    Public myPenalty() As Penalty

    Public Structure TaxData
        Dim tax_id As Integer
        Dim tax_name As String
        Dim tax_amount As Decimal
    End Structure
    Public myTaxData() As TaxData

    Public Structure Transactions
        Dim trans_id As Integer
        Dim trans_type As String
        Dim trans_amount As Decimal
        Dim trans_disc As String
        Dim trans_date As Integer
    End Structure
    Public myTransactions() As Transactions

    Public Structure LogbookData
        Dim fltid As Integer
        Dim fltnum As String
        Dim aircraft As String
        Dim departed As String
        Dim detime As String
        Dim arrived As String
        Dim artime As String
        Dim ftime As Decimal
        Dim fmiles As Integer
        Dim fdate As String
        Dim floaded As Integer
        Dim fburned As Integer
        Dim fcpax As Integer
        Dim bcpax As Integer
        Dim ecpax As Integer
        Dim cargo As Integer
        Dim tout As String
        Dim toff As String
        Dim ton As String
        Dim tin As String
        Dim fcrev As Decimal
        Dim bcrev As Decimal
        Dim ecrev As Decimal
        Dim crev As Decimal
        Dim ppay As Decimal
        Dim comments As String
    End Structure
    Public myLogbookData() As LogbookData

    ''' <summary>
    ''' Holds everything recorded for one flight in a single value-type record, covering schedule
    ''' and aircraft details, block times, loads, revenue, cost and tax amounts, autopilot readings,
    ''' landing figures and penalties.
    ''' </summary>
    Public Structure FlightData
        Dim file_name As String
        Dim va_id As Integer
        Dim fleet_id As Integer
        Dim hub_id As Integer
        Dim sch_id As Integer
        Dim sch_type As String
        Dim rank_id As Integer
        Dim flightnum As String
        Dim pname As String
        Dim rank As String
        Dim pacctnum As String
        Dim callsign As String
        Dim actail As String
        Dim accruise As Integer
        Dim acweight As Integer
        Dim acname As String
        Dim acicao As String
        Dim acflown As String
        Dim deicao As String
        Dim dename As String
        Dim detime As String
        Dim delat As Double
        Dim delon As Double
        Dim aricao As String
        Dim arname As String
        Dim artime As String
        Dim arlat As Double
        Dim arlon As Double
        Dim block_out As String
        Dim block_off As String
        Dim block_on As String
        Dim block_in As String
        Dim fcpax As Integer
        Dim bcpax As Integer
        Dim ecpax As Integer
        Dim cargo As Integer
        Dim fcrev As Decimal
        Dim bcrev As Decimal
        Dim ecrev As Decimal
        Dim crev As Decimal
        Dim asm As Integer
        Dim etime As Decimal
        Dim emiles As Integer
        Dim f_hours As Decimal
        Dim f_miles As Integer
        Dim f_date As String
        Dim f_type As String
        Dim labor As Decimal
        Dim airframe As Decimal
        Dim terminal As Decimal
        Dim proserv As Decimal
        Dim food As Decimal
        Dim landingfee As Decimal
        Dim maint As Decimal
        Dim acinsur As Decimal
        Dim nonacinsur As Decimal
        Dim commissions As Decimal
        Dim communications As Decimal
        Dim advert As Decimal
        Dim utilities As Decimal
        Dim otherops As Decimal
        Dim transport As Decimal
        Dim simrate As Decimal
        Dim tax_fare As Decimal
        Dim tax_segment As Decimal
        Dim tax_security As Decimal
        Dim tax_facility As Decimal
        Dim tax_cargo As Decimal
        Dim flight_gross As Decimal
        Dim flight_net As Decimal
        Dim fuel_loaded As Integer
        Dim fuel_burned As Integer
        Dim fuel_cost As Decimal
        Dim pilot_pay As Decimal
        Dim ap_master As Long
        Dim ap_nav As Long
        Dim ap_hdg As Long
        Dim ap_alt As Long
        Dim at_arm As Long
        Dim at_ias As Long
        Dim at_mach As Long
        Dim land_rate As Integer
        Dim land_speed As Integer
        Dim tovis As String
        Dim toweather As String
        Dim landvis As String
        Dim landweather As String
        Dim comments As String
        Dim penalty_disc As String
        Dim penalty_rating As String
        Dim penalty_type As String
        Dim penalty_maint As String
        Dim pilot_rating As Double
        Dim is_dispatched As Boolean
        Dim is_booked As Boolean
        Dim GearStatus As Boolean
        Dim FlapStatus As Integer
        Dim f_status As String
        Dim vr As Integer
        Dim v2 As Integer
        Dim empty_weight As Integer
        Dim max_gross_weight As Integer
    End Structure
    ''' <summary>
    ''' Writing myFlight.field changes the shared record in place. Copying myFlight into a local and
    ''' then editing the copy leaves the module's value unchanged.
    ''' </summary>
    Public myFlight As FlightData
#End Region
#End Region

    Public HasBooked As Boolean
    Public HasDispatched As Boolean
    Public IsBooked As Boolean
    Public IsDispatched As Boolean
    Public ChkLat As Decimal
    Public ChkLon As Decimal
    Public ChkAlt As Integer
    Public JumpSchID As Integer
    ''' <summary>
    ''' Both lists are Nothing until they are sized, so code must check for Nothing before reading
    ''' UBound or Length.
    ''' </summary>
    Public BookedFlights() As Integer
    Public DispatchedFlights() As Integer
    Public SelFltID As Integer
    ''' <summary>
    ''' The bound 3 is the highest index, so this array has four elements, 0 through 3.
    ''' </summary>
    Public FlightShare(3) As Decimal
    Public EstFuel As String
    ''' <summary>
    ''' Bound 1 gives two elements, 0 and 1, for both weather arrays.
    ''' </summary>
    Public DeWeather(1) As String
    Public ArWeather(1) As String
    ''' <summary>
    ''' Bound 2 gives three elements, 0 through 2, for both navigation arrays.
    ''' </summary>
    Public DeNavData(2) As String
    Public ArNavData(2) As String

    Public FlightProgress As Integer
    ''' <summary>
    ''' Declared as Long, unlike the Integer counters below, which gives it a wider range before it
    ''' overflows.
    ''' </summary>
    Public MainFltCnt As Long
    Public HasHedge As Boolean
    Public LandCheck As Boolean
    Public MilesFlown As Integer
    ''' <summary>
    ''' Both start at 0.0, like every Double field.
    ''' </summary>
    Public MaxGForce As Double
    Public MinGForce As Double

    'To counter cascading alerts
    Public BankCheck As Boolean
    ''' <summary>
    ''' Each alert flag is paired with a counter that follows it, for example BankCheck with BCnt
    ''' and PitchCheck with PCnt.
    ''' </summary>
    Public BCnt As Integer
    Public PitchCheck As Boolean
    Public PCnt As Integer
    Public GForceCheck As Boolean
    Public GFCnt As Integer
    Public GearCheck As Boolean
    Public GCnt As Integer
    Public FlapCheck As Boolean
    Public FCnt As Integer
    Public OSCheck As Boolean
    Public OSCnt As Integer
    Public StallCheck As Boolean
    Public SCnt As Integer
    Public ReverseCheck As Boolean
    Public RCnt As Boolean
    ''' <summary>
    ''' VSValue is a Double, and its companion VSCount is an Integer.
    ''' </summary>
    Public VSValue As Double
    Public VSCount As Integer
    Public LogCnt As Integer
    Public PosCnt As Integer
    Public VRChk As Boolean
    Public V2Chk As Boolean
    ''' <summary>
    ''' One airborne-tick counter for each autopilot and autothrottle mode, 0 to 6.
    ''' </summary>
    Public APCnt(6) As Long
    ''' <summary>
    ''' Both weights are Integers, so any fractional result must be rounded or converted before it
    ''' is stored under Option Strict.
    ''' </summary>
    Public PaxWeight As Integer
    Public CarWeight As Integer
    Public FlightsUploaded As Boolean
    Public FlightStatus As Integer
    Public RadioOn As Boolean
    Public CurrentVol As Integer
    Public NewRank As Boolean
End Module
