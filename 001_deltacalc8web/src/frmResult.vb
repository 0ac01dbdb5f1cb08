Option Strict Off
Option Explicit On
Friend Class frmResult
	Inherits System.Windows.Forms.Form
	Public Sub New()
		Throw New NotImplementedException("frmResult: issue 5")
	End Sub
End Class
