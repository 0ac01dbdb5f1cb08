' Gathers every control inside a form or container into one flat list, descending recursively into
' children, and builds that list once in the constructor. Each parent appears before its own
' children, and controls added after construction are not included.
Imports System.Windows.Forms
Public Class clsGetFormControls

    Private theControls As New List(Of Control)
    Private curForm As Control

    Sub New(ctrlForm As Control)
        curForm = ctrlForm
        getAllControls()

    End Sub


    Private Sub getAllControls()
        theControls.Clear()
        For Each ctrl As Control In curForm.Controls
            theControls.Add(ctrl)
            If ctrl.HasChildren Then getChilds(ctrl)
        Next
    End Sub

    Private Sub getChilds(parent As Control)
        For Each ctrl As Control In parent.Controls
            theControls.Add(ctrl)
            If ctrl.HasChildren Then getChilds(ctrl)
        Next
    End Sub

    Public Function getControls() As List(Of Control)
        Return theControls
    End Function
End Class
