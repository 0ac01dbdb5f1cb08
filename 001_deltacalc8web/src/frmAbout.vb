Option Strict Off
Option Explicit On
Friend Class frmAbout
	Inherits System.Windows.Forms.Form
	Public Sub New()
		Throw New NotImplementedException("frmAbout: issue 6")
	End Sub
End Class
