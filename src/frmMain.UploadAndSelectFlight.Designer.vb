Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(5, 253)
        Me.Label44.Name = "Label44"
        Me.Label44.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label44.Size = New System.Drawing.Size(110, 20)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Flight Number:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Silver
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(5, 234)
        Me.Label45.Name = "Label45"
        Me.Label45.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label45.Size = New System.Drawing.Size(383, 20)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = "ROUTE INFORMATION:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Silver
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label24.Location = New System.Drawing.Point(4, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label24.Size = New System.Drawing.Size(782, 20)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "Routes / Virtual Airline Timetable"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGVRoutes
        '
        Me.DGVRoutes.AllowUserToAddRows = False
        Me.DGVRoutes.AllowUserToDeleteRows = False
        Me.DGVRoutes.AllowUserToOrderColumns = True
        Me.DGVRoutes.AllowUserToResizeRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Lavender
        Me.DGVRoutes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DGVRoutes.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVRoutes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGVRoutes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVRoutes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DGVRoutes.Location = New System.Drawing.Point(4, 24)
        Me.DGVRoutes.MultiSelect = False
        Me.DGVRoutes.Name = "DGVRoutes"
        Me.DGVRoutes.RowHeadersVisible = False
        Me.DGVRoutes.RowTemplate.Height = 20
        Me.DGVRoutes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVRoutes.Size = New System.Drawing.Size(782, 190)
        Me.DGVRoutes.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "SchID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn2.HeaderText = "Flight #"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ToolTipText = "Route Flight Number"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn3.HeaderText = "Departing"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ToolTipText = "Departure Airport"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn4.HeaderText = "Destination"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Destination Airport"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Aircraft"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Schedule Aircraft Type and Tail Number"
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn6.HeaderText = "Est. Time"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Estimated Flight Time"
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn7.HeaderText = "Est. Miles"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Estimated Flight Miles"
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn8.HeaderText = "Days Available"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Days of the Week When This Flight Is Available"
        Me.DataGridViewTextBoxColumn8.Width = 120
        '
        'pnlUpload
        '
        Me.pnlUpload.BackColor = System.Drawing.Color.LightSlateGray
        Me.pnlUpload.Controls.Add(Me.cmdCloseLogs)
        Me.pnlUpload.Controls.Add(Me.cmdUploadFlights)
        Me.pnlUpload.Controls.Add(Me.cmdViewLogs)
        Me.pnlUpload.Controls.Add(Me.lbl_UploadTab)
        Me.pnlUpload.Controls.Add(Me.wbLogs)
        Me.pnlUpload.Location = New System.Drawing.Point(2, 47)
        Me.pnlUpload.Name = "pnlUpload"
        Me.pnlUpload.Size = New System.Drawing.Size(791, 495)
        Me.pnlUpload.TabIndex = 94
        '
        'cmdCloseLogs
        '
        Me.cmdCloseLogs.Location = New System.Drawing.Point(660, 7)
        Me.cmdCloseLogs.Name = "cmdCloseLogs"
        Me.cmdCloseLogs.Size = New System.Drawing.Size(126, 27)
        Me.cmdCloseLogs.TabIndex = 12
        Me.cmdCloseLogs.Text = "Close Pilot Log"
        Me.cmdCloseLogs.UseVisualStyleBackColor = True
        '
        'cmdUploadFlights
        '
        Me.cmdUploadFlights.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUploadFlights.Location = New System.Drawing.Point(564, 455)
        Me.cmdUploadFlights.Name = "cmdUploadFlights"
        Me.cmdUploadFlights.Size = New System.Drawing.Size(218, 27)
        Me.cmdUploadFlights.TabIndex = 11
        Me.cmdUploadFlights.Text = "Upload Flights"
        Me.cmdUploadFlights.UseVisualStyleBackColor = True
        '
        'cmdViewLogs
        '
        Me.cmdViewLogs.Location = New System.Drawing.Point(7, 455)
        Me.cmdViewLogs.Name = "cmdViewLogs"
        Me.cmdViewLogs.Size = New System.Drawing.Size(218, 27)
        Me.cmdViewLogs.TabIndex = 10
        Me.cmdViewLogs.Text = "View Flight Log List"
        Me.cmdViewLogs.UseVisualStyleBackColor = True
        '
        'lbl_UploadTab
        '
        Me.lbl_UploadTab.AutoSize = True
        Me.lbl_UploadTab.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UploadTab.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_UploadTab.ForeColor = System.Drawing.SystemColors.Control
        Me.lbl_UploadTab.Location = New System.Drawing.Point(3, 5)
        Me.lbl_UploadTab.Name = "lbl_UploadTab"
        Me.lbl_UploadTab.Size = New System.Drawing.Size(247, 33)
        Me.lbl_UploadTab.TabIndex = 9
        Me.lbl_UploadTab.Text = "Flight #1224 Saved"
        '
        'wbLogs
        '
        Me.wbLogs.Location = New System.Drawing.Point(3, 42)
        Me.wbLogs.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbLogs.Name = "wbLogs"
        Me.wbLogs.Size = New System.Drawing.Size(786, 405)
        Me.wbLogs.TabIndex = 8
        '
        'pnlSelectFlight
        '
        Me.pnlSelectFlight.BackColor = System.Drawing.Color.Transparent
        Me.pnlSelectFlight.Controls.Add(Me.cmdJumpseat)
        Me.pnlSelectFlight.Controls.Add(Me.cmdContinueFlight)
        Me.pnlSelectFlight.Controls.Add(Me.lblClickContinue)
        Me.pnlSelectFlight.Controls.Add(Me.gbAllRoutes)
        Me.pnlSelectFlight.Controls.Add(Me.txtAFComments)
        Me.pnlSelectFlight.Controls.Add(Me.txtAFPreRoute)
        Me.pnlSelectFlight.Controls.Add(Me.Label29)
        Me.pnlSelectFlight.Controls.Add(Me.Label30)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFAircraft)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFScheduleType)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFEstMiles)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFEstTime)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFArriveTime)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFServiceTo)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFDepartTime)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFServiceFrom)
        Me.pnlSelectFlight.Controls.Add(Me.lblAFFlightNumber)
        Me.pnlSelectFlight.Controls.Add(Me.Label66)
        Me.pnlSelectFlight.Controls.Add(Me.Label67)
        Me.pnlSelectFlight.Controls.Add(Me.Label68)
        Me.pnlSelectFlight.Controls.Add(Me.Label69)
        Me.pnlSelectFlight.Controls.Add(Me.Label70)
        Me.pnlSelectFlight.Controls.Add(Me.Label71)
        Me.pnlSelectFlight.Controls.Add(Me.Label72)
        Me.pnlSelectFlight.Controls.Add(Me.Label73)
        Me.pnlSelectFlight.Controls.Add(Me.Label74)
        Me.pnlSelectFlight.Controls.Add(Me.Label75)
        Me.pnlSelectFlight.Controls.Add(Me.tcSelectFlight)
        Me.pnlSelectFlight.Location = New System.Drawing.Point(1, 75)
        Me.pnlSelectFlight.Name = "pnlSelectFlight"
        Me.pnlSelectFlight.Size = New System.Drawing.Size(792, 465)
        Me.pnlSelectFlight.TabIndex = 12
        '
        'cmdJumpseat
        '
        Me.cmdJumpseat.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdJumpseat.Location = New System.Drawing.Point(633, 427)
        Me.cmdJumpseat.Name = "cmdJumpseat"
        Me.cmdJumpseat.Size = New System.Drawing.Size(153, 32)
        Me.cmdJumpseat.TabIndex = 95
        Me.cmdJumpseat.Text = "Jumpseat To ICAO"
        Me.cmdJumpseat.UseVisualStyleBackColor = True
        '
        'cmdContinueFlight
        '
        Me.cmdContinueFlight.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinueFlight.Location = New System.Drawing.Point(390, 427)
        Me.cmdContinueFlight.Name = "cmdContinueFlight"
        Me.cmdContinueFlight.Size = New System.Drawing.Size(234, 32)
        Me.cmdContinueFlight.TabIndex = 94
        Me.cmdContinueFlight.Text = "Continue To Pre Flight"
        Me.cmdContinueFlight.UseVisualStyleBackColor = True
        '
        'lblClickContinue
        '
        Me.lblClickContinue.AutoSize = True
        Me.lblClickContinue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClickContinue.ForeColor = System.Drawing.Color.White
        Me.lblClickContinue.Location = New System.Drawing.Point(3, 432)
        Me.lblClickContinue.Name = "lblClickContinue"
        Me.lblClickContinue.Size = New System.Drawing.Size(315, 24)
        Me.lblClickContinue.TabIndex = 93
        Me.lblClickContinue.Text = "Click Continue To Fly This Route"
        '
        'gbAllRoutes
        '
        Me.gbAllRoutes.Controls.Add(Me.txtAFArICAO)
        Me.gbAllRoutes.Controls.Add(Me.cmdFilterAllFlights)
        Me.gbAllRoutes.Controls.Add(Me.Label31)
        Me.gbAllRoutes.Controls.Add(Me.Label32)
        Me.gbAllRoutes.Controls.Add(Me.txtAFDeICAO)
        Me.gbAllRoutes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAllRoutes.ForeColor = System.Drawing.Color.LightGray
        Me.gbAllRoutes.Location = New System.Drawing.Point(390, 358)
        Me.gbAllRoutes.Name = "gbAllRoutes"
        Me.gbAllRoutes.Size = New System.Drawing.Size(396, 58)
        Me.gbAllRoutes.TabIndex = 92
        Me.gbAllRoutes.TabStop = False
        Me.gbAllRoutes.Text = "Filter All Available Routes"
        '
        'txtAFArICAO
        '
        Me.txtAFArICAO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAFArICAO.Location = New System.Drawing.Point(218, 22)
        Me.txtAFArICAO.Name = "txtAFArICAO"
        Me.txtAFArICAO.Size = New System.Drawing.Size(48, 21)
        Me.txtAFArICAO.TabIndex = 5
        Me.txtAFArICAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdFilterAllFlights
        '
        Me.cmdFilterAllFlights.BackColor = System.Drawing.Color.Silver
        Me.cmdFilterAllFlights.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFilterAllFlights.ForeColor = System.Drawing.Color.Black
        Me.cmdFilterAllFlights.Location = New System.Drawing.Point(306, 20)
        Me.cmdFilterAllFlights.Name = "cmdFilterAllFlights"
        Me.cmdFilterAllFlights.Size = New System.Drawing.Size(83, 24)
        Me.cmdFilterAllFlights.TabIndex = 4
        Me.cmdFilterAllFlights.Text = "Filter"
        Me.cmdFilterAllFlights.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(143, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 31)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Arrival ICAO"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(-7, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(99, 31)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Departure ICAO"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAFDeICAO
        '
        Me.txtAFDeICAO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAFDeICAO.Location = New System.Drawing.Point(96, 22)
        Me.txtAFDeICAO.Name = "txtAFDeICAO"
        Me.txtAFDeICAO.Size = New System.Drawing.Size(48, 21)
        Me.txtAFDeICAO.TabIndex = 0
        Me.txtAFDeICAO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAFComments
        '
        Me.txtAFComments.BackColor = System.Drawing.Color.White
        Me.txtAFComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAFComments.Location = New System.Drawing.Point(386, 309)
        Me.txtAFComments.Multiline = True
        Me.txtAFComments.Name = "txtAFComments"
        Me.txtAFComments.ReadOnly = True
        Me.txtAFComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAFComments.Size = New System.Drawing.Size(399, 40)
        Me.txtAFComments.TabIndex = 91
        '
        'txtAFPreRoute
        '
        Me.txtAFPreRoute.BackColor = System.Drawing.Color.White
        Me.txtAFPreRoute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAFPreRoute.Location = New System.Drawing.Point(386, 252)
        Me.txtAFPreRoute.Multiline = True
        Me.txtAFPreRoute.Name = "txtAFPreRoute"
        Me.txtAFPreRoute.ReadOnly = True
        Me.txtAFPreRoute.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAFPreRoute.Size = New System.Drawing.Size(399, 39)
        Me.txtAFPreRoute.TabIndex = 90
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Silver
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(386, 290)
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label29.Size = New System.Drawing.Size(399, 20)
        Me.Label29.TabIndex = 89
        Me.Label29.Text = "COMMENTS:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Silver
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(386, 233)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label30.Size = New System.Drawing.Size(399, 20)
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "PREFERRED ROUTE:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAFAircraft
        '
        Me.lblAFAircraft.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFAircraft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFAircraft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFAircraft.ForeColor = System.Drawing.Color.Black
        Me.lblAFAircraft.Location = New System.Drawing.Point(113, 404)
        Me.lblAFAircraft.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFAircraft.Name = "lblAFAircraft"
        Me.lblAFAircraft.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFAircraft.Size = New System.Drawing.Size(274, 20)
        Me.lblAFAircraft.TabIndex = 82
        Me.lblAFAircraft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFScheduleType
        '
        Me.lblAFScheduleType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFScheduleType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFScheduleType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFScheduleType.ForeColor = System.Drawing.Color.Black
        Me.lblAFScheduleType.Location = New System.Drawing.Point(113, 385)
        Me.lblAFScheduleType.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFScheduleType.Name = "lblAFScheduleType"
        Me.lblAFScheduleType.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFScheduleType.Size = New System.Drawing.Size(274, 20)
        Me.lblAFScheduleType.TabIndex = 81
        Me.lblAFScheduleType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFEstMiles
        '
        Me.lblAFEstMiles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFEstMiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFEstMiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFEstMiles.ForeColor = System.Drawing.Color.Black
        Me.lblAFEstMiles.Location = New System.Drawing.Point(113, 366)
        Me.lblAFEstMiles.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFEstMiles.Name = "lblAFEstMiles"
        Me.lblAFEstMiles.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFEstMiles.Size = New System.Drawing.Size(274, 20)
        Me.lblAFEstMiles.TabIndex = 80
        Me.lblAFEstMiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFEstTime
        '
        Me.lblAFEstTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFEstTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFEstTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFEstTime.ForeColor = System.Drawing.Color.Black
        Me.lblAFEstTime.Location = New System.Drawing.Point(113, 347)
        Me.lblAFEstTime.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFEstTime.Name = "lblAFEstTime"
        Me.lblAFEstTime.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFEstTime.Size = New System.Drawing.Size(274, 20)
        Me.lblAFEstTime.TabIndex = 79
        Me.lblAFEstTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFArriveTime
        '
        Me.lblAFArriveTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFArriveTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFArriveTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFArriveTime.ForeColor = System.Drawing.Color.Black
        Me.lblAFArriveTime.Location = New System.Drawing.Point(113, 328)
        Me.lblAFArriveTime.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFArriveTime.Name = "lblAFArriveTime"
        Me.lblAFArriveTime.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFArriveTime.Size = New System.Drawing.Size(274, 20)
        Me.lblAFArriveTime.TabIndex = 78
        Me.lblAFArriveTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFServiceTo
        '
        Me.lblAFServiceTo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFServiceTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFServiceTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFServiceTo.ForeColor = System.Drawing.Color.Black
        Me.lblAFServiceTo.Location = New System.Drawing.Point(113, 309)
        Me.lblAFServiceTo.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFServiceTo.Name = "lblAFServiceTo"
        Me.lblAFServiceTo.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFServiceTo.Size = New System.Drawing.Size(274, 20)
        Me.lblAFServiceTo.TabIndex = 77
        Me.lblAFServiceTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFDepartTime
        '
        Me.lblAFDepartTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFDepartTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFDepartTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFDepartTime.ForeColor = System.Drawing.Color.Black
        Me.lblAFDepartTime.Location = New System.Drawing.Point(113, 290)
        Me.lblAFDepartTime.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFDepartTime.Name = "lblAFDepartTime"
        Me.lblAFDepartTime.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFDepartTime.Size = New System.Drawing.Size(274, 20)
        Me.lblAFDepartTime.TabIndex = 76
        Me.lblAFDepartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFServiceFrom
        '
        Me.lblAFServiceFrom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFServiceFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFServiceFrom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFServiceFrom.ForeColor = System.Drawing.Color.Black
        Me.lblAFServiceFrom.Location = New System.Drawing.Point(113, 271)
        Me.lblAFServiceFrom.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFServiceFrom.Name = "lblAFServiceFrom"
        Me.lblAFServiceFrom.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFServiceFrom.Size = New System.Drawing.Size(274, 20)
        Me.lblAFServiceFrom.TabIndex = 75
        Me.lblAFServiceFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAFFlightNumber
        '
        Me.lblAFFlightNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAFFlightNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAFFlightNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAFFlightNumber.ForeColor = System.Drawing.Color.Black
        Me.lblAFFlightNumber.Location = New System.Drawing.Point(113, 252)
        Me.lblAFFlightNumber.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblAFFlightNumber.Name = "lblAFFlightNumber"
        Me.lblAFFlightNumber.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.lblAFFlightNumber.Size = New System.Drawing.Size(274, 20)
        Me.lblAFFlightNumber.TabIndex = 74
        Me.lblAFFlightNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Silver
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(4, 404)
        Me.Label66.Name = "Label66"
        Me.Label66.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label66.Size = New System.Drawing.Size(110, 20)
        Me.Label66.TabIndex = 73
        Me.Label66.Text = "Aircraft Assigned:"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Silver
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(4, 385)
        Me.Label67.Name = "Label67"
        Me.Label67.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label67.Size = New System.Drawing.Size(110, 20)
        Me.Label67.TabIndex = 72
        Me.Label67.Text = "Schedule Type:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Silver
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(4, 366)
        Me.Label68.Name = "Label68"
        Me.Label68.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label68.Size = New System.Drawing.Size(110, 20)
        Me.Label68.TabIndex = 71
        Me.Label68.Text = "Est. Flight Miles:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Silver
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(4, 347)
        Me.Label69.Name = "Label69"
        Me.Label69.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label69.Size = New System.Drawing.Size(110, 20)
        Me.Label69.TabIndex = 70
        Me.Label69.Text = "Est. Flight Time:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Silver
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(4, 328)
        Me.Label70.Name = "Label70"
        Me.Label70.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label70.Size = New System.Drawing.Size(110, 20)
        Me.Label70.TabIndex = 69
        Me.Label70.Text = "Arrival Time:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Silver
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(4, 309)
        Me.Label71.Name = "Label71"
        Me.Label71.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label71.Size = New System.Drawing.Size(110, 20)
        Me.Label71.TabIndex = 68
        Me.Label71.Text = "Service To:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Silver
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(4, 290)
        Me.Label72.Name = "Label72"
        Me.Label72.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label72.Size = New System.Drawing.Size(110, 20)
        Me.Label72.TabIndex = 67
        Me.Label72.Text = "Departure Time:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Silver
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(4, 271)
        Me.Label73.Name = "Label73"
        Me.Label73.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label73.Size = New System.Drawing.Size(110, 20)
        Me.Label73.TabIndex = 66
        Me.Label73.Text = "Service From:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Silver
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(4, 252)
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label74.Size = New System.Drawing.Size(110, 20)
        Me.Label74.TabIndex = 65
        Me.Label74.Text = "Flight Number:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Silver
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(4, 233)
        Me.Label75.Name = "Label75"
        Me.Label75.Padding = New System.Windows.Forms.Padding(3, 0, 0, 1)
        Me.Label75.Size = New System.Drawing.Size(383, 20)
        Me.Label75.TabIndex = 64
        Me.Label75.Text = "ROUTE INFORMATION:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tcSelectFlight
        '
        Me.tcSelectFlight.Controls.Add(Me.tpLocationFlights)
        Me.tcSelectFlight.Controls.Add(Me.tpBookedFlights)
        Me.tcSelectFlight.Controls.Add(Me.tpFlights)
        Me.tcSelectFlight.Controls.Add(Me.tpAllFlights)
        Me.tcSelectFlight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcSelectFlight.Location = New System.Drawing.Point(4, 5)
        Me.tcSelectFlight.Name = "tcSelectFlight"
        Me.tcSelectFlight.SelectedIndex = 0
        Me.tcSelectFlight.Size = New System.Drawing.Size(781, 225)
        Me.tcSelectFlight.TabIndex = 0
        '
        'tpLocationFlights
        '
        Me.tpLocationFlights.BackColor = System.Drawing.Color.Transparent
        Me.tpLocationFlights.Controls.Add(Me.DGVLocationFlights)
        Me.tpLocationFlights.Location = New System.Drawing.Point(4, 22)
        Me.tpLocationFlights.Name = "tpLocationFlights"
        Me.tpLocationFlights.Padding = New System.Windows.Forms.Padding(3)
        Me.tpLocationFlights.Size = New System.Drawing.Size(773, 199)
        Me.tpLocationFlights.TabIndex = 0
        Me.tpLocationFlights.Text = "Flights Originating From KIAN"
        '
        'DGVLocationFlights
        '
        Me.DGVLocationFlights.AllowUserToAddRows = False
        Me.DGVLocationFlights.AllowUserToDeleteRows = False
        Me.DGVLocationFlights.AllowUserToOrderColumns = True
        Me.DGVLocationFlights.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Lavender
        Me.DGVLocationFlights.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DGVLocationFlights.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLocationFlights.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVLocationFlights.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLocationFlights.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.DGVLocationFlights.Location = New System.Drawing.Point(0, 0)
        Me.DGVLocationFlights.MultiSelect = False
        Me.DGVLocationFlights.Name = "DGVLocationFlights"
        Me.DGVLocationFlights.RowHeadersVisible = False
        Me.DGVLocationFlights.RowTemplate.Height = 20
        Me.DGVLocationFlights.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVLocationFlights.Size = New System.Drawing.Size(772, 194)
        Me.DGVLocationFlights.TabIndex = 2
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "SchID"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn10.HeaderText = "Flight #"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ToolTipText = "Route Flight Number"
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn11.HeaderText = "Departing"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ToolTipText = "Departure Airport"
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn12.HeaderText = "Destination"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ToolTipText = "Destination Airport"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Aircraft"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ToolTipText = "Schedule Aircraft Type and Tail Number"
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn14.HeaderText = "Est. Time"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ToolTipText = "Estimated Flight Time"
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn15.HeaderText = "Est. Miles"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ToolTipText = "Estimated Flight Miles"
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn16.HeaderText = "Days Available"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ToolTipText = "Days of the Week When This Flight Is Available"
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'tpBookedFlights
        '
        Me.tpBookedFlights.BackColor = System.Drawing.Color.Transparent
        Me.tpBookedFlights.Controls.Add(Me.DGVBookedFlights)
        Me.tpBookedFlights.Location = New System.Drawing.Point(4, 22)
        Me.tpBookedFlights.Name = "tpBookedFlights"
        Me.tpBookedFlights.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBookedFlights.Size = New System.Drawing.Size(773, 199)
        Me.tpBookedFlights.TabIndex = 1
        Me.tpBookedFlights.Text = "Your Booked Flights"
        '
        'DGVBookedFlights
        '
        Me.DGVBookedFlights.AllowUserToAddRows = False
        Me.DGVBookedFlights.AllowUserToDeleteRows = False
        Me.DGVBookedFlights.AllowUserToOrderColumns = True
        Me.DGVBookedFlights.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.DGVBookedFlights.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVBookedFlights.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVBookedFlights.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVBookedFlights.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBookedFlights.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.DGVBookedFlights.Location = New System.Drawing.Point(0, 0)
        Me.DGVBookedFlights.MultiSelect = False
        Me.DGVBookedFlights.Name = "DGVBookedFlights"
        Me.DGVBookedFlights.RowHeadersVisible = False
        Me.DGVBookedFlights.RowTemplate.Height = 20
        Me.DGVBookedFlights.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVBookedFlights.Size = New System.Drawing.Size(772, 194)
        Me.DGVBookedFlights.TabIndex = 3
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "SchID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn18.HeaderText = "Flight #"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ToolTipText = "Route Flight Number"
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn19.HeaderText = "Departing"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ToolTipText = "Departure Airport"
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn20.HeaderText = "Destination"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ToolTipText = "Destination Airport"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Aircraft"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ToolTipText = "Schedule Aircraft Type and Tail Number"
        Me.DataGridViewTextBoxColumn21.Width = 150
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn22.HeaderText = "Est. Time"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ToolTipText = "Estimated Flight Time"
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn23.HeaderText = "Est. Miles"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ToolTipText = "Estimated Flight Miles"
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn24.HeaderText = "Days Available"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ToolTipText = "Days of the Week When This Flight Is Available"
        Me.DataGridViewTextBoxColumn24.Width = 120
        '
        'tpFlights
        '
        Me.tpFlights.BackColor = System.Drawing.Color.Transparent
        Me.tpFlights.Controls.Add(Me.DGVDispatchedFlights)
        Me.tpFlights.Location = New System.Drawing.Point(4, 22)
        Me.tpFlights.Name = "tpFlights"
        Me.tpFlights.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFlights.Size = New System.Drawing.Size(773, 199)
        Me.tpFlights.TabIndex = 2
        Me.tpFlights.Text = "Your Dispatched Flights"
        '
        'DGVDispatchedFlights
        '
        Me.DGVDispatchedFlights.AllowUserToAddRows = False
        Me.DGVDispatchedFlights.AllowUserToDeleteRows = False
        Me.DGVDispatchedFlights.AllowUserToOrderColumns = True
        Me.DGVDispatchedFlights.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Lavender
        Me.DGVDispatchedFlights.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DGVDispatchedFlights.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVDispatchedFlights.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DGVDispatchedFlights.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVDispatchedFlights.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.DGVDispatchedFlights.Location = New System.Drawing.Point(0, 0)
        Me.DGVDispatchedFlights.MultiSelect = False
        Me.DGVDispatchedFlights.Name = "DGVDispatchedFlights"
        Me.DGVDispatchedFlights.RowHeadersVisible = False
        Me.DGVDispatchedFlights.RowTemplate.Height = 20
    End Sub

End Class
