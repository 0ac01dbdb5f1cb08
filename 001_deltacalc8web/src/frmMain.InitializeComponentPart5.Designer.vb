Partial Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Frame4.Controls.Add(Me.Picture7)
        Me.Frame4.Controls.Add(Me.Label32)
        Me.Frame4.Controls.Add(Me.Label40)
        Me.Frame4.Controls.Add(Me.Label44)
        Me.Frame4.Controls.Add(Me.Label59)
        Me.Frame4.Controls.Add(Me.Label61)
        Me.Frame4.Controls.Add(Me.Label62)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 104)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(557, 313)
        Me.Frame4.TabIndex = 133
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Frame4"
        Me.Frame4.Visible = False
        Me.Option12.BackColor = System.Drawing.SystemColors.Control
        Me.Option12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option12.Location = New System.Drawing.Point(328, 192)
        Me.Option12.Name = "Option12"
        Me.Option12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option12.Size = New System.Drawing.Size(201, 17)
        Me.Option12.TabIndex = 158
        Me.Option12.TabStop = True
        Me.Option12.Tag = "1558"
        Me.Option12.Text = "Option12"
        Me.Option12.UseVisualStyleBackColor = False
        Me.Option11.BackColor = System.Drawing.SystemColors.Control
        Me.Option11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option11.Location = New System.Drawing.Point(328, 48)
        Me.Option11.Name = "Option11"
        Me.Option11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option11.Size = New System.Drawing.Size(233, 21)
        Me.Option11.TabIndex = 157
        Me.Option11.TabStop = True
        Me.Option11.Tag = "1557"
        Me.Option11.Text = "Option11"
        Me.Option11.UseVisualStyleBackColor = False
        Me.Option14.BackColor = System.Drawing.SystemColors.Control
        Me.Option14.Checked = True
        Me.Option14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option14.Location = New System.Drawing.Point(328, 32)
        Me.Option14.Name = "Option14"
        Me.Option14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option14.Size = New System.Drawing.Size(233, 17)
        Me.Option14.TabIndex = 156
        Me.Option14.TabStop = True
        Me.Option14.Tag = "1559"
        Me.Option14.Text = "Option14"
        Me.Option14.UseVisualStyleBackColor = False
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.Picture2)
        Me.Frame6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(324, 16)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(241, 277)
        Me.Frame6.TabIndex = 149
        Me.Picture2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture2.Location = New System.Drawing.Point(0, 0)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(201, 201)
        Me.Picture2.TabIndex = 159
        Me.Picture2.TabStop = False
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.Picture1)
        Me.Frame5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(364, 199)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(221, 101)
        Me.Frame5.TabIndex = 146
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.Controls.Add(Me.Option13)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.Control
        Me.Picture1.Location = New System.Drawing.Point(136, 24)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(89, 17)
        Me.Picture1.TabIndex = 147
        Me.Picture1.TabStop = True
        Me.Option13.BackColor = System.Drawing.SystemColors.Control
        Me.Option13.Checked = True
        Me.Option13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option13.Enabled = False
        Me.Option13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option13.Location = New System.Drawing.Point(0, 0)
        Me.Option13.Name = "Option13"
        Me.Option13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option13.Size = New System.Drawing.Size(77, 13)
        Me.Option13.TabIndex = 148
        Me.Option13.TabStop = True
        Me.Option13.UseVisualStyleBackColor = False
        Me.Combo5.BackColor = System.Drawing.SystemColors.Window
        Me.Combo5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo5.Location = New System.Drawing.Point(148, 16)
        Me.Combo5.Name = "Combo5"
        Me.Combo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo5.Size = New System.Drawing.Size(165, 21)
        Me.Combo5.TabIndex = 145
        Me.Combo5.Text = "Combo5"
        Me.Combo6.BackColor = System.Drawing.SystemColors.Window
        Me.Combo6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo6.Location = New System.Drawing.Point(148, 60)
        Me.Combo6.Name = "Combo6"
        Me.Combo6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo6.Size = New System.Drawing.Size(165, 21)
        Me.Combo6.TabIndex = 144
        Me.Combo6.Text = "Combo6"
        Me.Combo7.BackColor = System.Drawing.SystemColors.Window
        Me.Combo7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo7.Location = New System.Drawing.Point(148, 88)
        Me.Combo7.Name = "Combo7"
        Me.Combo7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo7.Size = New System.Drawing.Size(165, 21)
        Me.Combo7.TabIndex = 143
        Me.Combo7.Text = "Combo7"
        Me.Combo12.BackColor = System.Drawing.SystemColors.Window
        Me.Combo12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo12.Location = New System.Drawing.Point(148, 116)
        Me.Combo12.Name = "Combo12"
        Me.Combo12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo12.Size = New System.Drawing.Size(165, 21)
        Me.Combo12.TabIndex = 142
        Me.Combo12.Text = "Combo12"
        Me.Combo13.BackColor = System.Drawing.SystemColors.Window
        Me.Combo13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo13.Location = New System.Drawing.Point(148, 144)
        Me.Combo13.Name = "Combo13"
        Me.Combo13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo13.Size = New System.Drawing.Size(165, 21)
        Me.Combo13.TabIndex = 141
        Me.Combo13.Text = "Combo13"
        Me.Check3.BackColor = System.Drawing.SystemColors.Control
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(40, 184)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(149, 17)
        Me.Check3.TabIndex = 140
        Me.Check3.Tag = "1322"
        Me.Check3.Text = "Check3 1322"
        Me.Check3.UseVisualStyleBackColor = False
        Me.Picture6.BackColor = System.Drawing.SystemColors.Control
        Me.Picture6.Controls.Add(Me.Option10)
        Me.Picture6.Controls.Add(Me.Option9)
        Me.Picture6.Controls.Add(Me.Option7)
        Me.Picture6.Controls.Add(Me.Option8)
        Me.Picture6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture6.Location = New System.Drawing.Point(348, 55)
        Me.Picture6.Name = "Picture6"
        Me.Picture6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture6.Size = New System.Drawing.Size(225, 129)
        Me.Picture6.TabIndex = 135
        Me.Picture6.TabStop = True
        Me.Option10.BackColor = System.Drawing.SystemColors.Control
        Me.Option10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option10.Enabled = False
        Me.Option10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option10.Location = New System.Drawing.Point(144, 64)
        Me.Option10.Name = "Option10"
        Me.Option10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option10.Size = New System.Drawing.Size(81, 33)
        Me.Option10.TabIndex = 139
        Me.Option10.TabStop = True
        Me.Option10.Tag = "1555"
        Me.Option10.Text = "Option10"
        Me.Option10.UseVisualStyleBackColor = False
        Me.Option9.BackColor = System.Drawing.SystemColors.Control
        Me.Option9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option9.Enabled = False
        Me.Option9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option9.Location = New System.Drawing.Point(120, 0)
        Me.Option9.Name = "Option9"
        Me.Option9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option9.Size = New System.Drawing.Size(101, 25)
        Me.Option9.TabIndex = 138
        Me.Option9.TabStop = True
        Me.Option9.Tag = "1554"
        Me.Option9.Text = "Option9"
        Me.Option9.UseVisualStyleBackColor = False
        Me.Option7.BackColor = System.Drawing.SystemColors.Control
        Me.Option7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option7.Checked = True
        Me.Option7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option7.Enabled = False
        Me.Option7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option7.Location = New System.Drawing.Point(0, 32)
        Me.Option7.Name = "Option7"
        Me.Option7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option7.Size = New System.Drawing.Size(73, 17)
        Me.Option7.TabIndex = 137
        Me.Option7.TabStop = True
        Me.Option7.Tag = "1553"
        Me.Option7.Text = "Option7"
        Me.Option7.UseVisualStyleBackColor = False
        Me.Option8.BackColor = System.Drawing.SystemColors.Control
        Me.Option8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option8.Enabled = False
        Me.Option8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option8.Location = New System.Drawing.Point(0, 88)
        Me.Option8.Name = "Option8"
        Me.Option8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option8.Size = New System.Drawing.Size(97, 33)
        Me.Option8.TabIndex = 136
        Me.Option8.TabStop = True
        Me.Option8.Tag = "1556"
        Me.Option8.Text = "Option8"
        Me.Option8.UseVisualStyleBackColor = False
        Me.Picture7.BackColor = System.Drawing.SystemColors.Control
        Me.Picture7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture7.Location = New System.Drawing.Point(144, 200)
        Me.Picture7.Name = "Picture7"
        Me.Picture7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture7.Size = New System.Drawing.Size(209, 121)
        Me.Picture7.TabIndex = 134
        Me.Picture7.TabStop = False
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(40, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(133, 17)
        Me.Label32.TabIndex = 155
        Me.Label32.Tag = "1550"
        Me.Label32.Text = "Label32"
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(40, 64)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(133, 17)
        Me.Label40.TabIndex = 154
        Me.Label40.Tag = "1063"
        Me.Label40.Text = "Label40"
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(40, 92)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(133, 17)
        Me.Label44.TabIndex = 153
        Me.Label44.Tag = "1065"
        Me.Label44.Text = "Label44"
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(40, 120)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(133, 17)
        Me.Label59.TabIndex = 152
        Me.Label59.Tag = "1066"
        Me.Label59.Text = "Label59"
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(40, 148)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(105, 17)
        Me.Label61.TabIndex = 151
        Me.Label61.Tag = "1560"
        Me.Label61.Text = "Label61"
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(40, 212)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(269, 41)
        Me.Label62.TabIndex = 150
        Me.Label62.Tag = "1581"
        Me.Label62.Text = "Label62"
        Me.imgErrorDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgErrorDisplay.Location = New System.Drawing.Point(12, 376)
        Me.imgErrorDisplay.Name = "imgErrorDisplay"
        Me.imgErrorDisplay.Size = New System.Drawing.Size(49, 33)
        Me.imgErrorDisplay.TabIndex = 184
        Me.imgErrorDisplay.TabStop = False
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.Location = New System.Drawing.Point(433, 26)
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(46, 21)
        Me.Command2.TabIndex = 186
        Me.Command2.Text = "Exit"
        Me.Command2.UseVisualStyleBackColor = False
        Me.fraTest.Controls.Add(Me.doRetrieve)
        Me.fraTest.Controls.Add(Me.urlString)
        Me.fraTest.Controls.Add(Me.Command7)
        Me.fraTest.Controls.Add(Me.resultDisplay)
        Me.fraTest.Location = New System.Drawing.Point(67, 530)
        Me.fraTest.Name = "fraTest"
        Me.fraTest.Size = New System.Drawing.Size(506, 227)
        Me.fraTest.TabIndex = 190
        Me.fraTest.Visible = False
        Me.doRetrieve.Location = New System.Drawing.Point(311, 10)
        Me.doRetrieve.Name = "doRetrieve"
        Me.doRetrieve.Size = New System.Drawing.Size(123, 55)
        Me.doRetrieve.TabIndex = 193
        Me.doRetrieve.Text = "Get URL"
        Me.doRetrieve.UseVisualStyleBackColor = True
        Me.urlString.Location = New System.Drawing.Point(20, 10)
        Me.urlString.Name = "urlString"
        Me.urlString.Size = New System.Drawing.Size(286, 20)
        Me.urlString.TabIndex = 192
        Me.urlString.Text = "http://www.wolframalpha.com/input/?i=density+nitrogene+120kpA+35+degC"
        Me.Command7.BackColor = System.Drawing.SystemColors.Control
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(317, 151)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(153, 25)
        Me.Command7.TabIndex = 190
        Me.Command7.Text = "Delete File Extension Relation"
        Me.Command7.UseVisualStyleBackColor = False
        Me.resultDisplay.Location = New System.Drawing.Point(20, 36)
        Me.resultDisplay.Multiline = True
        Me.resultDisplay.Name = "resultDisplay"
        Me.resultDisplay.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.resultDisplay.Size = New System.Drawing.Size(285, 147)
        Me.resultDisplay.TabIndex = 191
        Me.fraAccess.Location = New System.Drawing.Point(8, 530)
        Me.fraAccess.Name = "fraAccess"
        Me.fraAccess.Size = New System.Drawing.Size(53, 52)
        Me.fraAccess.TabIndex = 191
        Me.tmrInetCheck.Enabled = True
        Me.tmrInetCheck.Interval = 1000
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(589, 563)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.tbToolBar)
        Me.Controls.Add(Me.sbStatusBar)
        Me.Controls.Add(Me.fraErrorTest)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.imgErrorDisplay)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.fraTest)
        Me.Controls.Add(Me.fraAccess)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(97, 59)
        Me.Name = cnmMod
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "deltacalc 8 web"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Picture4.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Picture5.ResumeLayout(False)
        Me.Picture5.PerformLayout()
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        Me.Picture3.ResumeLayout(False)
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage3.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me._SSTab1_TabPage4.ResumeLayout(False)
        Me._SSTab1_TabPage4.PerformLayout()
        Me.fraConfigSelect.ResumeLayout(False)
        Me.fraConfigSelect.PerformLayout()
        CType(Me.imgDrawing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbToolBar.ResumeLayout(False)
        Me.tbToolBar.PerformLayout()
        Me.sbStatusBar.ResumeLayout(False)
        Me.sbStatusBar.PerformLayout()
        Me.fraErrorTest.ResumeLayout(False)
        Me.fraErrorTest.PerformLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame5.ResumeLayout(False)
        Me.Picture1.ResumeLayout(False)
        Me.Picture6.ResumeLayout(False)
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgErrorDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTest.ResumeLayout(False)
        Me.fraTest.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region 
End Class
