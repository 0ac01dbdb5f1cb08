Partial Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'
		'label99
		'
		Me.label99.BackColor = System.Drawing.SystemColors.Control
		Me.label99.Cursor = System.Windows.Forms.Cursors.Default
		Me.label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label99.Location = New System.Drawing.Point(504, 221)
        Me.label99.Name = "label99"
		Me.label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label99.Size = New System.Drawing.Size(49, 17)
        Me.label99.TabIndex = 87
		Me.label99.Text = "kPa"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(504, 197)
        Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(49, 17)
        Me.Label11.TabIndex = 88
		Me.Label11.Text = "°C"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(504, 137)
        Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(49, 17)
        Me.Label10.TabIndex = 89
		Me.Label10.Text = "cP"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(496, 90)
        Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 90
		Me.Label9.Text = "-"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(504, 89)
        Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 17)
		Me.Label8.TabIndex = 91
		Me.Label8.Text = "kg/Nm³"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Enabled = False
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(242, 270)
        Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(176, 25)
        Me.Label7.TabIndex = 92
		Me.Label7.Tag = "1057"
		Me.Label7.Text = "1057"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Enabled = False
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(242, 246)
        Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(176, 24)
        Me.Label6.TabIndex = 93
		Me.Label6.Tag = "1056"
		Me.Label6.Text = "1056"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Enabled = False
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(242, 222)
        Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(176, 24)
        Me.Label5.TabIndex = 94
		Me.Label5.Tag = "1055"
		Me.Label5.Text = "1055"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Enabled = False
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(242, 198)
        Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(176, 24)
        Me.Label4.TabIndex = 95
		Me.Label4.Tag = "1054"
		Me.Label4.Text = "1054"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Enabled = False
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(242, 138)
        Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(176, 23)
        Me.Label3.TabIndex = 96
		Me.Label3.Tag = "1053"
		Me.Label3.Text = "1053"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Enabled = False
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(242, 112)
        Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(176, 26)
        Me.Label2.TabIndex = 97
		Me.Label2.Tag = "1052"
		Me.Label2.Text = "1052"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Enabled = False
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(242, 88)
        Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(176, 24)
        Me.Label1.TabIndex = 98
		Me.Label1.Tag = "1051"
		Me.Label1.Text = "1051"
		'
		'Label65
		'
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(242, 351)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(129, 17)
        Me.Label65.TabIndex = 177
        Me.Label65.Tag = "1846"
        Me.Label65.Text = "1846"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(242, 373)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(105, 17)
        Me.Label66.TabIndex = 178
        Me.Label66.Tag = "1847"
        Me.Label66.Text = "1847"
        '
        'lblDensityResult
        '
        Me.lblDensityResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblDensityResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDensityResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDensityResult.Location = New System.Drawing.Point(421, 351)
        Me.lblDensityResult.Name = "lblDensityResult"
        Me.lblDensityResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDensityResult.Size = New System.Drawing.Size(76, 17)
        Me.lblDensityResult.TabIndex = 179
        Me.lblDensityResult.Text = "0"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.SystemColors.Control
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(500, 351)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(49, 17)
        Me.Label68.TabIndex = 180
        Me.Label68.Text = "kg/m³"
        '
        'lblViscosityResult
        '
        Me.lblViscosityResult.BackColor = System.Drawing.SystemColors.Control
        Me.lblViscosityResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblViscosityResult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblViscosityResult.Location = New System.Drawing.Point(421, 373)
        Me.lblViscosityResult.Name = "lblViscosityResult"
        Me.lblViscosityResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblViscosityResult.Size = New System.Drawing.Size(81, 17)
        Me.lblViscosityResult.TabIndex = 181
        Me.lblViscosityResult.Text = "0"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(504, 373)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(73, 17)
        Me.Label70.TabIndex = 182
        Me.Label70.Text = "cP"
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(24, 104)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(225, 17)
        Me.Option4.TabIndex = 4
        Me.Option4.TabStop = True
        Me.Option4.Tag = "1325"
        Me.Option4.Text = "1325"
        Me.Option4.UseVisualStyleBackColor = False
        '
        'Text30
        '
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.SystemColors.Control
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.Enabled = False
        Me.Text30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text30.Location = New System.Drawing.Point(424, 292)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(73, 20)
        Me.Text30.TabIndex = 15
        Me.Text30.Text = "Text30"
        '
        'Text29
        '
        Me.Text29.AcceptsReturn = True
        Me.Text29.BackColor = System.Drawing.SystemColors.Control
        Me.Text29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text29.Enabled = False
        Me.Text29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text29.Location = New System.Drawing.Point(424, 160)
        Me.Text29.MaxLength = 0
        Me.Text29.Name = "Text29"
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(73, 20)
        Me.Text29.TabIndex = 9
        Me.Text29.Text = "Text29"
        '
        'cmbMedium
        '
        Me.cmbMedium.AllowDrop = True
        Me.cmbMedium.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMedium.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMedium.Enabled = False
        Me.cmbMedium.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMedium.Items.AddRange(New Object() {"[gases 20°C]", "air", "ammonia", "argon", "butane", "carbon dioxide", "carbon monoxide", "chlorine", "dimethyl ether", "dioxygen", "hydrogen", "hydrogen chloride", "helium", "krypton", "methane", "neon", "nitrogen", "propane", "xenon", "[liquids 20°C]", "acetone", "benzene", "carbon tetrachloride", "caustic soda", "chloroform", "diesel", "diethyl ether", "ethanol", "glycerin", "methanol", "octane", "paraffin oil", "kerosene", "nitric acid", "hydrochloric acid", "sulfuric acid", "silicone oil", "turpentine oil", "toluol", "water (steam)", "xylol", "[cooling agents]", "R10 (carbon tetrachloride)", "R11 (trichloroflouromethane)", "R12 (dichlorodiflourmethane)", "R14 (tetraflouromethane)", "R22 (chlorodiflourmethane)", "R23 (triflouromethane)", "R32 (diflouromethane)", "R41 (flouromethane)", "R113 (1,1,2-trichloroflouroethane)", "R114 (1,2-dichlorotetraflouroethane)", "R115 (chloropentaflouroethane)", "R116 (hexaflouroethane)", "R123 (2,2-dichloro-1,1,1-triflouroethane)", "R124 (1-chloro-1,2,2,2-tetrafluoroethane)", "R125 (pentafluoroethane)", "R134a (1,1,1,2-tetrafluoroethane)", "R141b (1,1-dichloro-1-fluoroethane)", "R142b (1-chloro-1,1-difluoroethane)", "R143a (1,1,1-trifluoroethane)", "R152a (difluoroethane)", "R170 (ethane)", "R218 (octafluoropropane)", "R227ea (2H-heptafluoropropane)", "R290 (propane)", "R600a (isobutane)", "R707 (ammonia)", "R744 (carbon dioxide)", "R1270 (propylene)", "[other fluids]", "2-methylpentane", "acetone", "carbolic acid", "carbonyl sulfide", "cis-2-butene", "cyclohexane", "cyclopentane", "cyclopropane", "decane", "diethyl ether", "diisopropyl", "diisopropylether", "ethane", "ethylbenzene ", "ethylene", "fluorine", "heptane", "hexane", "hydrogen sulfide", "isobutane", "isobutylene", "isopentane", "neopentane", "nitrogen", "nonane", "octane", "pentane", "propane", "propylbenzene", "propylene", "sulfur dioxide", "sulfur hexafluoride", "toluene", "trans-2-butene"})
        Me.cmbMedium.Location = New System.Drawing.Point(245, 326)
        Me.cmbMedium.MaxDropDownItems = 20
        Me.cmbMedium.Name = "cmbMedium"
        Me.cmbMedium.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMedium.Size = New System.Drawing.Size(252, 21)
        Me.cmbMedium.TabIndex = 175
        '
        'Option19
        '
        Me.Option19.BackColor = System.Drawing.SystemColors.Control
        Me.Option19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option19.Enabled = False
        Me.Option19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option19.Location = New System.Drawing.Point(24, 331)
        Me.Option19.Name = "Option19"
        Me.Option19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19.Size = New System.Drawing.Size(185, 17)
        Me.Option19.TabIndex = 176
        Me.Option19.Tag = "1843"
        Me.Option19.Text = "1843"
        Me.Option19.UseVisualStyleBackColor = False
		'
		'ShapeContainer1
		'
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(561, 449)
        Me.ShapeContainer1.TabIndex = 183
        Me.ShapeContainer1.TabStop = False
		'
		'LineShape3
		'
		Me.LineShape3.Name = "LineShape3"
		Me.LineShape3.X1 = 16
		Me.LineShape3.X2 = 541
		Me.LineShape3.Y1 = 319
		Me.LineShape3.Y2 = 319
		'
		'LineShape2
		'
		Me.LineShape2.Name = "LineShape2"
		Me.LineShape2.X1 = 16
		Me.LineShape2.X2 = 540
		Me.LineShape2.Y1 = 186
		Me.LineShape2.Y2 = 186
		'
		'LineShape1
		'
		Me.LineShape1.Name = "LineShape1"
		Me.LineShape1.X1 = 16
		Me.LineShape1.X2 = 535
		Me.LineShape1.Y1 = 76
		Me.LineShape1.Y2 = 76
		'
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._SSTab1_TabPage1.Controls.Add(Me.Frame3)
        Me._SSTab1_TabPage1.Controls.Add(Me.Frame2)
        Me._SSTab1_TabPage1.Controls.Add(Me.Combo2)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label29)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label15)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(565, 453)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "dp-Element"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Picture4)
        Me.Frame3.Controls.Add(Me.Text15)
        Me.Frame3.Controls.Add(Me.Text11)
        Me.Frame3.Controls.Add(Me.Text10)
        Me.Frame3.Controls.Add(Me.Label25)
        Me.Frame3.Controls.Add(Me.Label28)
        Me.Frame3.Controls.Add(Me.Label27)
        Me.Frame3.Controls.Add(Me.Label26)
        Me.Frame3.Controls.Add(Me.Label24)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(16, 144)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(532, 97)
        Me.Frame3.TabIndex = 102
        Me.Frame3.TabStop = False
        Me.Frame3.Tag = "1470"
        Me.Frame3.Text = "1470"
        '
        'Picture4
        '
        Me.Picture4.BackColor = System.Drawing.SystemColors.Control
        Me.Picture4.Controls.Add(Me.Option15)
        Me.Picture4.Controls.Add(Me.Option16)
        Me.Picture4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture4.Location = New System.Drawing.Point(328, 16)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture4.Size = New System.Drawing.Size(201, 65)
        Me.Picture4.TabIndex = 118
        Me.Picture4.TabStop = True
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(152, 40)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(65, 20)
        Me.Text11.TabIndex = 19
        Me.Text11.Text = "Text11"
        Me.Text11.Visible = False
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(152, 16)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(65, 20)
        Me.Text10.TabIndex = 18
        Me.Text10.Text = "Text10"
        Me.Text10.Visible = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(133, 17)
        Me.Label25.TabIndex = 109
        Me.Label25.Tag = "1373"
        Me.Label25.Text = "1373"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(224, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(113, 17)
        Me.Label28.TabIndex = 107
        Me.Label28.Text = "-"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(224, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(113, 17)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "Label27 1520..1525"
        Me.Label27.Visible = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(224, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(129, 17)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "Label26 1510..1515"
        Me.Label26.Visible = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(137, 17)
        Me.Label24.TabIndex = 104
        Me.Label24.Text = "Label24 1490..1495"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label24.Visible = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(137, 17)
        Me.Label23.TabIndex = 103
        Me.Label23.Text = "Label23 1480..1485"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label23.Visible = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Picture5)
        Me.Frame2.Controls.Add(Me.Combo4)
        Me.Frame2.Controls.Add(Me.Combo3)
        Me.Frame2.Controls.Add(Me.Label22)
        Me.Frame2.Controls.Add(Me.Label21)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(16, 249)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(532, 97)
        Me.Frame2.TabIndex = 99
        Me.Frame2.TabStop = False
        Me.Frame2.Tag = "1400"
        Me.Frame2.Text = "1400"
        '
        'Picture5
        '
        Me.Picture5.BackColor = System.Drawing.SystemColors.Control
        Me.Picture5.Controls.Add(Me.Option6)
        Me.Picture5.Controls.Add(Me.Option5)
        Me.Picture5.Controls.Add(Me.Text8)
        Me.Picture5.Controls.Add(Me.Check2)
        Me.Picture5.Controls.Add(Me.Text22)
        Me.Picture5.Controls.Add(Me.Text9)
        Me.Picture5.Controls.Add(Me.Label19)
        Me.Picture5.Controls.Add(Me.Label17)
        Me.Picture5.Controls.Add(Me.Label58)
        Me.Picture5.Controls.Add(Me.Label20)
        Me.Picture5.Controls.Add(Me.Label18)
        Me.Picture5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture5.Location = New System.Drawing.Point(8, 16)
        Me.Picture5.Name = "Picture5"
        Me.Picture5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture5.Size = New System.Drawing.Size(289, 73)
        Me.Picture5.TabIndex = 121
        Me.Picture5.TabStop = True
        '
        'Option6
        '
        Me.Option6.BackColor = System.Drawing.SystemColors.Control
        Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.Location = New System.Drawing.Point(256, 0)
        Me.Option6.Name = "Option6"
        Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option6.Size = New System.Drawing.Size(25, 21)
        Me.Option6.TabIndex = 127
        Me.Option6.TabStop = True
        Me.Option6.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.SystemColors.Control
        Me.Option5.Checked = True
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Location = New System.Drawing.Point(0, 0)
        Me.Option5.Name = "Option5"
        Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option5.Size = New System.Drawing.Size(25, 21)
        Me.Option5.TabIndex = 126
        Me.Option5.TabStop = True
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(144, 0)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(65, 20)
        Me.Text8.TabIndex = 125
        Me.Text8.Text = "text8"
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.SystemColors.Control
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(40, 24)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(97, 13)
        Me.Check2.TabIndex = 124
        Me.Check2.Tag = "1179"
        Me.Check2.Text = "Check2"
        Me.Check2.UseVisualStyleBackColor = False
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.Enabled = False
        Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text22.Location = New System.Drawing.Point(144, 24)
        Me.Text22.MaxLength = 0
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(65, 20)
        Me.Text22.TabIndex = 123
        Me.Text22.Text = "text22"
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(144, 48)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(65, 20)
        Me.Text9.TabIndex = 122
        Me.Text9.Text = "text9"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(32, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(105, 17)
        Me.Label19.TabIndex = 132
        Me.Label19.Tag = "1410"
        Me.Label19.Text = "1410"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(208, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(25, 17)
        Me.Label17.TabIndex = 131
        Me.Label17.Text = "mm"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Enabled = False
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(208, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(21, 17)
        Me.Label58.TabIndex = 130
        Me.Label58.Text = "mm"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(32, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(105, 17)
        Me.Label20.TabIndex = 129
        Me.Label20.Tag = "1411"
        Me.Label20.Text = "1411"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(208, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(25, 17)
        Me.Label18.TabIndex = 128
        Me.Label18.Text = "mm"
        '
        'Combo4
        '
        Me.Combo4.BackColor = System.Drawing.SystemColors.Window
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo4.Enabled = False
        Me.Combo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.Location = New System.Drawing.Point(400, 48)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo4.Size = New System.Drawing.Size(113, 21)
        Me.Combo4.TabIndex = 22
        Me.Combo4.Text = "combo4 1450..1465"
        '
        'Combo3
        '
        Me.Combo3.BackColor = System.Drawing.SystemColors.Window
        Me.Combo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo3.Enabled = False
        Me.Combo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.Location = New System.Drawing.Point(400, 24)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo3.Size = New System.Drawing.Size(113, 21)
        Me.Combo3.TabIndex = 21
        Me.Combo3.Text = "Combo3 1420..1445"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Enabled = False
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(289, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(104, 13)
        Me.Label22.TabIndex = 101
        Me.Label22.Tag = "1413"
        Me.Label22.Text = "1413"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Enabled = False
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(288, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(105, 17)
        Me.Label21.TabIndex = 100
        Me.Label21.Tag = "1412"
        Me.Label21.Text = "1412"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(24, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(513, 57)
        Me.Label29.TabIndex = 108
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(24, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(97, 25)
        Me.Label15.TabIndex = 84
        Me.Label15.Tag = "1058"
        Me.Label15.Text = "1058"
		'
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._SSTab1_TabPage2.Controls.Add(Me.Picture3)
        Me._SSTab1_TabPage2.Controls.Add(Me.Command3)
        Me._SSTab1_TabPage2.Controls.Add(Me.Text37)
        Me._SSTab1_TabPage2.Controls.Add(Me.Check4)
        Me._SSTab1_TabPage2.Controls.Add(Me.Text16)
        Me._SSTab1_TabPage2.Controls.Add(Me.Text17)
        Me._SSTab1_TabPage2.Controls.Add(Me.Text18)
        Me._SSTab1_TabPage2.Controls.Add(Me.Text20)
        Me._SSTab1_TabPage2.Controls.Add(Me.Text21)
        Me._SSTab1_TabPage2.Controls.Add(Me.Check1)
        Me._SSTab1_TabPage2.Controls.Add(Me.Combo8)
        Me._SSTab1_TabPage2.Controls.Add(Me.Text19)
        Me._SSTab1_TabPage2.Controls.Add(Me.Combo9)
        Me._SSTab1_TabPage2.Controls.Add(Me.Combo10)
        Me._SSTab1_TabPage2.Controls.Add(Me.Combo11)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label63)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label33)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label34)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label35)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label36)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label37)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label38)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label41)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label42)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label43)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label39)
        Me._SSTab1_TabPage2.Controls.Add(Me.ShapeContainer2)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(565, 453)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Flowdata"
        '
		'Picture3
		'
        Me.Picture3.BackColor = System.Drawing.SystemColors.Control
        Me.Picture3.Controls.Add(Me.Option17)
        Me.Picture3.Controls.Add(Me.Option18)
		Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture3.Location = New System.Drawing.Point(280, 289)
        Me.Picture3.Name = "Picture3"
		Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(153, 57)
        Me.Picture3.TabIndex = 115
        Me.Picture3.TabStop = True
		'
		'Option17
		'
        Me.Option17.BackColor = System.Drawing.SystemColors.Control
		Me.Option17.Checked = True
		Me.Option17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17.Enabled = False
		Me.Option17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option17.Location = New System.Drawing.Point(0, 0)
        Me.Option17.Name = "Option17"
		Me.Option17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option17.Size = New System.Drawing.Size(153, 25)
        Me.Option17.TabIndex = 117
        Me.Option17.TabStop = True
		Me.Option17.Tag = "1814"
		Me.Option17.Text = "1814"
		Me.Option17.UseVisualStyleBackColor = False
		'
		'Option18
		'
        Me.Option18.BackColor = System.Drawing.SystemColors.Control
		Me.Option18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18.Enabled = False
		Me.Option18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18.Location = New System.Drawing.Point(0, 24)
        Me.Option18.Name = "Option18"
		Me.Option18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18.Size = New System.Drawing.Size(141, 25)
        Me.Option18.TabIndex = 116
        Me.Option18.TabStop = True
		Me.Option18.Tag = "1815"
		Me.Option18.Text = "1815"
		Me.Option18.UseVisualStyleBackColor = False
		'
		'Command3
		'
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Enabled = False
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(436, 305)
        Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(105, 25)
        Me.Command3.TabIndex = 113
        Me.Command3.Tag = "1816"
        Me.Command3.Text = "1816"
        Me.Command3.UseVisualStyleBackColor = False
		'
		'Text37
		'
		Me.Text37.AcceptsReturn = True
        Me.Text37.BackColor = System.Drawing.SystemColors.Menu
		Me.Text37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text37.Enabled = False
		Me.Text37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text37.Location = New System.Drawing.Point(168, 297)
        Me.Text37.MaxLength = 0
        Me.Text37.Name = "Text37"
		Me.Text37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text37.Size = New System.Drawing.Size(69, 20)
        Me.Text37.TabIndex = 112
        Me.Text37.Text = "Text37"
		'
		'Check4
		'
        Me.Check4.BackColor = System.Drawing.SystemColors.Control
		Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check4.Enabled = False
		Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(24, 297)
        Me.Check4.Name = "Check4"
		Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(141, 17)
        Me.Check4.TabIndex = 111
		Me.Check4.Tag = "1813"
		Me.Check4.Text = "1813"
		Me.Check4.UseVisualStyleBackColor = False
		'
		'Text20
		'
		Me.Text20.AcceptsReturn = True
        Me.Text20.BackColor = System.Drawing.SystemColors.Control
		Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text20.Enabled = False
		Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text20.Location = New System.Drawing.Point(168, 185)
        Me.Text20.MaxLength = 0
        Me.Text20.Name = "Text20"
		Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text20.Size = New System.Drawing.Size(113, 20)
        Me.Text20.TabIndex = 31
        Me.Text20.Text = "Text20"
		'
		'Text21
		'
		Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.SystemColors.Control
		Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text21.Enabled = False
		Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text21.Location = New System.Drawing.Point(168, 209)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
		Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text21.Size = New System.Drawing.Size(113, 20)
        Me.Text21.TabIndex = 32
        Me.Text21.Text = "Text21"
		'
		'Check1
		'
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
		Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(24, 161)
        Me.Check1.Name = "Check1"
		Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(17, 17)
        Me.Check1.TabIndex = 29
		Me.Check1.Text = "Check1"
		Me.Check1.UseVisualStyleBackColor = False
		'
		'Combo8
		'
        Me.Combo8.BackColor = System.Drawing.SystemColors.Window
		Me.Combo8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo8.Location = New System.Drawing.Point(288, 137)
        Me.Combo8.Name = "Combo8"
		Me.Combo8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo8.Size = New System.Drawing.Size(121, 21)
        Me.Combo8.TabIndex = 28
		Me.Combo8.Text = "Combo8 1180..1184"
		'
		'Text19
		'
		Me.Text19.AcceptsReturn = True
        Me.Text19.BackColor = System.Drawing.SystemColors.Control
		Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text19.Enabled = False
		Me.Text19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text19.Location = New System.Drawing.Point(168, 161)
        Me.Text19.MaxLength = 0
        Me.Text19.Name = "Text19"
		Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text19.Size = New System.Drawing.Size(113, 20)
        Me.Text19.TabIndex = 30
        Me.Text19.Text = "Text19"
		'
		'Combo9
		'
        Me.Combo9.BackColor = System.Drawing.SystemColors.Window
		Me.Combo9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo9.Location = New System.Drawing.Point(288, 56)
        Me.Combo9.Name = "Combo9"
		Me.Combo9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo9.Size = New System.Drawing.Size(121, 21)
        Me.Combo9.TabIndex = 24
		Me.Combo9.Text = "Combo9, 1340..1344"
		'
		'Combo10
		'
        Me.Combo10.BackColor = System.Drawing.SystemColors.Window
		Me.Combo10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo10.Location = New System.Drawing.Point(168, 257)
        Me.Combo10.Name = "Combo10"
		Me.Combo10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo10.Size = New System.Drawing.Size(113, 21)
        Me.Combo10.TabIndex = 33
		Me.Combo10.Text = "Combo10 1360..1365"
		'
		'Combo11
		'
        Me.Combo11.BackColor = System.Drawing.SystemColors.Window
		Me.Combo11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo11.Location = New System.Drawing.Point(288, 81)
        Me.Combo11.Name = "Combo11"
		Me.Combo11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo11.Size = New System.Drawing.Size(121, 21)
        Me.Combo11.TabIndex = 26
		Me.Combo11.Text = "Combo11 1370..1372"
		'
		'Label63
		'
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.Enabled = False
		Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(244, 301)
        Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(41, 17)
        Me.Label63.TabIndex = 114
		Me.Label63.Text = "mbar"
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(24, 57)
        Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(145, 17)
        Me.Label33.TabIndex = 81
		Me.Label33.Tag = "1173"
		Me.Label33.Text = "1173"
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(24, 81)
        Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(145, 17)
        Me.Label34.TabIndex = 80
		Me.Label34.Tag = "1174"
		Me.Label34.Text = "1174"
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(24, 137)
        Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(121, 17)
        Me.Label35.TabIndex = 79
		Me.Label35.Tag = "1175"
		Me.Label35.Text = "1175"
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Enabled = False
		Me.Label36.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label36.Location = New System.Drawing.Point(40, 161)
        Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(121, 17)
        Me.Label36.TabIndex = 78
		Me.Label36.Tag = "1176"
		Me.Label36.Text = "1176"
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.Enabled = False
		Me.Label37.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label37.Location = New System.Drawing.Point(40, 185)
        Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(129, 17)
        Me.Label37.TabIndex = 77
		Me.Label37.Tag = "1177"
		Me.Label37.Text = "1177"
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Enabled = False
		Me.Label38.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label38.Location = New System.Drawing.Point(40, 209)
        Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(129, 17)
        Me.Label38.TabIndex = 76
		Me.Label38.Tag = "1178"
		Me.Label38.Text = "1178"
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.SystemColors.Control
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Enabled = False
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(280, 161)
        Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(121, 17)
	End Sub
#End Region 
End Class
