' Looks up three fluid property values through web queries in a fixed order: a reference density
' at the standard pressure and temperature, a density at the working pressure and temperature, and
' a viscosity at the working conditions. Callers set the medium, pressures and temperatures with
' the setters, call doDetermine, and then read getStatus, the error flags and the result getters.
' The status advances one stage at a time, so it shows the last stage that succeeded, or
' ERROR_STATUS if a stage failed.
Imports mlwebcrawl

Public Class clsDetermineValues


    ''' <summary>
    ''' Status values in the order doDetermine reaches them; a run that completes leaves
    ''' VISCOSITY_STATUS.
    ''' </summary>
    Public Const NONE_STATUS As Integer = 0
    Public Const BLANK_STATUS As Integer = 1
    Public Const DENSITY_STATUS As Integer = 2
    Public Const VISCOSITY_STATUS As Integer = 3
    Public Const ERROR_STATUS As Integer = -1

    ''' <summary>
    ''' A flag is set True by the stage that failed and cleared only when that stage succeeds, so
    ''' flags of stages a run never reaches keep their earlier values.
    ''' </summary>
    Public Property BLANK_ERROR As Boolean = False
    Public Property DENSITY_ERROR As Boolean = False
    Public Property VISCOSITY_ERROR As Boolean = False


    Private vrmViscosityResult As Double
    Private vrmDensityResult As Double
    Private vrmBlankResult As Double
    Private vrmStatus As Integer = NONE_STATUS                 ' die Status "" 0 = NONE, 1= BLANK, ....
    Private IConn As New mlwebcrawl.GetResults

    Private vrmMedium As String = ""
    Private vrmPressure As String
    Private vrmDegC As String
    Private vrmStandardDegC As String
    Private vrmStandardPressure As String
    ''' <summary>
    ''' Prefix of every query; doDetermine appends the property name and the conditions as
    ''' plus-separated terms.
    ''' </summary>
    Private basicString As String = "http://www.wolframalpha.com/input/?i="
    Private requestString As String

    Public Sub setStandardDegC(degC As String)
        vrmStandardDegC = degC
    End Sub
    Public Sub setStandardPressure(pressure As String)
        vrmStandardPressure = pressure
    End Sub
    Public Sub setDegC(degC As String)
        vrmDegC = degC
    End Sub

    Public Sub setPressure(pressure As String)
        vrmPressure = pressure
    End Sub

    Public Sub setMedium(medium As String)
        vrmMedium = medium
    End Sub

    Public Function getBlankResult() As Double
        Return vrmBlankResult
    End Function

    Public Function getDensityResult() As Double
        Return vrmDensityResult
    End Function

    Public Function getViscosityResult() As Double
        Return vrmViscosityResult
    End Function

    Public Function getStatus() As Integer
        Return vrmStatus
    End Function

    ''' <summary>
    ''' Runs the three queries in order and returns at the first failed density query; a failed or
    ''' unreached stage leaves its result field at its previous value.
    ''' </summary>
    Public Sub doDetermine()
        Dim results As Dictionary(Of String, Double)
        Dim andResults As Dictionary(Of String, Double)
        Dim iter As KeyValuePair(Of String, Double)
        vrmStatus = NONE_STATUS

        ' With medium water, standard pressure 101.325 and standard degC 15, this appends
        ' density+water+101.325kpA+15degC.
        requestString = basicString + "density+" + vrmMedium + "+" + vrmStandardPressure + "kpA+" + vrmStandardDegC + "degC"
        Debug.Print(requestString)
        results = IConn.getDensityResult(requestString)
        If results.Values.Count > 0 Then

            ' Only the first entry of the returned dictionary is used.
            For Each iter In results
                vrmBlankResult = iter.Value
                vrmStatus = BLANK_STATUS
                BLANK_ERROR = False
                Exit For
            Next
            results.Clear()
        Else
            vrmStatus = ERROR_STATUS
            BLANK_ERROR = True
            Return
        End If

        requestString = basicString + "density+" + vrmMedium + "+" + vrmPressure + "kpA+" + vrmDegC + "degC"
        Debug.Print(requestString)
        results = IConn.getDensityResult(requestString)
        If results.Values.Count > 0 Then
            For Each iter In results
                vrmDensityResult = iter.Value
                vrmStatus = DENSITY_STATUS
                DENSITY_ERROR = False
                Exit For
            Next
            results.Clear()
        Else
            vrmStatus = ERROR_STATUS
            DENSITY_ERROR = True
            Return
        End If


        requestString = basicString + "viscosity+" + vrmMedium + "+" + vrmPressure + "kpA+" + vrmDegC + "degC"
        Debug.Print(requestString)

        andResults = IConn.getViscosityResult(requestString)


        If andResults.Values.Count > 0 Then
            For Each iter In andResults
                ' The returned value is scaled by 1000, so 0.0018 is stored as 1.8.
                vrmViscosityResult = iter.Value * 1000.0
                vrmStatus = VISCOSITY_STATUS
                VISCOSITY_ERROR = False
                Exit For
            Next
            andResults.Clear()
        Else
            ' No Return is needed because this is the last stage.
            vrmStatus = ERROR_STATUS
            VISCOSITY_ERROR = True
        End If



    End Sub


End Class
