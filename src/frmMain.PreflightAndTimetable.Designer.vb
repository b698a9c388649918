Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblPFPilotName
        '
        Me.lblPFPilotName.ForeColor = System.Drawing.Color.Black
        Me.lblPFPilotName.Location = New System.Drawing.Point(386, 44)
        Me.lblPFPilotName.Name = "lblPFPilotName"
        Me.lblPFPilotName.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFPilotName.Size = New System.Drawing.Size(400, 21)
        Me.lblPFPilotName.TabIndex = 9
        Me.lblPFPilotName.Text = "ATP Captain Jane Roe"
        Me.lblPFPilotName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.LightGray
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(243, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label35.Size = New System.Drawing.Size(144, 21)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "PILOT NAME:"
        '
        'lblPFPilotCallsign
        '
        Me.lblPFPilotCallsign.BackColor = System.Drawing.Color.White
        Me.lblPFPilotCallsign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFPilotCallsign.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFPilotCallsign.ForeColor = System.Drawing.Color.Black
        Me.lblPFPilotCallsign.Location = New System.Drawing.Point(124, 44)
        Me.lblPFPilotCallsign.Name = "lblPFPilotCallsign"
        Me.lblPFPilotCallsign.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFPilotCallsign.Size = New System.Drawing.Size(120, 21)
        Me.lblPFPilotCallsign.TabIndex = 7
        Me.lblPFPilotCallsign.Text = "TSA-644"
        Me.lblPFPilotCallsign.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.LightGray
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(5, 44)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label46.Size = New System.Drawing.Size(120, 21)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "PILOT CALLSIGN:"
        '
        'lblPFAircraft
        '
        Me.lblPFAircraft.BackColor = System.Drawing.Color.White
        Me.lblPFAircraft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFAircraft.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFAircraft.ForeColor = System.Drawing.Color.Black
        Me.lblPFAircraft.Location = New System.Drawing.Point(386, 24)
        Me.lblPFAircraft.Name = "lblPFAircraft"
        Me.lblPFAircraft.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFAircraft.Size = New System.Drawing.Size(400, 21)
        Me.lblPFAircraft.TabIndex = 5
        Me.lblPFAircraft.Text = "N1345VF - Boeing 744-400 PAX (744)"
        Me.lblPFAircraft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPilot
        '
        Me.LabelPilot.BackColor = System.Drawing.Color.LightGray
        Me.LabelPilot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPilot.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPilot.ForeColor = System.Drawing.Color.Black
        Me.LabelPilot.Location = New System.Drawing.Point(243, 24)
        Me.LabelPilot.Name = "LabelPilot"
        Me.LabelPilot.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.LabelPilot.Size = New System.Drawing.Size(144, 21)
        Me.LabelPilot.TabIndex = 4
        Me.LabelPilot.Text = "AIRCRAFT ASSIGNED:"
        '
        'lblPFFlightNumber
        '
        Me.lblPFFlightNumber.BackColor = System.Drawing.Color.White
        Me.lblPFFlightNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPFFlightNumber.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPFFlightNumber.ForeColor = System.Drawing.Color.Black
        Me.lblPFFlightNumber.Location = New System.Drawing.Point(124, 24)
        Me.lblPFFlightNumber.Name = "lblPFFlightNumber"
        Me.lblPFFlightNumber.Padding = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblPFFlightNumber.Size = New System.Drawing.Size(120, 21)
        Me.lblPFFlightNumber.TabIndex = 3
        Me.lblPFFlightNumber.Text = "3018"
        Me.lblPFFlightNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.LightGray
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(5, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Padding = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label34.Size = New System.Drawing.Size(120, 21)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "FLIGHT NUMBER:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label33.Location = New System.Drawing.Point(4, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(192, 17)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "PREFLIGHT INFORMATION"
        '
        'pnlSchedule
        '
        Me.pnlSchedule.BackColor = System.Drawing.Color.Transparent
        Me.pnlSchedule.Controls.Add(Me.GroupBox1)
        Me.pnlSchedule.Controls.Add(Me.cbxLocation)
        Me.pnlSchedule.Controls.Add(Me.cbxHub)
        Me.pnlSchedule.Controls.Add(Me.txtRComments)
        Me.pnlSchedule.Controls.Add(Me.txtRPreRoute)
        Me.pnlSchedule.Controls.Add(Me.lblRCargoWaybill)
        Me.pnlSchedule.Controls.Add(Me.lblRECTick)
        Me.pnlSchedule.Controls.Add(Me.lblRBCTick)
        Me.pnlSchedule.Controls.Add(Me.lblRFCTick)
        Me.pnlSchedule.Controls.Add(Me.lblRCargo)
        Me.pnlSchedule.Controls.Add(Me.lblRECSeats)
        Me.pnlSchedule.Controls.Add(Me.lblRBCSeats)
        Me.pnlSchedule.Controls.Add(Me.lblRFCSeats)
        Me.pnlSchedule.Controls.Add(Me.Label63)
        Me.pnlSchedule.Controls.Add(Me.Label62)
        Me.pnlSchedule.Controls.Add(Me.Label52)
        Me.pnlSchedule.Controls.Add(Me.Label53)
        Me.pnlSchedule.Controls.Add(Me.Label54)
        Me.pnlSchedule.Controls.Add(Me.Label55)
        Me.pnlSchedule.Controls.Add(Me.Label56)
        Me.pnlSchedule.Controls.Add(Me.Label57)
        Me.pnlSchedule.Controls.Add(Me.Label58)
        Me.pnlSchedule.Controls.Add(Me.Label59)
        Me.pnlSchedule.Controls.Add(Me.Label60)
        Me.pnlSchedule.Controls.Add(Me.Label50)
        Me.pnlSchedule.Controls.Add(Me.lblRAvailability)
        Me.pnlSchedule.Controls.Add(Me.Label49)
        Me.pnlSchedule.Controls.Add(Me.lblRAircraftIATA)
        Me.pnlSchedule.Controls.Add(Me.Label47)
        Me.pnlSchedule.Controls.Add(Me.lblRAircraftAssigned)
        Me.pnlSchedule.Controls.Add(Me.lblRScheduleType)
        Me.pnlSchedule.Controls.Add(Me.lblREstFlightMiles)
        Me.pnlSchedule.Controls.Add(Me.lblREstFlightTime)
        Me.pnlSchedule.Controls.Add(Me.lblRArriveTime)
        Me.pnlSchedule.Controls.Add(Me.lblRServiceTo)
        Me.pnlSchedule.Controls.Add(Me.lblRDepartTime)
        Me.pnlSchedule.Controls.Add(Me.lblRServiceFrom)
        Me.pnlSchedule.Controls.Add(Me.lblRFlightNumber)
        Me.pnlSchedule.Controls.Add(Me.Label36)
        Me.pnlSchedule.Controls.Add(Me.Label37)
        Me.pnlSchedule.Controls.Add(Me.Label38)
        Me.pnlSchedule.Controls.Add(Me.Label39)
        Me.pnlSchedule.Controls.Add(Me.Label40)
        Me.pnlSchedule.Controls.Add(Me.Label41)
        Me.pnlSchedule.Controls.Add(Me.Label42)
        Me.pnlSchedule.Controls.Add(Me.Label43)
        Me.pnlSchedule.Controls.Add(Me.Label44)
        Me.pnlSchedule.Controls.Add(Me.Label45)
        Me.pnlSchedule.Controls.Add(Me.Label24)
        Me.pnlSchedule.Controls.Add(Me.DGVRoutes)
        Me.pnlSchedule.Location = New System.Drawing.Point(0, 74)
        Me.pnlSchedule.Name = "pnlSchedule"
        Me.pnlSchedule.Size = New System.Drawing.Size(792, 466)
        Me.pnlSchedule.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtArICAO)
        Me.GroupBox1.Controls.Add(Me.cmdFilter)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.txtDeICAO)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Location = New System.Drawing.Point(392, 423)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(393, 41)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filter Routes"
        '
        'txtArICAO
        '
        Me.txtArICAO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtArICAO.Location = New System.Drawing.Point(234, 14)
        Me.txtArICAO.Name = "txtArICAO"
        Me.txtArICAO.Size = New System.Drawing.Size(48, 21)
        Me.txtArICAO.TabIndex = 5
        Me.txtArICAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdFilter
        '
        Me.cmdFilter.BackColor = System.Drawing.Color.Silver
        Me.cmdFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFilter.ForeColor = System.Drawing.Color.Black
        Me.cmdFilter.Location = New System.Drawing.Point(304, 12)
        Me.cmdFilter.Name = "cmdFilter"
        Me.cmdFilter.Size = New System.Drawing.Size(83, 24)
        Me.cmdFilter.TabIndex = 4
        Me.cmdFilter.Text = "Filter"
        Me.cmdFilter.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(179, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 31)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Arrival ICAO"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(58, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 31)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Departure ICAO"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDeICAO
        '
        Me.txtDeICAO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeICAO.Location = New System.Drawing.Point(128, 14)
        Me.txtDeICAO.Name = "txtDeICAO"
        Me.txtDeICAO.Size = New System.Drawing.Size(48, 21)
        Me.txtDeICAO.TabIndex = 0
        Me.txtDeICAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbxLocation
        '
        Me.cbxLocation.AutoSize = True
        Me.cbxLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxLocation.ForeColor = System.Drawing.Color.AliceBlue
        Me.cbxLocation.Location = New System.Drawing.Point(496, 217)
        Me.cbxLocation.Name = "cbxLocation"
        Me.cbxLocation.Size = New System.Drawing.Size(289, 17)
        Me.cbxLocation.TabIndex = 90
        Me.cbxLocation.Text = "Show routes originating at my current location"
        Me.cbxLocation.UseVisualStyleBackColor = True
        '
        'cbxHub
        '
        Me.cbxHub.AutoSize = True
        Me.cbxHub.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxHub.ForeColor = System.Drawing.Color.AliceBlue
        Me.cbxHub.Location = New System.Drawing.Point(9, 217)
        Me.cbxHub.Name = "cbxHub"
        Me.cbxHub.Size = New System.Drawing.Size(335, 17)
        Me.cbxHub.TabIndex = 89
        Me.cbxHub.Text = "Show routes originating or arriving at my assigned hub"
        Me.cbxHub.UseVisualStyleBackColor = True
        '
        'txtRComments
        '
        Me.txtRComments.BackColor = System.Drawing.Color.White
        Me.txtRComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRComments.Location = New System.Drawing.Point(601, 348)
        Me.txtRComments.Multiline = True
        Me.txtRComments.Name = "txtRComments"
        Me.txtRComments.ReadOnly = True
        Me.txtRComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRComments.Size = New System.Drawing.Size(184, 77)
        Me.txtRComments.TabIndex = 87
        '
        'txtRPreRoute
        '
        Me.txtRPreRoute.BackColor = System.Drawing.Color.White
        Me.txtRPreRoute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRPreRoute.Location = New System.Drawing.Point(601, 253)
        Me.txtRPreRoute.Multiline = True
        Me.txtRPreRoute.Name = "txtRPreRoute"
        Me.txtRPreRoute.ReadOnly = True
        Me.txtRPreRoute.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRPreRoute.Size = New System.Drawing.Size(184, 77)
        Me.txtRPreRoute.TabIndex = 86
        '
        'lblRCargoWaybill
        '
        Me.lblRCargoWaybill.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRCargoWaybill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRCargoWaybill.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCargoWaybill.ForeColor = System.Drawing.Color.Black
        Me.lblRCargoWaybill.Location = New System.Drawing.Point(499, 405)
        Me.lblRCargoWaybill.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRCargoWaybill.Name = "lblRCargoWaybill"
        Me.lblRCargoWaybill.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRCargoWaybill.Size = New System.Drawing.Size(100, 20)
        Me.lblRCargoWaybill.TabIndex = 85
        Me.lblRCargoWaybill.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRECTick
        '
        Me.lblRECTick.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRECTick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRECTick.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRECTick.ForeColor = System.Drawing.Color.Black
        Me.lblRECTick.Location = New System.Drawing.Point(499, 386)
        Me.lblRECTick.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRECTick.Name = "lblRECTick"
        Me.lblRECTick.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRECTick.Size = New System.Drawing.Size(100, 20)
        Me.lblRECTick.TabIndex = 84
        Me.lblRECTick.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRBCTick
        '
        Me.lblRBCTick.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRBCTick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRBCTick.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRBCTick.ForeColor = System.Drawing.Color.Black
        Me.lblRBCTick.Location = New System.Drawing.Point(499, 367)
        Me.lblRBCTick.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRBCTick.Name = "lblRBCTick"
        Me.lblRBCTick.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRBCTick.Size = New System.Drawing.Size(100, 20)
        Me.lblRBCTick.TabIndex = 83
        Me.lblRBCTick.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRFCTick
        '
        Me.lblRFCTick.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRFCTick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRFCTick.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRFCTick.ForeColor = System.Drawing.Color.Black
        Me.lblRFCTick.Location = New System.Drawing.Point(499, 348)
        Me.lblRFCTick.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRFCTick.Name = "lblRFCTick"
        Me.lblRFCTick.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRFCTick.Size = New System.Drawing.Size(100, 20)
        Me.lblRFCTick.TabIndex = 82
        Me.lblRFCTick.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRCargo
        '
        Me.lblRCargo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRCargo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRCargo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCargo.ForeColor = System.Drawing.Color.Black
        Me.lblRCargo.Location = New System.Drawing.Point(499, 310)
        Me.lblRCargo.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRCargo.Name = "lblRCargo"
        Me.lblRCargo.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRCargo.Size = New System.Drawing.Size(100, 20)
        Me.lblRCargo.TabIndex = 81
        Me.lblRCargo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRECSeats
        '
        Me.lblRECSeats.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRECSeats.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRECSeats.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRECSeats.ForeColor = System.Drawing.Color.Black
        Me.lblRECSeats.Location = New System.Drawing.Point(499, 291)
        Me.lblRECSeats.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRECSeats.Name = "lblRECSeats"
        Me.lblRECSeats.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRECSeats.Size = New System.Drawing.Size(100, 20)
        Me.lblRECSeats.TabIndex = 80
        Me.lblRECSeats.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRBCSeats
        '
        Me.lblRBCSeats.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRBCSeats.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRBCSeats.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRBCSeats.ForeColor = System.Drawing.Color.Black
        Me.lblRBCSeats.Location = New System.Drawing.Point(499, 272)
        Me.lblRBCSeats.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRBCSeats.Name = "lblRBCSeats"
        Me.lblRBCSeats.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRBCSeats.Size = New System.Drawing.Size(100, 20)
        Me.lblRBCSeats.TabIndex = 79
        Me.lblRBCSeats.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRFCSeats
        '
        Me.lblRFCSeats.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRFCSeats.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRFCSeats.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRFCSeats.ForeColor = System.Drawing.Color.Black
        Me.lblRFCSeats.Location = New System.Drawing.Point(499, 253)
        Me.lblRFCSeats.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRFCSeats.Name = "lblRFCSeats"
        Me.lblRFCSeats.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRFCSeats.Size = New System.Drawing.Size(100, 20)
        Me.lblRFCSeats.TabIndex = 78
        Me.lblRFCSeats.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Silver
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(601, 329)
        Me.Label63.Name = "Label63"
        Me.Label63.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label63.Size = New System.Drawing.Size(184, 20)
        Me.Label63.TabIndex = 77
        Me.Label63.Text = "COMMENTS:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Silver
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(601, 234)
        Me.Label62.Name = "Label62"
        Me.Label62.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label62.Size = New System.Drawing.Size(184, 20)
        Me.Label62.TabIndex = 76
        Me.Label62.Text = "PREFERRED ROUTE:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Silver
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(390, 405)
        Me.Label52.Name = "Label52"
        Me.Label52.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label52.Size = New System.Drawing.Size(110, 20)
        Me.Label52.TabIndex = 73
        Me.Label52.Text = "Cargo Waybill:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Silver
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(390, 386)
        Me.Label53.Name = "Label53"
        Me.Label53.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label53.Size = New System.Drawing.Size(110, 20)
        Me.Label53.TabIndex = 72
        Me.Label53.Text = "EC Ticket Price:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Silver
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(390, 367)
        Me.Label54.Name = "Label54"
        Me.Label54.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label54.Size = New System.Drawing.Size(110, 20)
        Me.Label54.TabIndex = 71
        Me.Label54.Text = "BC Ticket Price:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Silver
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(390, 348)
        Me.Label55.Name = "Label55"
        Me.Label55.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label55.Size = New System.Drawing.Size(110, 20)
        Me.Label55.TabIndex = 70
        Me.Label55.Text = "FC Ticket Price:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Silver
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(390, 329)
        Me.Label56.Name = "Label56"
        Me.Label56.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label56.Size = New System.Drawing.Size(209, 20)
        Me.Label56.TabIndex = 69
        Me.Label56.Text = "REVENUE INFORMATION:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Silver
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(390, 310)
        Me.Label57.Name = "Label57"
        Me.Label57.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label57.Size = New System.Drawing.Size(110, 20)
        Me.Label57.TabIndex = 68
        Me.Label57.Text = "Max Cargo:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Silver
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(390, 291)
        Me.Label58.Name = "Label58"
        Me.Label58.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label58.Size = New System.Drawing.Size(110, 20)
        Me.Label58.TabIndex = 67
        Me.Label58.Text = "EC Seats Available:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Silver
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(390, 272)
        Me.Label59.Name = "Label59"
        Me.Label59.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label59.Size = New System.Drawing.Size(110, 20)
        Me.Label59.TabIndex = 66
        Me.Label59.Text = "BC Seats Available:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Silver
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(390, 253)
        Me.Label60.Name = "Label60"
        Me.Label60.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label60.Size = New System.Drawing.Size(110, 20)
        Me.Label60.TabIndex = 65
        Me.Label60.Text = "FC Seats Available:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Silver
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(390, 234)
        Me.Label50.Name = "Label50"
        Me.Label50.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label50.Size = New System.Drawing.Size(209, 20)
        Me.Label50.TabIndex = 64
        Me.Label50.Text = "MANIFEST INFORMATION:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRAvailability
        '
        Me.lblRAvailability.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRAvailability.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRAvailability.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAvailability.ForeColor = System.Drawing.Color.Black
        Me.lblRAvailability.Location = New System.Drawing.Point(114, 443)
        Me.lblRAvailability.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRAvailability.Name = "lblRAvailability"
        Me.lblRAvailability.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRAvailability.Size = New System.Drawing.Size(274, 20)
        Me.lblRAvailability.TabIndex = 63
        Me.lblRAvailability.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Silver
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(5, 443)
        Me.Label49.Name = "Label49"
        Me.Label49.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label49.Size = New System.Drawing.Size(110, 20)
        Me.Label49.TabIndex = 62
        Me.Label49.Text = "Daily Availability:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRAircraftIATA
        '
        Me.lblRAircraftIATA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRAircraftIATA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRAircraftIATA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAircraftIATA.ForeColor = System.Drawing.Color.Black
        Me.lblRAircraftIATA.Location = New System.Drawing.Point(114, 424)
        Me.lblRAircraftIATA.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRAircraftIATA.Name = "lblRAircraftIATA"
        Me.lblRAircraftIATA.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRAircraftIATA.Size = New System.Drawing.Size(274, 20)
        Me.lblRAircraftIATA.TabIndex = 61
        Me.lblRAircraftIATA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Silver
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(5, 424)
        Me.Label47.Name = "Label47"
        Me.Label47.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label47.Size = New System.Drawing.Size(110, 20)
        Me.Label47.TabIndex = 60
        Me.Label47.Text = "Aircraft IATA Code:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRAircraftAssigned
        '
        Me.lblRAircraftAssigned.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRAircraftAssigned.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRAircraftAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAircraftAssigned.ForeColor = System.Drawing.Color.Black
        Me.lblRAircraftAssigned.Location = New System.Drawing.Point(114, 405)
        Me.lblRAircraftAssigned.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRAircraftAssigned.Name = "lblRAircraftAssigned"
        Me.lblRAircraftAssigned.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRAircraftAssigned.Size = New System.Drawing.Size(274, 20)
        Me.lblRAircraftAssigned.TabIndex = 59
        Me.lblRAircraftAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRScheduleType
        '
        Me.lblRScheduleType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRScheduleType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRScheduleType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRScheduleType.ForeColor = System.Drawing.Color.Black
        Me.lblRScheduleType.Location = New System.Drawing.Point(114, 386)
        Me.lblRScheduleType.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRScheduleType.Name = "lblRScheduleType"
        Me.lblRScheduleType.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRScheduleType.Size = New System.Drawing.Size(274, 20)
        Me.lblRScheduleType.TabIndex = 58
        Me.lblRScheduleType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblREstFlightMiles
        '
        Me.lblREstFlightMiles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblREstFlightMiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblREstFlightMiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblREstFlightMiles.ForeColor = System.Drawing.Color.Black
        Me.lblREstFlightMiles.Location = New System.Drawing.Point(114, 367)
        Me.lblREstFlightMiles.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblREstFlightMiles.Name = "lblREstFlightMiles"
        Me.lblREstFlightMiles.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblREstFlightMiles.Size = New System.Drawing.Size(274, 20)
        Me.lblREstFlightMiles.TabIndex = 57
        Me.lblREstFlightMiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblREstFlightTime
        '
        Me.lblREstFlightTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblREstFlightTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblREstFlightTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblREstFlightTime.ForeColor = System.Drawing.Color.Black
        Me.lblREstFlightTime.Location = New System.Drawing.Point(114, 348)
        Me.lblREstFlightTime.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblREstFlightTime.Name = "lblREstFlightTime"
        Me.lblREstFlightTime.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblREstFlightTime.Size = New System.Drawing.Size(274, 20)
        Me.lblREstFlightTime.TabIndex = 56
        Me.lblREstFlightTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRArriveTime
        '
        Me.lblRArriveTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRArriveTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRArriveTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRArriveTime.ForeColor = System.Drawing.Color.Black
        Me.lblRArriveTime.Location = New System.Drawing.Point(114, 329)
        Me.lblRArriveTime.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRArriveTime.Name = "lblRArriveTime"
        Me.lblRArriveTime.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRArriveTime.Size = New System.Drawing.Size(274, 20)
        Me.lblRArriveTime.TabIndex = 55
        Me.lblRArriveTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRServiceTo
        '
        Me.lblRServiceTo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRServiceTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRServiceTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRServiceTo.ForeColor = System.Drawing.Color.Black
        Me.lblRServiceTo.Location = New System.Drawing.Point(114, 310)
        Me.lblRServiceTo.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRServiceTo.Name = "lblRServiceTo"
        Me.lblRServiceTo.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRServiceTo.Size = New System.Drawing.Size(274, 20)
        Me.lblRServiceTo.TabIndex = 54
        Me.lblRServiceTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRDepartTime
        '
        Me.lblRDepartTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRDepartTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRDepartTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDepartTime.ForeColor = System.Drawing.Color.Black
        Me.lblRDepartTime.Location = New System.Drawing.Point(114, 291)
        Me.lblRDepartTime.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRDepartTime.Name = "lblRDepartTime"
        Me.lblRDepartTime.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRDepartTime.Size = New System.Drawing.Size(274, 20)
        Me.lblRDepartTime.TabIndex = 53
        Me.lblRDepartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRServiceFrom
        '
        Me.lblRServiceFrom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRServiceFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRServiceFrom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRServiceFrom.ForeColor = System.Drawing.Color.Black
        Me.lblRServiceFrom.Location = New System.Drawing.Point(114, 272)
        Me.lblRServiceFrom.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRServiceFrom.Name = "lblRServiceFrom"
        Me.lblRServiceFrom.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRServiceFrom.Size = New System.Drawing.Size(274, 20)
        Me.lblRServiceFrom.TabIndex = 52
        Me.lblRServiceFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRFlightNumber
        '
        Me.lblRFlightNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRFlightNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRFlightNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRFlightNumber.ForeColor = System.Drawing.Color.Black
        Me.lblRFlightNumber.Location = New System.Drawing.Point(114, 253)
        Me.lblRFlightNumber.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblRFlightNumber.Name = "lblRFlightNumber"
        Me.lblRFlightNumber.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblRFlightNumber.Size = New System.Drawing.Size(274, 20)
        Me.lblRFlightNumber.TabIndex = 51
        Me.lblRFlightNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Silver
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(5, 405)
        Me.Label36.Name = "Label36"
        Me.Label36.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label36.Size = New System.Drawing.Size(110, 20)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = "Aircraft Assigned:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Silver
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(5, 386)
        Me.Label37.Name = "Label37"
        Me.Label37.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label37.Size = New System.Drawing.Size(110, 20)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "Schedule Type:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Silver
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(5, 367)
        Me.Label38.Name = "Label38"
        Me.Label38.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label38.Size = New System.Drawing.Size(110, 20)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "Est. Flight Miles:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Silver
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(5, 348)
        Me.Label39.Name = "Label39"
        Me.Label39.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label39.Size = New System.Drawing.Size(110, 20)
        Me.Label39.TabIndex = 47
        Me.Label39.Text = "Est. Flight Time:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Silver
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(5, 329)
        Me.Label40.Name = "Label40"
        Me.Label40.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label40.Size = New System.Drawing.Size(110, 20)
        Me.Label40.TabIndex = 46
        Me.Label40.Text = "Arrival Time:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Silver
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(5, 310)
        Me.Label41.Name = "Label41"
        Me.Label41.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label41.Size = New System.Drawing.Size(110, 20)
        Me.Label41.TabIndex = 45
        Me.Label41.Text = "Service To:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Silver
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(5, 291)
        Me.Label42.Name = "Label42"
        Me.Label42.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label42.Size = New System.Drawing.Size(110, 20)
        Me.Label42.TabIndex = 44
        Me.Label42.Text = "Departure Time:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Silver
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(5, 272)
        Me.Label43.Name = "Label43"
        Me.Label43.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label43.Size = New System.Drawing.Size(110, 20)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "Service From:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Silver
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
