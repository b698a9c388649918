Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGVDispatchedFlights.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVDispatchedFlights.Size = New System.Drawing.Size(772, 194)
        Me.DGVDispatchedFlights.TabIndex = 3
        Me.DataGridViewTextBoxColumn25.HeaderText = "SchID"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn26.HeaderText = "Flight #"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ToolTipText = "Route Flight Number"
        Me.DataGridViewTextBoxColumn26.Width = 80
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridViewTextBoxColumn27.HeaderText = "Departing"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ToolTipText = "Departure Airport"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn28.HeaderText = "Destination"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ToolTipText = "Destination Airport"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Aircraft"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ToolTipText = "Schedule Aircraft Type and Tail Number"
        Me.DataGridViewTextBoxColumn29.Width = 150
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn30.HeaderText = "Est. Time"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ToolTipText = "Estimated Flight Time"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn31.HeaderText = "Est. Miles"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ToolTipText = "Estimated Flight Miles"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn32.HeaderText = "Days Available"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ToolTipText = "Days of the Week When This Flight Is Available"
        Me.DataGridViewTextBoxColumn32.Width = 120
        '
        'tpAllFlights
        '
        Me.tpAllFlights.Controls.Add(Me.DGVAllFlights)
        Me.tpAllFlights.Location = New System.Drawing.Point(4, 22)
        Me.tpAllFlights.Name = "tpAllFlights"
        Me.tpAllFlights.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAllFlights.Size = New System.Drawing.Size(773, 199)
        Me.tpAllFlights.TabIndex = 3
        Me.tpAllFlights.Text = "All Available Flights"
        Me.tpAllFlights.UseVisualStyleBackColor = True
        '
        'DGVAllFlights
        '
        Me.DGVAllFlights.AllowUserToAddRows = False
        Me.DGVAllFlights.AllowUserToDeleteRows = False
        Me.DGVAllFlights.AllowUserToOrderColumns = True
        Me.DGVAllFlights.AllowUserToResizeRows = False
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.Lavender
        Me.DGVAllFlights.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.DGVAllFlights.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVAllFlights.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.DGVAllFlights.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVAllFlights.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.DGVAllFlights.Location = New System.Drawing.Point(0, 0)
        Me.DGVAllFlights.MultiSelect = False
        Me.DGVAllFlights.Name = "DGVAllFlights"
        Me.DGVAllFlights.RowHeadersVisible = False
        Me.DGVAllFlights.RowTemplate.Height = 20
        Me.DGVAllFlights.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVAllFlights.Size = New System.Drawing.Size(772, 194)
        Me.DGVAllFlights.TabIndex = 4
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "SchID"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn34.HeaderText = "Flight #"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ToolTipText = "Route Flight Number"
        Me.DataGridViewTextBoxColumn34.Width = 80
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridViewTextBoxColumn35.HeaderText = "Departing"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ToolTipText = "Departure Airport"
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridViewTextBoxColumn36.HeaderText = "Destination"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ToolTipText = "Destination Airport"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "Aircraft"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ToolTipText = "Schedule Aircraft Type and Tail Number"
        Me.DataGridViewTextBoxColumn37.Width = 150
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn38.HeaderText = "Est. Time"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ToolTipText = "Estimated Flight Time"
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn39.HeaderText = "Est. Miles"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ToolTipText = "Estimated Flight Miles"
        '
        'DataGridViewTextBoxColumn40
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn40.HeaderText = "Days Available"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ToolTipText = "Days of the Week When This Flight Is Available"
        Me.DataGridViewTextBoxColumn40.Width = 120
        '
        'cmdClientOptions
        '
        Me.cmdClientOptions.BackColor = System.Drawing.Color.Gray
        Me.cmdClientOptions.FlatAppearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.cmdClientOptions.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cmdClientOptions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.cmdClientOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClientOptions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClientOptions.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdClientOptions.Location = New System.Drawing.Point(390, 51)
        Me.cmdClientOptions.Name = "cmdClientOptions"
        Me.cmdClientOptions.Size = New System.Drawing.Size(124, 23)
        Me.cmdClientOptions.TabIndex = 9
        Me.cmdClientOptions.Text = "IXLETEC Options"
        Me.cmdClientOptions.UseVisualStyleBackColor = False
        '
        'cmdNewFlight
        '
        Me.cmdNewFlight.BackColor = System.Drawing.Color.Teal
        Me.cmdNewFlight.FlatAppearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.cmdNewFlight.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cmdNewFlight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.cmdNewFlight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNewFlight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNewFlight.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdNewFlight.Location = New System.Drawing.Point(520, 51)
        Me.cmdNewFlight.Name = "cmdNewFlight"
        Me.cmdNewFlight.Size = New System.Drawing.Size(266, 23)
        Me.cmdNewFlight.TabIndex = 8
        Me.cmdNewFlight.Text = "Start New Flight"
        Me.cmdNewFlight.UseVisualStyleBackColor = False
        '
        'cmdTimetable
        '
        Me.cmdTimetable.BackColor = System.Drawing.Color.Gray
        Me.cmdTimetable.FlatAppearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.cmdTimetable.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cmdTimetable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.cmdTimetable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTimetable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTimetable.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTimetable.Location = New System.Drawing.Point(268, 51)
        Me.cmdTimetable.Name = "cmdTimetable"
        Me.cmdTimetable.Size = New System.Drawing.Size(120, 23)
        Me.cmdTimetable.TabIndex = 6
        Me.cmdTimetable.Text = "Flight Schedule"
        Me.cmdTimetable.UseVisualStyleBackColor = False
        '
        'cmdPilotLogbook
        '
        Me.cmdPilotLogbook.BackColor = System.Drawing.Color.Gray
        Me.cmdPilotLogbook.FlatAppearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.cmdPilotLogbook.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cmdPilotLogbook.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.cmdPilotLogbook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPilotLogbook.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPilotLogbook.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdPilotLogbook.Location = New System.Drawing.Point(146, 51)
        Me.cmdPilotLogbook.Name = "cmdPilotLogbook"
        Me.cmdPilotLogbook.Size = New System.Drawing.Size(120, 23)
        Me.cmdPilotLogbook.TabIndex = 5
        Me.cmdPilotLogbook.Text = "Personal Logbook"
        Me.cmdPilotLogbook.UseVisualStyleBackColor = False
        '
        'cmdPilotInfo
        '
        Me.cmdPilotInfo.BackColor = System.Drawing.Color.Gray
        Me.cmdPilotInfo.FlatAppearance.BorderColor = System.Drawing.Color.LightSlateGray
        Me.cmdPilotInfo.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cmdPilotInfo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.cmdPilotInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPilotInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPilotInfo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cmdPilotInfo.Location = New System.Drawing.Point(4, 51)
        Me.cmdPilotInfo.Name = "cmdPilotInfo"
        Me.cmdPilotInfo.Size = New System.Drawing.Size(140, 23)
        Me.cmdPilotInfo.TabIndex = 4
        Me.cmdPilotInfo.Text = "Pilot / Airline Information"
        Me.cmdPilotInfo.UseVisualStyleBackColor = False
        '
        'pnlPilotNews
        '
        Me.pnlPilotNews.BackColor = System.Drawing.Color.Transparent
        Me.pnlPilotNews.Controls.Add(Me.WBNews)
        Me.pnlPilotNews.Controls.Add(Me.DGVTransactions)
        Me.pnlPilotNews.Controls.Add(Me.lblVANewsHdr)
        Me.pnlPilotNews.Controls.Add(Me.lblTransactionHdr)
        Me.pnlPilotNews.Controls.Add(Me.TLPPilotNews)
        Me.pnlPilotNews.Location = New System.Drawing.Point(1, 75)
        Me.pnlPilotNews.Name = "pnlPilotNews"
        Me.pnlPilotNews.Size = New System.Drawing.Size(790, 466)
        Me.pnlPilotNews.TabIndex = 3
        '
        'WBNews
        '
        Me.WBNews.Location = New System.Drawing.Point(520, 24)
        Me.WBNews.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WBNews.Name = "WBNews"
        Me.WBNews.Size = New System.Drawing.Size(265, 436)
        Me.WBNews.TabIndex = 10
        '
        'DGVTransactions
        '
        Me.DGVTransactions.AllowUserToAddRows = False
        Me.DGVTransactions.AllowUserToDeleteRows = False
        Me.DGVTransactions.AllowUserToResizeRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        Me.DGVTransactions.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DGVTransactions.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTransactions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DGVTransactions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTransactions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTransID, Me.colTransType, Me.colTransDisc, Me.colTransDate, Me.colTransAmount})
        Me.DGVTransactions.EnableHeadersVisualStyles = False
        Me.DGVTransactions.Location = New System.Drawing.Point(3, 240)
        Me.DGVTransactions.Margin = New System.Windows.Forms.Padding(5, 3, 3, 3)
        Me.DGVTransactions.MultiSelect = False
        Me.DGVTransactions.Name = "DGVTransactions"
        Me.DGVTransactions.ReadOnly = True
        Me.DGVTransactions.RowHeadersVisible = False
        Me.DGVTransactions.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVTransactions.Size = New System.Drawing.Size(510, 220)
        Me.DGVTransactions.TabIndex = 9
        '
        'colTransID
        '
        Me.colTransID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colTransID.DefaultCellStyle = DataGridViewCellStyle22
        Me.colTransID.HeaderText = "ID"
        Me.colTransID.Name = "colTransID"
        Me.colTransID.ReadOnly = True
        Me.colTransID.ToolTipText = "Transaction ID"
        Me.colTransID.Width = 60
        '
        'colTransType
        '
        Me.colTransType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colTransType.DefaultCellStyle = DataGridViewCellStyle23
        Me.colTransType.HeaderText = "Type"
        Me.colTransType.Name = "colTransType"
        Me.colTransType.ReadOnly = True
        Me.colTransType.ToolTipText = "Transaction Type"
        Me.colTransType.Width = 70
        '
        'colTransDisc
        '
        Me.colTransDisc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colTransDisc.HeaderText = "Description"
        Me.colTransDisc.Name = "colTransDisc"
        Me.colTransDisc.ReadOnly = True
        Me.colTransDisc.ToolTipText = "Transaction Discription"
        Me.colTransDisc.Width = 210
        '
        'colTransDate
        '
        Me.colTransDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colTransDate.DefaultCellStyle = DataGridViewCellStyle25
        Me.colTransDate.HeaderText = "Date"
        Me.colTransDate.Name = "colTransDate"
        Me.colTransDate.ReadOnly = True
        Me.colTransDate.ToolTipText = "Transaction Date"
        Me.colTransDate.Width = 80
        '
        'colTransAmount
        '
        Me.colTransAmount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colTransAmount.DefaultCellStyle = DataGridViewCellStyle39
        Me.colTransAmount.HeaderText = "Amount"
        Me.colTransAmount.Name = "colTransAmount"
        Me.colTransAmount.ReadOnly = True
        Me.colTransAmount.ToolTipText = "Transaction Amount"
        Me.colTransAmount.Width = 80
        '
        'lblVANewsHdr
        '
        Me.lblVANewsHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblVANewsHdr.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVANewsHdr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVANewsHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVANewsHdr.ForeColor = System.Drawing.Color.DimGray
        Me.lblVANewsHdr.Location = New System.Drawing.Point(519, 4)
        Me.lblVANewsHdr.Name = "lblVANewsHdr"
        Me.lblVANewsHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblVANewsHdr.Size = New System.Drawing.Size(267, 21)
        Me.lblVANewsHdr.TabIndex = 8
        Me.lblVANewsHdr.Text = "NOTAMs / VA Newsfeed"
        '
        'lblTransactionHdr
        '
        Me.lblTransactionHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblTransactionHdr.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTransactionHdr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTransactionHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactionHdr.ForeColor = System.Drawing.Color.DimGray
        Me.lblTransactionHdr.Location = New System.Drawing.Point(3, 223)
        Me.lblTransactionHdr.Name = "lblTransactionHdr"
        Me.lblTransactionHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblTransactionHdr.Size = New System.Drawing.Size(510, 21)
        Me.lblTransactionHdr.TabIndex = 7
        Me.lblTransactionHdr.Text = "Last 10 Account Transactions For AC1234567890"
        '
        'TLPPilotNews
        '
        Me.TLPPilotNews.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TLPPilotNews.BackColor = System.Drawing.Color.Gray
        Me.TLPPilotNews.ColumnCount = 4
        Me.TLPPilotNews.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TLPPilotNews.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TLPPilotNews.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TLPPilotNews.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 141.0!))
        Me.TLPPilotNews.Controls.Add(Me.lblAccountBalance, 3, 6)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotCargo, 3, 5)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotPassengers, 3, 4)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotTotalHours, 3, 3)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotMonthHours, 3, 2)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotTotalFlights, 3, 1)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotAccountNumber, 1, 6)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotLocation, 1, 5)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotAssignedHub, 1, 4)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotStatus, 1, 3)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotRank, 1, 2)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotCallsign, 1, 1)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotMonthFlights, 3, 0)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotName, 1, 0)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotAcctBalanceHdr, 2, 6)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotCargoHdr, 2, 5)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotPassengersHdr, 2, 4)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotTotalHoursHdr, 2, 3)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotMonthHoursHdr, 2, 2)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotTotalFlightsHdr, 2, 1)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotAcctNumberHdr, 0, 6)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotLocationHdr, 0, 5)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotHubHdr, 0, 4)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotStatusHdr, 0, 3)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotCallsignHdr, 0, 1)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotNameHdr, 0, 0)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotRankHdr, 0, 2)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotMonthFlightsHdr, 2, 0)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotRatingHdr, 0, 7)
        Me.TLPPilotNews.Controls.Add(Me.lblVARatingHdr, 2, 7)
        Me.TLPPilotNews.Controls.Add(Me.lblPilotRating, 1, 7)
        Me.TLPPilotNews.Controls.Add(Me.lblVARating, 3, 7)
        Me.TLPPilotNews.Location = New System.Drawing.Point(4, 4)
        Me.TLPPilotNews.Name = "TLPPilotNews"
        Me.TLPPilotNews.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.TLPPilotNews.RowCount = 8
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLPPilotNews.Size = New System.Drawing.Size(510, 215)
        Me.TLPPilotNews.TabIndex = 0
        '
        'lblAccountBalance
        '
        Me.lblAccountBalance.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAccountBalance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAccountBalance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountBalance.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblAccountBalance.Location = New System.Drawing.Point(373, 161)
        Me.lblAccountBalance.Name = "lblAccountBalance"
        Me.lblAccountBalance.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblAccountBalance.Size = New System.Drawing.Size(134, 20)
        Me.lblAccountBalance.TabIndex = 13
        '
        'lblPilotCargo
        '
        Me.lblPilotCargo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotCargo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotCargo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotCargo.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotCargo.Location = New System.Drawing.Point(373, 135)
        Me.lblPilotCargo.Name = "lblPilotCargo"
        Me.lblPilotCargo.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotCargo.Size = New System.Drawing.Size(134, 20)
        Me.lblPilotCargo.TabIndex = 12
        '
        'lblPilotPassengers
        '
        Me.lblPilotPassengers.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotPassengers.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotPassengers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotPassengers.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotPassengers.Location = New System.Drawing.Point(373, 109)
        Me.lblPilotPassengers.Name = "lblPilotPassengers"
        Me.lblPilotPassengers.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotPassengers.Size = New System.Drawing.Size(134, 20)
        Me.lblPilotPassengers.TabIndex = 11
        '
        'lblPilotTotalHours
        '
        Me.lblPilotTotalHours.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotTotalHours.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotTotalHours.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotTotalHours.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotTotalHours.Location = New System.Drawing.Point(373, 83)
        Me.lblPilotTotalHours.Name = "lblPilotTotalHours"
        Me.lblPilotTotalHours.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotTotalHours.Size = New System.Drawing.Size(134, 20)
        Me.lblPilotTotalHours.TabIndex = 10
        '
        'lblPilotMonthHours
        '
        Me.lblPilotMonthHours.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotMonthHours.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotMonthHours.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotMonthHours.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotMonthHours.Location = New System.Drawing.Point(373, 57)
        Me.lblPilotMonthHours.Name = "lblPilotMonthHours"
        Me.lblPilotMonthHours.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotMonthHours.Size = New System.Drawing.Size(134, 20)
        Me.lblPilotMonthHours.TabIndex = 9
        '
        'lblPilotTotalFlights
        '
        Me.lblPilotTotalFlights.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotTotalFlights.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotTotalFlights.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotTotalFlights.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotTotalFlights.Location = New System.Drawing.Point(373, 31)
        Me.lblPilotTotalFlights.Name = "lblPilotTotalFlights"
        Me.lblPilotTotalFlights.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotTotalFlights.Size = New System.Drawing.Size(134, 20)
        Me.lblPilotTotalFlights.TabIndex = 8
        '
        'lblPilotAccountNumber
        '
        Me.lblPilotAccountNumber.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotAccountNumber.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotAccountNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotAccountNumber.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotAccountNumber.Location = New System.Drawing.Point(113, 161)
        Me.lblPilotAccountNumber.Name = "lblPilotAccountNumber"
        Me.lblPilotAccountNumber.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotAccountNumber.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotAccountNumber.TabIndex = 6
        '
        'lblPilotLocation
        '
        Me.lblPilotLocation.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotLocation.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotLocation.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotLocation.Location = New System.Drawing.Point(113, 135)
        Me.lblPilotLocation.Name = "lblPilotLocation"
        Me.lblPilotLocation.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotLocation.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotLocation.TabIndex = 6
        '
        'lblPilotAssignedHub
        '
        Me.lblPilotAssignedHub.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotAssignedHub.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotAssignedHub.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotAssignedHub.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotAssignedHub.Location = New System.Drawing.Point(113, 109)
        Me.lblPilotAssignedHub.Name = "lblPilotAssignedHub"
        Me.lblPilotAssignedHub.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotAssignedHub.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotAssignedHub.TabIndex = 6
        '
        'lblPilotStatus
        '
        Me.lblPilotStatus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotStatus.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotStatus.Location = New System.Drawing.Point(113, 83)
        Me.lblPilotStatus.Name = "lblPilotStatus"
        Me.lblPilotStatus.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotStatus.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotStatus.TabIndex = 6
        '
        'lblPilotRank
        '
        Me.lblPilotRank.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotRank.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotRank.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotRank.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotRank.Location = New System.Drawing.Point(113, 57)
        Me.lblPilotRank.Name = "lblPilotRank"
        Me.lblPilotRank.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotRank.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotRank.TabIndex = 6
        '
        'lblPilotCallsign
        '
        Me.lblPilotCallsign.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotCallsign.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotCallsign.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotCallsign.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotCallsign.Location = New System.Drawing.Point(113, 31)
        Me.lblPilotCallsign.Name = "lblPilotCallsign"
        Me.lblPilotCallsign.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotCallsign.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotCallsign.TabIndex = 6
        '
        'lblPilotMonthFlights
        '
        Me.lblPilotMonthFlights.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotMonthFlights.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotMonthFlights.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotMonthFlights.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotMonthFlights.Location = New System.Drawing.Point(373, 5)
        Me.lblPilotMonthFlights.Name = "lblPilotMonthFlights"
        Me.lblPilotMonthFlights.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotMonthFlights.Size = New System.Drawing.Size(134, 20)
        Me.lblPilotMonthFlights.TabIndex = 7
        '
        'lblPilotName
        '
        Me.lblPilotName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotName.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotName.Location = New System.Drawing.Point(113, 5)
        Me.lblPilotName.Name = "lblPilotName"
        Me.lblPilotName.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotName.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotName.TabIndex = 5
        '
        'lblPilotAcctBalanceHdr
        '
        Me.lblPilotAcctBalanceHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotAcctBalanceHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotAcctBalanceHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotAcctBalanceHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotAcctBalanceHdr.Location = New System.Drawing.Point(263, 162)
        Me.lblPilotAcctBalanceHdr.Name = "lblPilotAcctBalanceHdr"
        Me.lblPilotAcctBalanceHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotAcctBalanceHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotAcctBalanceHdr.TabIndex = 4
        Me.lblPilotAcctBalanceHdr.Text = "Account Balance:"
        '
        'lblPilotCargoHdr
        '
        Me.lblPilotCargoHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotCargoHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotCargoHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotCargoHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotCargoHdr.Location = New System.Drawing.Point(263, 136)
        Me.lblPilotCargoHdr.Name = "lblPilotCargoHdr"
        Me.lblPilotCargoHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotCargoHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotCargoHdr.TabIndex = 4
        Me.lblPilotCargoHdr.Text = "Cargo Carried (lbs):"
        '
        'lblPilotPassengersHdr
        '
        Me.lblPilotPassengersHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotPassengersHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotPassengersHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotPassengersHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotPassengersHdr.Location = New System.Drawing.Point(263, 110)
        Me.lblPilotPassengersHdr.Name = "lblPilotPassengersHdr"
        Me.lblPilotPassengersHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotPassengersHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotPassengersHdr.TabIndex = 4
        Me.lblPilotPassengersHdr.Text = "Passengers Carried:"
        '
        'lblPilotTotalHoursHdr
        '
        Me.lblPilotTotalHoursHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotTotalHoursHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotTotalHoursHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotTotalHoursHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotTotalHoursHdr.Location = New System.Drawing.Point(263, 84)
        Me.lblPilotTotalHoursHdr.Name = "lblPilotTotalHoursHdr"
        Me.lblPilotTotalHoursHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotTotalHoursHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotTotalHoursHdr.TabIndex = 4
        Me.lblPilotTotalHoursHdr.Text = "Total Flight Hours:"
        '
        'lblPilotMonthHoursHdr
        '
        Me.lblPilotMonthHoursHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotMonthHoursHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotMonthHoursHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotMonthHoursHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotMonthHoursHdr.Location = New System.Drawing.Point(263, 58)
        Me.lblPilotMonthHoursHdr.Name = "lblPilotMonthHoursHdr"
        Me.lblPilotMonthHoursHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotMonthHoursHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotMonthHoursHdr.TabIndex = 4
        Me.lblPilotMonthHoursHdr.Text = "Hours This Month:"
        '
        'lblPilotTotalFlightsHdr
        '
        Me.lblPilotTotalFlightsHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotTotalFlightsHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotTotalFlightsHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotTotalFlightsHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotTotalFlightsHdr.Location = New System.Drawing.Point(263, 32)
        Me.lblPilotTotalFlightsHdr.Name = "lblPilotTotalFlightsHdr"
        Me.lblPilotTotalFlightsHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotTotalFlightsHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotTotalFlightsHdr.TabIndex = 4
        Me.lblPilotTotalFlightsHdr.Text = "Total Flights:"
        '
        'lblPilotAcctNumberHdr
        '
        Me.lblPilotAcctNumberHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotAcctNumberHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotAcctNumberHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotAcctNumberHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotAcctNumberHdr.Location = New System.Drawing.Point(3, 162)
        Me.lblPilotAcctNumberHdr.Name = "lblPilotAcctNumberHdr"
        Me.lblPilotAcctNumberHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotAcctNumberHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotAcctNumberHdr.TabIndex = 3
        Me.lblPilotAcctNumberHdr.Text = "Account Number:"
        '
        'lblPilotLocationHdr
        '
        Me.lblPilotLocationHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotLocationHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotLocationHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotLocationHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotLocationHdr.Location = New System.Drawing.Point(3, 136)
        Me.lblPilotLocationHdr.Name = "lblPilotLocationHdr"
        Me.lblPilotLocationHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotLocationHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotLocationHdr.TabIndex = 3
        Me.lblPilotLocationHdr.Text = "Current Location:"
        '
        'lblPilotHubHdr
        '
        Me.lblPilotHubHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotHubHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotHubHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotHubHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotHubHdr.Location = New System.Drawing.Point(3, 110)
        Me.lblPilotHubHdr.Name = "lblPilotHubHdr"
        Me.lblPilotHubHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotHubHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotHubHdr.TabIndex = 3
        Me.lblPilotHubHdr.Text = "Assigned Hub:"
        '
        'lblPilotStatusHdr
        '
        Me.lblPilotStatusHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotStatusHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotStatusHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotStatusHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotStatusHdr.Location = New System.Drawing.Point(3, 84)
        Me.lblPilotStatusHdr.Name = "lblPilotStatusHdr"
        Me.lblPilotStatusHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotStatusHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotStatusHdr.TabIndex = 3
        Me.lblPilotStatusHdr.Text = "Pilot Status:"
        '
        'lblPilotCallsignHdr
        '
        Me.lblPilotCallsignHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotCallsignHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotCallsignHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotCallsignHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotCallsignHdr.Location = New System.Drawing.Point(3, 32)
        Me.lblPilotCallsignHdr.Name = "lblPilotCallsignHdr"
        Me.lblPilotCallsignHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotCallsignHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotCallsignHdr.TabIndex = 2
    End Sub
End Class
