Option Strict Off
Option Explicit On
''' <summary>
''' File > Properties: the user name and the registration code. OK stores both in the settings
''' file and checks the registration again; the code itself decides, nothing here passes the check.
''' </summary>
Friend Class frmOptions
	Inherits System.Windows.Forms.Form

	Private Const cnmMod As String = "frmOptions"

	' The language the texts were last loaded in; the same instance is shown again after a change.
	Private vrmLangOffset As Integer = -1

	Private Sub frmOptions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		If vrmLangOffset = vrgLangOffset Then Exit Sub
		vrmLangOffset = vrgLangOffset
		Call LoadResstrings(Me)
	End Sub

	' The same instance is shown each time, so texts and stored values are filled in whenever it
	' becomes visible.
	Private Sub frmOptions_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
		If Not Me.Visible Then Exit Sub
		frmOptions_Load(Me, EventArgs.Empty)
		txtUserName.Text = UserName
		txtRegistrierung.Text = UserRegistrierung
	End Sub

	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		If vrgUseErrHandle Then On Error GoTo Err_Handler
		UserName = Trim(txtUserName.Text)
		UserRegistrierung = Trim(txtRegistrierung.Text)
		Call SaveIni()
		Call checkelvivel()
		Me.Close()
		Exit Sub

Err_Handler:
		Select Case fngErrHandler(cnmMod, "cmdOK_Click")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
			Case cngExitProc
				Err.Clear() : Exit Sub
		End Select
	End Sub

	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub
End Class
