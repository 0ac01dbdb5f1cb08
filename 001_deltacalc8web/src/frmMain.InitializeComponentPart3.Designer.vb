Partial Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

		Me.Label41.TabIndex = 75
		Me.Label41.Text = " "
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Enabled = False
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(280, 185)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(121, 17)
		Me.Label42.TabIndex = 74
		Me.Label42.Text = " "
		Me.Label43.BackColor = System.Drawing.SystemColors.Control
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Enabled = False
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Location = New System.Drawing.Point(280, 209)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(105, 17)
		Me.Label43.TabIndex = 73
		Me.Label43.Text = " "
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(24, 257)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(137, 22)
		Me.Label39.TabIndex = 56
		Me.Label39.Tag = "1350"
		Me.Label39.Text = "1350"
		Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer2.Name = "ShapeContainer2"
		Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
		Me.ShapeContainer2.Size = New System.Drawing.Size(561, 449)
		Me.ShapeContainer2.TabIndex = 116
		Me.ShapeContainer2.TabStop = False
		Me.LineShape4.Name = "LineShape4"
		Me.LineShape4.X1 = 16
		Me.LineShape4.X2 = 543
		Me.LineShape4.Y1 = 287
		Me.LineShape4.Y2 = 287
		Me._SSTab1_TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._SSTab1_TabPage3.Controls.Add(Me.Label60)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label57)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label56)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label55)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label54)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label12)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label49)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label48)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label47)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label46)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label45)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label16)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text36)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text35)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text34)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text33)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text32)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text31)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text28)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text27)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text26)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text25)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text24)
		Me._SSTab1_TabPage3.Controls.Add(Me.Text23)
		Me._SSTab1_TabPage3.Controls.Add(Me.Frame1)
		Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
		Me._SSTab1_TabPage3.Size = New System.Drawing.Size(565, 453)
		Me._SSTab1_TabPage3.TabIndex = 3
		Me._SSTab1_TabPage3.Text = "Adress / Notes"
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label60.Location = New System.Drawing.Point(288, 193)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(73, 17)
		Me.Label60.TabIndex = 57
		Me.Label60.Tag = "1329"
		Me.Label60.Text = "1329"
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label57.Location = New System.Drawing.Point(288, 169)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(89, 17)
		Me.Label57.TabIndex = 58
		Me.Label57.Tag = "1266"
		Me.Label57.Text = "1266"
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label56.Location = New System.Drawing.Point(288, 145)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(89, 17)
		Me.Label56.TabIndex = 59
		Me.Label56.Tag = "1265"
		Me.Label56.Text = "1265"
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label55.Location = New System.Drawing.Point(288, 121)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(81, 17)
		Me.Label55.TabIndex = 60
		Me.Label55.Tag = "1264"
		Me.Label55.Text = "1264"
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label54.Location = New System.Drawing.Point(288, 97)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(81, 17)
		Me.Label54.TabIndex = 61
		Me.Label54.Tag = "1263"
		Me.Label54.Text = "1263"
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label12.Location = New System.Drawing.Point(288, 73)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(81, 17)
		Me.Label12.TabIndex = 62
		Me.Label12.Tag = "1262"
		Me.Label12.Text = "1262"
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label49.Location = New System.Drawing.Point(16, 193)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(97, 17)
		Me.Label49.TabIndex = 67
		Me.Label49.Tag = "1196"
		Me.Label49.Text = "1196"
		Me.Label48.BackColor = System.Drawing.SystemColors.Control
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label48.Location = New System.Drawing.Point(16, 169)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(97, 17)
		Me.Label48.TabIndex = 68
		Me.Label48.Tag = "1195"
		Me.Label48.Text = "1195"
		Me.Label47.BackColor = System.Drawing.SystemColors.Control
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label47.Location = New System.Drawing.Point(16, 145)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(97, 17)
		Me.Label47.TabIndex = 69
		Me.Label47.Tag = "1194"
		Me.Label47.Text = "1194"
		Me.Label46.BackColor = System.Drawing.SystemColors.Control
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label46.Location = New System.Drawing.Point(16, 121)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(97, 17)
		Me.Label46.TabIndex = 70
		Me.Label46.Tag = "1193"
		Me.Label46.Text = "1193"
		Me.Label45.BackColor = System.Drawing.SystemColors.Control
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label45.Location = New System.Drawing.Point(16, 97)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(97, 25)
		Me.Label45.TabIndex = 71
		Me.Label45.Tag = "1192"
		Me.Label45.Text = "1192"
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Label16.Location = New System.Drawing.Point(16, 73)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(89, 17)
		Me.Label16.TabIndex = 72
		Me.Label16.Tag = "1191"
		Me.Label16.Text = "1191"
		Me.Text36.AcceptsReturn = True
		Me.Text36.BackColor = System.Drawing.SystemColors.Window
		Me.Text36.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text36.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text36.Location = New System.Drawing.Point(376, 193)
		Me.Text36.MaxLength = 0
		Me.Text36.Name = "Text36"
		Me.Text36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text36.Size = New System.Drawing.Size(161, 20)
		Me.Text36.TabIndex = 45
		Me.Text36.Text = "Text36"
		Me.Text35.AcceptsReturn = True
		Me.Text35.BackColor = System.Drawing.SystemColors.Window
		Me.Text35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text35.Location = New System.Drawing.Point(376, 169)
		Me.Text35.MaxLength = 0
		Me.Text35.Name = "Text35"
		Me.Text35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text35.Size = New System.Drawing.Size(161, 20)
		Me.Text35.TabIndex = 44
		Me.Text35.Text = "Text35"
		Me.Text34.AcceptsReturn = True
		Me.Text34.BackColor = System.Drawing.SystemColors.Window
		Me.Text34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text34.Location = New System.Drawing.Point(376, 145)
		Me.Text34.MaxLength = 0
		Me.Text34.Name = "Text34"
		Me.Text34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text34.Size = New System.Drawing.Size(161, 20)
		Me.Text34.TabIndex = 43
		Me.Text34.Text = "Text34"
		Me.Text33.AcceptsReturn = True
		Me.Text33.BackColor = System.Drawing.SystemColors.Window
		Me.Text33.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text33.Location = New System.Drawing.Point(376, 121)
		Me.Text33.MaxLength = 0
		Me.Text33.Name = "Text33"
		Me.Text33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text33.Size = New System.Drawing.Size(161, 20)
		Me.Text33.TabIndex = 42
		Me.Text33.Text = "Text33"
		Me.Text32.AcceptsReturn = True
		Me.Text32.BackColor = System.Drawing.SystemColors.Window
		Me.Text32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text32.Location = New System.Drawing.Point(376, 97)
		Me.Text32.MaxLength = 0
		Me.Text32.Name = "Text32"
		Me.Text32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text32.Size = New System.Drawing.Size(161, 20)
		Me.Text32.TabIndex = 41
		Me.Text32.Text = "Text32"
		Me.Text31.AcceptsReturn = True
		Me.Text31.BackColor = System.Drawing.SystemColors.Window
		Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text31.Location = New System.Drawing.Point(376, 73)
		Me.Text31.MaxLength = 0
		Me.Text31.Name = "Text31"
		Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text31.Size = New System.Drawing.Size(161, 20)
		Me.Text31.TabIndex = 40
		Me.Text31.Text = "Text31"
		Me.Text28.AcceptsReturn = True
		Me.Text28.BackColor = System.Drawing.SystemColors.Window
		Me.Text28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text28.Location = New System.Drawing.Point(112, 193)
		Me.Text28.MaxLength = 0
		Me.Text28.Name = "Text28"
		Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text28.Size = New System.Drawing.Size(169, 20)
		Me.Text28.TabIndex = 39
		Me.Text28.Text = "Text28"
		Me.Text27.AcceptsReturn = True
		Me.Text27.BackColor = System.Drawing.SystemColors.Window
		Me.Text27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text27.Location = New System.Drawing.Point(112, 169)
		Me.Text27.MaxLength = 0
		Me.Text27.Name = "Text27"
		Me.Text27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text27.Size = New System.Drawing.Size(169, 20)
		Me.Text27.TabIndex = 38
		Me.Text27.Text = "Text27"
		Me.Text26.AcceptsReturn = True
		Me.Text26.BackColor = System.Drawing.SystemColors.Window
		Me.Text26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text26.Location = New System.Drawing.Point(112, 145)
		Me.Text26.MaxLength = 0
		Me.Text26.Name = "Text26"
		Me.Text26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text26.Size = New System.Drawing.Size(169, 20)
		Me.Text26.TabIndex = 37
		Me.Text26.Text = "Text26"
		Me.Text25.AcceptsReturn = True
		Me.Text25.BackColor = System.Drawing.SystemColors.Window
		Me.Text25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text25.Location = New System.Drawing.Point(112, 121)
		Me.Text25.MaxLength = 0
		Me.Text25.Name = "Text25"
		Me.Text25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text25.Size = New System.Drawing.Size(169, 20)
		Me.Text25.TabIndex = 36
		Me.Text25.Text = "Text25"
		Me.Text24.AcceptsReturn = True
		Me.Text24.BackColor = System.Drawing.SystemColors.Window
		Me.Text24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text24.Location = New System.Drawing.Point(112, 97)
		Me.Text24.MaxLength = 0
		Me.Text24.Name = "Text24"
		Me.Text24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text24.Size = New System.Drawing.Size(169, 20)
		Me.Text24.TabIndex = 35
		Me.Text24.Text = "Text24"
		Me.Text23.AcceptsReturn = True
		Me.Text23.BackColor = System.Drawing.SystemColors.Window
		Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text23.Location = New System.Drawing.Point(112, 73)
		Me.Text23.MaxLength = 0
		Me.Text23.Name = "Text23"
		Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text23.Size = New System.Drawing.Size(169, 20)
		Me.Text23.TabIndex = 34
		Me.Text23.Text = "Text23"
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Text12)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.Highlight
		Me.Frame1.Location = New System.Drawing.Point(16, 217)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(513, 113)
		Me.Frame1.TabIndex = 54
		Me.Frame1.TabStop = False
		Me.Frame1.Tag = "1170"
		Me.Frame1.Text = "1170"
		Me.Text12.AcceptsReturn = True
		Me.Text12.BackColor = System.Drawing.SystemColors.Window
		Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text12.Location = New System.Drawing.Point(8, 16)
		Me.Text12.MaxLength = 0
		Me.Text12.Multiline = True
		Me.Text12.Name = "Text12"
		Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text12.Size = New System.Drawing.Size(497, 89)
		Me.Text12.TabIndex = 55
		Me._SSTab1_TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._SSTab1_TabPage4.Controls.Add(Me.cmdCopyKey)
		Me._SSTab1_TabPage4.Controls.Add(Me.txtCodeDisplay)
		Me._SSTab1_TabPage4.Controls.Add(Me.txtTypeInfo)
		Me._SSTab1_TabPage4.Controls.Add(Me.fraConfigSelect)
		Me._SSTab1_TabPage4.Controls.Add(Me.txtTypeDesc)
		Me._SSTab1_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
		Me._SSTab1_TabPage4.Size = New System.Drawing.Size(565, 453)
		Me._SSTab1_TabPage4.TabIndex = 4
		Me._SSTab1_TabPage4.Text = "Config Selection"
		Me.cmdCopyKey.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCopyKey.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCopyKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCopyKey.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCopyKey.Location = New System.Drawing.Point(480, 80)
		Me.cmdCopyKey.Name = "cmdCopyKey"
		Me.cmdCopyKey.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCopyKey.Size = New System.Drawing.Size(81, 33)
		Me.cmdCopyKey.TabIndex = 160
		Me.cmdCopyKey.Text = "Copy Key to Clipboard"
		Me.cmdCopyKey.UseVisualStyleBackColor = False
		Me.txtCodeDisplay.AcceptsReturn = True
		Me.txtCodeDisplay.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.txtCodeDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtCodeDisplay.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCodeDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodeDisplay.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCodeDisplay.Location = New System.Drawing.Point(8, 80)
		Me.txtCodeDisplay.MaxLength = 0
		Me.txtCodeDisplay.Multiline = True
		Me.txtCodeDisplay.Name = "txtCodeDisplay"
		Me.txtCodeDisplay.ReadOnly = True
		Me.txtCodeDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCodeDisplay.Size = New System.Drawing.Size(465, 24)
		Me.txtCodeDisplay.TabIndex = 161
		Me.txtCodeDisplay.Text = "Code Display"
		Me.txtTypeInfo.AcceptsReturn = True
		Me.txtTypeInfo.BackColor = System.Drawing.SystemColors.Control
		Me.txtTypeInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtTypeInfo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTypeInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTypeInfo.ForeColor = System.Drawing.Color.Black
		Me.txtTypeInfo.Location = New System.Drawing.Point(8, 48)
		Me.txtTypeInfo.MaxLength = 0
		Me.txtTypeInfo.Multiline = True
		Me.txtTypeInfo.Name = "txtTypeInfo"
		Me.txtTypeInfo.ReadOnly = True
		Me.txtTypeInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTypeInfo.Size = New System.Drawing.Size(90, 25)
		Me.txtTypeInfo.TabIndex = 162
		Me.txtTypeInfo.Text = "NONE"
		Me.fraConfigSelect.BackColor = System.Drawing.SystemColors.Control
		Me.fraConfigSelect.Controls.Add(Me.Command5)
		Me.fraConfigSelect.Controls.Add(Me.Command4)
		Me.fraConfigSelect.Controls.Add(Me.cmdPDFShow)
		Me.fraConfigSelect.Controls.Add(Me.cmdJPGShow)
		Me.fraConfigSelect.Controls.Add(Me.imgDrawing)
		Me.fraConfigSelect.Controls.Add(Me.VScrollBar1)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_0)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_1)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_2)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_3)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_4)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_5)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_6)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_7)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_8)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_9)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_10)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_11)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_12)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_13)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_14)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_15)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_16)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_17)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_18)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_19)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_20)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_21)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_22)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_23)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_24)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_25)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_26)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_27)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_28)
		Me.fraConfigSelect.Controls.Add(Me.cmbConfField_29)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_0)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_1)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_2)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_3)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_4)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_5)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_6)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_7)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_8)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_9)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_10)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_11)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_12)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_13)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_14)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_15)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_16)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_17)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_18)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_19)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_20)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_21)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_22)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_23)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_24)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_25)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_26)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_27)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_28)
		Me.fraConfigSelect.Controls.Add(Me.txtValueEntry_29)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_0)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_1)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_2)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_3)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_4)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_5)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_6)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_7)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_8)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_9)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_10)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_11)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_12)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_13)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_14)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_15)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_16)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_17)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_18)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_19)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_20)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_21)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_22)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_23)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_24)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_25)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_26)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_27)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_28)
		Me.fraConfigSelect.Controls.Add(Me.lblEntryInfo_29)
		Me.fraConfigSelect.Controls.Add(Me.Label64)
		Me.fraConfigSelect.Controls.Add(Me.lblDrawings)
		Me.fraConfigSelect.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraConfigSelect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraConfigSelect.Location = New System.Drawing.Point(8, 120)
		Me.fraConfigSelect.Name = "fraConfigSelect"
		Me.fraConfigSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraConfigSelect.Size = New System.Drawing.Size(553, 327)
		Me.fraConfigSelect.TabIndex = 163
		Me.fraConfigSelect.Visible = False
		Me.Command5.BackColor = System.Drawing.SystemColors.Control
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Location = New System.Drawing.Point(432, 249)
		Me.Command5.Name = "Command5"
		Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command5.Size = New System.Drawing.Size(121, 26)
		Me.Command5.TabIndex = 174
		Me.Command5.Tag = "1840"
		Me.Command5.Text = "Math Basics"
		Me.Command5.UseVisualStyleBackColor = False
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(432, 217)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(121, 26)
		Me.Command4.TabIndex = 172
		Me.Command4.Tag = "1839"
		Me.Command4.Text = "Manual"
		Me.Command4.UseVisualStyleBackColor = False
		Me.cmdJPGShow.BackColor = System.Drawing.SystemColors.Control
		Me.cmdJPGShow.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdJPGShow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdJPGShow.Location = New System.Drawing.Point(432, 144)
		Me.cmdJPGShow.Name = "cmdJPGShow"
		Me.cmdJPGShow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdJPGShow.Size = New System.Drawing.Size(121, 24)
		Me.cmdJPGShow.TabIndex = 165
		Me.cmdJPGShow.Text = "JPG"
		Me.cmdJPGShow.UseVisualStyleBackColor = False
		Me.cmdJPGShow.Visible = False
		Me.imgDrawing.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgDrawing.Location = New System.Drawing.Point(432, 0)
		Me.imgDrawing.Name = "imgDrawing"
		Me.imgDrawing.Size = New System.Drawing.Size(121, 121)
		Me.imgDrawing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgDrawing.TabIndex = 175
		Me.imgDrawing.TabStop = False
		Me.VScrollBar1.LargeChange = 101
		Me.VScrollBar1.Location = New System.Drawing.Point(4, 6)
		Me.VScrollBar1.Name = "VScrollBar1"
		Me.VScrollBar1.Size = New System.Drawing.Size(18, 315)
		Me.VScrollBar1.SmallChange = 50
		Me.VScrollBar1.TabIndex = 205
		Me.cmbConfField_0.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_0.Location = New System.Drawing.Point(25, 3)
		Me.cmbConfField_0.Name = "cmbConfField_0"
		Me.cmbConfField_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_0.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_0.TabIndex = 168
		Me.cmbConfField_0.Visible = False
		Me.cmbConfField_1.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_1.Location = New System.Drawing.Point(25, 31)
		Me.cmbConfField_1.Name = "cmbConfField_1"
		Me.cmbConfField_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_1.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_1.TabIndex = 176
		Me.cmbConfField_1.Visible = False
		Me.cmbConfField_2.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_2.Location = New System.Drawing.Point(25, 57)
		Me.cmbConfField_2.Name = "cmbConfField_2"
		Me.cmbConfField_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_2.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_2.TabIndex = 177
		Me.cmbConfField_2.Visible = False
		Me.cmbConfField_3.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_3.Location = New System.Drawing.Point(25, 84)
		Me.cmbConfField_3.Name = "cmbConfField_3"
		Me.cmbConfField_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_3.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_3.TabIndex = 178
		Me.cmbConfField_3.Visible = False
		Me.cmbConfField_4.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_4.Location = New System.Drawing.Point(25, 111)
		Me.cmbConfField_4.Name = "cmbConfField_4"
		Me.cmbConfField_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_4.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_4.TabIndex = 179
		Me.cmbConfField_4.Visible = False
		Me.cmbConfField_5.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_5.Location = New System.Drawing.Point(25, 138)
		Me.cmbConfField_5.Name = "cmbConfField_5"
		Me.cmbConfField_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_5.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_5.TabIndex = 180
		Me.cmbConfField_5.Visible = False
		Me.cmbConfField_6.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_6.Location = New System.Drawing.Point(25, 165)
		Me.cmbConfField_6.Name = "cmbConfField_6"
		Me.cmbConfField_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_6.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_6.TabIndex = 181
		Me.cmbConfField_6.Visible = False
		Me.cmbConfField_7.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_7.Location = New System.Drawing.Point(25, 192)
		Me.cmbConfField_7.Name = "cmbConfField_7"
		Me.cmbConfField_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_7.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_7.TabIndex = 182
		Me.cmbConfField_7.Visible = False
		Me.cmbConfField_8.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_8.Location = New System.Drawing.Point(25, 219)
		Me.cmbConfField_8.Name = "cmbConfField_8"
		Me.cmbConfField_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_8.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_8.TabIndex = 183
		Me.cmbConfField_8.Visible = False
		Me.cmbConfField_9.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_9.Location = New System.Drawing.Point(25, 246)
		Me.cmbConfField_9.Name = "cmbConfField_9"
		Me.cmbConfField_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_9.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_9.TabIndex = 184
		Me.cmbConfField_9.Visible = False
		Me.cmbConfField_10.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_10.Location = New System.Drawing.Point(25, 273)
		Me.cmbConfField_10.Name = "cmbConfField_10"
		Me.cmbConfField_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_10.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_10.TabIndex = 185
		Me.cmbConfField_10.Visible = False
		Me.cmbConfField_11.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_11.Location = New System.Drawing.Point(25, 300)
		Me.cmbConfField_11.Name = "cmbConfField_11"
		Me.cmbConfField_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_11.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_11.TabIndex = 186
		Me.cmbConfField_11.Visible = False
		Me.cmbConfField_12.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_12.Location = New System.Drawing.Point(25, 327)
		Me.cmbConfField_12.Name = "cmbConfField_12"
		Me.cmbConfField_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_12.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_12.TabIndex = 187
		Me.cmbConfField_12.Visible = False
		Me.cmbConfField_13.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_13.Location = New System.Drawing.Point(25, 354)
		Me.cmbConfField_13.Name = "cmbConfField_13"
		Me.cmbConfField_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_13.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_13.TabIndex = 188
		Me.cmbConfField_13.Visible = False
		Me.cmbConfField_14.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_14.Location = New System.Drawing.Point(25, 381)
		Me.cmbConfField_14.Name = "cmbConfField_14"
		Me.cmbConfField_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_14.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_14.TabIndex = 189
		Me.cmbConfField_14.Visible = False
		Me.cmbConfField_15.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_15.Location = New System.Drawing.Point(25, 408)
		Me.cmbConfField_15.Name = "cmbConfField_15"
		Me.cmbConfField_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_15.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_15.TabIndex = 190
		Me.cmbConfField_15.Visible = False
		Me.cmbConfField_16.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_16.Location = New System.Drawing.Point(25, 435)
		Me.cmbConfField_16.Name = "cmbConfField_16"
		Me.cmbConfField_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_16.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_16.TabIndex = 191
		Me.cmbConfField_16.Visible = False
		Me.cmbConfField_17.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_17.Location = New System.Drawing.Point(25, 462)
		Me.cmbConfField_17.Name = "cmbConfField_17"
		Me.cmbConfField_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_17.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_17.TabIndex = 192
		Me.cmbConfField_17.Visible = False
		Me.cmbConfField_18.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_18.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_18.Location = New System.Drawing.Point(25, 489)
		Me.cmbConfField_18.Name = "cmbConfField_18"
		Me.cmbConfField_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_18.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_18.TabIndex = 193
		Me.cmbConfField_18.Visible = False
		Me.cmbConfField_19.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_19.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_19.Location = New System.Drawing.Point(25, 516)
		Me.cmbConfField_19.Name = "cmbConfField_19"
		Me.cmbConfField_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_19.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_19.TabIndex = 194
		Me.cmbConfField_19.Visible = False
		Me.cmbConfField_20.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_20.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_20.Location = New System.Drawing.Point(25, 543)
		Me.cmbConfField_20.Name = "cmbConfField_20"
		Me.cmbConfField_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_20.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_20.TabIndex = 195
		Me.cmbConfField_20.Visible = False
		Me.cmbConfField_21.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_21.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_21.Location = New System.Drawing.Point(25, 570)
		Me.cmbConfField_21.Name = "cmbConfField_21"
		Me.cmbConfField_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_21.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_21.TabIndex = 196
		Me.cmbConfField_21.Visible = False
		Me.cmbConfField_22.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_22.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_22.Location = New System.Drawing.Point(25, 597)
		Me.cmbConfField_22.Name = "cmbConfField_22"
		Me.cmbConfField_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_22.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_22.TabIndex = 197
		Me.cmbConfField_22.Visible = False
		Me.cmbConfField_23.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_23.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_23.Location = New System.Drawing.Point(25, 624)
		Me.cmbConfField_23.Name = "cmbConfField_23"
		Me.cmbConfField_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_23.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_23.TabIndex = 198
		Me.cmbConfField_23.Visible = False
		Me.cmbConfField_24.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_24.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_24.Location = New System.Drawing.Point(25, 651)
		Me.cmbConfField_24.Name = "cmbConfField_24"
		Me.cmbConfField_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_24.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_24.TabIndex = 199
		Me.cmbConfField_24.Visible = False
		Me.cmbConfField_25.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_25.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_25.Location = New System.Drawing.Point(25, 678)
		Me.cmbConfField_25.Name = "cmbConfField_25"
		Me.cmbConfField_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_25.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_25.TabIndex = 200
		Me.cmbConfField_25.Visible = False
		Me.cmbConfField_26.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_26.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_26.Location = New System.Drawing.Point(25, 705)
		Me.cmbConfField_26.Name = "cmbConfField_26"
		Me.cmbConfField_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_26.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_26.TabIndex = 201
		Me.cmbConfField_26.Visible = False
		Me.cmbConfField_27.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_27.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_27.Location = New System.Drawing.Point(25, 732)
		Me.cmbConfField_27.Name = "cmbConfField_27"
		Me.cmbConfField_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbConfField_27.Size = New System.Drawing.Size(289, 21)
		Me.cmbConfField_27.TabIndex = 202
		Me.cmbConfField_27.Visible = False
		Me.cmbConfField_28.BackColor = System.Drawing.SystemColors.Window
		Me.cmbConfField_28.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbConfField_28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbConfField_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbConfField_28.Location = New System.Drawing.Point(25, 759)
		Me.cmbConfField_28.Name = "cmbConfField_28"
		Me.cmbConfField_28.RightToLeft = System.Windows.Forms.RightToLeft.No

	End Sub
#End Region
End Class
