Public Class ImportExportDataSetTests

    ' The sync windows create ImportDataSet and Import_NuoviDataSet with New, and the export adapters
    ' return ExportDataSet tables made on their own: each must come with its columns and its key.
    <Fact>
    Public Sub WorkingDataSetTablesHaveColumnsAndKey()
        Dim sets As DataSet() = {New ImportDataSet, New ExportDataSet, New Import_NuoviDataSet}
        Assert.Equal({12, 4, 4}, sets.Select(Function(s) s.Tables.Count).ToArray())
        Dim exportTables As DataTable() = {New ExportDataSet.din_AnagraficaDataTable, New ExportDataSet.din_Anagrafica_SpedizioniDataTable, New ExportDataSet.din_OrdiniDataTable, New ExportDataSet.din_Ordini_RigheDataTable}
        For Each t As DataTable In sets.SelectMany(Function(s) s.Tables.Cast(Of DataTable)).Concat(exportTables)
            Assert.True(t.Columns.Count > 1 AndAlso t.PrimaryKey.Length > 0, t.TableName)
        Next
    End Sub

End Class
