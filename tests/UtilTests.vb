''' <summary>
''' Checks the discount helpers in both directions. RicavaSconto takes the n-th term of a formula
''' joined with plus signs, divides it by 100 when the flag is True, and gives Nothing past the last
''' term or for Nothing. FormattaFormulaSconti joins the discounts that are not Nothing with plus
''' signs, multiplies them by 100 when the flag is True, and gives 0 when all are Nothing. The class
''' also checks path-name and connection-string cleaning.
''' </summary>
Public Class UtilTests

    <Fact>
    Public Sub RicavaScontoReadsTheNumberedDiscountOrNothing()
        Assert.Equal(5.0, Util.RicavaSconto("10+5", 2, False))
        Assert.Equal(0.1, Util.RicavaSconto("10+5", 1, True))
        Assert.Null(Util.RicavaSconto("10+5", 3, False))
        Assert.Null(Util.RicavaSconto("10+5", 5, False))
        Assert.Null(Util.RicavaSconto(Nothing, 1, False))
    End Sub

    <Fact>
    Public Sub FormattaFormulaScontiJoinsTheDiscountsAndSkipsNothing()
        Assert.Equal("10+5", Util.FormattaFormulaSconti(0.1, 0.05, Nothing, Nothing, True))
        Assert.Equal("5+2", Util.FormattaFormulaSconti(Nothing, 5, Nothing, 2, False))
        Assert.Equal("0", Util.FormattaFormulaSconti(Nothing, Nothing, Nothing, Nothing, True))
    End Sub

    <Fact>
    Public Sub MakeValidPathNameReplacesInvalidCharactersAndUnderscores()
        Assert.Equal("Shop-A-1", Util.MakeValidPathName("Shop/A_1"))
    End Sub

    <Fact>
    Public Sub PulisciStringaConnessioneAccessDropsTheProvider()
        Assert.Equal("Data Source=a.mdb;Persist Security Info=True",
                     Util.PulisciStringaConnessioneAccess("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=a.mdb;;Persist Security Info=True"))
    End Sub

End Class
