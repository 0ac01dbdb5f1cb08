Imports deltacalc8web

<Collection("Globals")>
Public Class StartTests
    <Fact>
    Public Sub StartLoadsMainFormWithErrorTrapAsDemo()
        Dim form = TestProgram.MainForm()
        Assert.True(TestProgram.TrapSetByStart)
        Assert.Same(form, frmMain.m_DefInstance)
        Assert.Equal("DEMOVERSION", form.Text)
        Assert.False(form.Check4.Enabled)
    End Sub

    <Fact>
    Public Sub StrCheckTurnsDecimalCommaIntoPoint()
        Dim value As String = "101,325"
        str_check(value)
        Assert.Equal(101.325, Val(value))
    End Sub
End Class
