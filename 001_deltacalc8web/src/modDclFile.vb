Option Strict Off
Option Explicit On
Module modDclFile
	Public Sub SaveDcl()
		Throw New NotImplementedException("SaveDcl: issue 6")
	End Sub
	Public Sub LoadDcl()
		Throw New NotImplementedException("LoadDcl: issue 6")
	End Sub
End Module
