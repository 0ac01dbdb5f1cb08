Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices

''' <summary>
''' Module-level state ties the routines together: saveAutoCheckSettings writes the settings file
''' that loadAutoCheckSettings reads, and fncgCheckForVersion downloads through fncGInternetGetFile
''' and publishes its findings in the public vrg* version fields.
''' </summary>
Module modIntnetDownload
	'*******************************************************************************
	'*Modul													modIntnetDownload
	'*
	'*
	'*Purpose												Library routines that allow a VB program to get files from the Internet.
	'*
	'*External Dependencies									()
	'*
	'*
	'*Date modified									06.11.05
	'*
	'*Revision Code											
	'		Namen der Codeteile bestimmten Kürzeln zuordnen
	'				mis:			GENERAL DECLARATIONS
	'				Sub:			SUBROUTINES
	'				fnc:			FUNCTIONS
	'						Namen der Variablen bestimmten Kürzeln zuordnen
	'				trd:			TYPES_OF_DATA
	'				var:			VARIABLES
	'				typ:			GLOBAL_TYPES
	'				ctl:			CONSTANT_TYPES
	'						Namen der Bereiche von (Ver)bindungen zuordnen
	'				grw:			GATEWAY
	'				brg:			BRIDGE
	'		Suffixe von Namen bestimmten Kürzeln zuordnen (Seite 24ff)
	'
	'*******************************************************************************

	'*******************************************************************************
	'* Externe Benötigte Funktionen
	'*
	'*Extern no error handling
	'*******************************************************************************
	
	
	' The following is for the urlmon.dll URLDownloadToFile  function:
	Private Declare Function URLDownloadToFile Lib "urlmon" Alias "URLDownloadToFileA" (ByVal pCaller As Integer, ByVal szURL As String, ByVal szFileName As String, ByVal dwReserved As Integer, ByVal lpfnCB As Integer) As Integer
	
	' sProxyName and sProxyBypass get vbNullString: as plain strings Mono passes Nothing as NULL (a ByVal String is otherwise passed by reference and Mono fails on Nothing).
	Private Declare Function InternetOpen Lib "wininet" Alias "InternetOpenA" (ByVal sAgent As String, ByVal lAccessType As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal sProxyName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal sProxyBypass As String, ByVal lFlags As Integer) As Integer
	''' <summary>
	''' Releases the handle that InternetOpen returned in fncGInternetGetFile.
	''' </summary>
	Private Declare Function InternetCloseHandle Lib "wininet" (ByVal hInet As Integer) As Short
	
	'-----------------------------------------------------------------
	'External  functions for test internet connection
	'mlwebcrawl.dll
	Private Declare Function isConnected Lib "mlwebcrawl.dll" () As Boolean
	'-----------------------------------------------------------------
	
	
	'*******************************************************************************
	'* Möglichkeiten von Fehlerbehandlungen
	'*
	'*
	'*******************************************************************************
	Public Const ERROR_STRING As String = "ERROR"
	

	'*******************************************************************************
	'* Variablendeklarationen
	'*
	'*
	'*******************************************************************************
	
	'*******************************************************************************
	'* Versionsverwaltung
	'*
	'*
	'*******************************************************************************
	Public vrgCurrentVersion As String
	''' <summary>
	''' Filled by fncgCheckForVersion from the downloaded version file; vrgNewVersionString and
	''' vrgNewVersionLocationString hold the raw lines, vrgNewVersion and vrgNewVersionLocation the
	''' text after the first colon.
	''' </summary>
	Public vrgNewVersionString As String
	Public vrgNewVersion As String
	Public vrgNewVersionLocation As String
	Public vrgNewVersionLocationString As String
	Public vrgNewVersionFile As String
	''' <summary>
	''' True only when the last successful check found a remote version strictly greater than the
	''' running one.
	''' </summary>
	Public vrgNewVersionExists As Boolean
	'*******************************************************************************
	'* Datenabruf
	'*
	'*
	'*******************************************************************************
	Public vrgretrievedURLString As String
	
	'*******************************************************************************
	'* Umrechnungsvariablen
	'*
	'*
	'*******************************************************************************
	Public vrgKelvin As Double
	Public vrgCelsius As Double
	Public vrgPascals As Double
	Public vrgAtmospheres As Double
	
	'*******************************************************************************
	'* Moduldeklarationen
	'*
	'*
	'*******************************************************************************
	Private Const cnmMod As String = "modIntnetDownload"
	
	'*******************************************************************************
	'* Einstellungen lesen
	'*
	'*
	'*******************************************************************************
	Public Const appSettingsFile As String = "appsettings.cfg"
	''' <summary>
	''' Written to disk by saveAutoCheckSettings; loadAutoCheckSettings returns the stored value but
	''' does not assign it here, so the caller must copy it in.
	''' </summary>
	Public versionAutoCheck As Boolean = False
	''' <summary>
	''' Returns the flag from the first line of the settings file in the startup folder; a missing
	''' or unreadable file or a value CBool rejects yields False.
	''' </summary>
	Public Function loadAutoCheckSettings() As Boolean
		Dim vrlFile As String
		Dim vrlFileHandle As Integer
		Dim vrlResultStr As String
		vrlFile = Application.StartupPath & "\" & appSettingsFile
		vrlResultStr = ""
		vrlFileHandle = FreeFile
		Try
			'Open file
			FileOpen(vrlFileHandle, vrlFile, OpenMode.Input)
			vrlResultStr = LineInput(vrlFileHandle)
			' WriteLine stores a Boolean wrapped in # signs, so dropping the first and last
			' character turns "#True#" into "True" for CBool; a line shorter than two characters
			' makes Mid throw, giving False.
			vrlResultStr = Mid(vrlResultStr, 2, Len(vrlResultStr) - 2)
			loadAutoCheckSettings = CBool(vrlResultStr)
		Catch ex As Exception
			Debug.Print(ex.ToString())
			loadAutoCheckSettings = False
		Finally
			FileClose(vrlFileHandle)
		End Try
	End Function
	
	'*******************************************************************************
	'* Einstellungen speichern
	'*
	'*
	'*******************************************************************************

	Public Sub saveAutoCheckSettings()
		Dim vrlFile As String
		Dim vrlFileHandle As Integer
		vrlFile = Application.StartupPath & "\" & appSettingsFile
		vrlFileHandle = FreeFile
		Try
			'Open file
			FileOpen(vrlFileHandle, vrlFile, OpenMode.Output)
			' Output mode creates or truncates the file, so only this one flag is kept; failures
			' are only printed to the debug output.
			WriteLine(vrlFileHandle, versionAutoCheck)
		Catch ex As Exception
			Debug.Print(ex.ToString())
		Finally
			FileClose(vrlFileHandle)
		End Try
	End Sub
	
	'*******************************************************************************
	'* Lesen einzelner Dateien vom Server
	'*
	'*
	'*******************************************************************************
	Public Function fncGInternetGetFile(ByRef vrlURLFileName As String, ByRef vrlSaveToFile As String, Optional ByRef vrlOverwriteExisting As Boolean = False) As Boolean
		' Downloads a URL to a local path and returns True only if the target file exists
		' afterwards; if the file already exists and overwriting is off, nothing is downloaded and
		' the result stays False.
		Dim RetVal As Integer
		Dim sAgent As String
		Dim vrlInetHandle As Integer
		
		' The handler is armed only when vrgUseErrHandle is set; otherwise runtime errors go
		' straight to the caller.
		If vrgUseErrHandle Then On Error GoTo ErrorHandler
		sAgent = ""
		' The value 1 is passed to InternetOpen as the access type (direct connection); RetVal is
		' later reused for the download's result code.
		RetVal = 1
		vrlInetHandle = InternetOpen(sAgent, RetVal, vbNullString, vbNullString, 0)
		
		' Deleting an existing target first is what lets the existence test below start the
		' download.
		If vrlOverwriteExisting = True Then
			If Len(Dir(vrlSaveToFile, FileAttribute.Normal)) Then
				Kill(vrlSaveToFile)
			End If
		End If
		
		If Len(Dir(vrlSaveToFile, FileAttribute.Normal)) = 0 Then
			RetVal = URLDownloadToFile(0, vrlURLFileName, vrlSaveToFile, 0, 0)
			' Success is judged by the file being present rather than by RetVal.
			If Len(Dir(vrlSaveToFile, FileAttribute.Normal)) Then
				fncGInternetGetFile = True
			Else
				If RetVal = &H8007000E Then
					Debug.Print("The buffer length is invalid or there was insufficient memory to complete the operation.")
				Else
					Debug.Print("Error occurred " & RetVal & " (this is probably a proxy server error).")
				End If
				fncGInternetGetFile = False
			End If
		End If
		' Reached on both the download and the skip path, so the InternetOpen handle is closed
		' either way.
		InternetCloseHandle(vrlInetHandle)
		
		On Error GoTo 0
		Exit Function
		
ErrorHandler: 
		' fngErrHandler chooses whether to retry the failing statement, continue after it, or
		' leave; any other answer also leaves, with the result as it was.
		Select Case fngErrHandler(cnmMod, "fncGInternetGetFile")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
			Case cngExitProc
				Err.Clear()
				On Error GoTo 0
				Exit Function
		End Select
		On Error GoTo 0
		Exit Function
	End Function
	
	'*******************************************************************************
	'* Testen auf neue Versionen
	'*
	'*
	'*******************************************************************************
	Public Function fncgCheckForVersion() As Boolean
		Dim vrlFileHandle As Short
		Dim vrlpos As Short
		'---------------Up to date version text-------------------------------
		Dim vrlURLFileNameVersion As String
		Dim vrlSaveToFileVersion As String
		Dim vrlOverwriteExisting As Boolean
		Dim vrlNewVersion As Version = Nothing
		
		If vrgUseErrHandle Then On Error GoTo ErrorHandler
		vrlURLFileNameVersion = "http://updates.example/deltacalc/versinfo.txt"
		' The same path is rebuilt when the file is reopened below, so the two must stay in step.
		vrlSaveToFileVersion = My.Application.Info.DirectoryPath & "\versinfo.txt"
		vrlOverwriteExisting = True
		
		If fncGInternetGetFile(vrlURLFileNameVersion, vrlSaveToFileVersion, vrlOverwriteExisting) = True Then
			
			' Builds "Major.Minor.Build", e.g. "8.2.5"; Str puts a leading space before positive
			' numbers, which Trim removes.
			vrgCurrentVersion = Trim(Str(My.Application.Info.Version.Major)) & "." & Trim(Str(My.Application.Info.Version.Minor)) & "." & Trim(Str(My.Application.Info.Version.Build))
			vrgNewVersionString = ""
			vrgNewVersionLocation = ""
			
			vrlFileHandle = FreeFile
			' Replaces the ErrorHandler while reading, so a failed open or read only leaves the
			' strings as they were.
			On Error Resume Next
			FileOpen(vrlFileHandle, My.Application.Info.DirectoryPath & "\versinfo.txt", OpenMode.Input)
			' If the open failed, the version string stays empty and the check below reports no
			' new version.
			If Err.Number = 0 Then
				vrgNewVersionString = LineInput(vrlFileHandle)
				vrgNewVersionLocationString = LineInput(vrlFileHandle)
			Else
			End If
			' From here on error handling is off, so errors are no longer routed to ErrorHandler
			' even when vrgUseErrHandle is set.
			On Error GoTo 0
			FileClose(vrlFileHandle)
			
			
			' Both lines must be present; each is expected as "label: value".
			If vrgNewVersionString <> "" And vrgNewVersionLocationString <> "" Then
				
				vrlpos = InStr(vrgNewVersionString, ":")
				If vrlpos Then
					' Keeps everything after the first colon, e.g. "Version: 8.10.0" gives
					' "8.10.0"; without a colon vrgNewVersion keeps its earlier value.
					vrgNewVersion = Mid(vrgNewVersionString, vrlpos + 1, Len(vrgNewVersionString) - vrlpos)
					vrgNewVersion = Trim(vrgNewVersion)
				End If
				
				vrlpos = InStr(vrgNewVersionLocationString, ":")
				If vrlpos Then
					vrgNewVersionLocation = Mid(vrgNewVersionLocationString, vrlpos + 1, Len(vrgNewVersionLocationString) - vrlpos)
					vrgNewVersionLocation = Trim(vrgNewVersionLocation)
				End If
				
				' Compared as version numbers, so 8.10.0 counts as newer than 8.9.0.
				If Version.TryParse(vrgNewVersion, vrlNewVersion) AndAlso vrlNewVersion > New Version(vrgCurrentVersion) Then
					' An unparsable remote version, or one equal to the running version, ends in
					' the False branch.
					fncgCheckForVersion = True
					vrgNewVersionExists = True
				Else
					fncgCheckForVersion = False
					vrgNewVersionExists = False
				End If
			Else
				' Reached when either line of the version file is empty or could not be read.
				fncgCheckForVersion = False
				vrgNewVersionExists = False
			End If
		Else
			' Reached when the download did not leave a file behind.
			fncgCheckForVersion = False
			vrgNewVersionExists = False
		End If
		On Error GoTo 0
		Exit Function
		
ErrorHandler: 
		' Same dispatch as in fncGInternetGetFile, but it only applies before the reading step
		' switches error handling off.
		Select Case fngErrHandler(cnmMod, "fncgCheckForVersion")
			Case cngRepeatCommand
				Err.Clear()
				Resume 
			Case cngNextCommand
				Err.Clear()
				Resume Next
			Case cngExitProc
				Err.Clear()
				On Error GoTo 0
				Exit Function
		End Select
		On Error GoTo 0
		Exit Function
	End Function
	
End Module
