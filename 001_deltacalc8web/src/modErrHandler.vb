Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Module modErrHandler
	'*******************************************************************************
	'*Modul													ModErrHandler
	'*
	'*
	'*Purpose												In case of errors, display error message
	'						with three options: Repeat command, go on with next command, or exit
	'						procedure.
	'*
	'*External Dependencies									Form FrmErrHandler
	'*
	'*
	'*Date modified									24.11.2006
	'*
	'*Revision Code
	'		Kürzel von modGlobal.MdlBasis
	'*******************************************************************************

	'*******************************************************************************
	'* Möglichkeiten von Fehlerbehandlungen
	'*
	'*
	'*******************************************************************************
	
	'*******************************************************************************
	'* Error Handling
	'*
	Public Const cngRepeatCommand As Short = 1
	Public Const cngNextCommand As Short = 2
	Public Const cngExitProc As Short = 3
	Public Const cngQuitApp As Short = 4
	
	Public vrgErrCont As Short
	Public vrgUseErrHandle As Boolean
	
	'*******************************************************************************
	'* Fehleranzeige
	'*
	Public Function fngErrHandler(ByVal vrlMod As String, ByVal vrlProc As String) As Short
		With Err
			.Source = vrlMod & " / " & vrlProc
		End With
		vrgErrCont = 0
		frmErrHandler.ShowDialog()
		Select Case vrgErrCont
			Case cngRepeatCommand
				fngErrHandler = vrgErrCont
			Case cngNextCommand
				fngErrHandler = vrgErrCont
			Case cngExitProc
				fngErrHandler = vrgErrCont
			Case cngQuitApp
				End
		End Select
	End Function
End Module
