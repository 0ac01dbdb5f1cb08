Partial Class frmMain
    Inherits Form

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text14 = New System.Windows.Forms.TextBox()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Option3 = New System.Windows.Forms.RadioButton()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Option15 = New System.Windows.Forms.RadioButton()
        Me.Option16 = New System.Windows.Forms.RadioButton()
        Me.Text15 = New System.Windows.Forms.TextBox()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Text16 = New System.Windows.Forms.TextBox()
        Me.Text17 = New System.Windows.Forms.TextBox()
        Me.Text18 = New System.Windows.Forms.TextBox()
        Me.cmdPDFShow = New System.Windows.Forms.Button()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileBar0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileBar1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileBar2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileBar4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuLanguage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGerman = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnglish = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFilebar5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUpdateCheckNow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUpdateAutoCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLoadFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLoadPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLoadJPG = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSTab1 = New System.Windows.Forms.TabControl()
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtStandardCalcPress = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtStandardCalcTemp = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblBlankDensity = New System.Windows.Forms.Label()
        Me.btnGetValues = New System.Windows.Forms.Button()
        Me.lblError = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.label99 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lblDensityResult = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblViscosityResult = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Option4 = New System.Windows.Forms.RadioButton()
        Me.Text30 = New System.Windows.Forms.TextBox()
        Me.Text29 = New System.Windows.Forms.TextBox()
        Me.cmbMedium = New System.Windows.Forms.ComboBox()
        Me.Option19 = New System.Windows.Forms.RadioButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Picture4 = New System.Windows.Forms.Panel()
        Me.Text11 = New System.Windows.Forms.TextBox()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Picture5 = New System.Windows.Forms.Panel()
        Me.Option6 = New System.Windows.Forms.RadioButton()
        Me.Option5 = New System.Windows.Forms.RadioButton()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Text22 = New System.Windows.Forms.TextBox()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Combo4 = New System.Windows.Forms.ComboBox()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage()
        Me.Picture3 = New System.Windows.Forms.Panel()
        Me.Option17 = New System.Windows.Forms.RadioButton()
        Me.Option18 = New System.Windows.Forms.RadioButton()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Text37 = New System.Windows.Forms.TextBox()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.Text20 = New System.Windows.Forms.TextBox()
        Me.Text21 = New System.Windows.Forms.TextBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Combo8 = New System.Windows.Forms.ComboBox()
        Me.Text19 = New System.Windows.Forms.TextBox()
        Me.Combo9 = New System.Windows.Forms.ComboBox()
        Me.Combo10 = New System.Windows.Forms.ComboBox()
        Me.Combo11 = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Text36 = New System.Windows.Forms.TextBox()
        Me.Text35 = New System.Windows.Forms.TextBox()
        Me.Text34 = New System.Windows.Forms.TextBox()
        Me.Text33 = New System.Windows.Forms.TextBox()
        Me.Text32 = New System.Windows.Forms.TextBox()
        Me.Text31 = New System.Windows.Forms.TextBox()
        Me.Text28 = New System.Windows.Forms.TextBox()
        Me.Text27 = New System.Windows.Forms.TextBox()
        Me.Text26 = New System.Windows.Forms.TextBox()
        Me.Text25 = New System.Windows.Forms.TextBox()
        Me.Text24 = New System.Windows.Forms.TextBox()
        Me.Text23 = New System.Windows.Forms.TextBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Text12 = New System.Windows.Forms.TextBox()
        Me._SSTab1_TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmdCopyKey = New System.Windows.Forms.Button()
        Me.txtCodeDisplay = New System.Windows.Forms.TextBox()
        Me.txtTypeInfo = New System.Windows.Forms.TextBox()
        Me.fraConfigSelect = New System.Windows.Forms.Panel()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.cmdJPGShow = New System.Windows.Forms.Button()
        Me.imgDrawing = New System.Windows.Forms.PictureBox()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.cmbConfField_0 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_1 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_2 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_3 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_4 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_5 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_6 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_7 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_8 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_9 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_10 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_11 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_12 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_13 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_14 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_15 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_16 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_17 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_18 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_19 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_20 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_21 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_22 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_23 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_24 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_25 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_26 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_27 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_28 = New System.Windows.Forms.ComboBox()
        Me.cmbConfField_29 = New System.Windows.Forms.ComboBox()
        Me.txtValueEntry_0 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_1 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_2 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_3 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_4 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_5 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_6 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_7 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_8 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_9 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_10 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_11 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_12 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_13 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_14 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_15 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_16 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_17 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_18 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_19 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_20 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_21 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_22 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_23 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_24 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_25 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_26 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_27 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_28 = New System.Windows.Forms.TextBox()
        Me.txtValueEntry_29 = New System.Windows.Forms.TextBox()
        Me.lblEntryInfo_0 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_1 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_2 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_3 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_4 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_5 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_6 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_7 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_8 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_9 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_10 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_11 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_12 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_13 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_14 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_15 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_16 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_17 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_18 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_19 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_20 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_21 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_22 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_23 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_24 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_25 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_26 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_27 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_28 = New System.Windows.Forms.Label()
        Me.lblEntryInfo_29 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblDrawings = New System.Windows.Forms.Label()
        Me.txtTypeDesc = New System.Windows.Forms.TextBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.tbToolBar = New System.Windows.Forms.ToolStrip()
        Me.imlToolbarIcons = New System.Windows.Forms.ImageList(Me.components)
        Me._tbToolBar_Button1 = New System.Windows.Forms.ToolStripButton()
        Me._tbToolBar_Button2 = New System.Windows.Forms.ToolStripButton()
        Me._tbToolBar_Button3 = New System.Windows.Forms.ToolStripButton()
        Me.sbStatusBar = New System.Windows.Forms.StatusStrip()
        Me._sbStatusBar_Panel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me._sbStatusBar_Panel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dlgCommonDialogOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgCommonDialogSave = New System.Windows.Forms.SaveFileDialog()
        Me.fraErrorTest = New System.Windows.Forms.GroupBox()
        Me.cmdGenErr = New System.Windows.Forms.Button()
        Me.txtErrorNum = New System.Windows.Forms.TextBox()
        Me.lblErrNum = New System.Windows.Forms.Label()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Option12 = New System.Windows.Forms.RadioButton()
        Me.Option11 = New System.Windows.Forms.RadioButton()
        Me.Option14 = New System.Windows.Forms.RadioButton()
        Me.Frame6 = New System.Windows.Forms.Panel()
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.Frame5 = New System.Windows.Forms.Panel()
        Me.Picture1 = New System.Windows.Forms.Panel()
        Me.Option13 = New System.Windows.Forms.RadioButton()
        Me.Combo5 = New System.Windows.Forms.ComboBox()
        Me.Combo6 = New System.Windows.Forms.ComboBox()
        Me.Combo7 = New System.Windows.Forms.ComboBox()
        Me.Combo12 = New System.Windows.Forms.ComboBox()
        Me.Combo13 = New System.Windows.Forms.ComboBox()
        Me.Check3 = New System.Windows.Forms.CheckBox()
        Me.Picture6 = New System.Windows.Forms.Panel()
        Me.Option10 = New System.Windows.Forms.RadioButton()
        Me.Option9 = New System.Windows.Forms.RadioButton()
        Me.Option7 = New System.Windows.Forms.RadioButton()
        Me.Option8 = New System.Windows.Forms.RadioButton()
        Me.Picture7 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.imgErrorDisplay = New System.Windows.Forms.PictureBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.fraTest = New System.Windows.Forms.Panel()
        Me.doRetrieve = New System.Windows.Forms.Button()
        Me.urlString = New System.Windows.Forms.TextBox()
        Me.Command7 = New System.Windows.Forms.Button()
        Me.resultDisplay = New System.Windows.Forms.TextBox()
        Me.fraAccess = New System.Windows.Forms.Panel()
        Me.tmrInetCheck = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Picture4.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Picture5.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me.Picture3.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me._SSTab1_TabPage4.SuspendLayout()
        Me.fraConfigSelect.SuspendLayout()
        CType(Me.imgDrawing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbToolBar.SuspendLayout()
        Me.sbStatusBar.SuspendLayout()
        Me.fraErrorTest.SuspendLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.Frame6.SuspendLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame5.SuspendLayout()
        Me.Picture1.SuspendLayout()
        Me.Picture6.SuspendLayout()
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgErrorDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTest.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Control
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(43, 247)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(185, 20)
        Me.Text14.TabIndex = 16
        Me.Text14.Text = "Text14"
        Me.ToolTip1.SetToolTip(Me.Text14, "1205")
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Control
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Enabled = False
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(43, 156)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(175, 20)
        Me.Text13.TabIndex = 10
        Me.Text13.Text = "Text13"
        Me.ToolTip1.SetToolTip(Me.Text13, "1205")
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Control
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Enabled = False
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(424, 111)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(73, 20)
        Me.Text2.TabIndex = 7
        Me.Text2.Text = "Text2"
        Me.ToolTip1.SetToolTip(Me.Text2, "1203")
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Control
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.Enabled = False
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(424, 137)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(73, 20)
        Me.Text7.TabIndex = 8
        Me.Text7.Text = "Text7"
        Me.ToolTip1.SetToolTip(Me.Text7, "1204")
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Control
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.Enabled = False
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(424, 269)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(73, 20)
        Me.Text6.TabIndex = 14
        Me.Text6.Text = "Text6"
        Me.ToolTip1.SetToolTip(Me.Text6, "1204")
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Control
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.Enabled = False
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(424, 245)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(73, 20)
        Me.Text5.TabIndex = 13
        Me.Text5.Text = "Text5"
        Me.ToolTip1.SetToolTip(Me.Text5, "1202")
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Control
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Enabled = False
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(424, 221)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(73, 20)
        Me.Text4.TabIndex = 12
        Me.Text4.Text = "Text4"
        Me.ToolTip1.SetToolTip(Me.Text4, "1207")
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Control
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Enabled = False
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(424, 197)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(73, 20)
        Me.Text3.TabIndex = 11
        Me.Text3.Text = "Text3"
        Me.ToolTip1.SetToolTip(Me.Text3, "1206")
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(24, 197)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(225, 17)
        Me.Option3.TabIndex = 5
        Me.Option3.TabStop = True
        Me.Option3.Tag = "1050"
        Me.Option3.Text = "1050"
        Me.ToolTip1.SetToolTip(Me.Option3, "1200")
        Me.Option3.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Control
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Enabled = False
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(424, 87)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(73, 20)
        Me.Text1.TabIndex = 6
        Me.Text1.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.Text1, "1202")
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(24, 89)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(225, 17)
        Me.Option2.TabIndex = 3
        Me.Option2.TabStop = True
        Me.Option2.Tag = "1049"
        Me.Option2.Text = "1049"
        Me.ToolTip1.SetToolTip(Me.Option2, "1199")
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(24, 48)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(191, 17)
        Me.Option1.TabIndex = 1
        Me.Option1.Tag = "1048"
        Me.Option1.Text = "1048"
        Me.ToolTip1.SetToolTip(Me.Option1, "1198")
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.SystemColors.Window
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Location = New System.Drawing.Point(245, 48)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(241, 21)
        Me.Combo1.TabIndex = 2
        Me.Combo1.Tag = "1100"
        Me.Combo1.Text = "combo 1 1069..1078"
        Me.ToolTip1.SetToolTip(Me.Combo1, "1201")
        '
        'Option15
        '
        Me.Option15.BackColor = System.Drawing.SystemColors.Control
        Me.Option15.Checked = True
        Me.Option15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Option15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15.Location = New System.Drawing.Point(0, 0)
        Me.Option15.Name = "Option15"
        Me.Option15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15.Size = New System.Drawing.Size(201, 21)
        Me.Option15.TabIndex = 120
        Me.Option15.TabStop = True
        Me.Option15.Tag = "1810"
        Me.Option15.Text = "1810"
        Me.ToolTip1.SetToolTip(Me.Option15, "1812")
        Me.Option15.UseVisualStyleBackColor = False
        '
        'Option16
        '
        Me.Option16.BackColor = System.Drawing.SystemColors.Control
        Me.Option16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16.Location = New System.Drawing.Point(1, 20)
        Me.Option16.Name = "Option16"
        Me.Option16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16.Size = New System.Drawing.Size(185, 21)
        Me.Option16.TabIndex = 119
        Me.Option16.TabStop = True
        Me.Option16.Tag = "1811"
        Me.Option16.Text = "1811"
        Me.ToolTip1.SetToolTip(Me.Option16, "1812")
        Me.Option16.UseVisualStyleBackColor = False
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(152, 64)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(65, 20)
        Me.Text15.TabIndex = 20
        Me.Text15.Text = "1,000"
        Me.ToolTip1.SetToolTip(Me.Text15, "1580")
        '
        'Combo2
        '
        Me.Combo2.BackColor = System.Drawing.SystemColors.Window
        Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.Location = New System.Drawing.Point(168, 40)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo2.Size = New System.Drawing.Size(209, 21)
        Me.Combo2.TabIndex = 17
        Me.Combo2.Text = "Combo2"
        Me.ToolTip1.SetToolTip(Me.Combo2, "1208")
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.Location = New System.Drawing.Point(168, 57)
        Me.Text16.MaxLength = 0
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(113, 20)
        Me.Text16.TabIndex = 23
        Me.Text16.Text = "Text16"
        Me.ToolTip1.SetToolTip(Me.Text16, "1292")
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.SystemColors.Window
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.Location = New System.Drawing.Point(168, 81)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(113, 20)
        Me.Text17.TabIndex = 25
        Me.Text17.Text = "Text17"
        Me.ToolTip1.SetToolTip(Me.Text17, "1293")
        '
        'Text18
        '
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.SystemColors.Window
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text18.Location = New System.Drawing.Point(168, 137)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text18.Size = New System.Drawing.Size(113, 20)
        Me.Text18.TabIndex = 27
        Me.Text18.Text = "Text18"
        Me.ToolTip1.SetToolTip(Me.Text18, "1294")
        '
        'cmdPDFShow
        '
        Me.cmdPDFShow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPDFShow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPDFShow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPDFShow.Location = New System.Drawing.Point(432, 172)
        Me.cmdPDFShow.Name = "cmdPDFShow"
        Me.cmdPDFShow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPDFShow.Size = New System.Drawing.Size(121, 24)
        Me.cmdPDFShow.TabIndex = 164
        Me.cmdPDFShow.Text = "PDF"
        Me.ToolTip1.SetToolTip(Me.cmdPDFShow, "Display Drawing")
        Me.cmdPDFShow.UseVisualStyleBackColor = False
        Me.cmdPDFShow.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuLanguage, Me.mnuHelp, Me.mnuLoadFile})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(589, 24)
        Me.MainMenu1.TabIndex = 185
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNew, Me.mnuFileOpen, Me.mnuFileClose, Me.mnuFileBar0, Me.mnuFileSave, Me.mnuFileSaveAs, Me.mnuFileBar1, Me.mnuFileProperties, Me.mnuFileBar2, Me.mnuExit, Me.mnuFileBar4})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(43, 20)
        Me.mnuFile.Tag = "1000"
        Me.mnuFile.Text = "1000"
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Name = "mnuFileNew"
        Me.mnuFileNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuFileNew.Size = New System.Drawing.Size(143, 22)
        Me.mnuFileNew.Tag = "1001"
        Me.mnuFileNew.Text = "1001"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.Size = New System.Drawing.Size(143, 22)
        Me.mnuFileOpen.Tag = "1002"
        Me.mnuFileOpen.Text = "1002"
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Size = New System.Drawing.Size(143, 22)
        Me.mnuFileClose.Tag = "1003"
        Me.mnuFileClose.Text = "1003"
        Me.mnuFileClose.Visible = False
        '
        'mnuFileBar0
        '
        Me.mnuFileBar0.Name = "mnuFileBar0"
        Me.mnuFileBar0.Size = New System.Drawing.Size(140, 6)
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.Size = New System.Drawing.Size(143, 22)
        Me.mnuFileSave.Tag = "1004"
        Me.mnuFileSave.Text = "1004"
        '
        'mnuFileSaveAs
        '
        Me.mnuFileSaveAs.Name = "mnuFileSaveAs"
        Me.mnuFileSaveAs.Size = New System.Drawing.Size(143, 22)
        Me.mnuFileSaveAs.Tag = "1005"
        Me.mnuFileSaveAs.Text = "1005"
        '
        'mnuFileBar1
        '
        Me.mnuFileBar1.Name = "mnuFileBar1"
        Me.mnuFileBar1.Size = New System.Drawing.Size(140, 6)
        '
        'mnuFileProperties
        '
        Me.mnuFileProperties.Name = "mnuFileProperties"
        Me.mnuFileProperties.Size = New System.Drawing.Size(143, 22)
        Me.mnuFileProperties.Tag = "1006"
        Me.mnuFileProperties.Text = "1006"
        '
        'mnuFileBar2
        '
        Me.mnuFileBar2.Name = "mnuFileBar2"
        Me.mnuFileBar2.Size = New System.Drawing.Size(140, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(143, 22)
        Me.mnuExit.Tag = "1197"
        Me.mnuExit.Text = "1197"
        '
        'mnuFileBar4
        '
        Me.mnuFileBar4.Name = "mnuFileBar4"
        Me.mnuFileBar4.Size = New System.Drawing.Size(140, 6)
        Me.mnuFileBar4.Visible = False
        '
        'mnuLanguage
        '
        Me.mnuLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGerman, Me.mnuEnglish})
        Me.mnuLanguage.Name = "mnuLanguage"
        Me.mnuLanguage.Size = New System.Drawing.Size(43, 20)
        Me.mnuLanguage.Tag = "1800"
        Me.mnuLanguage.Text = "1800"
        '
        'mnuGerman
        '
        Me.mnuGerman.Checked = True
        Me.mnuGerman.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuGerman.Name = "mnuGerman"
        Me.mnuGerman.Size = New System.Drawing.Size(98, 22)
        Me.mnuGerman.Tag = "1801"
        Me.mnuGerman.Text = "1801"
        '
        'mnuEnglish
        '
        Me.mnuEnglish.Name = "mnuEnglish"
        Me.mnuEnglish.Size = New System.Drawing.Size(98, 22)
        Me.mnuEnglish.Tag = "1802"
        Me.mnuEnglish.Text = "1802"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpApp, Me.mnuFilebar5, Me.mnuHelpAbout, Me.mnuUpdate})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(43, 20)
        Me.mnuHelp.Tag = "1008"
        Me.mnuHelp.Text = "1008"
        '
        'mnuHelpApp
        '
        Me.mnuHelpApp.Name = "mnuHelpApp"
        Me.mnuHelpApp.Size = New System.Drawing.Size(98, 22)
        Me.mnuHelpApp.Tag = "1821"
        Me.mnuHelpApp.Text = "1821"
        '
        'mnuFilebar5
        '
        Me.mnuFilebar5.Name = "mnuFilebar5"
        Me.mnuFilebar5.Size = New System.Drawing.Size(95, 6)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(98, 22)
        Me.mnuHelpAbout.Tag = "1009"
        Me.mnuHelpAbout.Text = "1009"
        '
        'mnuUpdate
        '
        Me.mnuUpdate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUpdateCheckNow, Me.mnuUpdateAutoCheck})
        Me.mnuUpdate.Name = "mnuUpdate"
        Me.mnuUpdate.Size = New System.Drawing.Size(98, 22)
        Me.mnuUpdate.Tag = "1849"
        Me.mnuUpdate.Text = "1849"
        '
        'mnuUpdateCheckNow
        '
        Me.mnuUpdateCheckNow.Checked = True
        Me.mnuUpdateCheckNow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuUpdateCheckNow.Name = "mnuUpdateCheckNow"
        Me.mnuUpdateCheckNow.Size = New System.Drawing.Size(98, 22)
        Me.mnuUpdateCheckNow.Tag = "1850"
        Me.mnuUpdateCheckNow.Text = "1850"
        '
        'mnuUpdateAutoCheck
        '
        Me.mnuUpdateAutoCheck.Name = "mnuUpdateAutoCheck"
        Me.mnuUpdateAutoCheck.Size = New System.Drawing.Size(98, 22)
        Me.mnuUpdateAutoCheck.Tag = "1851"
        Me.mnuUpdateAutoCheck.Text = "1851"
        '
        'mnuLoadFile
        '
        Me.mnuLoadFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLoadPDF, Me.mnuLoadJPG})
        Me.mnuLoadFile.Name = "mnuLoadFile"
        Me.mnuLoadFile.Size = New System.Drawing.Size(113, 20)
        Me.mnuLoadFile.Text = "Load Drawing File"
        Me.mnuLoadFile.Visible = False
        '
        'mnuLoadPDF
        '
        Me.mnuLoadPDF.Name = "mnuLoadPDF"
        Me.mnuLoadPDF.Size = New System.Drawing.Size(116, 22)
        Me.mnuLoadPDF.Text = "PDF File"
        '
        'mnuLoadJPG
        '
        Me.mnuLoadJPG.Name = "mnuLoadJPG"
        Me.mnuLoadJPG.Size = New System.Drawing.Size(116, 22)
        Me.mnuLoadJPG.Text = "JPG File"
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage4)
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(8, 55)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(573, 479)
        Me.SSTab1.TabIndex = 53
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._SSTab1_TabPage0.Controls.Add(Me.Label73)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label72)
        Me._SSTab1_TabPage0.Controls.Add(Me.txtStandardCalcPress)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label71)
        Me._SSTab1_TabPage0.Controls.Add(Me.txtStandardCalcTemp)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label69)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label67)
        Me._SSTab1_TabPage0.Controls.Add(Me.lblBlankDensity)
        Me._SSTab1_TabPage0.Controls.Add(Me.btnGetValues)
        Me._SSTab1_TabPage0.Controls.Add(Me.lblError)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label53)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label50)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label52)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label51)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label31)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label30)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label14)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label13)
        Me._SSTab1_TabPage0.Controls.Add(Me.label99)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label11)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label10)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label9)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label8)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label7)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label6)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label5)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label4)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label3)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label65)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label66)
        Me._SSTab1_TabPage0.Controls.Add(Me.lblDensityResult)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label68)
        Me._SSTab1_TabPage0.Controls.Add(Me.lblViscosityResult)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label70)
        Me._SSTab1_TabPage0.Controls.Add(Me.Option4)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text30)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text29)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text14)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text13)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text7)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text6)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text5)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text4)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text3)
        Me._SSTab1_TabPage0.Controls.Add(Me.Option3)
        Me._SSTab1_TabPage0.Controls.Add(Me.Text1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Option2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Option1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Combo1)
        Me._SSTab1_TabPage0.Controls.Add(Me.cmbMedium)
        Me._SSTab1_TabPage0.Controls.Add(Me.Option19)
        Me._SSTab1_TabPage0.Controls.Add(Me.ShapeContainer1)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(565, 453)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Medium"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(518, 418)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(26, 13)
        Me.Label73.TabIndex = 193
        Me.Label73.Text = "kPa"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(358, 416)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(18, 13)
        Me.Label72.TabIndex = 192
        Me.Label72.Text = "°C"
        '
        'txtStandardCalcPress
        '
        Me.txtStandardCalcPress.Location = New System.Drawing.Point(459, 415)
        Me.txtStandardCalcPress.Name = "txtStandardCalcPress"
        Me.txtStandardCalcPress.Size = New System.Drawing.Size(55, 20)
        Me.txtStandardCalcPress.TabIndex = 191
        Me.txtStandardCalcPress.Text = "101,325"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(421, 418)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 13)
        Me.Label71.TabIndex = 190
        Me.Label71.Text = "p Std"
        '
        'txtStandardCalcTemp
        '
        Me.txtStandardCalcTemp.Location = New System.Drawing.Point(285, 415)
        Me.txtStandardCalcTemp.Name = "txtStandardCalcTemp"
        Me.txtStandardCalcTemp.Size = New System.Drawing.Size(64, 20)
        Me.txtStandardCalcTemp.TabIndex = 189
        Me.txtStandardCalcTemp.Text = "0"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(242, 418)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(33, 13)
        Me.Label69.TabIndex = 188
        Me.Label69.Text = "T Std"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(242, 394)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 13)
        Me.Label67.TabIndex = 187
        Me.Label67.Tag = "1848"
        Me.Label67.Text = "1848"
        '
        'lblBlankDensity
        '
        Me.lblBlankDensity.AutoSize = True
        Me.lblBlankDensity.Location = New System.Drawing.Point(421, 394)
        Me.lblBlankDensity.Name = "lblBlankDensity"
        Me.lblBlankDensity.Size = New System.Drawing.Size(13, 13)
        Me.lblBlankDensity.TabIndex = 186
        Me.lblBlankDensity.Text = "0"
        '
        'btnGetValues
        '
        Me.btnGetValues.Enabled = False
        Me.btnGetValues.Location = New System.Drawing.Point(503, 325)
        Me.btnGetValues.Name = "btnGetValues"
        Me.btnGetValues.Size = New System.Drawing.Size(47, 20)
        Me.btnGetValues.TabIndex = 185
        Me.btnGetValues.Tag = "1845"
        Me.btnGetValues.Text = "check"
        Me.btnGetValues.UseVisualStyleBackColor = True
        Me.btnGetValues.Visible = False
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblError.Location = New System.Drawing.Point(21, 432)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(46, 13)
        Me.lblError.TabIndex = 184
        Me.lblError.Text = "No Error"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Enabled = False
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(242, 293)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(176, 20)
        Me.Label53.TabIndex = 63
        Me.Label53.Tag = "1231"
        Me.Label53.Text = "1231"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Enabled = False
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(242, 161)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(179, 25)
        Me.Label50.TabIndex = 64
        Me.Label50.Tag = "1231"
        Me.Label50.Text = "1231"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(504, 292)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(25, 9)
        Me.Label52.TabIndex = 65
        Me.Label52.Text = "-"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(504, 160)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(17, 9)
        Me.Label51.TabIndex = 66
        Me.Label51.Text = "-"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Enabled = False
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(40, 228)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(169, 17)
        Me.Label31.TabIndex = 82
        Me.Label31.Tag = "1171"
        Me.Label31.Text = "1171"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Enabled = False
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(40, 136)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(81, 17)
        Me.Label30.TabIndex = 83
        Me.Label30.Tag = "1171"
        Me.Label30.Text = "1171"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(504, 269)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(49, 17)
        Me.Label14.TabIndex = 85
        Me.Label14.Text = "cP"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(504, 245)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(49, 17)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "kg/Nm³"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub
End Class
