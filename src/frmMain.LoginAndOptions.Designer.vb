Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.SSMain = New System.Windows.Forms.StatusStrip()
        Me.lblStatus1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSPosition = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pnlLogin = New System.Windows.Forms.Panel()
        Me.chkRemember = New System.Windows.Forms.CheckBox()
        Me.lblPnlLoginErr = New System.Windows.Forms.Label()
        Me.cmdPnlLoginCN = New System.Windows.Forms.Button()
        Me.cmdPnlLoginLG = New System.Windows.Forms.Button()
        Me.txtPnlLoginPW = New System.Windows.Forms.TextBox()
        Me.txtPnlLoginUN = New System.Windows.Forms.TextBox()
        Me.lblPnlLoginPW = New System.Windows.Forms.Label()
        Me.lblPnlLoginUN = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblNowPlaying = New System.Windows.Forms.Label()
        Me.mpRadio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.pnlOptions = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbBlockFSZuluTime = New System.Windows.Forms.RadioButton()
        Me.rbBlockFSLocal = New System.Windows.Forms.RadioButton()
        Me.rbLocalTime = New System.Windows.Forms.RadioButton()
        Me.cmdCloseOptions = New System.Windows.Forms.Button()
        Me.gbRadio = New System.Windows.Forms.GroupBox()
        Me.txtCOMM2 = New System.Windows.Forms.TextBox()
        Me.rbRadioDisabled = New System.Windows.Forms.RadioButton()
        Me.rbRadioEnabled = New System.Windows.Forms.RadioButton()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.pnlPreflight2 = New System.Windows.Forms.Panel()
        Me.cmdCancelReadyFlight = New System.Windows.Forms.Button()
        Me.cmdFlightReady = New System.Windows.Forms.Button()
        Me.lbl_wmtw = New System.Windows.Forms.Label()
        Me.lbl_wclw = New System.Windows.Forms.Label()
        Me.lbl_wfuel = New System.Windows.Forms.Label()
        Me.lbl_wzfw = New System.Windows.Forms.Label()
        Me.lbl_wcargo = New System.Windows.Forms.Label()
        Me.lbl_wpax = New System.Windows.Forms.Label()
        Me.lbl_wacloaded = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.lbl_wempty = New System.Windows.Forms.Label()
        Me.lbl_wecpax = New System.Windows.Forms.Label()
        Me.lbl_wbcpax = New System.Windows.Forms.Label()
        Me.lbl_wfcpax = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.tcACARS = New System.Windows.Forms.TabControl()
        Me.tpACARS = New System.Windows.Forms.TabPage()
        Me.lbl_EmptyWeight = New System.Windows.Forms.Label()
        Me.lbl_MaxWeight = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.lbl_FTBig = New System.Windows.Forms.Label()
        Me.lbl_Status = New System.Windows.Forms.Label()
        Me.lbl_GS = New System.Windows.Forms.Label()
        Me.lbl_Mach = New System.Windows.Forms.Label()
        Me.cmdCancelThisFlight = New System.Windows.Forms.Button()
        Me.lbl_IAS = New System.Windows.Forms.Label()
        Me.lbl_TAS = New System.Windows.Forms.Label()
        Me.lbl_Altitude = New System.Windows.Forms.Label()
        Me.lbl_Heading = New System.Windows.Forms.Label()
        Me.lbl_Longitude = New System.Windows.Forms.Label()
        Me.lbl_Latitude = New System.Windows.Forms.Label()
        Me.lbl_MilesLeft = New System.Windows.Forms.Label()
        Me.lbl_MilesFlown = New System.Windows.Forms.Label()
        Me.lbl_FlightTime = New System.Windows.Forms.Label()
        Me.lbl_TodaysDate = New System.Windows.Forms.Label()
        Me.lbl_BlockIn = New System.Windows.Forms.Label()
        Me.lbl_BlockOn = New System.Windows.Forms.Label()
        Me.lbl_BlockOff = New System.Windows.Forms.Label()
        Me.lbl_BlockOut = New System.Windows.Forms.Label()
        Me.lbl_FuelBurned = New System.Windows.Forms.Label()
        Me.lbl_FuelLoaded = New System.Windows.Forms.Label()
        Me.lbl_CargoLoaded = New System.Windows.Forms.Label()
        Me.lbl_TotalSouls = New System.Windows.Forms.Label()
        Me.lbl_EconomyClass = New System.Windows.Forms.Label()
        Me.lbl_BusinessClass = New System.Windows.Forms.Label()
        Me.lbl_FirstClass = New System.Windows.Forms.Label()
        Me.lbl_ACLoaded = New System.Windows.Forms.Label()
        Me.lbl_AircraftName = New System.Windows.Forms.Label()
        Me.lbl_AircraftTail = New System.Windows.Forms.Label()
        Me.lbl_PilotAcctBal = New System.Windows.Forms.Label()
        Me.lbl_PilotAcctNum = New System.Windows.Forms.Label()
        Me.lbl_PilotTotalHrs = New System.Windows.Forms.Label()
        Me.lbl_PilotMthHrs = New System.Windows.Forms.Label()
        Me.lbl_PilotSalary = New System.Windows.Forms.Label()
        Me.lbl_PilotRank = New System.Windows.Forms.Label()
        Me.lbl_PilotName = New System.Windows.Forms.Label()
        Me.lbl_Callsign = New System.Windows.Forms.Label()
        Me.lbl_IsDispatched = New System.Windows.Forms.Label()
        Me.lbl_IsBooked = New System.Windows.Forms.Label()
        Me.lbl_SchType = New System.Windows.Forms.Label()
        Me.lbl_EstFltMiles = New System.Windows.Forms.Label()
        Me.lbl_EstFltTime = New System.Windows.Forms.Label()
        Me.lbl_ArriveTime = New System.Windows.Forms.Label()
        Me.lbl_ServiceTo = New System.Windows.Forms.Label()
        Me.lbl_DepartTime = New System.Windows.Forms.Label()
        Me.lbl_ServiceFrom = New System.Windows.Forms.Label()
        Me.lbl_FlightNumber = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.tpFinancials = New System.Windows.Forms.TabPage()
        Me.txt_Dynamics = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.lbl_PilotPay = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.lbl_FlightNet = New System.Windows.Forms.Label()
        Me.lbl_FlightNetHdr = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.lbl_TotalExpense = New System.Windows.Forms.Label()
        Me.lbl_WaybillTax = New System.Windows.Forms.Label()
        Me.lbl_FacilityFee = New System.Windows.Forms.Label()
        Me.lbl_SecurityFee = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.lbl_SegmentTax = New System.Windows.Forms.Label()
        Me.lbl_FareTax = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.lbl_Transport = New System.Windows.Forms.Label()
        Me.lbl_Other = New System.Windows.Forms.Label()
        Me.lbl_Util = New System.Windows.Forms.Label()
        Me.lbl_Advert = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.lbl_Commun = New System.Windows.Forms.Label()
        Me.lbl_Commish = New System.Windows.Forms.Label()
        Me.lbl_NonACInsur = New System.Windows.Forms.Label()
        Me.lbl_ACInsur = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.lbl_Maintenance = New System.Windows.Forms.Label()
        Me.lbl_LandingFees = New System.Windows.Forms.Label()
        Me.lbl_FoodBev = New System.Windows.Forms.Label()
        Me.lbl_Proserv = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.lbl_Terminal = New System.Windows.Forms.Label()
        Me.lbl_Airframe = New System.Windows.Forms.Label()
        Me.lbl_Labor = New System.Windows.Forms.Label()
        Me.lbl_FuelCost = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.lbl_TotalRevenue = New System.Windows.Forms.Label()
        Me.lbl_CRev = New System.Windows.Forms.Label()
        Me.lbl_ECRev = New System.Windows.Forms.Label()
        Me.lbl_BCRev = New System.Windows.Forms.Label()
        Me.lbl_FCRev = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.tpWeather = New System.Windows.Forms.TabPage()
        Me.cmdRefreshWeather = New System.Windows.Forms.Button()
        Me.txt_ArWeather = New System.Windows.Forms.TextBox()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.txt_ArNavaids = New System.Windows.Forms.TextBox()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.lbl_NavArAirport = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.txt_DeWeather = New System.Windows.Forms.TextBox()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.txt_DeNavaids = New System.Windows.Forms.TextBox()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.lbl_NavDeAirport = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.tpManifest = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rtbCargo = New System.Windows.Forms.RichTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rtbPass = New System.Windows.Forms.RichTextBox()
        Me.cmdExitApp = New System.Windows.Forms.Button()
        Me.pnlPreFlight = New System.Windows.Forms.Panel()
        Me.cmdCancelPreflight = New System.Windows.Forms.Button()
        Me.lblPFSimDetected = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.cmdStartFlight = New System.Windows.Forms.Button()
        Me.lblPFCorrectLocation = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.lblPFReadyToFly = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtPFComments = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtPFPreRoute = New System.Windows.Forms.TextBox()
        Me.txtPFArWeather = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtPFDeWeather = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.lblPFSchType = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lblPFCargo = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.lblPFEC = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.lblPFBC = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.lblPFFC = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.lblPFEstFuel = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.lblPFEstMiles = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.lblPFEstTime = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lblPFArriveTime = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblPFServiceTo = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lblPFDepartTime = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblPFServiceFrom = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblPFPilotName = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblPFPilotCallsign = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblPFAircraft = New System.Windows.Forms.Label()
        Me.LabelPilot = New System.Windows.Forms.Label()
        Me.lblPFFlightNumber = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pnlSchedule = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtArICAO = New System.Windows.Forms.TextBox()
        Me.cmdFilter = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtDeICAO = New System.Windows.Forms.TextBox()
        Me.cbxLocation = New System.Windows.Forms.CheckBox()
        Me.cbxHub = New System.Windows.Forms.CheckBox()
        Me.txtRComments = New System.Windows.Forms.TextBox()
        Me.txtRPreRoute = New System.Windows.Forms.TextBox()
        Me.lblRCargoWaybill = New System.Windows.Forms.Label()
        Me.lblRECTick = New System.Windows.Forms.Label()
        Me.lblRBCTick = New System.Windows.Forms.Label()
        Me.lblRFCTick = New System.Windows.Forms.Label()
        Me.lblRCargo = New System.Windows.Forms.Label()
        Me.lblRECSeats = New System.Windows.Forms.Label()
        Me.lblRBCSeats = New System.Windows.Forms.Label()
        Me.lblRFCSeats = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblRAvailability = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblRAircraftIATA = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblRAircraftAssigned = New System.Windows.Forms.Label()
        Me.lblRScheduleType = New System.Windows.Forms.Label()
        Me.lblREstFlightMiles = New System.Windows.Forms.Label()
        Me.lblREstFlightTime = New System.Windows.Forms.Label()
        Me.lblRArriveTime = New System.Windows.Forms.Label()
        Me.lblRServiceTo = New System.Windows.Forms.Label()
        Me.lblRDepartTime = New System.Windows.Forms.Label()
        Me.lblRServiceFrom = New System.Windows.Forms.Label()
        Me.lblRFlightNumber = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DGVRoutes = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlUpload = New System.Windows.Forms.Panel()
        Me.cmdCloseLogs = New System.Windows.Forms.Button()
        Me.cmdUploadFlights = New System.Windows.Forms.Button()
        Me.cmdViewLogs = New System.Windows.Forms.Button()
        Me.lbl_UploadTab = New System.Windows.Forms.Label()
        Me.wbLogs = New System.Windows.Forms.WebBrowser()
        Me.pnlSelectFlight = New System.Windows.Forms.Panel()
        Me.cmdJumpseat = New System.Windows.Forms.Button()
        Me.cmdContinueFlight = New System.Windows.Forms.Button()
        Me.lblClickContinue = New System.Windows.Forms.Label()
        Me.gbAllRoutes = New System.Windows.Forms.GroupBox()
        Me.txtAFArICAO = New System.Windows.Forms.TextBox()
        Me.cmdFilterAllFlights = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtAFDeICAO = New System.Windows.Forms.TextBox()
        Me.txtAFComments = New System.Windows.Forms.TextBox()
        Me.txtAFPreRoute = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblAFAircraft = New System.Windows.Forms.Label()
        Me.lblAFScheduleType = New System.Windows.Forms.Label()
        Me.lblAFEstMiles = New System.Windows.Forms.Label()
        Me.lblAFEstTime = New System.Windows.Forms.Label()
        Me.lblAFArriveTime = New System.Windows.Forms.Label()
        Me.lblAFServiceTo = New System.Windows.Forms.Label()
        Me.lblAFDepartTime = New System.Windows.Forms.Label()
        Me.lblAFServiceFrom = New System.Windows.Forms.Label()
        Me.lblAFFlightNumber = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.tcSelectFlight = New System.Windows.Forms.TabControl()
        Me.tpLocationFlights = New System.Windows.Forms.TabPage()
        Me.DGVLocationFlights = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpBookedFlights = New System.Windows.Forms.TabPage()
        Me.DGVBookedFlights = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpFlights = New System.Windows.Forms.TabPage()
        Me.DGVDispatchedFlights = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpAllFlights = New System.Windows.Forms.TabPage()
        Me.DGVAllFlights = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdClientOptions = New System.Windows.Forms.Button()
        Me.cmdNewFlight = New System.Windows.Forms.Button()
        Me.cmdTimetable = New System.Windows.Forms.Button()
        Me.cmdPilotLogbook = New System.Windows.Forms.Button()
        Me.cmdPilotInfo = New System.Windows.Forms.Button()
        Me.pnlPilotNews = New System.Windows.Forms.Panel()
        Me.WBNews = New System.Windows.Forms.WebBrowser()
        Me.DGVTransactions = New System.Windows.Forms.DataGridView()
        Me.colTransID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTransType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTransDisc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTransDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTransAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblVANewsHdr = New System.Windows.Forms.Label()
        Me.lblTransactionHdr = New System.Windows.Forms.Label()
        Me.TLPPilotNews = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAccountBalance = New System.Windows.Forms.Label()
        Me.lblPilotCargo = New System.Windows.Forms.Label()
        Me.lblPilotPassengers = New System.Windows.Forms.Label()
        Me.lblPilotTotalHours = New System.Windows.Forms.Label()
        Me.lblPilotMonthHours = New System.Windows.Forms.Label()
        Me.lblPilotTotalFlights = New System.Windows.Forms.Label()
        Me.lblPilotAccountNumber = New System.Windows.Forms.Label()
        Me.lblPilotLocation = New System.Windows.Forms.Label()
        Me.lblPilotAssignedHub = New System.Windows.Forms.Label()
        Me.lblPilotStatus = New System.Windows.Forms.Label()
        Me.lblPilotRank = New System.Windows.Forms.Label()
        Me.lblPilotCallsign = New System.Windows.Forms.Label()
        Me.lblPilotMonthFlights = New System.Windows.Forms.Label()
        Me.lblPilotName = New System.Windows.Forms.Label()
        Me.lblPilotAcctBalanceHdr = New System.Windows.Forms.Label()
        Me.lblPilotCargoHdr = New System.Windows.Forms.Label()
        Me.lblPilotPassengersHdr = New System.Windows.Forms.Label()
        Me.lblPilotTotalHoursHdr = New System.Windows.Forms.Label()
        Me.lblPilotMonthHoursHdr = New System.Windows.Forms.Label()
        Me.lblPilotTotalFlightsHdr = New System.Windows.Forms.Label()
        Me.lblPilotAcctNumberHdr = New System.Windows.Forms.Label()
        Me.lblPilotLocationHdr = New System.Windows.Forms.Label()
        Me.lblPilotHubHdr = New System.Windows.Forms.Label()
        Me.lblPilotStatusHdr = New System.Windows.Forms.Label()
        Me.lblPilotCallsignHdr = New System.Windows.Forms.Label()
        Me.lblPilotNameHdr = New System.Windows.Forms.Label()
        Me.lblPilotRankHdr = New System.Windows.Forms.Label()
        Me.lblPilotMonthFlightsHdr = New System.Windows.Forms.Label()
        Me.lblPilotRatingHdr = New System.Windows.Forms.Label()
        Me.lblVARatingHdr = New System.Windows.Forms.Label()
        Me.lblPilotRating = New System.Windows.Forms.Label()
        Me.lblVARating = New System.Windows.Forms.Label()
        Me.linkVAUrl = New System.Windows.Forms.LinkLabel()
        Me.lblCEOInfo = New System.Windows.Forms.Label()
        Me.lblVAName = New System.Windows.Forms.Label()
        Me.pnlRadio = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbVolume = New System.Windows.Forms.TrackBar()
        Me.tmrOpenFSUIPC = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCheckRdy = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCheckEng = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTrackFlight = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBeforeTakeoff = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAfterLanding = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPreFlight = New System.Windows.Forms.Timer(Me.components)
        Me.SSMain.SuspendLayout()
        Me.pnlLogin.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.mpRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOptions.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gbRadio.SuspendLayout()
        Me.pnlPreflight2.SuspendLayout()
        Me.tcACARS.SuspendLayout()
        Me.tpACARS.SuspendLayout()
        Me.tpFinancials.SuspendLayout()
        Me.tpWeather.SuspendLayout()
        Me.tpManifest.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlPreFlight.SuspendLayout()
        Me.pnlSchedule.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGVRoutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUpload.SuspendLayout()
        Me.pnlSelectFlight.SuspendLayout()
        Me.gbAllRoutes.SuspendLayout()
        Me.tcSelectFlight.SuspendLayout()
        Me.tpLocationFlights.SuspendLayout()
        CType(Me.DGVLocationFlights, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpBookedFlights.SuspendLayout()
        CType(Me.DGVBookedFlights, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFlights.SuspendLayout()
        CType(Me.DGVDispatchedFlights, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAllFlights.SuspendLayout()
        CType(Me.DGVAllFlights, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPilotNews.SuspendLayout()
        CType(Me.DGVTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPPilotNews.SuspendLayout()
        Me.pnlRadio.SuspendLayout()
        CType(Me.tbVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSMain
        '
        Me.SSMain.BackColor = System.Drawing.Color.SlateGray
        Me.SSMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus1, Me.TSStatus, Me.TSPosition})
        Me.SSMain.Location = New System.Drawing.Point(0, 544)
        Me.SSMain.Name = "SSMain"
        Me.SSMain.Size = New System.Drawing.Size(797, 22)
        Me.SSMain.TabIndex = 0
        Me.SSMain.Text = "StatusStrip1"
        '
        'lblStatus1
        '
        Me.lblStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStatus1.ForeColor = System.Drawing.SystemColors.MenuBar
        Me.lblStatus1.Name = "lblStatus1"
        Me.lblStatus1.Size = New System.Drawing.Size(0, 17)
        '
        'TSStatus
        '
        Me.TSStatus.AutoSize = False
        Me.TSStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TSStatus.ForeColor = System.Drawing.Color.Gainsboro
        Me.TSStatus.Name = "TSStatus"
        Me.TSStatus.Size = New System.Drawing.Size(550, 17)
        Me.TSStatus.Text = "Awaiting Pilot Login...."
        Me.TSStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TSPosition
        '
        Me.TSPosition.AutoSize = False
        Me.TSPosition.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSPosition.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TSPosition.Name = "TSPosition"
        Me.TSPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TSPosition.Size = New System.Drawing.Size(200, 17)
        Me.TSPosition.Text = "Last Position Update: "
        Me.TSPosition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlLogin
        '
        Me.pnlLogin.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlLogin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLogin.Controls.Add(Me.chkRemember)
        Me.pnlLogin.Controls.Add(Me.lblPnlLoginErr)
        Me.pnlLogin.Controls.Add(Me.cmdPnlLoginCN)
        Me.pnlLogin.Controls.Add(Me.cmdPnlLoginLG)
        Me.pnlLogin.Controls.Add(Me.txtPnlLoginPW)
        Me.pnlLogin.Controls.Add(Me.txtPnlLoginUN)
        Me.pnlLogin.Controls.Add(Me.lblPnlLoginPW)
        Me.pnlLogin.Controls.Add(Me.lblPnlLoginUN)
        Me.pnlLogin.Location = New System.Drawing.Point(178, 127)
        Me.pnlLogin.Name = "pnlLogin"
        Me.pnlLogin.Size = New System.Drawing.Size(457, 286)
        Me.pnlLogin.TabIndex = 1
        '
        'chkRemember
        '
        Me.chkRemember.AutoSize = True
        Me.chkRemember.Location = New System.Drawing.Point(194, 202)
        Me.chkRemember.Name = "chkRemember"
        Me.chkRemember.Size = New System.Drawing.Size(94, 17)
        Me.chkRemember.TabIndex = 7
        Me.chkRemember.Text = "Remember Me"
        Me.chkRemember.UseVisualStyleBackColor = True
        '
        'lblPnlLoginErr
        '
        Me.lblPnlLoginErr.AutoSize = True
        Me.lblPnlLoginErr.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPnlLoginErr.ForeColor = System.Drawing.Color.Crimson
        Me.lblPnlLoginErr.Location = New System.Drawing.Point(118, 63)
        Me.lblPnlLoginErr.Name = "lblPnlLoginErr"
        Me.lblPnlLoginErr.Size = New System.Drawing.Size(0, 14)
        Me.lblPnlLoginErr.TabIndex = 6
        '
        'cmdPnlLoginCN
        '
        Me.cmdPnlLoginCN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPnlLoginCN.Location = New System.Drawing.Point(121, 161)
        Me.cmdPnlLoginCN.Name = "cmdPnlLoginCN"
        Me.cmdPnlLoginCN.Size = New System.Drawing.Size(79, 25)
        Me.cmdPnlLoginCN.TabIndex = 5
        Me.cmdPnlLoginCN.Text = "Cancel"
        Me.cmdPnlLoginCN.UseVisualStyleBackColor = True
        '
        'cmdPnlLoginLG
        '
        Me.cmdPnlLoginLG.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPnlLoginLG.Location = New System.Drawing.Point(240, 161)
        Me.cmdPnlLoginLG.Name = "cmdPnlLoginLG"
        Me.cmdPnlLoginLG.Size = New System.Drawing.Size(79, 25)
        Me.cmdPnlLoginLG.TabIndex = 4
        Me.cmdPnlLoginLG.Text = "Login"
        Me.cmdPnlLoginLG.UseVisualStyleBackColor = True
        '
        'txtPnlLoginPW
        '
        Me.txtPnlLoginPW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPnlLoginPW.Location = New System.Drawing.Point(194, 123)
        Me.txtPnlLoginPW.Name = "txtPnlLoginPW"
        Me.txtPnlLoginPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPnlLoginPW.Size = New System.Drawing.Size(125, 22)
        Me.txtPnlLoginPW.TabIndex = 3
        '
        'txtPnlLoginUN
        '
        Me.txtPnlLoginUN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPnlLoginUN.Location = New System.Drawing.Point(194, 95)
        Me.txtPnlLoginUN.Name = "txtPnlLoginUN"
        Me.txtPnlLoginUN.Size = New System.Drawing.Size(125, 22)
        Me.txtPnlLoginUN.TabIndex = 2
        '
        'lblPnlLoginPW
        '
        Me.lblPnlLoginPW.AutoSize = True
        Me.lblPnlLoginPW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPnlLoginPW.Location = New System.Drawing.Point(118, 126)
        Me.lblPnlLoginPW.Name = "lblPnlLoginPW"
        Me.lblPnlLoginPW.Size = New System.Drawing.Size(70, 14)
        Me.lblPnlLoginPW.TabIndex = 1
        Me.lblPnlLoginPW.Text = "Password:"
        '
        'lblPnlLoginUN
        '
        Me.lblPnlLoginUN.AutoSize = True
        Me.lblPnlLoginUN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPnlLoginUN.Location = New System.Drawing.Point(118, 98)
        Me.lblPnlLoginUN.Name = "lblPnlLoginUN"
        Me.lblPnlLoginUN.Size = New System.Drawing.Size(70, 14)
        Me.lblPnlLoginUN.TabIndex = 0
        Me.lblPnlLoginUN.Text = "Username:"
        '
        'pnlMain
        '
        Me.pnlMain.BackgroundImage = Global.IXLETEC.My.Resources.Resources.backgnd
        Me.pnlMain.Controls.Add(Me.lblNowPlaying)
        Me.pnlMain.Controls.Add(Me.mpRadio)
        Me.pnlMain.Controls.Add(Me.pnlOptions)
        Me.pnlMain.Controls.Add(Me.pnlPreflight2)
        Me.pnlMain.Controls.Add(Me.tcACARS)
        Me.pnlMain.Controls.Add(Me.cmdExitApp)
        Me.pnlMain.Controls.Add(Me.pnlPreFlight)
        Me.pnlMain.Controls.Add(Me.pnlSchedule)
        Me.pnlMain.Controls.Add(Me.pnlUpload)
        Me.pnlMain.Controls.Add(Me.pnlSelectFlight)
        Me.pnlMain.Controls.Add(Me.cmdClientOptions)
        Me.pnlMain.Controls.Add(Me.cmdNewFlight)
        Me.pnlMain.Controls.Add(Me.cmdTimetable)
        Me.pnlMain.Controls.Add(Me.cmdPilotLogbook)
        Me.pnlMain.Controls.Add(Me.cmdPilotInfo)
        Me.pnlMain.Controls.Add(Me.pnlPilotNews)
        Me.pnlMain.Controls.Add(Me.linkVAUrl)
        Me.pnlMain.Controls.Add(Me.lblCEOInfo)
        Me.pnlMain.Controls.Add(Me.lblVAName)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(797, 544)
        Me.pnlMain.TabIndex = 2
        '
        'lblNowPlaying
        '
        Me.lblNowPlaying.BackColor = System.Drawing.Color.Transparent
        Me.lblNowPlaying.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblNowPlaying.Location = New System.Drawing.Point(813, 157)
        Me.lblNowPlaying.Name = "lblNowPlaying"
        Me.lblNowPlaying.Size = New System.Drawing.Size(383, 13)
        Me.lblNowPlaying.TabIndex = 99
        Me.lblNowPlaying.Text = "Your Listening To: Name here"
        Me.lblNowPlaying.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mpRadio
        '
        Me.mpRadio.Enabled = True
        Me.mpRadio.Location = New System.Drawing.Point(270, 0)
        Me.mpRadio.Name = "mpRadio"
        Me.mpRadio.OcxState = CType(resources.GetObject("mpRadio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mpRadio.Size = New System.Drawing.Size(221, 45)
        Me.mpRadio.TabIndex = 98
        Me.mpRadio.Visible = False
        '
        'pnlOptions
        '
        Me.pnlOptions.BackColor = System.Drawing.Color.LightSlateGray
        Me.pnlOptions.Controls.Add(Me.GroupBox4)
        Me.pnlOptions.Controls.Add(Me.cmdCloseOptions)
        Me.pnlOptions.Controls.Add(Me.gbRadio)
        Me.pnlOptions.Location = New System.Drawing.Point(0, 48)
        Me.pnlOptions.Name = "pnlOptions"
        Me.pnlOptions.Size = New System.Drawing.Size(795, 496)
        Me.pnlOptions.TabIndex = 97
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbBlockFSZuluTime)
        Me.GroupBox4.Controls.Add(Me.rbBlockFSLocal)
        Me.GroupBox4.Controls.Add(Me.rbLocalTime)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox4.Location = New System.Drawing.Point(11, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(456, 90)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "  BLOCK TIMES  "
        '
        'rbBlockFSZuluTime
        '
        Me.rbBlockFSZuluTime.AutoSize = True
        Me.rbBlockFSZuluTime.Location = New System.Drawing.Point(14, 64)
        Me.rbBlockFSZuluTime.Name = "rbBlockFSZuluTime"
        Me.rbBlockFSZuluTime.Size = New System.Drawing.Size(250, 17)
        Me.rbBlockFSZuluTime.TabIndex = 2
        Me.rbBlockFSZuluTime.Text = "USE FLIGHT SIM ZULU TIME FOR BLOCK TIMES"
        Me.rbBlockFSZuluTime.UseVisualStyleBackColor = True
        '
        'rbBlockFSLocal
        '
        Me.rbBlockFSLocal.AutoSize = True
        Me.rbBlockFSLocal.Location = New System.Drawing.Point(14, 40)
        Me.rbBlockFSLocal.Name = "rbBlockFSLocal"
        Me.rbBlockFSLocal.Size = New System.Drawing.Size(257, 17)
        Me.rbBlockFSLocal.TabIndex = 1
        Me.rbBlockFSLocal.Text = "USE FLIGHT SIM LOCAL TIME FOR BLOCK TIMES"
        Me.rbBlockFSLocal.UseVisualStyleBackColor = True
        '
        'rbLocalTime
        '
        Me.rbLocalTime.AutoSize = True
        Me.rbLocalTime.Checked = True
        Me.rbLocalTime.Location = New System.Drawing.Point(14, 17)
        Me.rbLocalTime.Name = "rbLocalTime"
        Me.rbLocalTime.Size = New System.Drawing.Size(239, 17)
        Me.rbLocalTime.TabIndex = 0
        Me.rbLocalTime.TabStop = True
        Me.rbLocalTime.Text = "USE SYSTEM LOCAL TIME FOR BLOCK TIMES"
        Me.rbLocalTime.UseVisualStyleBackColor = True
        '
        'cmdCloseOptions
        '
        Me.cmdCloseOptions.Location = New System.Drawing.Point(643, 452)
        Me.cmdCloseOptions.Name = "cmdCloseOptions"
        Me.cmdCloseOptions.Size = New System.Drawing.Size(133, 31)
        Me.cmdCloseOptions.TabIndex = 1
        Me.cmdCloseOptions.Text = "Save and Exit Options"
        Me.cmdCloseOptions.UseVisualStyleBackColor = True
        '
        'gbRadio
        '
        Me.gbRadio.Controls.Add(Me.txtCOMM2)
        Me.gbRadio.Controls.Add(Me.rbRadioDisabled)
        Me.gbRadio.Controls.Add(Me.rbRadioEnabled)
        Me.gbRadio.Controls.Add(Me.Label169)
        Me.gbRadio.Controls.Add(Me.Label167)
        Me.gbRadio.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.gbRadio.Location = New System.Drawing.Point(474, 14)
        Me.gbRadio.Name = "gbRadio"
        Me.gbRadio.Size = New System.Drawing.Size(303, 91)
        Me.gbRadio.TabIndex = 0
        Me.gbRadio.TabStop = False
        Me.gbRadio.Text = " IPG RADIO SETUP "
        '
        'txtCOMM2
        '
        Me.txtCOMM2.Location = New System.Drawing.Point(184, 50)
        Me.txtCOMM2.Name = "txtCOMM2"
        Me.txtCOMM2.Size = New System.Drawing.Size(101, 21)
        Me.txtCOMM2.TabIndex = 6
        Me.txtCOMM2.Text = "136.92"
        Me.txtCOMM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbRadioDisabled
        '
        Me.rbRadioDisabled.AutoSize = True
        Me.rbRadioDisabled.Checked = True
        Me.rbRadioDisabled.Location = New System.Drawing.Point(247, 23)
        Me.rbRadioDisabled.Name = "rbRadioDisabled"
        Me.rbRadioDisabled.Size = New System.Drawing.Size(40, 17)
        Me.rbRadioDisabled.TabIndex = 5
        Me.rbRadioDisabled.TabStop = True
        Me.rbRadioDisabled.Text = "NO"
        Me.rbRadioDisabled.UseVisualStyleBackColor = True
        '
        'rbRadioEnabled
        '
        Me.rbRadioEnabled.AutoSize = True
        Me.rbRadioEnabled.Location = New System.Drawing.Point(186, 23)
        Me.rbRadioEnabled.Name = "rbRadioEnabled"
        Me.rbRadioEnabled.Size = New System.Drawing.Size(43, 17)
        Me.rbRadioEnabled.TabIndex = 4
        Me.rbRadioEnabled.Text = "YES"
        Me.rbRadioEnabled.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label169.Location = New System.Drawing.Point(22, 53)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(117, 13)
        Me.Label169.TabIndex = 3
        Me.Label169.Text = "COMM 2 RADIO FREQ:"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label167.Location = New System.Drawing.Point(22, 24)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(104, 13)
        Me.Label167.TabIndex = 2
        Me.Label167.Text = "ENABLE IPG RADIO:"
        '
        'pnlPreflight2
        '
        Me.pnlPreflight2.BackColor = System.Drawing.Color.Gray
        Me.pnlPreflight2.Controls.Add(Me.cmdCancelReadyFlight)
        Me.pnlPreflight2.Controls.Add(Me.cmdFlightReady)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wmtw)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wclw)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wfuel)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wzfw)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wcargo)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wpax)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wacloaded)
        Me.pnlPreflight2.Controls.Add(Me.Label168)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wempty)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wecpax)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wbcpax)
        Me.pnlPreflight2.Controls.Add(Me.lbl_wfcpax)
        Me.pnlPreflight2.Controls.Add(Me.Label166)
        Me.pnlPreflight2.Controls.Add(Me.Label161)
        Me.pnlPreflight2.Controls.Add(Me.Label160)
        Me.pnlPreflight2.Controls.Add(Me.Label153)
        Me.pnlPreflight2.Controls.Add(Me.Label152)
        Me.pnlPreflight2.Controls.Add(Me.Label148)
        Me.pnlPreflight2.Controls.Add(Me.Label147)
        Me.pnlPreflight2.Controls.Add(Me.Label146)
        Me.pnlPreflight2.Controls.Add(Me.Label145)
        Me.pnlPreflight2.Controls.Add(Me.Label144)
        Me.pnlPreflight2.Controls.Add(Me.Label140)
        Me.pnlPreflight2.Controls.Add(Me.Label61)
        Me.pnlPreflight2.Location = New System.Drawing.Point(2, 47)
        Me.pnlPreflight2.Name = "pnlPreflight2"
        Me.pnlPreflight2.Size = New System.Drawing.Size(790, 498)
        Me.pnlPreflight2.TabIndex = 96
        '
        'cmdCancelReadyFlight
        '
        Me.cmdCancelReadyFlight.Location = New System.Drawing.Point(589, 459)
        Me.cmdCancelReadyFlight.Name = "cmdCancelReadyFlight"
        Me.cmdCancelReadyFlight.Size = New System.Drawing.Size(192, 32)
        Me.cmdCancelReadyFlight.TabIndex = 111
        Me.cmdCancelReadyFlight.Text = "Cancel This Flight"
        Me.cmdCancelReadyFlight.UseVisualStyleBackColor = True
        '
        'cmdFlightReady
        '
        Me.cmdFlightReady.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFlightReady.Location = New System.Drawing.Point(308, 460)
        Me.cmdFlightReady.Name = "cmdFlightReady"
        Me.cmdFlightReady.Size = New System.Drawing.Size(278, 31)
        Me.cmdFlightReady.TabIndex = 110
        Me.cmdFlightReady.Text = "Start This Flight"
        Me.cmdFlightReady.UseVisualStyleBackColor = True
        '
        'lbl_wmtw
        '
        Me.lbl_wmtw.AutoSize = True
        Me.lbl_wmtw.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wmtw.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wmtw.ForeColor = System.Drawing.Color.White
        Me.lbl_wmtw.Location = New System.Drawing.Point(310, 358)
        Me.lbl_wmtw.Name = "lbl_wmtw"
        Me.lbl_wmtw.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wmtw.TabIndex = 109
        '
        'lbl_wclw
        '
        Me.lbl_wclw.AutoSize = True
        Me.lbl_wclw.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wclw.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wclw.ForeColor = System.Drawing.Color.White
        Me.lbl_wclw.Location = New System.Drawing.Point(310, 321)
        Me.lbl_wclw.Name = "lbl_wclw"
        Me.lbl_wclw.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wclw.TabIndex = 108
        '
        'lbl_wfuel
        '
        Me.lbl_wfuel.AutoSize = True
        Me.lbl_wfuel.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wfuel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wfuel.ForeColor = System.Drawing.Color.White
        Me.lbl_wfuel.Location = New System.Drawing.Point(310, 296)
        Me.lbl_wfuel.Name = "lbl_wfuel"
        Me.lbl_wfuel.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wfuel.TabIndex = 107
        '
        'lbl_wzfw
        '
        Me.lbl_wzfw.AutoSize = True
        Me.lbl_wzfw.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wzfw.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wzfw.ForeColor = System.Drawing.Color.White
        Me.lbl_wzfw.Location = New System.Drawing.Point(310, 272)
        Me.lbl_wzfw.Name = "lbl_wzfw"
        Me.lbl_wzfw.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wzfw.TabIndex = 106
        '
        'lbl_wcargo
        '
        Me.lbl_wcargo.AutoSize = True
        Me.lbl_wcargo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wcargo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wcargo.ForeColor = System.Drawing.Color.White
        Me.lbl_wcargo.Location = New System.Drawing.Point(310, 236)
        Me.lbl_wcargo.Name = "lbl_wcargo"
        Me.lbl_wcargo.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wcargo.TabIndex = 105
        '
        'lbl_wpax
        '
        Me.lbl_wpax.AutoSize = True
        Me.lbl_wpax.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wpax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wpax.ForeColor = System.Drawing.Color.White
        Me.lbl_wpax.Location = New System.Drawing.Point(310, 210)
        Me.lbl_wpax.Name = "lbl_wpax"
        Me.lbl_wpax.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wpax.TabIndex = 104
        '
        'lbl_wacloaded
        '
        Me.lbl_wacloaded.AutoSize = True
        Me.lbl_wacloaded.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wacloaded.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wacloaded.ForeColor = System.Drawing.Color.White
        Me.lbl_wacloaded.Location = New System.Drawing.Point(310, 74)
        Me.lbl_wacloaded.Name = "lbl_wacloaded"
        Me.lbl_wacloaded.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wacloaded.TabIndex = 103
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label168.Location = New System.Drawing.Point(13, 73)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(129, 18)
        Me.Label168.TabIndex = 102
        Me.Label168.Text = "Aircraft Loaded:"
        '
        'lbl_wempty
        '
        Me.lbl_wempty.AutoSize = True
        Me.lbl_wempty.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wempty.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wempty.ForeColor = System.Drawing.Color.White
        Me.lbl_wempty.Location = New System.Drawing.Point(310, 186)
        Me.lbl_wempty.Name = "lbl_wempty"
        Me.lbl_wempty.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wempty.TabIndex = 100
        '
        'lbl_wecpax
        '
        Me.lbl_wecpax.AutoSize = True
        Me.lbl_wecpax.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wecpax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
