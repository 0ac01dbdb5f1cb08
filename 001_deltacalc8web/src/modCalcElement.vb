Option Strict Off
Option Explicit On
Module modCalcElement
	Public Sub BerechneInnendurchmesser()
		Throw New NotImplementedException("BerechneInnendurchmesser: issue 5")
	End Sub
	Public Sub BerechneZeta()
		Throw New NotImplementedException("BerechneZeta: issue 5")
	End Sub
	Public Sub BerechneDifferenzdruck()
		Throw New NotImplementedException("BerechneDifferenzdruck: issue 5")
	End Sub
	Public Sub frequencycheck()
		Throw New NotImplementedException("frequencycheck: issue 5")
	End Sub
	Public Sub Gegenlager()
		Throw New NotImplementedException("Gegenlager: issue 5")
	End Sub
	Public Sub BerechneLimits()
		Throw New NotImplementedException("BerechneLimits: issue 5")
	End Sub
	Public Sub GenerateProductcode()
		Throw New NotImplementedException("GenerateProductcode: issue 5")
	End Sub
End Module
