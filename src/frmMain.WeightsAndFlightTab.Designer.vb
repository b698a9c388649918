Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lbl_wecpax
        '
        Me.lbl_wecpax.ForeColor = System.Drawing.Color.White
        Me.lbl_wecpax.Location = New System.Drawing.Point(310, 153)
        Me.lbl_wecpax.Name = "lbl_wecpax"
        Me.lbl_wecpax.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wecpax.TabIndex = 99
        '
        'lbl_wbcpax
        '
        Me.lbl_wbcpax.AutoSize = True
        Me.lbl_wbcpax.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wbcpax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wbcpax.ForeColor = System.Drawing.Color.White
        Me.lbl_wbcpax.Location = New System.Drawing.Point(310, 130)
        Me.lbl_wbcpax.Name = "lbl_wbcpax"
        Me.lbl_wbcpax.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wbcpax.TabIndex = 98
        '
        'lbl_wfcpax
        '
        Me.lbl_wfcpax.AutoSize = True
        Me.lbl_wfcpax.BackColor = System.Drawing.Color.Transparent
        Me.lbl_wfcpax.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_wfcpax.ForeColor = System.Drawing.Color.White
        Me.lbl_wfcpax.Location = New System.Drawing.Point(310, 107)
        Me.lbl_wfcpax.Name = "lbl_wfcpax"
        Me.lbl_wfcpax.Size = New System.Drawing.Size(0, 18)
        Me.lbl_wfcpax.TabIndex = 97
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label166.Location = New System.Drawing.Point(13, 357)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(202, 18)
        Me.Label166.TabIndex = 96
        Me.Label166.Text = "Maximum Takeoff Weight:"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label161.Location = New System.Drawing.Point(13, 320)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(112, 18)
        Me.Label161.TabIndex = 95
        Me.Label161.Text = "Ramp Weight:"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label160.Location = New System.Drawing.Point(12, 185)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(178, 18)
        Me.Label160.TabIndex = 11
        Me.Label160.Text = "Aircraft Empty Weight:"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label153.Location = New System.Drawing.Point(13, 271)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(140, 18)
        Me.Label153.TabIndex = 10
        Me.Label153.Text = "Zero Fuel Weight:"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label152.Location = New System.Drawing.Point(13, 295)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(103, 18)
        Me.Label152.TabIndex = 9
        Me.Label152.Text = "Loaded Fuel:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label148.Location = New System.Drawing.Point(13, 235)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(114, 18)
        Me.Label148.TabIndex = 8
        Me.Label148.Text = "Cargo Weight:"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label147.Location = New System.Drawing.Point(12, 210)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(247, 18)
        Me.Label147.TabIndex = 7
        Me.Label147.Text = "Passenger and Baggage Weight:"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label146.Location = New System.Drawing.Point(12, 152)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(213, 18)
        Me.Label146.TabIndex = 6
        Me.Label146.Text = "Economy Class Passengers:"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label145.Location = New System.Drawing.Point(12, 129)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(213, 18)
        Me.Label145.TabIndex = 5
        Me.Label145.Text = "Business Class Passengers:"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label144.Location = New System.Drawing.Point(12, 106)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(182, 18)
        Me.Label144.TabIndex = 4
        Me.Label144.Text = "First Class Passengers:"
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(10, 28)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(769, 37)
        Me.Label140.TabIndex = 3
        Me.Label140.Text = "Here are the weights for this flight. You can now adjust your weights or change y" & _
            "our aircraft if needed in flight sim. Once you are ready click start flight butt" & _
            "on."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label61.Location = New System.Drawing.Point(10, 8)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(203, 18)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = "AIRCRAFT INFORMATION"
        '
        'tcACARS
        '
        Me.tcACARS.Controls.Add(Me.tpACARS)
        Me.tcACARS.Controls.Add(Me.tpFinancials)
        Me.tcACARS.Controls.Add(Me.tpWeather)
        Me.tcACARS.Controls.Add(Me.tpManifest)
        Me.tcACARS.Location = New System.Drawing.Point(4, 49)
        Me.tcACARS.Name = "tcACARS"
        Me.tcACARS.SelectedIndex = 0
        Me.tcACARS.Size = New System.Drawing.Size(786, 492)
        Me.tcACARS.TabIndex = 2
        '
        'tpACARS
        '
        Me.tpACARS.BackColor = System.Drawing.Color.DimGray
        Me.tpACARS.Controls.Add(Me.lbl_EmptyWeight)
        Me.tpACARS.Controls.Add(Me.lbl_MaxWeight)
        Me.tpACARS.Controls.Add(Me.Label141)
        Me.tpACARS.Controls.Add(Me.Label142)
        Me.tpACARS.Controls.Add(Me.lbl_FTBig)
        Me.tpACARS.Controls.Add(Me.lbl_Status)
        Me.tpACARS.Controls.Add(Me.lbl_GS)
        Me.tpACARS.Controls.Add(Me.lbl_Mach)
        Me.tpACARS.Controls.Add(Me.cmdCancelThisFlight)
        Me.tpACARS.Controls.Add(Me.lbl_IAS)
        Me.tpACARS.Controls.Add(Me.lbl_TAS)
        Me.tpACARS.Controls.Add(Me.lbl_Altitude)
        Me.tpACARS.Controls.Add(Me.lbl_Heading)
        Me.tpACARS.Controls.Add(Me.lbl_Longitude)
        Me.tpACARS.Controls.Add(Me.lbl_Latitude)
        Me.tpACARS.Controls.Add(Me.lbl_MilesLeft)
        Me.tpACARS.Controls.Add(Me.lbl_MilesFlown)
        Me.tpACARS.Controls.Add(Me.lbl_FlightTime)
        Me.tpACARS.Controls.Add(Me.lbl_TodaysDate)
        Me.tpACARS.Controls.Add(Me.lbl_BlockIn)
        Me.tpACARS.Controls.Add(Me.lbl_BlockOn)
        Me.tpACARS.Controls.Add(Me.lbl_BlockOff)
        Me.tpACARS.Controls.Add(Me.lbl_BlockOut)
        Me.tpACARS.Controls.Add(Me.lbl_FuelBurned)
        Me.tpACARS.Controls.Add(Me.lbl_FuelLoaded)
        Me.tpACARS.Controls.Add(Me.lbl_CargoLoaded)
        Me.tpACARS.Controls.Add(Me.lbl_TotalSouls)
        Me.tpACARS.Controls.Add(Me.lbl_EconomyClass)
        Me.tpACARS.Controls.Add(Me.lbl_BusinessClass)
        Me.tpACARS.Controls.Add(Me.lbl_FirstClass)
        Me.tpACARS.Controls.Add(Me.lbl_ACLoaded)
        Me.tpACARS.Controls.Add(Me.lbl_AircraftName)
        Me.tpACARS.Controls.Add(Me.lbl_AircraftTail)
        Me.tpACARS.Controls.Add(Me.lbl_PilotAcctBal)
        Me.tpACARS.Controls.Add(Me.lbl_PilotAcctNum)
        Me.tpACARS.Controls.Add(Me.lbl_PilotTotalHrs)
        Me.tpACARS.Controls.Add(Me.lbl_PilotMthHrs)
        Me.tpACARS.Controls.Add(Me.lbl_PilotSalary)
        Me.tpACARS.Controls.Add(Me.lbl_PilotRank)
        Me.tpACARS.Controls.Add(Me.lbl_PilotName)
        Me.tpACARS.Controls.Add(Me.lbl_Callsign)
        Me.tpACARS.Controls.Add(Me.lbl_IsDispatched)
        Me.tpACARS.Controls.Add(Me.lbl_IsBooked)
        Me.tpACARS.Controls.Add(Me.lbl_SchType)
        Me.tpACARS.Controls.Add(Me.lbl_EstFltMiles)
        Me.tpACARS.Controls.Add(Me.lbl_EstFltTime)
        Me.tpACARS.Controls.Add(Me.lbl_ArriveTime)
        Me.tpACARS.Controls.Add(Me.lbl_ServiceTo)
        Me.tpACARS.Controls.Add(Me.lbl_DepartTime)
        Me.tpACARS.Controls.Add(Me.lbl_ServiceFrom)
        Me.tpACARS.Controls.Add(Me.lbl_FlightNumber)
        Me.tpACARS.Controls.Add(Me.Label136)
        Me.tpACARS.Controls.Add(Me.Label137)
        Me.tpACARS.Controls.Add(Me.Label138)
        Me.tpACARS.Controls.Add(Me.Label133)
        Me.tpACARS.Controls.Add(Me.Label134)
        Me.tpACARS.Controls.Add(Me.Label135)
        Me.tpACARS.Controls.Add(Me.Label130)
        Me.tpACARS.Controls.Add(Me.Label131)
        Me.tpACARS.Controls.Add(Me.Label132)
        Me.tpACARS.Controls.Add(Me.Label127)
        Me.tpACARS.Controls.Add(Me.Label128)
        Me.tpACARS.Controls.Add(Me.Label129)
        Me.tpACARS.Controls.Add(Me.Label124)
        Me.tpACARS.Controls.Add(Me.Label125)
        Me.tpACARS.Controls.Add(Me.Label126)
        Me.tpACARS.Controls.Add(Me.Label123)
        Me.tpACARS.Controls.Add(Me.Label122)
        Me.tpACARS.Controls.Add(Me.Label121)
        Me.tpACARS.Controls.Add(Me.Label120)
        Me.tpACARS.Controls.Add(Me.Label119)
        Me.tpACARS.Controls.Add(Me.Label118)
        Me.tpACARS.Controls.Add(Me.Label117)
        Me.tpACARS.Controls.Add(Me.Label116)
        Me.tpACARS.Controls.Add(Me.Label113)
        Me.tpACARS.Controls.Add(Me.Label112)
        Me.tpACARS.Controls.Add(Me.Label114)
        Me.tpACARS.Controls.Add(Me.Label115)
        Me.tpACARS.Controls.Add(Me.Label111)
        Me.tpACARS.Controls.Add(Me.Label110)
        Me.tpACARS.Controls.Add(Me.Label109)
        Me.tpACARS.Controls.Add(Me.Label108)
        Me.tpACARS.Controls.Add(Me.Label107)
        Me.tpACARS.Controls.Add(Me.Label106)
        Me.tpACARS.Controls.Add(Me.Label105)
        Me.tpACARS.Controls.Add(Me.Label104)
        Me.tpACARS.Controls.Add(Me.Label103)
        Me.tpACARS.Controls.Add(Me.Label102)
        Me.tpACARS.Controls.Add(Me.Label101)
        Me.tpACARS.Controls.Add(Me.Label100)
        Me.tpACARS.Controls.Add(Me.Label99)
        Me.tpACARS.Controls.Add(Me.Label98)
        Me.tpACARS.Controls.Add(Me.Label97)
        Me.tpACARS.Controls.Add(Me.Label96)
        Me.tpACARS.Controls.Add(Me.Label95)
        Me.tpACARS.Controls.Add(Me.Label94)
        Me.tpACARS.Controls.Add(Me.Label93)
        Me.tpACARS.Controls.Add(Me.Label89)
        Me.tpACARS.Controls.Add(Me.Label65)
        Me.tpACARS.Location = New System.Drawing.Point(4, 22)
        Me.tpACARS.Name = "tpACARS"
        Me.tpACARS.Padding = New System.Windows.Forms.Padding(3)
        Me.tpACARS.Size = New System.Drawing.Size(778, 466)
        Me.tpACARS.TabIndex = 0
        Me.tpACARS.Text = "Flight ACARS Data"
        '
        'lbl_EmptyWeight
        '
        Me.lbl_EmptyWeight.BackColor = System.Drawing.Color.White
        Me.lbl_EmptyWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_EmptyWeight.ForeColor = System.Drawing.Color.Black
        Me.lbl_EmptyWeight.Location = New System.Drawing.Point(141, 371)
        Me.lbl_EmptyWeight.Name = "lbl_EmptyWeight"
        Me.lbl_EmptyWeight.Size = New System.Drawing.Size(245, 16)
        Me.lbl_EmptyWeight.TabIndex = 95
        Me.lbl_EmptyWeight.Text = "Flight Number:"
        Me.lbl_EmptyWeight.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_MaxWeight
        '
        Me.lbl_MaxWeight.BackColor = System.Drawing.Color.White
        Me.lbl_MaxWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_MaxWeight.ForeColor = System.Drawing.Color.Black
        Me.lbl_MaxWeight.Location = New System.Drawing.Point(141, 356)
        Me.lbl_MaxWeight.Name = "lbl_MaxWeight"
        Me.lbl_MaxWeight.Size = New System.Drawing.Size(245, 16)
        Me.lbl_MaxWeight.TabIndex = 94
        Me.lbl_MaxWeight.Text = "Flight Number:"
        Me.lbl_MaxWeight.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(1, 371)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(140, 16)
        Me.Label141.TabIndex = 93
        Me.Label141.Text = "Empty Weight:"
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(1, 356)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(140, 16)
        Me.Label142.TabIndex = 92
        Me.Label142.Text = "Max Gross Weight:"
        '
        'lbl_FTBig
        '
        Me.lbl_FTBig.AutoSize = True
        Me.lbl_FTBig.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FTBig.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FTBig.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbl_FTBig.Location = New System.Drawing.Point(6, 396)
        Me.lbl_FTBig.Name = "lbl_FTBig"
        Me.lbl_FTBig.Size = New System.Drawing.Size(0, 29)
        Me.lbl_FTBig.TabIndex = 5
        '
        'lbl_Status
        '
        Me.lbl_Status.AutoSize = True
        Me.lbl_Status.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Status.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Status.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbl_Status.Location = New System.Drawing.Point(2, 439)
        Me.lbl_Status.Name = "lbl_Status"
        Me.lbl_Status.Size = New System.Drawing.Size(254, 23)
        Me.lbl_Status.TabIndex = 4
        Me.lbl_Status.Text = "Awaiting Engine Shutdown..."
        '
        'lbl_GS
        '
        Me.lbl_GS.BackColor = System.Drawing.Color.White
        Me.lbl_GS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_GS.ForeColor = System.Drawing.Color.Black
        Me.lbl_GS.Location = New System.Drawing.Point(530, 373)
        Me.lbl_GS.Name = "lbl_GS"
        Me.lbl_GS.Size = New System.Drawing.Size(245, 16)
        Me.lbl_GS.TabIndex = 91
        Me.lbl_GS.Text = "Flight Number:"
        Me.lbl_GS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Mach
        '
        Me.lbl_Mach.BackColor = System.Drawing.Color.White
        Me.lbl_Mach.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Mach.ForeColor = System.Drawing.Color.Black
        Me.lbl_Mach.Location = New System.Drawing.Point(530, 358)
        Me.lbl_Mach.Name = "lbl_Mach"
        Me.lbl_Mach.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Mach.TabIndex = 90
        Me.lbl_Mach.Text = "Flight Number:"
        Me.lbl_Mach.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdCancelThisFlight
        '
        Me.cmdCancelThisFlight.Location = New System.Drawing.Point(627, 430)
        Me.cmdCancelThisFlight.Name = "cmdCancelThisFlight"
        Me.cmdCancelThisFlight.Size = New System.Drawing.Size(144, 29)
        Me.cmdCancelThisFlight.TabIndex = 3
        Me.cmdCancelThisFlight.Text = "Cancel This Flight"
        Me.cmdCancelThisFlight.UseVisualStyleBackColor = True
        '
        'lbl_IAS
        '
        Me.lbl_IAS.BackColor = System.Drawing.Color.White
        Me.lbl_IAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_IAS.ForeColor = System.Drawing.Color.Black
        Me.lbl_IAS.Location = New System.Drawing.Point(530, 343)
        Me.lbl_IAS.Name = "lbl_IAS"
        Me.lbl_IAS.Size = New System.Drawing.Size(245, 16)
        Me.lbl_IAS.TabIndex = 89
        Me.lbl_IAS.Text = "Flight Number:"
        Me.lbl_IAS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_TAS
        '
        Me.lbl_TAS.BackColor = System.Drawing.Color.White
        Me.lbl_TAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_TAS.ForeColor = System.Drawing.Color.Black
        Me.lbl_TAS.Location = New System.Drawing.Point(530, 328)
        Me.lbl_TAS.Name = "lbl_TAS"
        Me.lbl_TAS.Size = New System.Drawing.Size(245, 16)
        Me.lbl_TAS.TabIndex = 88
        Me.lbl_TAS.Text = "Flight Number:"
        Me.lbl_TAS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Altitude
        '
        Me.lbl_Altitude.BackColor = System.Drawing.Color.White
        Me.lbl_Altitude.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Altitude.ForeColor = System.Drawing.Color.Black
        Me.lbl_Altitude.Location = New System.Drawing.Point(530, 313)
        Me.lbl_Altitude.Name = "lbl_Altitude"
        Me.lbl_Altitude.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Altitude.TabIndex = 87
        Me.lbl_Altitude.Text = "Flight Number:"
        Me.lbl_Altitude.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Heading
        '
        Me.lbl_Heading.BackColor = System.Drawing.Color.White
        Me.lbl_Heading.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Heading.ForeColor = System.Drawing.Color.Black
        Me.lbl_Heading.Location = New System.Drawing.Point(530, 298)
        Me.lbl_Heading.Name = "lbl_Heading"
        Me.lbl_Heading.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Heading.TabIndex = 86
        Me.lbl_Heading.Text = "Flight Number:"
        Me.lbl_Heading.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Longitude
        '
        Me.lbl_Longitude.BackColor = System.Drawing.Color.White
        Me.lbl_Longitude.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Longitude.ForeColor = System.Drawing.Color.Black
        Me.lbl_Longitude.Location = New System.Drawing.Point(530, 283)
        Me.lbl_Longitude.Name = "lbl_Longitude"
        Me.lbl_Longitude.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Longitude.TabIndex = 85
        Me.lbl_Longitude.Text = "Flight Number:"
        Me.lbl_Longitude.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Latitude
        '
        Me.lbl_Latitude.BackColor = System.Drawing.Color.White
        Me.lbl_Latitude.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Latitude.ForeColor = System.Drawing.Color.Black
        Me.lbl_Latitude.Location = New System.Drawing.Point(530, 268)
        Me.lbl_Latitude.Name = "lbl_Latitude"
        Me.lbl_Latitude.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Latitude.TabIndex = 84
        Me.lbl_Latitude.Text = "Flight Number:"
        Me.lbl_Latitude.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_MilesLeft
        '
        Me.lbl_MilesLeft.BackColor = System.Drawing.Color.White
        Me.lbl_MilesLeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_MilesLeft.ForeColor = System.Drawing.Color.Black
        Me.lbl_MilesLeft.Location = New System.Drawing.Point(530, 251)
        Me.lbl_MilesLeft.Name = "lbl_MilesLeft"
        Me.lbl_MilesLeft.Size = New System.Drawing.Size(245, 16)
        Me.lbl_MilesLeft.TabIndex = 83
        Me.lbl_MilesLeft.Text = "Flight Number:"
        Me.lbl_MilesLeft.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_MilesFlown
        '
        Me.lbl_MilesFlown.BackColor = System.Drawing.Color.White
        Me.lbl_MilesFlown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_MilesFlown.ForeColor = System.Drawing.Color.Black
        Me.lbl_MilesFlown.Location = New System.Drawing.Point(530, 236)
        Me.lbl_MilesFlown.Name = "lbl_MilesFlown"
        Me.lbl_MilesFlown.Size = New System.Drawing.Size(245, 16)
        Me.lbl_MilesFlown.TabIndex = 82
        Me.lbl_MilesFlown.Text = "Flight Number:"
        Me.lbl_MilesFlown.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FlightTime
        '
        Me.lbl_FlightTime.BackColor = System.Drawing.Color.White
        Me.lbl_FlightTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FlightTime.ForeColor = System.Drawing.Color.Black
        Me.lbl_FlightTime.Location = New System.Drawing.Point(530, 219)
        Me.lbl_FlightTime.Name = "lbl_FlightTime"
        Me.lbl_FlightTime.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FlightTime.TabIndex = 81
        Me.lbl_FlightTime.Text = "Flight Number:"
        Me.lbl_FlightTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_TodaysDate
        '
        Me.lbl_TodaysDate.BackColor = System.Drawing.Color.White
        Me.lbl_TodaysDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_TodaysDate.ForeColor = System.Drawing.Color.Black
        Me.lbl_TodaysDate.Location = New System.Drawing.Point(530, 204)
        Me.lbl_TodaysDate.Name = "lbl_TodaysDate"
        Me.lbl_TodaysDate.Size = New System.Drawing.Size(245, 16)
        Me.lbl_TodaysDate.TabIndex = 80
        Me.lbl_TodaysDate.Text = "Flight Number:"
        Me.lbl_TodaysDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_BlockIn
        '
        Me.lbl_BlockIn.BackColor = System.Drawing.Color.White
        Me.lbl_BlockIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_BlockIn.ForeColor = System.Drawing.Color.Black
        Me.lbl_BlockIn.Location = New System.Drawing.Point(530, 187)
        Me.lbl_BlockIn.Name = "lbl_BlockIn"
        Me.lbl_BlockIn.Size = New System.Drawing.Size(245, 16)
        Me.lbl_BlockIn.TabIndex = 79
        Me.lbl_BlockIn.Text = "Flight Number:"
        Me.lbl_BlockIn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_BlockOn
        '
        Me.lbl_BlockOn.BackColor = System.Drawing.Color.White
        Me.lbl_BlockOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_BlockOn.ForeColor = System.Drawing.Color.Black
        Me.lbl_BlockOn.Location = New System.Drawing.Point(530, 172)
        Me.lbl_BlockOn.Name = "lbl_BlockOn"
        Me.lbl_BlockOn.Size = New System.Drawing.Size(245, 16)
        Me.lbl_BlockOn.TabIndex = 78
        Me.lbl_BlockOn.Text = "Flight Number:"
        Me.lbl_BlockOn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_BlockOff
        '
        Me.lbl_BlockOff.BackColor = System.Drawing.Color.White
        Me.lbl_BlockOff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_BlockOff.ForeColor = System.Drawing.Color.Black
        Me.lbl_BlockOff.Location = New System.Drawing.Point(530, 157)
        Me.lbl_BlockOff.Name = "lbl_BlockOff"
        Me.lbl_BlockOff.Size = New System.Drawing.Size(245, 16)
        Me.lbl_BlockOff.TabIndex = 77
        Me.lbl_BlockOff.Text = "Flight Number:"
        Me.lbl_BlockOff.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_BlockOut
        '
        Me.lbl_BlockOut.BackColor = System.Drawing.Color.White
        Me.lbl_BlockOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_BlockOut.ForeColor = System.Drawing.Color.Black
        Me.lbl_BlockOut.Location = New System.Drawing.Point(530, 142)
        Me.lbl_BlockOut.Name = "lbl_BlockOut"
        Me.lbl_BlockOut.Size = New System.Drawing.Size(245, 16)
        Me.lbl_BlockOut.TabIndex = 76
        Me.lbl_BlockOut.Text = "Flight Number:"
        Me.lbl_BlockOut.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FuelBurned
        '
        Me.lbl_FuelBurned.BackColor = System.Drawing.Color.White
        Me.lbl_FuelBurned.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FuelBurned.ForeColor = System.Drawing.Color.Black
        Me.lbl_FuelBurned.Location = New System.Drawing.Point(530, 125)
        Me.lbl_FuelBurned.Name = "lbl_FuelBurned"
        Me.lbl_FuelBurned.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FuelBurned.TabIndex = 75
        Me.lbl_FuelBurned.Text = "Flight Number:"
        Me.lbl_FuelBurned.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FuelLoaded
        '
        Me.lbl_FuelLoaded.BackColor = System.Drawing.Color.White
        Me.lbl_FuelLoaded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FuelLoaded.ForeColor = System.Drawing.Color.Black
        Me.lbl_FuelLoaded.Location = New System.Drawing.Point(530, 110)
        Me.lbl_FuelLoaded.Name = "lbl_FuelLoaded"
        Me.lbl_FuelLoaded.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FuelLoaded.TabIndex = 74
        Me.lbl_FuelLoaded.Text = "Flight Number:"
        Me.lbl_FuelLoaded.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_CargoLoaded
        '
        Me.lbl_CargoLoaded.BackColor = System.Drawing.Color.White
        Me.lbl_CargoLoaded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_CargoLoaded.ForeColor = System.Drawing.Color.Black
        Me.lbl_CargoLoaded.Location = New System.Drawing.Point(530, 95)
        Me.lbl_CargoLoaded.Name = "lbl_CargoLoaded"
        Me.lbl_CargoLoaded.Size = New System.Drawing.Size(245, 16)
        Me.lbl_CargoLoaded.TabIndex = 73
        Me.lbl_CargoLoaded.Text = "Flight Number:"
        Me.lbl_CargoLoaded.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_TotalSouls
        '
        Me.lbl_TotalSouls.BackColor = System.Drawing.Color.White
        Me.lbl_TotalSouls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_TotalSouls.ForeColor = System.Drawing.Color.Black
        Me.lbl_TotalSouls.Location = New System.Drawing.Point(530, 80)
        Me.lbl_TotalSouls.Name = "lbl_TotalSouls"
        Me.lbl_TotalSouls.Size = New System.Drawing.Size(245, 16)
        Me.lbl_TotalSouls.TabIndex = 72
        Me.lbl_TotalSouls.Text = "Flight Number:"
        Me.lbl_TotalSouls.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_EconomyClass
        '
        Me.lbl_EconomyClass.BackColor = System.Drawing.Color.White
        Me.lbl_EconomyClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_EconomyClass.ForeColor = System.Drawing.Color.Black
        Me.lbl_EconomyClass.Location = New System.Drawing.Point(530, 65)
        Me.lbl_EconomyClass.Name = "lbl_EconomyClass"
        Me.lbl_EconomyClass.Size = New System.Drawing.Size(245, 16)
        Me.lbl_EconomyClass.TabIndex = 71
        Me.lbl_EconomyClass.Text = "Flight Number:"
        Me.lbl_EconomyClass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_BusinessClass
        '
        Me.lbl_BusinessClass.BackColor = System.Drawing.Color.White
        Me.lbl_BusinessClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_BusinessClass.ForeColor = System.Drawing.Color.Black
        Me.lbl_BusinessClass.Location = New System.Drawing.Point(530, 50)
        Me.lbl_BusinessClass.Name = "lbl_BusinessClass"
        Me.lbl_BusinessClass.Size = New System.Drawing.Size(245, 16)
        Me.lbl_BusinessClass.TabIndex = 70
        Me.lbl_BusinessClass.Text = "Flight Number:"
        Me.lbl_BusinessClass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FirstClass
        '
        Me.lbl_FirstClass.BackColor = System.Drawing.Color.White
        Me.lbl_FirstClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FirstClass.ForeColor = System.Drawing.Color.Black
        Me.lbl_FirstClass.Location = New System.Drawing.Point(530, 35)
        Me.lbl_FirstClass.Name = "lbl_FirstClass"
        Me.lbl_FirstClass.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FirstClass.TabIndex = 69
        Me.lbl_FirstClass.Text = "Flight Number:"
        Me.lbl_FirstClass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ACLoaded
        '
        Me.lbl_ACLoaded.BackColor = System.Drawing.Color.White
        Me.lbl_ACLoaded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ACLoaded.ForeColor = System.Drawing.Color.Black
        Me.lbl_ACLoaded.Location = New System.Drawing.Point(530, 20)
        Me.lbl_ACLoaded.Name = "lbl_ACLoaded"
        Me.lbl_ACLoaded.Size = New System.Drawing.Size(245, 16)
        Me.lbl_ACLoaded.TabIndex = 68
        Me.lbl_ACLoaded.Text = "Flight Number:"
        Me.lbl_ACLoaded.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_AircraftName
        '
        Me.lbl_AircraftName.BackColor = System.Drawing.Color.White
        Me.lbl_AircraftName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_AircraftName.ForeColor = System.Drawing.Color.Black
        Me.lbl_AircraftName.Location = New System.Drawing.Point(141, 341)
        Me.lbl_AircraftName.Name = "lbl_AircraftName"
        Me.lbl_AircraftName.Size = New System.Drawing.Size(245, 16)
        Me.lbl_AircraftName.TabIndex = 67
        Me.lbl_AircraftName.Text = "Flight Number:"
        Me.lbl_AircraftName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_AircraftTail
        '
        Me.lbl_AircraftTail.BackColor = System.Drawing.Color.White
        Me.lbl_AircraftTail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_AircraftTail.ForeColor = System.Drawing.Color.Black
        Me.lbl_AircraftTail.Location = New System.Drawing.Point(141, 326)
        Me.lbl_AircraftTail.Name = "lbl_AircraftTail"
        Me.lbl_AircraftTail.Size = New System.Drawing.Size(245, 16)
        Me.lbl_AircraftTail.TabIndex = 66
        Me.lbl_AircraftTail.Text = "Flight Number:"
        Me.lbl_AircraftTail.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_PilotAcctBal
        '
        Me.lbl_PilotAcctBal.BackColor = System.Drawing.Color.White
        Me.lbl_PilotAcctBal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotAcctBal.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotAcctBal.Location = New System.Drawing.Point(141, 293)
        Me.lbl_PilotAcctBal.Name = "lbl_PilotAcctBal"
        Me.lbl_PilotAcctBal.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotAcctBal.TabIndex = 65
        Me.lbl_PilotAcctBal.Text = "Flight Number:"
        Me.lbl_PilotAcctBal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_PilotAcctNum
        '
        Me.lbl_PilotAcctNum.BackColor = System.Drawing.Color.White
        Me.lbl_PilotAcctNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotAcctNum.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotAcctNum.Location = New System.Drawing.Point(141, 278)
        Me.lbl_PilotAcctNum.Name = "lbl_PilotAcctNum"
        Me.lbl_PilotAcctNum.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotAcctNum.TabIndex = 64
        Me.lbl_PilotAcctNum.Text = "Flight Number:"
        Me.lbl_PilotAcctNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_PilotTotalHrs
        '
        Me.lbl_PilotTotalHrs.BackColor = System.Drawing.Color.White
        Me.lbl_PilotTotalHrs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotTotalHrs.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotTotalHrs.Location = New System.Drawing.Point(141, 263)
        Me.lbl_PilotTotalHrs.Name = "lbl_PilotTotalHrs"
        Me.lbl_PilotTotalHrs.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotTotalHrs.TabIndex = 63
        Me.lbl_PilotTotalHrs.Text = "Flight Number:"
        Me.lbl_PilotTotalHrs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_PilotMthHrs
        '
        Me.lbl_PilotMthHrs.BackColor = System.Drawing.Color.White
        Me.lbl_PilotMthHrs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotMthHrs.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotMthHrs.Location = New System.Drawing.Point(141, 248)
        Me.lbl_PilotMthHrs.Name = "lbl_PilotMthHrs"
        Me.lbl_PilotMthHrs.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotMthHrs.TabIndex = 62
        Me.lbl_PilotMthHrs.Text = "Flight Number:"
        Me.lbl_PilotMthHrs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_PilotSalary
        '
        Me.lbl_PilotSalary.BackColor = System.Drawing.Color.White
        Me.lbl_PilotSalary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotSalary.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotSalary.Location = New System.Drawing.Point(141, 233)
        Me.lbl_PilotSalary.Name = "lbl_PilotSalary"
        Me.lbl_PilotSalary.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotSalary.TabIndex = 61
        Me.lbl_PilotSalary.Text = "Flight Number:"
        Me.lbl_PilotSalary.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_PilotRank
        '
        Me.lbl_PilotRank.BackColor = System.Drawing.Color.White
        Me.lbl_PilotRank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotRank.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotRank.Location = New System.Drawing.Point(141, 218)
        Me.lbl_PilotRank.Name = "lbl_PilotRank"
        Me.lbl_PilotRank.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotRank.TabIndex = 60
        Me.lbl_PilotRank.Text = "Flight Number:"
        Me.lbl_PilotRank.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_PilotName
        '
        Me.lbl_PilotName.BackColor = System.Drawing.Color.White
        Me.lbl_PilotName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_PilotName.ForeColor = System.Drawing.Color.Black
        Me.lbl_PilotName.Location = New System.Drawing.Point(141, 203)
        Me.lbl_PilotName.Name = "lbl_PilotName"
        Me.lbl_PilotName.Size = New System.Drawing.Size(245, 16)
        Me.lbl_PilotName.TabIndex = 59
        Me.lbl_PilotName.Text = "Flight Number:"
        Me.lbl_PilotName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Callsign
        '
        Me.lbl_Callsign.BackColor = System.Drawing.Color.White
        Me.lbl_Callsign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Callsign.ForeColor = System.Drawing.Color.Black
        Me.lbl_Callsign.Location = New System.Drawing.Point(141, 188)
        Me.lbl_Callsign.Name = "lbl_Callsign"
        Me.lbl_Callsign.Size = New System.Drawing.Size(245, 16)
        Me.lbl_Callsign.TabIndex = 58
        Me.lbl_Callsign.Text = "Flight Number:"
        Me.lbl_Callsign.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_IsDispatched
        '
        Me.lbl_IsDispatched.BackColor = System.Drawing.Color.White
        Me.lbl_IsDispatched.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_IsDispatched.ForeColor = System.Drawing.Color.Black
        Me.lbl_IsDispatched.Location = New System.Drawing.Point(142, 155)
        Me.lbl_IsDispatched.Name = "lbl_IsDispatched"
        Me.lbl_IsDispatched.Size = New System.Drawing.Size(245, 16)
        Me.lbl_IsDispatched.TabIndex = 57
        Me.lbl_IsDispatched.Text = "Flight Number:"
        Me.lbl_IsDispatched.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_IsBooked
        '
        Me.lbl_IsBooked.BackColor = System.Drawing.Color.White
        Me.lbl_IsBooked.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_IsBooked.ForeColor = System.Drawing.Color.Black
        Me.lbl_IsBooked.Location = New System.Drawing.Point(142, 140)
        Me.lbl_IsBooked.Name = "lbl_IsBooked"
        Me.lbl_IsBooked.Size = New System.Drawing.Size(245, 16)
        Me.lbl_IsBooked.TabIndex = 56
        Me.lbl_IsBooked.Text = "Flight Number:"
        Me.lbl_IsBooked.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_SchType
        '
        Me.lbl_SchType.BackColor = System.Drawing.Color.White
        Me.lbl_SchType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_SchType.ForeColor = System.Drawing.Color.Black
        Me.lbl_SchType.Location = New System.Drawing.Point(142, 125)
        Me.lbl_SchType.Name = "lbl_SchType"
        Me.lbl_SchType.Size = New System.Drawing.Size(245, 16)
        Me.lbl_SchType.TabIndex = 55
        Me.lbl_SchType.Text = "Flight Number:"
        Me.lbl_SchType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_EstFltMiles
        '
        Me.lbl_EstFltMiles.BackColor = System.Drawing.Color.White
        Me.lbl_EstFltMiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_EstFltMiles.ForeColor = System.Drawing.Color.Black
        Me.lbl_EstFltMiles.Location = New System.Drawing.Point(142, 110)
        Me.lbl_EstFltMiles.Name = "lbl_EstFltMiles"
        Me.lbl_EstFltMiles.Size = New System.Drawing.Size(245, 16)
        Me.lbl_EstFltMiles.TabIndex = 54
        Me.lbl_EstFltMiles.Text = "Flight Number:"
        Me.lbl_EstFltMiles.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_EstFltTime
        '
        Me.lbl_EstFltTime.BackColor = System.Drawing.Color.White
        Me.lbl_EstFltTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_EstFltTime.ForeColor = System.Drawing.Color.Black
        Me.lbl_EstFltTime.Location = New System.Drawing.Point(142, 95)
        Me.lbl_EstFltTime.Name = "lbl_EstFltTime"
        Me.lbl_EstFltTime.Size = New System.Drawing.Size(245, 16)
        Me.lbl_EstFltTime.TabIndex = 53
        Me.lbl_EstFltTime.Text = "Flight Number:"
        Me.lbl_EstFltTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ArriveTime
        '
        Me.lbl_ArriveTime.BackColor = System.Drawing.Color.White
        Me.lbl_ArriveTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ArriveTime.ForeColor = System.Drawing.Color.Black
        Me.lbl_ArriveTime.Location = New System.Drawing.Point(142, 80)
        Me.lbl_ArriveTime.Name = "lbl_ArriveTime"
        Me.lbl_ArriveTime.Size = New System.Drawing.Size(245, 16)
        Me.lbl_ArriveTime.TabIndex = 52
        Me.lbl_ArriveTime.Text = "Flight Number:"
        Me.lbl_ArriveTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ServiceTo
        '
        Me.lbl_ServiceTo.BackColor = System.Drawing.Color.White
        Me.lbl_ServiceTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ServiceTo.ForeColor = System.Drawing.Color.Black
        Me.lbl_ServiceTo.Location = New System.Drawing.Point(142, 65)
        Me.lbl_ServiceTo.Name = "lbl_ServiceTo"
        Me.lbl_ServiceTo.Size = New System.Drawing.Size(245, 16)
        Me.lbl_ServiceTo.TabIndex = 51
        Me.lbl_ServiceTo.Text = "Flight Number:"
        Me.lbl_ServiceTo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_DepartTime
        '
        Me.lbl_DepartTime.BackColor = System.Drawing.Color.White
        Me.lbl_DepartTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_DepartTime.ForeColor = System.Drawing.Color.Black
        Me.lbl_DepartTime.Location = New System.Drawing.Point(142, 50)
        Me.lbl_DepartTime.Name = "lbl_DepartTime"
        Me.lbl_DepartTime.Size = New System.Drawing.Size(245, 16)
        Me.lbl_DepartTime.TabIndex = 50
        Me.lbl_DepartTime.Text = "Flight Number:"
        Me.lbl_DepartTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_ServiceFrom
        '
        Me.lbl_ServiceFrom.BackColor = System.Drawing.Color.White
        Me.lbl_ServiceFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ServiceFrom.ForeColor = System.Drawing.Color.Black
        Me.lbl_ServiceFrom.Location = New System.Drawing.Point(142, 35)
        Me.lbl_ServiceFrom.Name = "lbl_ServiceFrom"
        Me.lbl_ServiceFrom.Size = New System.Drawing.Size(245, 16)
        Me.lbl_ServiceFrom.TabIndex = 49
        Me.lbl_ServiceFrom.Text = "Flight Number:"
        Me.lbl_ServiceFrom.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_FlightNumber
        '
        Me.lbl_FlightNumber.BackColor = System.Drawing.Color.White
        Me.lbl_FlightNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_FlightNumber.ForeColor = System.Drawing.Color.Black
        Me.lbl_FlightNumber.Location = New System.Drawing.Point(142, 20)
        Me.lbl_FlightNumber.Name = "lbl_FlightNumber"
        Me.lbl_FlightNumber.Size = New System.Drawing.Size(245, 16)
        Me.lbl_FlightNumber.TabIndex = 48
        Me.lbl_FlightNumber.Text = "Flight Number:"
        Me.lbl_FlightNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Gold
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(390, 373)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(140, 16)
        Me.Label136.TabIndex = 47
        Me.Label136.Text = "Current Ground Speed:"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Gold
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(390, 358)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(140, 16)
        Me.Label137.TabIndex = 46
        Me.Label137.Text = "Current Mach:"
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Gold
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(390, 343)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(140, 16)
        Me.Label138.TabIndex = 45
        Me.Label138.Text = "Current IAS:"
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Gold
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.Location = New System.Drawing.Point(390, 328)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(140, 16)
        Me.Label133.TabIndex = 44
        Me.Label133.Text = "Current TAS:"
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Gold
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(390, 313)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(140, 16)
        Me.Label134.TabIndex = 43
        Me.Label134.Text = "Current Altitude :: VS:"
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Gold
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(390, 298)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(140, 16)
        Me.Label135.TabIndex = 42
        Me.Label135.Text = "Current Heading:"
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Gold
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(390, 283)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(140, 16)
        Me.Label130.TabIndex = 41
        Me.Label130.Text = "Current Longitude:"
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Gold
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(390, 268)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(140, 16)
        Me.Label131.TabIndex = 40
        Me.Label131.Text = "Current Latitude:"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(390, 251)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(140, 16)
        Me.Label132.TabIndex = 39
        Me.Label132.Text = "Miles To Destination:"
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(390, 236)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(140, 16)
        Me.Label127.TabIndex = 38
        Me.Label127.Text = "Miles Flown:"
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.BurlyWood
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(390, 219)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(140, 16)
        Me.Label128.TabIndex = 37
        Me.Label128.Text = "Total Flight Time:"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.BurlyWood
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(390, 204)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(140, 16)
        Me.Label129.TabIndex = 36
        Me.Label129.Text = "Today's Date:"
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.LightSalmon
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
