Imports Coffee_Roast.Mv0Poq5Fhbi4s1BCxj

Public Class HiddenStringsTests
    <Fact>
    Public Sub SameIdGivesSameTokenAndOtherIdsDiffer()
        ' The same id, 97982, gives equal results on two calls, while a different id, 98098, gives
        ' a different result.
        Assert.Equal(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(97982), AnEZfEN2mkjrwJAjOf.chvnEBfCZS(97982))
        Assert.NotEqual(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(97982), AnEZfEN2mkjrwJAjOf.chvnEBfCZS(98098))
    End Sub
End Class
