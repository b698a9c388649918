Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lbl_ECRev.ForeColor = System.Drawing.Color.Black
        Me.lbl_ECRev.Location = New System.Drawing.Point(143, 49)
        Me.lbl_ECRev.Name = "lbl_ECRev"
        Me.lbl_ECRev.Size = New System.Drawing.Size(245, 16)
        Me.lbl_ECRev.TabIndex = 71
        Me.lbl_ECRev.Text = "Flight Number:"
        Me.lbl_ECRev.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_BCRev
        '
        Me.lbl_BCRev.BackColor = System.Drawing.Color.White
        Me.lbl_BCRev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_BCRev.ForeColor = System.Drawing.Color.Black
        Me.lbl_BCRev.Location = New System.Drawing.Point(143, 34)
        Me.lbl_BCRev.Name = "lbl_BCRev"
        Me.lbl_BCRev.Size = New System.Drawing.Size(245, 16)
        Me.lbl_BCRev.TabIndex = 70
        Me.lbl_BCRev.Text = "Flight Number:"
        Me.lbl_BCRev.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FCRev
        '
        Me.lbl_FCRev.BackColor = System.Drawing.Color.White
        Me.lbl_FCRev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FCRev.ForeColor = System.Drawing.Color.Black
        Me.lbl_FCRev.Location = New System.Drawing.Point(143, 19)
        Me.lbl_FCRev.Name = "lbl_FCRev"
        Me.lbl_FCRev.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FCRev.TabIndex = 69
        Me.lbl_FCRev.Text = "Flight Number:"
        Me.lbl_FCRev.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.LightGreen
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label154.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(3, 79)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(140, 16)
        Me.Label154.TabIndex = 63
        Me.Label154.Text = "Total Flight Revenue:"
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.LightGreen
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(3, 64)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(140, 16)
        Me.Label155.TabIndex = 62
        Me.Label155.Text = "Cargo Revenue:"
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.LightGreen
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(3, 49)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(140, 16)
        Me.Label156.TabIndex = 61
        Me.Label156.Text = "Economy Class Revenue:"
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.LightGreen
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(3, 34)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(140, 16)
        Me.Label157.TabIndex = 60
        Me.Label157.Text = "Business Class Revenue:"
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.LightGreen
        Me.Label158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(3, 19)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(140, 16)
        Me.Label158.TabIndex = 59
        Me.Label158.Text = "First Class Revenue:"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.ForestGreen
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Location = New System.Drawing.Point(3, 3)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(385, 16)
        Me.Label159.TabIndex = 58
        Me.Label159.Text = "FLIGHT REVENUE:"
        '
        'tpWeather
        '
        Me.tpWeather.BackColor = System.Drawing.Color.DimGray
        Me.tpWeather.Controls.Add(Me.cmdRefreshWeather)
        Me.tpWeather.Controls.Add(Me.txt_ArWeather)
        Me.tpWeather.Controls.Add(Me.Label204)
        Me.tpWeather.Controls.Add(Me.txt_ArNavaids)
        Me.tpWeather.Controls.Add(Me.Label205)
        Me.tpWeather.Controls.Add(Me.lbl_NavArAirport)
        Me.tpWeather.Controls.Add(Me.Label207)
        Me.tpWeather.Controls.Add(Me.txt_DeWeather)
        Me.tpWeather.Controls.Add(Me.Label203)
        Me.tpWeather.Controls.Add(Me.txt_DeNavaids)
        Me.tpWeather.Controls.Add(Me.Label202)
        Me.tpWeather.Controls.Add(Me.lbl_NavDeAirport)
        Me.tpWeather.Controls.Add(Me.Label201)
        Me.tpWeather.Controls.Add(Me.Label199)
        Me.tpWeather.Controls.Add(Me.Label198)
        Me.tpWeather.Location = New System.Drawing.Point(4, 22)
        Me.tpWeather.Name = "tpWeather"
        Me.tpWeather.Padding = New System.Windows.Forms.Padding(3)
        Me.tpWeather.Size = New System.Drawing.Size(778, 466)
        Me.tpWeather.TabIndex = 2
        Me.tpWeather.Text = "Airport Weather / Navigation Information"
        '
        'cmdRefreshWeather
        '
        Me.cmdRefreshWeather.Location = New System.Drawing.Point(143, 368)
        Me.cmdRefreshWeather.Name = "cmdRefreshWeather"
        Me.cmdRefreshWeather.Size = New System.Drawing.Size(474, 21)
        Me.cmdRefreshWeather.TabIndex = 78
        Me.cmdRefreshWeather.Text = "Refresh Weather Data"
        Me.cmdRefreshWeather.UseVisualStyleBackColor = True
        '
        'txt_ArWeather
        '
        Me.txt_ArWeather.BackColor = System.Drawing.Color.White
        Me.txt_ArWeather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ArWeather.Location = New System.Drawing.Point(390, 174)
        Me.txt_ArWeather.Multiline = True
        Me.txt_ArWeather.Name = "txt_ArWeather"
        Me.txt_ArWeather.ReadOnly = True
        Me.txt_ArWeather.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_ArWeather.Size = New System.Drawing.Size(385, 188)
        Me.txt_ArWeather.TabIndex = 77
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.DimGray
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(390, 159)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(385, 16)
        Me.Label204.TabIndex = 76
        Me.Label204.Text = "ARRIVAL WEATHER INFORMATION"
        '
        'txt_ArNavaids
        '
        Me.txt_ArNavaids.BackColor = System.Drawing.Color.White
        Me.txt_ArNavaids.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ArNavaids.Location = New System.Drawing.Point(390, 50)
        Me.txt_ArNavaids.Multiline = True
        Me.txt_ArNavaids.Name = "txt_ArNavaids"
        Me.txt_ArNavaids.ReadOnly = True
        Me.txt_ArNavaids.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_ArNavaids.Size = New System.Drawing.Size(385, 110)
        Me.txt_ArNavaids.TabIndex = 75
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.DimGray
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.Location = New System.Drawing.Point(390, 35)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(385, 16)
        Me.Label205.TabIndex = 74
        Me.Label205.Text = "RUNWAY / NAVAID INFORMATION"
        '
        'lbl_NavArAirport
        '
        Me.lbl_NavArAirport.BackColor = System.Drawing.Color.White
        Me.lbl_NavArAirport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_NavArAirport.ForeColor = System.Drawing.Color.Black
        Me.lbl_NavArAirport.Location = New System.Drawing.Point(530, 20)
        Me.lbl_NavArAirport.Name = "lbl_NavArAirport"
        Me.lbl_NavArAirport.Size = New System.Drawing.Size(245, 16)
        Me.lbl_NavArAirport.TabIndex = 73
        Me.lbl_NavArAirport.Text = "Flight Number:"
        Me.lbl_NavArAirport.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(390, 20)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(140, 16)
        Me.Label207.TabIndex = 72
        Me.Label207.Text = "Arrival Airport:"
        '
        'txt_DeWeather
        '
        Me.txt_DeWeather.BackColor = System.Drawing.Color.White
        Me.txt_DeWeather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_DeWeather.Location = New System.Drawing.Point(3, 174)
        Me.txt_DeWeather.Multiline = True
        Me.txt_DeWeather.Name = "txt_DeWeather"
        Me.txt_DeWeather.ReadOnly = True
        Me.txt_DeWeather.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_DeWeather.Size = New System.Drawing.Size(385, 188)
        Me.txt_DeWeather.TabIndex = 71
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.DimGray
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Location = New System.Drawing.Point(3, 159)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(385, 16)
        Me.Label203.TabIndex = 70
        Me.Label203.Text = "DEPARTURE WEATHER INFORMATION"
        '
        'txt_DeNavaids
        '
        Me.txt_DeNavaids.BackColor = System.Drawing.Color.White
        Me.txt_DeNavaids.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_DeNavaids.Location = New System.Drawing.Point(3, 50)
        Me.txt_DeNavaids.Multiline = True
        Me.txt_DeNavaids.Name = "txt_DeNavaids"
        Me.txt_DeNavaids.ReadOnly = True
        Me.txt_DeNavaids.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_DeNavaids.Size = New System.Drawing.Size(385, 110)
        Me.txt_DeNavaids.TabIndex = 69
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.DimGray
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Location = New System.Drawing.Point(3, 35)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(385, 16)
        Me.Label202.TabIndex = 68
        Me.Label202.Text = "RUNWAY / NAVAID INFORMATION"
        '
        'lbl_NavDeAirport
        '
        Me.lbl_NavDeAirport.BackColor = System.Drawing.Color.White
        Me.lbl_NavDeAirport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_NavDeAirport.ForeColor = System.Drawing.Color.Black
        Me.lbl_NavDeAirport.Location = New System.Drawing.Point(143, 20)
        Me.lbl_NavDeAirport.Name = "lbl_NavDeAirport"
        Me.lbl_NavDeAirport.Size = New System.Drawing.Size(245, 16)
        Me.lbl_NavDeAirport.TabIndex = 67
        Me.lbl_NavDeAirport.Text = "Flight Number:"
        Me.lbl_NavDeAirport.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(3, 20)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(140, 16)
        Me.Label201.TabIndex = 66
        Me.Label201.Text = "Departure Airport:"
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.SteelBlue
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label199.ForeColor = System.Drawing.Color.White
        Me.Label199.Location = New System.Drawing.Point(390, 4)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(385, 16)
        Me.Label199.TabIndex = 2
        Me.Label199.Text = "ARRIVAL AIRPORT INFORMATION"
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.SteelBlue
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(3, 4)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(385, 16)
        Me.Label198.TabIndex = 1
        Me.Label198.Text = "DEPARTURE AIRPORT INFORMATION"
        '
        'tpManifest
        '
        Me.tpManifest.BackColor = System.Drawing.Color.DimGray
        Me.tpManifest.Controls.Add(Me.GroupBox3)
        Me.tpManifest.Controls.Add(Me.GroupBox2)
        Me.tpManifest.Location = New System.Drawing.Point(4, 22)
        Me.tpManifest.Name = "tpManifest"
        Me.tpManifest.Padding = New System.Windows.Forms.Padding(3)
        Me.tpManifest.Size = New System.Drawing.Size(778, 466)
        Me.tpManifest.TabIndex = 3
        Me.tpManifest.Text = "Passenger / Cargo Manifest"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rtbCargo)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(398, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(370, 453)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " CARGO "
        '
        'rtbCargo
        '
        Me.rtbCargo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbCargo.Location = New System.Drawing.Point(10, 19)
        Me.rtbCargo.Name = "rtbCargo"
        Me.rtbCargo.ReadOnly = True
        Me.rtbCargo.Size = New System.Drawing.Size(350, 424)
        Me.rtbCargo.TabIndex = 1
        Me.rtbCargo.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rtbPass)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(370, 454)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " PASSENGERS "
        '
        'rtbPass
        '
        Me.rtbPass.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPass.Location = New System.Drawing.Point(9, 20)
        Me.rtbPass.Name = "rtbPass"
        Me.rtbPass.ReadOnly = True
        Me.rtbPass.Size = New System.Drawing.Size(350, 424)
        Me.rtbPass.TabIndex = 0
        Me.rtbPass.Text = ""
        '
        'cmdExitApp
        '
        Me.cmdExitApp.Location = New System.Drawing.Point(666, 24)
        Me.cmdExitApp.Name = "cmdExitApp"
        Me.cmdExitApp.Size = New System.Drawing.Size(125, 21)
        Me.cmdExitApp.TabIndex = 95
        Me.cmdExitApp.Text = "Exit/Logout of IXLETEC4"
        Me.cmdExitApp.UseVisualStyleBackColor = True
        '
        'pnlPreFlight
        '
        Me.pnlPreFlight.BackColor = System.Drawing.Color.Gray
        Me.pnlPreFlight.Controls.Add(Me.cmdCancelPreflight)
        Me.pnlPreFlight.Controls.Add(Me.lblPFSimDetected)
        Me.pnlPreFlight.Controls.Add(Me.Label91)
        Me.pnlPreFlight.Controls.Add(Me.cmdStartFlight)
        Me.pnlPreFlight.Controls.Add(Me.lblPFCorrectLocation)
        Me.pnlPreFlight.Controls.Add(Me.Label90)
        Me.pnlPreFlight.Controls.Add(Me.lblPFReadyToFly)
        Me.pnlPreFlight.Controls.Add(Me.Label92)
        Me.pnlPreFlight.Controls.Add(Me.txtPFComments)
        Me.pnlPreFlight.Controls.Add(Me.Label88)
        Me.pnlPreFlight.Controls.Add(Me.txtPFPreRoute)
        Me.pnlPreFlight.Controls.Add(Me.txtPFArWeather)
        Me.pnlPreFlight.Controls.Add(Me.Label80)
        Me.pnlPreFlight.Controls.Add(Me.txtPFDeWeather)
        Me.pnlPreFlight.Controls.Add(Me.Label87)
        Me.pnlPreFlight.Controls.Add(Me.Label85)
        Me.pnlPreFlight.Controls.Add(Me.lblPFSchType)
        Me.pnlPreFlight.Controls.Add(Me.Label82)
        Me.pnlPreFlight.Controls.Add(Me.lblPFCargo)
        Me.pnlPreFlight.Controls.Add(Me.Label86)
        Me.pnlPreFlight.Controls.Add(Me.lblPFEC)
        Me.pnlPreFlight.Controls.Add(Me.Label84)
        Me.pnlPreFlight.Controls.Add(Me.lblPFBC)
        Me.pnlPreFlight.Controls.Add(Me.Label78)
        Me.pnlPreFlight.Controls.Add(Me.lblPFFC)
        Me.pnlPreFlight.Controls.Add(Me.Label83)
        Me.pnlPreFlight.Controls.Add(Me.lblPFEstFuel)
        Me.pnlPreFlight.Controls.Add(Me.Label81)
        Me.pnlPreFlight.Controls.Add(Me.lblPFEstMiles)
        Me.pnlPreFlight.Controls.Add(Me.Label79)
        Me.pnlPreFlight.Controls.Add(Me.lblPFEstTime)
        Me.pnlPreFlight.Controls.Add(Me.Label77)
        Me.pnlPreFlight.Controls.Add(Me.lblPFArriveTime)
        Me.pnlPreFlight.Controls.Add(Me.Label64)
        Me.pnlPreFlight.Controls.Add(Me.lblPFServiceTo)
        Me.pnlPreFlight.Controls.Add(Me.Label76)
        Me.pnlPreFlight.Controls.Add(Me.lblPFDepartTime)
        Me.pnlPreFlight.Controls.Add(Me.Label51)
        Me.pnlPreFlight.Controls.Add(Me.lblPFServiceFrom)
        Me.pnlPreFlight.Controls.Add(Me.Label48)
        Me.pnlPreFlight.Controls.Add(Me.lblPFPilotName)
        Me.pnlPreFlight.Controls.Add(Me.Label35)
        Me.pnlPreFlight.Controls.Add(Me.lblPFPilotCallsign)
        Me.pnlPreFlight.Controls.Add(Me.Label46)
        Me.pnlPreFlight.Controls.Add(Me.lblPFAircraft)
        Me.pnlPreFlight.Controls.Add(Me.LabelPilot)
        Me.pnlPreFlight.Controls.Add(Me.lblPFFlightNumber)
        Me.pnlPreFlight.Controls.Add(Me.Label34)
        Me.pnlPreFlight.Controls.Add(Me.Label33)
        Me.pnlPreFlight.Location = New System.Drawing.Point(3, 47)
        Me.pnlPreFlight.Name = "pnlPreFlight"
        Me.pnlPreFlight.Size = New System.Drawing.Size(786, 493)
        Me.pnlPreFlight.TabIndex = 13
        '
        'cmdCancelPreflight
        '
        Me.cmdCancelPreflight.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdCancelPreflight.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelPreflight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdCancelPreflight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancelPreflight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelPreflight.Location = New System.Drawing.Point(546, 461)
        Me.cmdCancelPreflight.Name = "cmdCancelPreflight"
        Me.cmdCancelPreflight.Size = New System.Drawing.Size(239, 28)
        Me.cmdCancelPreflight.TabIndex = 51
        Me.cmdCancelPreflight.Text = "Cancel This Flight"
        Me.cmdCancelPreflight.UseVisualStyleBackColor = False
        '
        'lblPFSimDetected
        '
        Me.lblPFSimDetected.BackColor = System.Drawing.Color.White
        Me.lblPFSimDetected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFSimDetected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFSimDetected.ForeColor = System.Drawing.Color.Red
        Me.lblPFSimDetected.Location = New System.Drawing.Point(243, 430)
        Me.lblPFSimDetected.Name = "lblPFSimDetected"
        Me.lblPFSimDetected.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFSimDetected.Size = New System.Drawing.Size(96, 21)
        Me.lblPFSimDetected.TabIndex = 50
        Me.lblPFSimDetected.Text = "NO"
        Me.lblPFSimDetected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.DimGray
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(5, 430)
        Me.Label91.Name = "Label91"
        Me.Label91.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label91.Size = New System.Drawing.Size(239, 21)
        Me.Label91.TabIndex = 49
        Me.Label91.Text = "FLIGHT SIM DETECTED:"
        '
        'cmdStartFlight
        '
        Me.cmdStartFlight.BackColor = System.Drawing.Color.LightGray
        Me.cmdStartFlight.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdStartFlight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdStartFlight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStartFlight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStartFlight.Location = New System.Drawing.Point(546, 432)
        Me.cmdStartFlight.Name = "cmdStartFlight"
        Me.cmdStartFlight.Size = New System.Drawing.Size(239, 28)
        Me.cmdStartFlight.TabIndex = 48
        Me.cmdStartFlight.Text = "Continue Preflight"
        Me.cmdStartFlight.UseVisualStyleBackColor = False
        '
        'lblPFCorrectLocation
        '
        Me.lblPFCorrectLocation.BackColor = System.Drawing.Color.White
        Me.lblPFCorrectLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFCorrectLocation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFCorrectLocation.ForeColor = System.Drawing.Color.Red
        Me.lblPFCorrectLocation.Location = New System.Drawing.Point(243, 470)
        Me.lblPFCorrectLocation.Name = "lblPFCorrectLocation"
        Me.lblPFCorrectLocation.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFCorrectLocation.Size = New System.Drawing.Size(96, 21)
        Me.lblPFCorrectLocation.TabIndex = 47
        Me.lblPFCorrectLocation.Text = "NO"
        Me.lblPFCorrectLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.DimGray
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(5, 470)
        Me.Label90.Name = "Label90"
        Me.Label90.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label90.Size = New System.Drawing.Size(239, 21)
        Me.Label90.TabIndex = 46
        Me.Label90.Text = "AIRCRAFT AT DEPARTURE LOCATION:"
        '
        'lblPFReadyToFly
        '
        Me.lblPFReadyToFly.BackColor = System.Drawing.Color.White
        Me.lblPFReadyToFly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFReadyToFly.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFReadyToFly.ForeColor = System.Drawing.Color.Red
        Me.lblPFReadyToFly.Location = New System.Drawing.Point(243, 450)
        Me.lblPFReadyToFly.Name = "lblPFReadyToFly"
        Me.lblPFReadyToFly.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFReadyToFly.Size = New System.Drawing.Size(96, 21)
        Me.lblPFReadyToFly.TabIndex = 45
        Me.lblPFReadyToFly.Text = "NO"
        Me.lblPFReadyToFly.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.DimGray
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(5, 450)
        Me.Label92.Name = "Label92"
        Me.Label92.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label92.Size = New System.Drawing.Size(239, 21)
        Me.Label92.TabIndex = 44
        Me.Label92.Text = "AIRCRAFT READY TO FLY:"
        '
        'txtPFComments
        '
        Me.txtPFComments.BackColor = System.Drawing.Color.White
        Me.txtPFComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPFComments.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFComments.Location = New System.Drawing.Point(523, 314)
        Me.txtPFComments.Multiline = True
        Me.txtPFComments.Name = "txtPFComments"
        Me.txtPFComments.ReadOnly = True
        Me.txtPFComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPFComments.Size = New System.Drawing.Size(262, 115)
        Me.txtPFComments.TabIndex = 43
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.LightGray
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(523, 294)
        Me.Label88.Name = "Label88"
        Me.Label88.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label88.Size = New System.Drawing.Size(262, 21)
        Me.Label88.TabIndex = 42
        Me.Label88.Text = "VA ROUTE COMMENTS:"
        '
        'txtPFPreRoute
        '
        Me.txtPFPreRoute.BackColor = System.Drawing.Color.White
        Me.txtPFPreRoute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPFPreRoute.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFPreRoute.Location = New System.Drawing.Point(523, 187)
        Me.txtPFPreRoute.Multiline = True
        Me.txtPFPreRoute.Name = "txtPFPreRoute"
        Me.txtPFPreRoute.ReadOnly = True
        Me.txtPFPreRoute.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPFPreRoute.Size = New System.Drawing.Size(262, 109)
        Me.txtPFPreRoute.TabIndex = 41
        '
        'txtPFArWeather
        '
        Me.txtPFArWeather.BackColor = System.Drawing.Color.White
        Me.txtPFArWeather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPFArWeather.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFArWeather.Location = New System.Drawing.Point(5, 338)
        Me.txtPFArWeather.Multiline = True
        Me.txtPFArWeather.Name = "txtPFArWeather"
        Me.txtPFArWeather.ReadOnly = True
        Me.txtPFArWeather.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPFArWeather.Size = New System.Drawing.Size(519, 91)
        Me.txtPFArWeather.TabIndex = 40
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.LightGray
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(5, 318)
        Me.Label80.Name = "Label80"
        Me.Label80.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label80.Size = New System.Drawing.Size(519, 21)
        Me.Label80.TabIndex = 39
        Me.Label80.Text = "CURRENT WEATHER AT ARRIVAL LOCATION:"
        '
        'txtPFDeWeather
        '
        Me.txtPFDeWeather.BackColor = System.Drawing.Color.White
        Me.txtPFDeWeather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPFDeWeather.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFDeWeather.Location = New System.Drawing.Point(5, 228)
        Me.txtPFDeWeather.Multiline = True
        Me.txtPFDeWeather.Name = "txtPFDeWeather"
        Me.txtPFDeWeather.ReadOnly = True
        Me.txtPFDeWeather.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPFDeWeather.Size = New System.Drawing.Size(519, 91)
        Me.txtPFDeWeather.TabIndex = 38
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.LightGray
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(523, 167)
        Me.Label87.Name = "Label87"
        Me.Label87.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label87.Size = New System.Drawing.Size(262, 21)
        Me.Label87.TabIndex = 37
        Me.Label87.Text = "VA PREFERRED ROUTE:"
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.LightGray
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(5, 208)
        Me.Label85.Name = "Label85"
        Me.Label85.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label85.Size = New System.Drawing.Size(519, 21)
        Me.Label85.TabIndex = 36
        Me.Label85.Text = "CURRENT WEATHER AT DEPARTURE LOCATION:"
        '
        'lblPFSchType
        '
        Me.lblPFSchType.BackColor = System.Drawing.Color.White
        Me.lblPFSchType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFSchType.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFSchType.ForeColor = System.Drawing.Color.Black
        Me.lblPFSchType.Location = New System.Drawing.Point(523, 147)
        Me.lblPFSchType.Name = "lblPFSchType"
        Me.lblPFSchType.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFSchType.Size = New System.Drawing.Size(262, 21)
        Me.lblPFSchType.TabIndex = 35
        Me.lblPFSchType.Text = "SP - Scheduled Passenger"
        Me.lblPFSchType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.LightGray
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(523, 127)
        Me.Label82.Name = "Label82"
        Me.Label82.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label82.Size = New System.Drawing.Size(262, 21)
        Me.Label82.TabIndex = 34
        Me.Label82.Text = "SCHEDULE TYPE:"
        '
        'lblPFCargo
        '
        Me.lblPFCargo.BackColor = System.Drawing.Color.White
        Me.lblPFCargo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFCargo.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFCargo.ForeColor = System.Drawing.Color.Black
        Me.lblPFCargo.Location = New System.Drawing.Point(386, 187)
        Me.lblPFCargo.Name = "lblPFCargo"
        Me.lblPFCargo.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFCargo.Size = New System.Drawing.Size(138, 21)
        Me.lblPFCargo.TabIndex = 31
        Me.lblPFCargo.Text = "135264"
        Me.lblPFCargo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.LightGray
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(5, 187)
        Me.Label86.Name = "Label86"
        Me.Label86.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label86.Size = New System.Drawing.Size(382, 21)
        Me.Label86.TabIndex = 30
        Me.Label86.Text = "MAXIMUM CARGO INCLUDING PAX (lbs):"
        '
        'lblPFEC
        '
        Me.lblPFEC.BackColor = System.Drawing.Color.White
        Me.lblPFEC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFEC.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFEC.ForeColor = System.Drawing.Color.Black
        Me.lblPFEC.Location = New System.Drawing.Point(386, 167)
        Me.lblPFEC.Name = "lblPFEC"
        Me.lblPFEC.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFEC.Size = New System.Drawing.Size(138, 21)
        Me.lblPFEC.TabIndex = 29
        Me.lblPFEC.Text = "13 / 8"
        Me.lblPFEC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.LightGray
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(5, 167)
        Me.Label84.Name = "Label84"
        Me.Label84.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label84.Size = New System.Drawing.Size(382, 21)
        Me.Label84.TabIndex = 28
        Me.Label84.Text = "ECONOMY CLASS SEATS AVAILABLE:"
        '
        'lblPFBC
        '
        Me.lblPFBC.BackColor = System.Drawing.Color.White
        Me.lblPFBC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFBC.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFBC.ForeColor = System.Drawing.Color.Black
        Me.lblPFBC.Location = New System.Drawing.Point(386, 147)
        Me.lblPFBC.Name = "lblPFBC"
        Me.lblPFBC.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFBC.Size = New System.Drawing.Size(138, 21)
        Me.lblPFBC.TabIndex = 27
        Me.lblPFBC.Text = "13 / 8"
        Me.lblPFBC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.LightGray
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(5, 147)
        Me.Label78.Name = "Label78"
        Me.Label78.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label78.Size = New System.Drawing.Size(382, 21)
        Me.Label78.TabIndex = 26
        Me.Label78.Text = "BUSINESS CLASS SEATS AVAILABLE:"
        '
        'lblPFFC
        '
        Me.lblPFFC.BackColor = System.Drawing.Color.White
        Me.lblPFFC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFFC.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFFC.ForeColor = System.Drawing.Color.Black
        Me.lblPFFC.Location = New System.Drawing.Point(386, 127)
        Me.lblPFFC.Name = "lblPFFC"
        Me.lblPFFC.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFFC.Size = New System.Drawing.Size(138, 21)
        Me.lblPFFC.TabIndex = 25
        Me.lblPFFC.Text = "13 / 8"
        Me.lblPFFC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.LightGray
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(5, 127)
        Me.Label83.Name = "Label83"
        Me.Label83.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label83.Size = New System.Drawing.Size(382, 21)
        Me.Label83.TabIndex = 24
        Me.Label83.Text = "FIRST CLASS SEATS AVAILABLE:"
        '
        'lblPFEstFuel
        '
        Me.lblPFEstFuel.BackColor = System.Drawing.Color.White
        Me.lblPFEstFuel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFEstFuel.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFEstFuel.ForeColor = System.Drawing.Color.Black
        Me.lblPFEstFuel.Location = New System.Drawing.Point(689, 106)
        Me.lblPFEstFuel.Name = "lblPFEstFuel"
        Me.lblPFEstFuel.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFEstFuel.Size = New System.Drawing.Size(96, 21)
        Me.lblPFEstFuel.TabIndex = 23
        Me.lblPFEstFuel.Text = "N/A"
        Me.lblPFEstFuel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.LightGray
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(523, 106)
        Me.Label81.Name = "Label81"
        Me.Label81.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label81.Size = New System.Drawing.Size(167, 21)
        Me.Label81.TabIndex = 22
        Me.Label81.Text = "EST. FUEL BURN (lbs):"
        '
        'lblPFEstMiles
        '
        Me.lblPFEstMiles.BackColor = System.Drawing.Color.White
        Me.lblPFEstMiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFEstMiles.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFEstMiles.ForeColor = System.Drawing.Color.Black
        Me.lblPFEstMiles.Location = New System.Drawing.Point(386, 106)
        Me.lblPFEstMiles.Name = "lblPFEstMiles"
        Me.lblPFEstMiles.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFEstMiles.Size = New System.Drawing.Size(138, 21)
        Me.lblPFEstMiles.TabIndex = 21
        Me.lblPFEstMiles.Text = "1152"
        Me.lblPFEstMiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.LightGray
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(243, 106)
        Me.Label79.Name = "Label79"
        Me.Label79.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label79.Size = New System.Drawing.Size(144, 21)
        Me.Label79.TabIndex = 20
        Me.Label79.Text = "EST. FLIGHT MILES:"
        '
        'lblPFEstTime
        '
        Me.lblPFEstTime.BackColor = System.Drawing.Color.White
        Me.lblPFEstTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFEstTime.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFEstTime.ForeColor = System.Drawing.Color.Black
        Me.lblPFEstTime.Location = New System.Drawing.Point(124, 106)
        Me.lblPFEstTime.Name = "lblPFEstTime"
        Me.lblPFEstTime.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFEstTime.Size = New System.Drawing.Size(120, 21)
        Me.lblPFEstTime.TabIndex = 19
        Me.lblPFEstTime.Text = "4.5 hrs"
        Me.lblPFEstTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.LightGray
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(5, 106)
        Me.Label77.Name = "Label77"
        Me.Label77.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label77.Size = New System.Drawing.Size(120, 21)
        Me.Label77.TabIndex = 18
        Me.Label77.Text = "EST. FLIGHT TIME"
        '
        'lblPFArriveTime
        '
        Me.lblPFArriveTime.BackColor = System.Drawing.Color.White
        Me.lblPFArriveTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFArriveTime.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFArriveTime.ForeColor = System.Drawing.Color.Black
        Me.lblPFArriveTime.Location = New System.Drawing.Point(689, 85)
        Me.lblPFArriveTime.Name = "lblPFArriveTime"
        Me.lblPFArriveTime.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFArriveTime.Size = New System.Drawing.Size(96, 21)
        Me.lblPFArriveTime.TabIndex = 17
        Me.lblPFArriveTime.Text = "22:13"
        Me.lblPFArriveTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.LightGray
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(523, 85)
        Me.Label64.Name = "Label64"
        Me.Label64.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label64.Size = New System.Drawing.Size(167, 21)
        Me.Label64.TabIndex = 16
        Me.Label64.Text = "SCHEDULED ARRIVE TIME:"
        '
        'lblPFServiceTo
        '
        Me.lblPFServiceTo.BackColor = System.Drawing.Color.White
        Me.lblPFServiceTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFServiceTo.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFServiceTo.ForeColor = System.Drawing.Color.Black
        Me.lblPFServiceTo.Location = New System.Drawing.Point(124, 85)
        Me.lblPFServiceTo.Name = "lblPFServiceTo"
        Me.lblPFServiceTo.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFServiceTo.Size = New System.Drawing.Size(400, 21)
        Me.lblPFServiceTo.TabIndex = 15
        Me.lblPFServiceTo.Text = "KBOS - Boston Logan Intl"
        Me.lblPFServiceTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.LightGray
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(5, 85)
        Me.Label76.Name = "Label76"
        Me.Label76.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label76.Size = New System.Drawing.Size(120, 21)
        Me.Label76.TabIndex = 14
        Me.Label76.Text = "SERVICE TO:"
        '
        'lblPFDepartTime
        '
        Me.lblPFDepartTime.BackColor = System.Drawing.Color.White
        Me.lblPFDepartTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFDepartTime.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFDepartTime.ForeColor = System.Drawing.Color.Black
        Me.lblPFDepartTime.Location = New System.Drawing.Point(689, 65)
        Me.lblPFDepartTime.Name = "lblPFDepartTime"
        Me.lblPFDepartTime.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFDepartTime.Size = New System.Drawing.Size(96, 21)
        Me.lblPFDepartTime.TabIndex = 13
        Me.lblPFDepartTime.Text = "18:54"
        Me.lblPFDepartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightGray
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(523, 65)
        Me.Label51.Name = "Label51"
        Me.Label51.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label51.Size = New System.Drawing.Size(167, 21)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "SCHEDULED DEPART TIME:"
        '
        'lblPFServiceFrom
        '
        Me.lblPFServiceFrom.BackColor = System.Drawing.Color.White
        Me.lblPFServiceFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFServiceFrom.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFServiceFrom.ForeColor = System.Drawing.Color.Black
        Me.lblPFServiceFrom.Location = New System.Drawing.Point(124, 65)
        Me.lblPFServiceFrom.Name = "lblPFServiceFrom"
        Me.lblPFServiceFrom.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFServiceFrom.Size = New System.Drawing.Size(400, 21)
        Me.lblPFServiceFrom.TabIndex = 11
        Me.lblPFServiceFrom.Text = "KATL - Hartsfield Atlanta Intl"
        Me.lblPFServiceFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightGray
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(5, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label48.Size = New System.Drawing.Size(120, 21)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "SERVICE FROM:"
        '
        'lblPFPilotName
        '
        Me.lblPFPilotName.BackColor = System.Drawing.Color.White
        Me.lblPFPilotName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFPilotName.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
