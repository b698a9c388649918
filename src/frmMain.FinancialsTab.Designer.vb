Imports System.Math
Imports System.Data.OleDb
Imports Microsoft.Win32
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Designer"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(390, 187)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(140, 16)
        Me.Label124.TabIndex = 35
        Me.Label124.Text = "Block In Time:"
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.LightSalmon
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(390, 172)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(140, 16)
        Me.Label125.TabIndex = 34
        Me.Label125.Text = "Block On Time:"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.LightSalmon
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(390, 157)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(140, 16)
        Me.Label126.TabIndex = 33
        Me.Label126.Text = "Block Off Time:"
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.LightSalmon
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(390, 142)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(140, 16)
        Me.Label123.TabIndex = 32
        Me.Label123.Text = "Block Out Time:"
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.LightGray
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(390, 125)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(140, 16)
        Me.Label122.TabIndex = 31
        Me.Label122.Text = "Fuel Burned (lbs):"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.LightGray
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(390, 110)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(140, 16)
        Me.Label121.TabIndex = 30
        Me.Label121.Text = "Fuel Loaded (lbs):"
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.LightGray
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(390, 95)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(140, 16)
        Me.Label120.TabIndex = 29
        Me.Label120.Text = "Cargo Loaded (lbs):"
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.LightGray
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(390, 80)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(140, 16)
        Me.Label119.TabIndex = 28
        Me.Label119.Text = "Total Souls On Board:"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.LightGray
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(390, 65)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(140, 16)
        Me.Label118.TabIndex = 27
        Me.Label118.Text = "EC Seats / PAX Onboard:"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.LightGray
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(390, 50)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(140, 16)
        Me.Label117.TabIndex = 26
        Me.Label117.Text = "BC Seats / PAX Onboard:"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.LightGray
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(390, 35)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(140, 16)
        Me.Label116.TabIndex = 25
        Me.Label116.Text = "FC Seats / PAX Onboard:"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.LightGray
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(390, 20)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(140, 16)
        Me.Label113.TabIndex = 24
        Me.Label113.Text = "Aircraft Loaded In Sim:"
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(390, 4)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(385, 16)
        Me.Label112.TabIndex = 23
        Me.Label112.Text = "ACARS DATA"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(1, 341)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(140, 16)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "Assigned Aircraft:"
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(1, 326)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(140, 16)
        Me.Label115.TabIndex = 21
        Me.Label115.Text = "Aircraft Registration:"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(2, 155)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(140, 16)
        Me.Label111.TabIndex = 20
        Me.Label111.Text = "Is Dispatched Flight:"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(2, 140)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(140, 16)
        Me.Label110.TabIndex = 19
        Me.Label110.Text = "Is Booked Flight:"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(1, 293)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(140, 16)
        Me.Label109.TabIndex = 18
        Me.Label109.Text = "Pilot Account Balance:"
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(1, 278)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(140, 16)
        Me.Label108.TabIndex = 17
        Me.Label108.Text = "Pilot Account Number:"
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(1, 263)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(140, 16)
        Me.Label107.TabIndex = 16
        Me.Label107.Text = "Pilot Total Hours:"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(1, 248)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(140, 16)
        Me.Label106.TabIndex = 15
        Me.Label106.Text = "Pilot Hours This Month:"
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(1, 233)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(140, 16)
        Me.Label105.TabIndex = 14
        Me.Label105.Text = "Pilot Hourly Pay:"
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(1, 218)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(140, 16)
        Me.Label104.TabIndex = 13
        Me.Label104.Text = "Pilot Rank:"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(1, 203)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(140, 16)
        Me.Label103.TabIndex = 12
        Me.Label103.Text = "Pilot Name:"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(1, 188)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(140, 16)
        Me.Label102.TabIndex = 11
        Me.Label102.Text = "Pilot Callsign:"
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.SteelBlue
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(1, 172)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(385, 16)
        Me.Label101.TabIndex = 10
        Me.Label101.Text = "PILOT INFORMATION"
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(2, 125)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(140, 16)
        Me.Label100.TabIndex = 9
        Me.Label100.Text = "Schedule Type:"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(2, 110)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(140, 16)
        Me.Label99.TabIndex = 8
        Me.Label99.Text = "Estimated Flight Miles:"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(2, 95)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(140, 16)
        Me.Label98.TabIndex = 7
        Me.Label98.Text = "Estimated Flight Time:"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(2, 80)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(140, 16)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "Scheduled Arrive Time:"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(2, 65)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(140, 16)
        Me.Label96.TabIndex = 5
        Me.Label96.Text = "Service To:"
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(2, 50)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(140, 16)
        Me.Label95.TabIndex = 4
        Me.Label95.Text = "Scheduled Depart Time:"
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(2, 35)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(140, 16)
        Me.Label94.TabIndex = 3
        Me.Label94.Text = "Service From:"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(2, 20)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(140, 16)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "Flight Number:"
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.SteelBlue
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(1, 310)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(385, 16)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "AIRCRAFT INFORMATION"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.SteelBlue
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(2, 4)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(385, 16)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "SCHEDULED FLIGHT INFORMATION"
        '
        'tpFinancials
        '
        Me.tpFinancials.BackColor = System.Drawing.Color.DimGray
        Me.tpFinancials.Controls.Add(Me.txt_Dynamics)
        Me.tpFinancials.Controls.Add(Me.Label139)
        Me.tpFinancials.Controls.Add(Me.lbl_PilotPay)
        Me.tpFinancials.Controls.Add(Me.Label197)
        Me.tpFinancials.Controls.Add(Me.lbl_FlightNet)
        Me.tpFinancials.Controls.Add(Me.lbl_FlightNetHdr)
        Me.tpFinancials.Controls.Add(Me.Label194)
        Me.tpFinancials.Controls.Add(Me.lbl_TotalExpense)
        Me.tpFinancials.Controls.Add(Me.lbl_WaybillTax)
        Me.tpFinancials.Controls.Add(Me.lbl_FacilityFee)
        Me.tpFinancials.Controls.Add(Me.lbl_SecurityFee)
        Me.tpFinancials.Controls.Add(Me.Label186)
        Me.tpFinancials.Controls.Add(Me.Label187)
        Me.tpFinancials.Controls.Add(Me.Label188)
        Me.tpFinancials.Controls.Add(Me.Label189)
        Me.tpFinancials.Controls.Add(Me.lbl_SegmentTax)
        Me.tpFinancials.Controls.Add(Me.lbl_FareTax)
        Me.tpFinancials.Controls.Add(Me.Label192)
        Me.tpFinancials.Controls.Add(Me.Label193)
        Me.tpFinancials.Controls.Add(Me.lbl_Transport)
        Me.tpFinancials.Controls.Add(Me.lbl_Other)
        Me.tpFinancials.Controls.Add(Me.lbl_Util)
        Me.tpFinancials.Controls.Add(Me.lbl_Advert)
        Me.tpFinancials.Controls.Add(Me.Label170)
        Me.tpFinancials.Controls.Add(Me.Label171)
        Me.tpFinancials.Controls.Add(Me.Label172)
        Me.tpFinancials.Controls.Add(Me.Label173)
        Me.tpFinancials.Controls.Add(Me.lbl_Commun)
        Me.tpFinancials.Controls.Add(Me.lbl_Commish)
        Me.tpFinancials.Controls.Add(Me.lbl_NonACInsur)
        Me.tpFinancials.Controls.Add(Me.lbl_ACInsur)
        Me.tpFinancials.Controls.Add(Me.Label178)
        Me.tpFinancials.Controls.Add(Me.Label179)
        Me.tpFinancials.Controls.Add(Me.Label180)
        Me.tpFinancials.Controls.Add(Me.Label181)
        Me.tpFinancials.Controls.Add(Me.lbl_Maintenance)
        Me.tpFinancials.Controls.Add(Me.lbl_LandingFees)
        Me.tpFinancials.Controls.Add(Me.lbl_FoodBev)
        Me.tpFinancials.Controls.Add(Me.lbl_Proserv)
        Me.tpFinancials.Controls.Add(Me.Label162)
        Me.tpFinancials.Controls.Add(Me.Label163)
        Me.tpFinancials.Controls.Add(Me.Label164)
        Me.tpFinancials.Controls.Add(Me.Label165)
        Me.tpFinancials.Controls.Add(Me.lbl_Terminal)
        Me.tpFinancials.Controls.Add(Me.lbl_Airframe)
        Me.tpFinancials.Controls.Add(Me.lbl_Labor)
        Me.tpFinancials.Controls.Add(Me.lbl_FuelCost)
        Me.tpFinancials.Controls.Add(Me.Label143)
        Me.tpFinancials.Controls.Add(Me.Label149)
        Me.tpFinancials.Controls.Add(Me.Label150)
        Me.tpFinancials.Controls.Add(Me.Label151)
        Me.tpFinancials.Controls.Add(Me.lbl_TotalRevenue)
        Me.tpFinancials.Controls.Add(Me.lbl_CRev)
        Me.tpFinancials.Controls.Add(Me.lbl_ECRev)
        Me.tpFinancials.Controls.Add(Me.lbl_BCRev)
        Me.tpFinancials.Controls.Add(Me.lbl_FCRev)
        Me.tpFinancials.Controls.Add(Me.Label154)
        Me.tpFinancials.Controls.Add(Me.Label155)
        Me.tpFinancials.Controls.Add(Me.Label156)
        Me.tpFinancials.Controls.Add(Me.Label157)
        Me.tpFinancials.Controls.Add(Me.Label158)
        Me.tpFinancials.Controls.Add(Me.Label159)
        Me.tpFinancials.Location = New System.Drawing.Point(4, 22)
        Me.tpFinancials.Name = "tpFinancials"
        Me.tpFinancials.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFinancials.Size = New System.Drawing.Size(778, 466)
        Me.tpFinancials.TabIndex = 1
        Me.tpFinancials.Text = "Flight Financial Data / Dynamics"
        '
        'txt_Dynamics
        '
        Me.txt_Dynamics.BackColor = System.Drawing.Color.White
        Me.txt_Dynamics.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Dynamics.Location = New System.Drawing.Point(3, 112)
        Me.txt_Dynamics.Multiline = True
        Me.txt_Dynamics.Name = "txt_Dynamics"
        Me.txt_Dynamics.ReadOnly = True
        Me.txt_Dynamics.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Dynamics.Size = New System.Drawing.Size(383, 276)
        Me.txt_Dynamics.TabIndex = 124
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Firebrick
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(3, 96)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(385, 16)
        Me.Label139.TabIndex = 123
        Me.Label139.Text = "FLIGHT DYNAMICS:"
        '
        'lbl_PilotPay
        '
        Me.lbl_PilotPay.BackColor = System.Drawing.Color.White
        Me.lbl_PilotPay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotPay.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotPay.Location = New System.Drawing.Point(529, 334)
        Me.lbl_PilotPay.Name = "lbl_PilotPay"
        Me.lbl_PilotPay.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotPay.TabIndex = 122
        Me.lbl_PilotPay.Text = "Flight Number:"
        Me.lbl_PilotPay.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.PeachPuff
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(389, 334)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(140, 16)
        Me.Label197.TabIndex = 121
        Me.Label197.Text = "Pilot Pay:"
        '
        'lbl_FlightNet
        '
        Me.lbl_FlightNet.BackColor = System.Drawing.Color.White
        Me.lbl_FlightNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FlightNet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FlightNet.ForeColor = System.Drawing.Color.Black
        Me.lbl_FlightNet.Location = New System.Drawing.Point(529, 372)
        Me.lbl_FlightNet.Name = "lbl_FlightNet"
        Me.lbl_FlightNet.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FlightNet.TabIndex = 120
        Me.lbl_FlightNet.Text = "Flight Number:"
        Me.lbl_FlightNet.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FlightNetHdr
        '
        Me.lbl_FlightNetHdr.BackColor = System.Drawing.Color.PeachPuff
        Me.lbl_FlightNetHdr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FlightNetHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FlightNetHdr.ForeColor = System.Drawing.Color.Black
        Me.lbl_FlightNetHdr.Location = New System.Drawing.Point(389, 372)
        Me.lbl_FlightNetHdr.Name = "lbl_FlightNetHdr"
        Me.lbl_FlightNetHdr.Size = New System.Drawing.Size(140, 16)
        Me.lbl_FlightNetHdr.TabIndex = 119
        Me.lbl_FlightNetHdr.Text = "Total Flight Net:"
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Firebrick
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label194.ForeColor = System.Drawing.Color.White
        Me.Label194.Location = New System.Drawing.Point(389, 3)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(385, 16)
        Me.Label194.TabIndex = 118
        Me.Label194.Text = "FLIGHT EXPENSES:"
        '
        'lbl_TotalExpense
        '
        Me.lbl_TotalExpense.BackColor = System.Drawing.Color.White
        Me.lbl_TotalExpense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_TotalExpense.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TotalExpense.ForeColor = System.Drawing.Color.Black
        Me.lbl_TotalExpense.Location = New System.Drawing.Point(529, 349)
        Me.lbl_TotalExpense.Name = "lbl_TotalExpense"
        Me.lbl_TotalExpense.Size = New System.Drawing.Size(245, 16)
        Me.lbl_TotalExpense.TabIndex = 117
        Me.lbl_TotalExpense.Text = "Flight Number:"
        Me.lbl_TotalExpense.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_WaybillTax
        '
        Me.lbl_WaybillTax.BackColor = System.Drawing.Color.White
        Me.lbl_WaybillTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_WaybillTax.ForeColor = System.Drawing.Color.Black
        Me.lbl_WaybillTax.Location = New System.Drawing.Point(529, 319)
        Me.lbl_WaybillTax.Name = "lbl_WaybillTax"
        Me.lbl_WaybillTax.Size = New System.Drawing.Size(245, 16)
        Me.lbl_WaybillTax.TabIndex = 116
        Me.lbl_WaybillTax.Text = "Flight Number:"
        Me.lbl_WaybillTax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FacilityFee
        '
        Me.lbl_FacilityFee.BackColor = System.Drawing.Color.White
        Me.lbl_FacilityFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FacilityFee.ForeColor = System.Drawing.Color.Black
        Me.lbl_FacilityFee.Location = New System.Drawing.Point(529, 304)
        Me.lbl_FacilityFee.Name = "lbl_FacilityFee"
        Me.lbl_FacilityFee.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FacilityFee.TabIndex = 115
        Me.lbl_FacilityFee.Text = "Flight Number:"
        Me.lbl_FacilityFee.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_SecurityFee
        '
        Me.lbl_SecurityFee.BackColor = System.Drawing.Color.White
        Me.lbl_SecurityFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_SecurityFee.ForeColor = System.Drawing.Color.Black
        Me.lbl_SecurityFee.Location = New System.Drawing.Point(529, 289)
        Me.lbl_SecurityFee.Name = "lbl_SecurityFee"
        Me.lbl_SecurityFee.Size = New System.Drawing.Size(245, 16)
        Me.lbl_SecurityFee.TabIndex = 114
        Me.lbl_SecurityFee.Text = "Flight Number:"
        Me.lbl_SecurityFee.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.PeachPuff
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label186.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(389, 349)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(140, 16)
        Me.Label186.TabIndex = 113
        Me.Label186.Text = "Total Expenses:"
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.PeachPuff
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(389, 319)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(140, 16)
        Me.Label187.TabIndex = 112
        Me.Label187.Text = "Cargo Waybill Tax:"
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.PeachPuff
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(389, 304)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(140, 16)
        Me.Label188.TabIndex = 111
        Me.Label188.Text = "Facility Fees:"
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.PeachPuff
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(389, 289)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(140, 16)
        Me.Label189.TabIndex = 110
        Me.Label189.Text = "International Security Fee:"
        '
        'lbl_SegmentTax
        '
        Me.lbl_SegmentTax.BackColor = System.Drawing.Color.White
        Me.lbl_SegmentTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_SegmentTax.ForeColor = System.Drawing.Color.Black
        Me.lbl_SegmentTax.Location = New System.Drawing.Point(529, 274)
        Me.lbl_SegmentTax.Name = "lbl_SegmentTax"
        Me.lbl_SegmentTax.Size = New System.Drawing.Size(245, 16)
        Me.lbl_SegmentTax.TabIndex = 109
        Me.lbl_SegmentTax.Text = "Flight Number:"
        Me.lbl_SegmentTax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FareTax
        '
        Me.lbl_FareTax.BackColor = System.Drawing.Color.White
        Me.lbl_FareTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FareTax.ForeColor = System.Drawing.Color.Black
        Me.lbl_FareTax.Location = New System.Drawing.Point(529, 259)
        Me.lbl_FareTax.Name = "lbl_FareTax"
        Me.lbl_FareTax.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FareTax.TabIndex = 108
        Me.lbl_FareTax.Text = "Flight Number:"
        Me.lbl_FareTax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.PeachPuff
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(389, 274)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(140, 16)
        Me.Label192.TabIndex = 107
        Me.Label192.Text = "Flight Segment Tax:"
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.PeachPuff
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(389, 259)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(140, 16)
        Me.Label193.TabIndex = 106
        Me.Label193.Text = "International Fare Tax:"
        '
        'lbl_Transport
        '
        Me.lbl_Transport.BackColor = System.Drawing.Color.White
        Me.lbl_Transport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Transport.ForeColor = System.Drawing.Color.Black
        Me.lbl_Transport.Location = New System.Drawing.Point(529, 244)
        Me.lbl_Transport.Name = "lbl_Transport"
        Me.lbl_Transport.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Transport.TabIndex = 105
        Me.lbl_Transport.Text = "Flight Number:"
        Me.lbl_Transport.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Other
        '
        Me.lbl_Other.BackColor = System.Drawing.Color.White
        Me.lbl_Other.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Other.ForeColor = System.Drawing.Color.Black
        Me.lbl_Other.Location = New System.Drawing.Point(529, 229)
        Me.lbl_Other.Name = "lbl_Other"
        Me.lbl_Other.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Other.TabIndex = 104
        Me.lbl_Other.Text = "Flight Number:"
        Me.lbl_Other.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Util
        '
        Me.lbl_Util.BackColor = System.Drawing.Color.White
        Me.lbl_Util.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Util.ForeColor = System.Drawing.Color.Black
        Me.lbl_Util.Location = New System.Drawing.Point(529, 214)
        Me.lbl_Util.Name = "lbl_Util"
        Me.lbl_Util.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Util.TabIndex = 103
        Me.lbl_Util.Text = "Flight Number:"
        Me.lbl_Util.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Advert
        '
        Me.lbl_Advert.BackColor = System.Drawing.Color.White
        Me.lbl_Advert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Advert.ForeColor = System.Drawing.Color.Black
        Me.lbl_Advert.Location = New System.Drawing.Point(529, 199)
        Me.lbl_Advert.Name = "lbl_Advert"
        Me.lbl_Advert.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Advert.TabIndex = 102
        Me.lbl_Advert.Text = "Flight Number:"
        Me.lbl_Advert.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.PeachPuff
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(389, 244)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(140, 16)
        Me.Label170.TabIndex = 101
        Me.Label170.Text = "Transportation Fees:"
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.PeachPuff
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(389, 229)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(140, 16)
        Me.Label171.TabIndex = 100
        Me.Label171.Text = "Other Operating Costs:"
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.PeachPuff
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Location = New System.Drawing.Point(389, 214)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(140, 16)
        Me.Label172.TabIndex = 99
        Me.Label172.Text = "Utilities:"
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.PeachPuff
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Location = New System.Drawing.Point(389, 199)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(140, 16)
        Me.Label173.TabIndex = 98
        Me.Label173.Text = "Advertising:"
        '
        'lbl_Commun
        '
        Me.lbl_Commun.BackColor = System.Drawing.Color.White
        Me.lbl_Commun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Commun.ForeColor = System.Drawing.Color.Black
        Me.lbl_Commun.Location = New System.Drawing.Point(529, 184)
        Me.lbl_Commun.Name = "lbl_Commun"
        Me.lbl_Commun.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Commun.TabIndex = 97
        Me.lbl_Commun.Text = "Flight Number:"
        Me.lbl_Commun.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Commish
        '
        Me.lbl_Commish.BackColor = System.Drawing.Color.White
        Me.lbl_Commish.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Commish.ForeColor = System.Drawing.Color.Black
        Me.lbl_Commish.Location = New System.Drawing.Point(529, 169)
        Me.lbl_Commish.Name = "lbl_Commish"
        Me.lbl_Commish.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Commish.TabIndex = 96
        Me.lbl_Commish.Text = "Flight Number:"
        Me.lbl_Commish.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_NonACInsur
        '
        Me.lbl_NonACInsur.BackColor = System.Drawing.Color.White
        Me.lbl_NonACInsur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_NonACInsur.ForeColor = System.Drawing.Color.Black
        Me.lbl_NonACInsur.Location = New System.Drawing.Point(529, 154)
        Me.lbl_NonACInsur.Name = "lbl_NonACInsur"
        Me.lbl_NonACInsur.Size = New System.Drawing.Size(245, 16)
        Me.lbl_NonACInsur.TabIndex = 95
        Me.lbl_NonACInsur.Text = "Flight Number:"
        Me.lbl_NonACInsur.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ACInsur
        '
        Me.lbl_ACInsur.BackColor = System.Drawing.Color.White
        Me.lbl_ACInsur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ACInsur.ForeColor = System.Drawing.Color.Black
        Me.lbl_ACInsur.Location = New System.Drawing.Point(529, 139)
        Me.lbl_ACInsur.Name = "lbl_ACInsur"
        Me.lbl_ACInsur.Size = New System.Drawing.Size(245, 16)
        Me.lbl_ACInsur.TabIndex = 94
        Me.lbl_ACInsur.Text = "Flight Number:"
        Me.lbl_ACInsur.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.PeachPuff
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(389, 184)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(140, 16)
        Me.Label178.TabIndex = 93
        Me.Label178.Text = "Communications:"
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.PeachPuff
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(389, 169)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(140, 16)
        Me.Label179.TabIndex = 92
        Me.Label179.Text = "Commissions:"
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.PeachPuff
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(389, 154)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(140, 16)
        Me.Label180.TabIndex = 91
        Me.Label180.Text = "Non-Aircraft Insurance:"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.PeachPuff
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(389, 139)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(140, 16)
        Me.Label181.TabIndex = 90
        Me.Label181.Text = "Aircraft Insurance:"
        '
        'lbl_Maintenance
        '
        Me.lbl_Maintenance.BackColor = System.Drawing.Color.White
        Me.lbl_Maintenance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Maintenance.ForeColor = System.Drawing.Color.Black
        Me.lbl_Maintenance.Location = New System.Drawing.Point(529, 124)
        Me.lbl_Maintenance.Name = "lbl_Maintenance"
        Me.lbl_Maintenance.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Maintenance.TabIndex = 89
        Me.lbl_Maintenance.Text = "Flight Number:"
        Me.lbl_Maintenance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_LandingFees
        '
        Me.lbl_LandingFees.BackColor = System.Drawing.Color.White
        Me.lbl_LandingFees.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_LandingFees.ForeColor = System.Drawing.Color.Black
        Me.lbl_LandingFees.Location = New System.Drawing.Point(529, 109)
        Me.lbl_LandingFees.Name = "lbl_LandingFees"
        Me.lbl_LandingFees.Size = New System.Drawing.Size(245, 16)
        Me.lbl_LandingFees.TabIndex = 88
        Me.lbl_LandingFees.Text = "Flight Number:"
        Me.lbl_LandingFees.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FoodBev
        '
        Me.lbl_FoodBev.BackColor = System.Drawing.Color.White
        Me.lbl_FoodBev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FoodBev.ForeColor = System.Drawing.Color.Black
        Me.lbl_FoodBev.Location = New System.Drawing.Point(529, 94)
        Me.lbl_FoodBev.Name = "lbl_FoodBev"
        Me.lbl_FoodBev.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FoodBev.TabIndex = 87
        Me.lbl_FoodBev.Text = "Flight Number:"
        Me.lbl_FoodBev.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Proserv
        '
        Me.lbl_Proserv.BackColor = System.Drawing.Color.White
        Me.lbl_Proserv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Proserv.ForeColor = System.Drawing.Color.Black
        Me.lbl_Proserv.Location = New System.Drawing.Point(529, 79)
        Me.lbl_Proserv.Name = "lbl_Proserv"
        Me.lbl_Proserv.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Proserv.TabIndex = 86
        Me.lbl_Proserv.Text = "Flight Number:"
        Me.lbl_Proserv.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.PeachPuff
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(389, 124)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(140, 16)
        Me.Label162.TabIndex = 85
        Me.Label162.Text = "Maintenance Costs:"
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.PeachPuff
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(389, 109)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(140, 16)
        Me.Label163.TabIndex = 84
        Me.Label163.Text = "Landing Fees:"
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.PeachPuff
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(389, 94)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(140, 16)
        Me.Label164.TabIndex = 83
        Me.Label164.Text = "Food and Beverage:"
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.PeachPuff
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(389, 79)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(140, 16)
        Me.Label165.TabIndex = 82
        Me.Label165.Text = "Professional Services:"
        '
        'lbl_Terminal
        '
        Me.lbl_Terminal.BackColor = System.Drawing.Color.White
        Me.lbl_Terminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Terminal.ForeColor = System.Drawing.Color.Black
        Me.lbl_Terminal.Location = New System.Drawing.Point(529, 64)
        Me.lbl_Terminal.Name = "lbl_Terminal"
        Me.lbl_Terminal.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Terminal.TabIndex = 81
        Me.lbl_Terminal.Text = "Flight Number:"
        Me.lbl_Terminal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Airframe
        '
        Me.lbl_Airframe.BackColor = System.Drawing.Color.White
        Me.lbl_Airframe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Airframe.ForeColor = System.Drawing.Color.Black
        Me.lbl_Airframe.Location = New System.Drawing.Point(529, 49)
        Me.lbl_Airframe.Name = "lbl_Airframe"
        Me.lbl_Airframe.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Airframe.TabIndex = 80
        Me.lbl_Airframe.Text = "Flight Number:"
        Me.lbl_Airframe.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Labor
        '
        Me.lbl_Labor.BackColor = System.Drawing.Color.White
        Me.lbl_Labor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Labor.ForeColor = System.Drawing.Color.Black
        Me.lbl_Labor.Location = New System.Drawing.Point(529, 34)
        Me.lbl_Labor.Name = "lbl_Labor"
        Me.lbl_Labor.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Labor.TabIndex = 79
        Me.lbl_Labor.Text = "Flight Number:"
        Me.lbl_Labor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FuelCost
        '
        Me.lbl_FuelCost.BackColor = System.Drawing.Color.White
        Me.lbl_FuelCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FuelCost.ForeColor = System.Drawing.Color.Black
        Me.lbl_FuelCost.Location = New System.Drawing.Point(529, 19)
        Me.lbl_FuelCost.Name = "lbl_FuelCost"
        Me.lbl_FuelCost.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FuelCost.TabIndex = 78
        Me.lbl_FuelCost.Text = "Flight Number:"
        Me.lbl_FuelCost.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.PeachPuff
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(389, 64)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(140, 16)
        Me.Label143.TabIndex = 77
        Me.Label143.Text = "Terminal Rents:"
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.PeachPuff
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(389, 49)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(140, 16)
        Me.Label149.TabIndex = 76
        Me.Label149.Text = "Airframe / Engine Parts:"
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.PeachPuff
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(389, 34)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(140, 16)
        Me.Label150.TabIndex = 75
        Me.Label150.Text = "Labor Expense:"
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.PeachPuff
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(389, 19)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(140, 16)
        Me.Label151.TabIndex = 74
        Me.Label151.Text = "Fuel Cost:"
        '
        'lbl_TotalRevenue
        '
        Me.lbl_TotalRevenue.BackColor = System.Drawing.Color.White
        Me.lbl_TotalRevenue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_TotalRevenue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TotalRevenue.ForeColor = System.Drawing.Color.Black
        Me.lbl_TotalRevenue.Location = New System.Drawing.Point(143, 79)
        Me.lbl_TotalRevenue.Name = "lbl_TotalRevenue"
        Me.lbl_TotalRevenue.Size = New System.Drawing.Size(245, 16)
        Me.lbl_TotalRevenue.TabIndex = 73
        Me.lbl_TotalRevenue.Text = "Flight Number:"
        Me.lbl_TotalRevenue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_CRev
        '
        Me.lbl_CRev.BackColor = System.Drawing.Color.White
        Me.lbl_CRev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_CRev.ForeColor = System.Drawing.Color.Black
        Me.lbl_CRev.Location = New System.Drawing.Point(143, 64)
        Me.lbl_CRev.Name = "lbl_CRev"
        Me.lbl_CRev.Size = New System.Drawing.Size(245, 16)
        Me.lbl_CRev.TabIndex = 72
        Me.lbl_CRev.Text = "Flight Number:"
        Me.lbl_CRev.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ECRev
        '
        Me.lbl_ECRev.BackColor = System.Drawing.Color.White
        Me.lbl_ECRev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

    End Sub
#End Region

End Class
