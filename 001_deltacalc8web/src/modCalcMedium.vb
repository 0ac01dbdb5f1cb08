Option Strict Off
Option Explicit On
Module modCalcMedium
	Public Sub BerechneDichte()
		Throw New NotImplementedException("BerechneDichte: issue 4")
	End Sub
	Public Sub BerechneViskositaet()
		Throw New NotImplementedException("BerechneViskositaet: issue 4")
	End Sub
	Public Sub BerechneIsentropenkoeffizient()
		Throw New NotImplementedException("BerechneIsentropenkoeffizient: issue 4")
	End Sub
	Public Sub assumeviscosity()
		Throw New NotImplementedException("assumeviscosity: issue 4")
	End Sub
End Module
