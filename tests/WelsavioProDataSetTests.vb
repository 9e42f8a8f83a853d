Public Class WelsavioProDataSetTests

    <Fact>
    Public Sub ArticoliFindsAnAddedRowByCodartAndEveryTableHasItsColumns()
        Dim ds As New WelsavioProDataSet()
        Assert.Equal(18, ds.Tables.Count)
        Assert.All(ds.Tables.Cast(Of DataTable)(), Sub(t) Assert.NotEmpty(t.Columns))
        Dim row = ds.Articoli.NewArticoliRow()
        row.Codart = "ART1"
        row.Descrizione = "Vite"
        ds.Articoli.AddArticoliRow(row)
        Dim found = ds.Articoli.FindByCodart("ART1")
        Assert.Same(row, found)
        Assert.Equal("Vite", found.Descrizione)
        Assert.True(found.IsCodBarreNull())
    End Sub

End Class
