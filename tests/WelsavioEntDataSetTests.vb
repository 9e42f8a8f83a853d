Public Class WelsavioEntDataSetTests

    <Fact>
    Public Sub TabelleConColonneEChiaveComeLeUsaSyncWindow()
        ' Each table, in the DataSet and made on its own (as SyncWindow does), has its columns and, where it has FindBy, its key
        Dim ds As New WelsavioEntDataSet()
        Assert.Equal(21, ds.Tables.Count)
        For Each t As DataTable In ds.Tables
            Dim own As DataTable = CType(Activator.CreateInstance(t.GetType()), DataTable)
            Assert.True(own.Columns.Count > 0 AndAlso own.Columns.Count = t.Columns.Count, t.TableName)
            If t.GetType().GetMethods().Any(Function(m) m.Name.StartsWith("FindBy")) Then Assert.True(own.PrimaryKey.Length > 0, t.TableName)
        Next

        ' The deleted-article row of SyncWindow, added and read back through the typed row
        Dim deleted As New WelsavioEntDataSet.Q_ArticoliDataTable
        Dim row As WelsavioEntDataSet.Q_ArticoliRow = deleted.NewQ_ArticoliRow
        row.Codart = "A1" : row.Codiva = "20" : row.Descrizione = "ELIMINATO"
        row.Vetrina = False : row.Pubblica = False : row.PrezzoStandard = 0.0 : row.CostoStandard = 0.0
        row.StatoUso = 0 : row.Rit_Soggetto = False : row.EC_Preorder = False : row.EC_SpedFissa = False : row.EC_EscludiDaFeed = False
        deleted.AddQ_ArticoliRow(row)
        Dim back As WelsavioEntDataSet.Q_ArticoliRow = deleted.FindByCodart("A1")
        Assert.Equal("ELIMINATO", deleted(0).Descrizione)
        Assert.True(back.IsPesoNull AndAlso Not back.IsCodivaNull)
        Assert.Throws(Of ConstraintException)(Sub() deleted.Rows.Add(row.ItemArray))
    End Sub

End Class
