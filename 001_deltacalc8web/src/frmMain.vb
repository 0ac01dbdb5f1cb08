' Declares the fields of the main window form: four tab pages, panels, labels, buttons, thirty
' combo boxes, open and save dialogs, PowerPacks line shapes, a timer, update menu items, and text
' boxes for a URL, a result and standard pressure and temperature. The Inherits statement sits
' inside a #Region, which only folds text in the editor, so it is still the class's first
' statement and the form derives from Windows Forms Form. Most controls are WithEvents fields, so
' handler methods in this class can bind to them with Handles clauses. The class also keeps a
' shared default-instance field, a module-name constant, a control list and a Boolean flag. The
' Imports line lets this file use mlwebcrawl names without qualifying them.
Imports mlwebcrawl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
#Region "Window Vars"
        Inherits System.Windows.Forms.Form
#End Region

    'Required by the Windows Form Designer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' With a WithEvents field, assigning a different control to it detaches the Handles-bound
    ''' handlers from the old control and attaches them to the new one, so replacing a control at
    ''' run time keeps its events working.
    ''' </summary>
    Friend WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents Picture4 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Picture5 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Picture3 As System.Windows.Forms.Panel
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTab1_TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents cmdCopyKey As System.Windows.Forms.Button
    Friend WithEvents Command5 As System.Windows.Forms.Button
    Friend WithEvents Command4 As System.Windows.Forms.Button
    ''' <summary>
    ''' These are thirty separately named fields numbered 0 to 29, not an array, so code that visits
    ''' them by index cannot loop over a field here and must map each number to its own field or
    ''' look the controls up by name.
    ''' </summary>
    Friend WithEvents cmbConfField_0 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_11 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_14 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_16 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_17 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_18 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_19 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_20 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_21 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_22 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_23 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_24 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_25 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_26 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_27 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_28 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbConfField_29 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The two dialogs, like ToolTip1, are Public and not WithEvents, so other code can reach them
    ''' through the form, but their events can be wired only with AddHandler, never with Handles.
    ''' </summary>
    Public dlgCommonDialogOpen As System.Windows.Forms.OpenFileDialog
    Public dlgCommonDialogSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents Command2 As System.Windows.Forms.Button
    ''' <summary>
    ''' A PowerPacks LineShape draws only when it is parented to a ShapeContainer, which is itself a
    ''' control on the form, so moving a line to another panel also means moving it to that panel's
    ''' container.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents fraTest As System.Windows.Forms.Panel
    Friend WithEvents doRetrieve As System.Windows.Forms.Button
    Friend WithEvents urlString As System.Windows.Forms.TextBox
    Friend WithEvents resultDisplay As System.Windows.Forms.TextBox
    Friend WithEvents fraAccess As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, and only while Enabled is True, so its
    ''' handlers can read and set the controls declared here without Invoke.
    ''' </summary>
    Friend WithEvents tmrInetCheck As System.Windows.Forms.Timer
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents btnGetValues As System.Windows.Forms.Button
    Friend WithEvents lblBlankDensity As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a String, so numeric work on pressure or temperature needs parsing,
    ''' and the accepted decimal separator depends on the current culture.
    ''' </summary>
    Friend WithEvents txtStandardCalcPress As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtStandardCalcTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' For a ToolStripMenuItem, Checked flips on click only when CheckOnClick is True; otherwise
    ''' the click handler has to set Checked itself.
    ''' </summary>
    Friend WithEvents mnuUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUpdateCheckNow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUpdateAutoCheck As System.Windows.Forms.ToolStripMenuItem

#Region "Instance"
    ''' <summary>
    ''' Shared means one field for the whole class rather than one per form, and being Public, any
    ''' code can read or replace it; it holds Nothing until something assigns a form to it.
    ''' </summary>
    Public Shared m_DefInstance As frmMain
#End Region

#Region "Global definitions"

    ''' <summary>
    ''' Being a Const, the value is fixed at compile time and cannot be changed at run time, and
    ''' because it is Private it is visible only inside this class.
    ''' </summary>
    Private Const cnmMod As String = "frmMain"
#End Region

#Region "General Global Vars"
    ''' <summary>
    ''' Only declared, not constructed: the field is Nothing until a New List is assigned, and
    ''' calling Add or For Each on it before then throws a NullReferenceException.
    ''' </summary>
    Private myControls As List(Of System.Windows.Forms.Control)
    ''' <summary>
    ''' A Boolean field starts as False until it is assigned.
    ''' </summary>
    Private vrmTmrTick As Boolean

#End Region

End Class
