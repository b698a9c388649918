Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'lblPilotCallsignHdr
        '
        Me.lblPilotCallsignHdr.Text = "Callsign:"
        '
        'lblPilotNameHdr
        '
        Me.lblPilotNameHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotNameHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotNameHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotNameHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotNameHdr.Location = New System.Drawing.Point(3, 6)
        Me.lblPilotNameHdr.Name = "lblPilotNameHdr"
        Me.lblPilotNameHdr.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.lblPilotNameHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotNameHdr.TabIndex = 1
        Me.lblPilotNameHdr.Text = "Pilot Name:"
        '
        'lblPilotRankHdr
        '
        Me.lblPilotRankHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotRankHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotRankHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotRankHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotRankHdr.Location = New System.Drawing.Point(3, 58)
        Me.lblPilotRankHdr.Name = "lblPilotRankHdr"
        Me.lblPilotRankHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotRankHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotRankHdr.TabIndex = 3
        Me.lblPilotRankHdr.Text = "Rank:"
        '
        'lblPilotMonthFlightsHdr
        '
        Me.lblPilotMonthFlightsHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotMonthFlightsHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotMonthFlightsHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotMonthFlightsHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotMonthFlightsHdr.Location = New System.Drawing.Point(263, 6)
        Me.lblPilotMonthFlightsHdr.Name = "lblPilotMonthFlightsHdr"
        Me.lblPilotMonthFlightsHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotMonthFlightsHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotMonthFlightsHdr.TabIndex = 4
        Me.lblPilotMonthFlightsHdr.Text = "Flights This Month:"
        '
        'lblPilotRatingHdr
        '
        Me.lblPilotRatingHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotRatingHdr.BackColor = System.Drawing.Color.Gray
        Me.lblPilotRatingHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotRatingHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblPilotRatingHdr.Location = New System.Drawing.Point(3, 191)
        Me.lblPilotRatingHdr.Name = "lblPilotRatingHdr"
        Me.lblPilotRatingHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblPilotRatingHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblPilotRatingHdr.TabIndex = 6
        Me.lblPilotRatingHdr.Text = "Pilot Rating:"
        '
        'lblVARatingHdr
        '
        Me.lblVARatingHdr.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblVARatingHdr.BackColor = System.Drawing.Color.Gray
        Me.lblVARatingHdr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVARatingHdr.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblVARatingHdr.Location = New System.Drawing.Point(263, 191)
        Me.lblVARatingHdr.Name = "lblVARatingHdr"
        Me.lblVARatingHdr.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.lblVARatingHdr.Size = New System.Drawing.Size(104, 17)
        Me.lblVARatingHdr.TabIndex = 14
        Me.lblVARatingHdr.Text = "VA Rating:"
        '
        'lblPilotRating
        '
        Me.lblPilotRating.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPilotRating.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPilotRating.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPilotRating.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblPilotRating.Location = New System.Drawing.Point(113, 189)
        Me.lblPilotRating.Name = "lblPilotRating"
        Me.lblPilotRating.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblPilotRating.Size = New System.Drawing.Size(144, 20)
        Me.lblPilotRating.TabIndex = 6
        '
        'lblVARating
        '
        Me.lblVARating.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblVARating.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVARating.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVARating.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblVARating.Location = New System.Drawing.Point(373, 189)
        Me.lblVARating.Name = "lblVARating"
        Me.lblVARating.Padding = New System.Windows.Forms.Padding(1, 3, 0, 0)
        Me.lblVARating.Size = New System.Drawing.Size(134, 20)
        Me.lblVARating.TabIndex = 15
        '
        'linkVAUrl
        '
        Me.linkVAUrl.ActiveLinkColor = System.Drawing.Color.White
        Me.linkVAUrl.AutoSize = True
        Me.linkVAUrl.BackColor = System.Drawing.Color.Transparent
        Me.linkVAUrl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkVAUrl.LinkColor = System.Drawing.Color.DodgerBlue
        Me.linkVAUrl.Location = New System.Drawing.Point(589, 4)
        Me.linkVAUrl.Name = "linkVAUrl"
        Me.linkVAUrl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.linkVAUrl.Size = New System.Drawing.Size(204, 14)
        Me.linkVAUrl.TabIndex = 2
        Me.linkVAUrl.TabStop = True
        Me.linkVAUrl.Text = "http://www.renmetorvirtualairlines.example"
        Me.linkVAUrl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.linkVAUrl.VisitedLinkColor = System.Drawing.Color.DodgerBlue
        '
        'lblCEOInfo
        '
        Me.lblCEOInfo.AutoSize = True
        Me.lblCEOInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblCEOInfo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCEOInfo.ForeColor = System.Drawing.Color.LightGray
        Me.lblCEOInfo.Location = New System.Drawing.Point(5, 29)
        Me.lblCEOInfo.Name = "lblCEOInfo"
        Me.lblCEOInfo.Size = New System.Drawing.Size(230, 16)
        Me.lblCEOInfo.TabIndex = 1
        Me.lblCEOInfo.Text = "John Sample - Chief Executive Officer"
        '
        'lblVAName
        '
        Me.lblVAName.AutoSize = True
        Me.lblVAName.BackColor = System.Drawing.Color.Transparent
        Me.lblVAName.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAName.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblVAName.Location = New System.Drawing.Point(-5, 0)
        Me.lblVAName.Name = "lblVAName"
        Me.lblVAName.Size = New System.Drawing.Size(269, 33)
        Me.lblVAName.TabIndex = 0
        Me.lblVAName.Text = "Renmetor Virtual Airlines"
        '
        'pnlRadio
        '
        Me.pnlRadio.BackColor = System.Drawing.Color.SlateGray
        Me.pnlRadio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRadio.Controls.Add(Me.Label2)
        Me.pnlRadio.Controls.Add(Me.Label1)
        Me.pnlRadio.Controls.Add(Me.tbVolume)
        Me.pnlRadio.Location = New System.Drawing.Point(588, 546)
        Me.pnlRadio.Name = "pnlRadio"
        Me.pnlRadio.Size = New System.Drawing.Size(208, 19)
        Me.pnlRadio.TabIndex = 99
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(164, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "MUTE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(2, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Volume"
        '
        'tbVolume
        '
        Me.tbVolume.AutoSize = False
        Me.tbVolume.BackColor = System.Drawing.Color.SlateGray
        Me.tbVolume.Location = New System.Drawing.Point(43, 0)
        Me.tbVolume.Name = "tbVolume"
        Me.tbVolume.Size = New System.Drawing.Size(118, 21)
        Me.tbVolume.TabIndex = 100
        Me.tbVolume.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'tmrOpenFSUIPC
        '
        Me.tmrOpenFSUIPC.Interval = 1000
        '
        'tmrCheckRdy
        '
        Me.tmrCheckRdy.Interval = 1000
        '
        'tmrCheckEng
        '
        Me.tmrCheckEng.Interval = 1000
        '
        'tmrTrackFlight
        '
        Me.tmrTrackFlight.Interval = 1000
        '
        'tmrBeforeTakeoff
        '
        Me.tmrBeforeTakeoff.Interval = 1000
        '
        'tmrAfterLanding
        '
        Me.tmrAfterLanding.Interval = 1000
        '
        'tmrPreFlight
        '
        Me.tmrPreFlight.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.BackgroundImage = My.Resources.Resources.backgnd
        Me.ClientSize = New System.Drawing.Size(797, 566)
        Me.Controls.Add(Me.pnlRadio)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.SSMain)
        Me.Controls.Add(Me.pnlLogin)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IXLETEC :: Virtual Airline Financial Systems"
        Me.SSMain.ResumeLayout(False)
        Me.SSMain.PerformLayout()
        Me.pnlLogin.ResumeLayout(False)
        Me.pnlLogin.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.mpRadio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOptions.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.gbRadio.ResumeLayout(False)
        Me.gbRadio.PerformLayout()
        Me.pnlPreflight2.ResumeLayout(False)
        Me.pnlPreflight2.PerformLayout()
        Me.tcACARS.ResumeLayout(False)
        Me.tpACARS.ResumeLayout(False)
        Me.tpACARS.PerformLayout()
        Me.tpFinancials.ResumeLayout(False)
        Me.tpFinancials.PerformLayout()
        Me.tpWeather.ResumeLayout(False)
        Me.tpWeather.PerformLayout()
        Me.tpManifest.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.pnlPreFlight.ResumeLayout(False)
        Me.pnlPreFlight.PerformLayout()
        Me.pnlSchedule.ResumeLayout(False)
        Me.pnlSchedule.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DGVRoutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUpload.ResumeLayout(False)
        Me.pnlUpload.PerformLayout()
        Me.pnlSelectFlight.ResumeLayout(False)
        Me.pnlSelectFlight.PerformLayout()
        Me.gbAllRoutes.ResumeLayout(False)
        Me.gbAllRoutes.PerformLayout()
        Me.tcSelectFlight.ResumeLayout(False)
        Me.tpLocationFlights.ResumeLayout(False)
        CType(Me.DGVLocationFlights, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpBookedFlights.ResumeLayout(False)
        CType(Me.DGVBookedFlights, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFlights.ResumeLayout(False)
        CType(Me.DGVDispatchedFlights, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAllFlights.ResumeLayout(False)
        CType(Me.DGVAllFlights, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPilotNews.ResumeLayout(False)
        CType(Me.DGVTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPPilotNews.ResumeLayout(False)
        Me.pnlRadio.ResumeLayout(False)
        Me.pnlRadio.PerformLayout()
        CType(Me.tbVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
