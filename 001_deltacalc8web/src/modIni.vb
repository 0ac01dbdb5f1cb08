Option Strict Off
Option Explicit On
''' <summary>
''' The user settings file beside the program (user name, registration code, MS code) and the
''' registration check that decides between the full program and the DEMOVERSION.
''' </summary>
Module modIni

	Private Const cnmMod As String = "modIni"
	Public Const cngIniFile As String = "\deltacalc8web.ini"

	''' <summary>
	''' Reads UserName, UserRegistrierung and UserMSCode; without the file they stay empty and 0.
	''' Also takes the language from Lang.set.
	''' </summary>
	Public Sub LoadIni()
		Dim vrlFileHandle As Short
		Dim myFile As String

		If vrgUseErrHandle Then On Error GoTo Err_Handler
		UserName = ""
		UserRegistrierung = ""
		UserMSCode = 0
		myFile = My.Application.Info.DirectoryPath & cngIniFile
		If vrgFileSys.FileExists(myFile) Then
			vrlFileHandle = CShort(FreeFile())
			FileOpen(vrlFileHandle, myFile, OpenMode.Input)
			Input(vrlFileHandle, UserName)
			Input(vrlFileHandle, UserRegistrierung)
			Input(vrlFileHandle, UserMSCode)
			FileClose(vrlFileHandle)
		End If

		vrgLangOffset = fncgGetLanguage()
		If vrgLangOffset = cngGerLanguage Then
			vrgLanguageDesc = "DE"
		Else
			vrgLanguageDesc = "EN"
		End If
		Exit Sub

Err_Handler:
		Select Case fngErrHandler(cnmMod, "LoadIni")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
			Case cngExitProc
				Err.Clear() : Exit Sub
		End Select
	End Sub

	''' <summary>
	''' Writes UserName, UserRegistrierung and UserMSCode to the settings file.
	''' </summary>
	Public Sub SaveIni()
		Dim vrlFileHandle As Short

		If vrgUseErrHandle Then On Error GoTo Err_Handler
		vrlFileHandle = CShort(FreeFile())
		FileOpen(vrlFileHandle, My.Application.Info.DirectoryPath & cngIniFile, OpenMode.Output)
		WriteLine(vrlFileHandle, UserName, UserRegistrierung, UserMSCode)
		FileClose(vrlFileHandle)
		Exit Sub

Err_Handler:
		Select Case fngErrHandler(cnmMod, "SaveIni")
			Case cngRepeatCommand
				Err.Clear() : Resume
			Case cngNextCommand
				Resume Next
			Case cngExitProc
				Err.Clear() : Exit Sub
		End Select
	End Sub

	''' <summary>
	''' Sets CheckString to the code that belongs to the stored user name, and CheckRegister to
	''' True only when the stored registration code is that code and not empty.
	''' </summary>
	Public Sub CheckRegistriereintrag()
		CheckString = fnclRegistrationCode(UserName)
		CheckRegister = (UserRegistrierung <> "" And UserRegistrierung = CheckString)
	End Sub

	''' <summary>
	''' Checks the registration again and sets the title, Check4 and Option19 of the main window
	''' as frmMain_Load does.
	''' </summary>
	Public Sub checkelvivel()
		CheckRegistriereintrag()
		With frmMain.DefInstance
			If CheckRegister Then
				.Text = "deltacalc 8 web"
			Else
				.Text = "DEMOVERSION"
			End If
			.Check4.Enabled = CheckRegister
			.Option19.Enabled = CheckRegister
		End With
	End Sub

	''' <summary>
	''' The code of a user name: two groups of four hexadecimal digits from a checksum over the
	''' trimmed, upper-case name. An empty name still gets a code, so it never equals "".
	''' </summary>
	Private Function fnclRegistrationCode(ByVal vrlName As String) As String
		Dim vrlSum As Long = 52711
		Dim vrlMix As Long = 1
		Dim vrlChar As Char

		For Each vrlChar In Trim(UCase(vrlName))
			vrlSum = (vrlSum * 31 + AscW(vrlChar)) Mod 65521
			vrlMix = (vrlMix + vrlSum) Mod 65521
		Next
		Return Right("0000" & Hex(vrlMix), 4) & "-" & Right("0000" & Hex(vrlSum), 4)
	End Function

End Module
