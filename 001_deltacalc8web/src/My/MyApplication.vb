Option Strict Off
Option Explicit On

Namespace My
	''' <summary>
	''' The start: error trapping on, then frmMain.DefInstance as the main form.
	''' </summary>
	Partial Friend Class MyApplication

		Public Sub New()
			MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
			Me.IsSingleInstance = False
			Me.EnableVisualStyles = True
			Me.SaveMySettingsOnExit = False
			Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
		End Sub

		Protected Overrides Sub OnCreateMainForm()
			vrgUseErrHandle = True
			' The designer sets the texts of the value boxes before frmMain_Load has built the control
			' arrays; vrgInit keeps their TextChanged checks off until the load clears it.
			vrgInit = True
			Me.MainForm = Global.deltacalc8web.frmMain.DefInstance
		End Sub

	End Class
End Namespace
