Public Class UtilTests

    <Fact>
    Public Sub RicavaScontoReadsTheNumberedDiscount()
        Assert.Equal(10.0, Util.RicavaSconto("10+5", 1, False))
    End Sub

End Class
