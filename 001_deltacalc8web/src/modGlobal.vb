Option Strict Off
Option Explicit On
''' <summary>
''' The values the forms and the calculation share: medium, element, flow data, address notes,
''' calculation results, user settings and the run-time flags.
''' </summary>
Module modGlobal

	'*******************************************************************************
	'* Medium
	'*******************************************************************************
	Public MediumOption1 As Boolean
	Public MediumOption2 As Boolean
	Public MediumOption3 As Boolean
	Public MediumOption4 As Boolean
	Public MediumOption5 As Boolean
	''' <summary>
	''' MediumMedium and DetermineMedium close the first line of a calculation file after the five
	''' options. LoadDcl reads every stored field with Input in exactly the order SaveDcl writes it,
	''' so a stored field added or moved on one side shifts every value after it.
	''' </summary>
	Public MediumMedium As Short
	Public MediumNormdichte1 As Double
	Public MediumNormdichte2 As Double
	Public MediumKompressibilitaet As Double
	Public MediumViskositaet1 As Double
	Public MediumViskositaet2 As Double
	Public MediumKritischeTemperatur As Double
	Public MediumKritischerDruck As Double
	Public MediumIsentropenkoeffizient1 As Double
	Public MediumIsentropenkoeffizient2 As Double
	''' <summary>
	''' Written through fnclEncode and read through fnclReadString, so a quotation mark in a medium
	''' name survives as %22.
	''' </summary>
	Public MediumMediumsname1 As String = ""
	Public MediumMediumsname2 As String = ""
	''' <summary>
	''' This field, MediumDetermineMode and MediumMediumDetermined are not in the calculation file,
	''' so LoadDcl leaves them as they were.
	''' </summary>
	Public MediumMediumsNameDetermine As String = ""
	Public MediumDetermineMode As Boolean
	Public MediumMediumDetermined As Short
	Public DetermineMedium As Short

	'*******************************************************************************
	'* Differential pressure element
	'*******************************************************************************
	Public dpelementPrimaerelementTyp As Short
	Public dpelementInnendurchmesserA As Double
	Public dpelementInnendurchmesserB As Double
	Public dpelementWandstaerkeRohrleitung As Double
	Public dpelementOeffnungsdurchmesser As Double
	Public dpelementDurchflusszahl As Double
	Public dpelementSondenbreite As Double
	Public dpelementImproveIT As Double
	Public dpelementRechteck As Short
	Public dpelementGegenlager As Short
	Public dpelementEpsilon100 As Boolean
	Public dpelementEpsilon66 As Boolean
	''' <summary>
	''' Not stored in the file, unlike Epsilon100 and Epsilon66.
	''' </summary>
	Public dpelementEpsilonFaktor As Double = 1
	Public dpelementRohrDN As Short
	Public dpelementRohrPN As Short
	Public dpelementMaterialRohrleitung As Short
	Public dpelementMaterialPrimaerelement As Short
	Public dpelementDpAnschluesse As Short
	Public dpelementIntegriertePTAufnahme As Short
	Public dpelementEinbauform As Short
	''' <summary>
	''' Not stored in the calculation file either.
	''' </summary>
	Public dpelementProductcode As String = ""
	Public dpelementOption1 As Boolean
	Public dpelementOption2 As Boolean
	Public dpelementOption3 As Boolean
	Public dpelementOption4 As Boolean
	Public dpelementOption5 As Boolean
	Public dpelementOption6 As Boolean
	Public dpelementOption7 As Boolean
	Public dpelementOption8 As Boolean
	Public dpelementOption9 As Boolean
	Public dpelementOption10 As Boolean

	'*******************************************************************************
	'* Flow data (pressure kPa abs, temperature °C, dp kPa, flow in flowdataQunit)
	'*******************************************************************************
	Public flowdataDruck As Double
	Public flowdataTemperature As Double
	Public flowdataDp As Double
	Public flowdataQausl As Double
	Public flowdataQmax As Double
	Public flowdataQnorm As Double
	Public flowdataQmin As Double
	Public flowdataQunit As Short
	Public flowdatapunit As Short
	Public flowdatadpunit As Short
	Public flowdatatunit As Short
	Public flowdataCheck As Short
	Public flowdataSolver As Short
	Public flowdataOption1 As Boolean
	Public flowdataOption2 As Boolean

	'*******************************************************************************
	'* Address and notes page
	'*******************************************************************************
	Public AdressNotesBemerkungen As String = ""
	Public AdressNotesFirma1 As String = ""
	Public AdressNotesFirma2 As String = ""
	Public AdressNotesName As String = ""
	Public AdressNotesstrasse As String = ""
	Public AdressNotesPLZOrt As String = ""
	Public AdressNotesTelFax As String = ""
	Public AdressNotesProjekt As String = ""
	Public AdressNotesAuftragsnummer As String = ""
	Public AdressNotesTAG As String = ""
	Public AdressNotesseriennummer As String = ""
	Public AdressNotesZeugnisse As String = ""
	''' <summary>
	''' All thirteen address strings go through fnclEncode and fnclReadString. SaveDcl splits them
	''' over two lines, seven and then six, but Input reads item after item across line ends, so
	''' only their count and order must match.
	''' </summary>
	Public AdressNotesDatum As String = ""

	'*******************************************************************************
	'* Calculation results and messages
	'*******************************************************************************
	Public CalcDichte As Double
	Public CalcNormdichte As Double
	Public CalcViskositaet As Double
	Public CalcIsentropenkoeffizient As Double
	Public CalcdpQausl As Double
	''' <summary>
	''' 101.325 is one standard atmosphere in kPa, the unit of flowdataDruck. This field and
	''' CalcNormDichteTempUsed are stored after the medium names, so loading a file replaces the
	''' default.
	''' </summary>
	Public CalcNormDichtePressUsed As Double = 101.325
	Public CalcNormDichteTempUsed As Double
	''' <summary>
	''' A result, yet stored as the last item of the element line of the file.
	''' </summary>
	Public CalcGegenlagerNotwendig As Boolean
	Public CalcDichteError As String = ""
	Public CalcZetaError As String = ""
	Public CalcIsentropenkoeffizienterror As String = ""
	Public CalcDifferenzdruckError As String = ""
	Public CalcDetermineError As String = ""
	Public ReadOberflaecheError As String = ""
	Public fehlerfile As String = ""

	'*******************************************************************************
	'* Online lookup results
	'*******************************************************************************
	Public vrgDensityResult As Double
	Public vrgBlankResult As Double
	Public vrgViscosityResult As Double
	Public vrgDetermineError As Boolean

	'*******************************************************************************
	'* User, registration and files
	'*******************************************************************************
	Public UserName As String = ""
	''' <summary>
	''' Filled from the settings file by LoadIni; CheckRegistriereintrag never counts an empty value
	''' as registered.
	''' </summary>
	Public UserRegistrierung As String = ""
	''' <summary>
	''' Third item of the settings file; 0 when LoadIni finds no file.
	''' </summary>
	Public UserMSCode As Short
	Public CheckString As String = ""
	''' <summary>
	''' True only when UserRegistrierung matches CheckString; checkelvivel uses it for the window
	''' title and to enable Check4 and Option19.
	''' </summary>
	Public CheckRegister As Boolean
	''' <summary>
	''' The path SaveDcl and LoadDcl use; it must be set before either is called.
	''' </summary>
	Public sFile As String = ""
	''' <summary>
	''' LoadDcl treats only 5 as a file without a configuration block; 7, 8 or even the default 0
	''' make it read the block.
	''' </summary>
	Public LoadFileType As Short
	Public VorherSpeichern As Boolean
	''' <summary>
	''' SaveDcl and LoadDcl set this to 0 when they reach their end.
	''' </summary>
	Public ChangeOberfläche As Integer
	Public vrgEndApp As Boolean

	'*******************************************************************************
	'* Opening files and addresses
	'*******************************************************************************
	' lpParameters and lpDirectory may be vbNullString: as plain strings Mono passes Nothing as NULL (a ByVal String is otherwise passed by reference and Mono fails on Nothing).
	Public Declare Function ShellExecute Lib "shell32" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpParameters As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
	''' <summary>
	''' Passed as nShowCmd; 1 asks Windows to show the window in its normal size and position.
	''' </summary>
	Public Const SW_SHOWNORMAL As Integer = 1

	''' <summary>
	''' One engine, created when the module is first used and shared by every caller.
	''' </summary>
	Public DAODBEngine_definst As New DAO.DBEngine

	''' <summary>
	''' Turns a decimal comma into the point that Val needs, e.g. "1,4" becomes "1.4".
	''' </summary>
	Public Sub str_check(ByRef vrlValue As String)
		' ByRef, so the caller's own string changes. Every comma is replaced: "1.234,5" becomes
		' "1.234.5", which Val reads only up to the second point, giving 1.234.
		vrlValue = Replace(vrlValue, ",", ".")
	End Sub

End Module
