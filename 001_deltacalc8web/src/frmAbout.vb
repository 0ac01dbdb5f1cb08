Option Strict Off
Option Explicit On
''' <summary>
''' Help > About: the program's name and version, the user name from the settings file and
''' whether this copy is registered or runs as DEMOVERSION.
''' </summary>
Friend Class frmAbout
	Inherits System.Windows.Forms.Form

	' The language the texts were last loaded in; the same instance is shown again after a change.
	Private vrmLangOffset As Integer = -1

	Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		If vrmLangOffset = vrgLangOffset Then Exit Sub
		vrmLangOffset = vrgLangOffset
		Call LoadResstrings(Me)
		' LoadResstrings gives every label the form's font, so the emphasis is set afterwards.
		lblTitle.Font = New System.Drawing.Font(Me.Font.FontFamily, 14.0!, System.Drawing.FontStyle.Bold)
		lblStatus.Font = New System.Drawing.Font(Me.Font, System.Drawing.FontStyle.Bold)
	End Sub

	' The same instance is shown each time, so texts and values are filled in whenever it becomes visible.
	Private Sub frmAbout_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
		If Not Me.Visible Then Exit Sub
		frmAbout_Load(Me, EventArgs.Empty)
		lblTitle.Text = My.Application.Info.ProductName
		lblVersion.Text = My.Application.Info.Version.ToString(3)
		lblUser.Text = UserName
		' 1016 registered full version, 1017 DEMOVERSION
		If CheckRegister Then
			lblStatus.Text = My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1016)
		Else
			lblStatus.Text = My.Resources.ResourceManager.GetString("str" & vrgLangOffset + 1017)
		End If
	End Sub

	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub
End Class
