Option Strict Off
Option Explicit On
Friend Class frmOptions
	Inherits System.Windows.Forms.Form
	Public Sub New()
		Throw New NotImplementedException("frmOptions: issue 6")
	End Sub
End Class
