Option Strict Off
Option Explicit On
''' <summary>
''' File > Properties: the user name and the registration code. OK stores both in the settings
''' file and checks the registration again; the code itself decides, nothing here passes the check.
''' </summary>
Friend Class frmOptions
	Inherits System.Windows.Forms.Form

	Private Const cnmMod As String = "frmOptions"

	Private Sub frmOptions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call LoadResstrings(Me)
	End Sub

	' The form is shown again and again as the same instance, so the stored values are filled in
	' each time it becomes visible.
	Private Sub frmOptions_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
		If Me.Visible Then
			txtUserName.Text = UserName
			txtRegistrierung.Text = UserRegistrierung
		End If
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
			Case 1
				Err.Clear() : Resume
			Case 2
				Resume Next
			Case 3
				Err.Clear() : Exit Sub
		End Select
	End Sub

	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub
End Class
