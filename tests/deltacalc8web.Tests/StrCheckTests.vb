Public Class StrCheckTests
    <Fact>
    Public Sub DecimalCommaBecomesPoint()
        Dim value As String = "101,325"
        deltacalc8web.modGlobal.str_check(value)
        Assert.Equal("101.325", value)
        Assert.Equal(101.325, Val(value))
    End Sub
End Class
