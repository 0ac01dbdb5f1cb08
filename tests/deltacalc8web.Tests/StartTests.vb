''' <summary>
''' Checks the state the program starts in and its registration handling. The first MainForm call
''' records the error-trap flag that start-up set and opens a window with the DEMOVERSION title.
''' Empty or wrong codes keep that title and leave Option19 disabled. str_check turns a decimal
''' comma into a point.
''' </summary>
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
    Public Sub RegistrationRefusesEmptyAndWrongCode()
        Dim form = TestProgram.MainForm()
        Dim savedName = UserName, savedCode = UserRegistrierung
        Try
            UserName = "Test User"
            For Each code In {"", "0000-0000", "wrong"}
                UserRegistrierung = code
                checkelvivel()
                Assert.False(CheckRegister)
                ' A rejected code must not equal CheckString, the value the solver test copies
                ' into UserRegistrierung to get behind the check.
                Assert.NotEqual(CheckString, UserRegistrierung)
                Assert.Equal("DEMOVERSION", form.Text)
                Assert.False(form.Option19.Enabled)
            Next
        Finally
            UserName = savedName : UserRegistrierung = savedCode
            checkelvivel()
        End Try
    End Sub

    <Fact>
    Public Sub StrCheckTurnsDecimalCommaIntoPoint()
        Dim value As String = "101,325"
        str_check(value)
        Assert.Equal(101.325, Val(value))
    End Sub
End Class
