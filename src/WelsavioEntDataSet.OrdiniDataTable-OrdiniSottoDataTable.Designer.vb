Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdOrd = New Global.System.Data.DataColumn("IdOrd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdOrd)
            Me.columnTipoOrd = New Global.System.Data.DataColumn("TipoOrd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOrd)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnNOrd = New Global.System.Data.DataColumn("NOrd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOrd)
            Me.columnDataOrd = New Global.System.Data.DataColumn("DataOrd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOrd)
            Me.columnIdAnag = New Global.System.Data.DataColumn("IdAnag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnag)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnRag2 = New Global.System.Data.DataColumn("Rag2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRag2)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnCodPag = New Global.System.Data.DataColumn("CodPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPag)
            Me.columnIdSede = New Global.System.Data.DataColumn("IdSede", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSede)
            Me.columnBanca = New Global.System.Data.DataColumn("Banca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanca)
            Me.columnFiliale = New Global.System.Data.DataColumn("Filiale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiliale)
            Me.columnRif1 = New Global.System.Data.DataColumn("Rif1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRif1)
            Me.columnRif2 = New Global.System.Data.DataColumn("Rif2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRif2)
            Me.columnDataConsegna = New Global.System.Data.DataColumn("DataConsegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegna)
            Me.columnStato = New Global.System.Data.DataColumn("Stato", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStato)
            Me.columnCodIva = New Global.System.Data.DataColumn("CodIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIva)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnTotdoc = New Global.System.Data.DataColumn("Totdoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotdoc)
            Me.columnCodDiv = New Global.System.Data.DataColumn("CodDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodDiv)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.columnPorto = New Global.System.Data.DataColumn("Porto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorto)
            Me.columnCausale = New Global.System.Data.DataColumn("Causale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausale)
            Me.columnMagazzino = New Global.System.Data.DataColumn("Magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino)
            Me.columnCausMag = New Global.System.Data.DataColumn("CausMag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausMag)
            Me.columnCodAg = New Global.System.Data.DataColumn("CodAg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAg)
            Me.columnDest = New Global.System.Data.DataColumn("Dest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest)
            Me.columnDestSped = New Global.System.Data.DataColumn("DestSped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestSped)
            Me.columnTrasp = New Global.System.Data.DataColumn("Trasp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp)
            Me.columnMezzo = New Global.System.Data.DataColumn("Mezzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMezzo)
            Me.columnNomeContatto = New Global.System.Data.DataColumn("NomeContatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeContatto)
            Me.columnCodIvaCliente = New Global.System.Data.DataColumn("CodIvaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIvaCliente)
            Me.columnVsOrdineNumero = New Global.System.Data.DataColumn("VsOrdineNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVsOrdineNumero)
            Me.columnVsOrdineData = New Global.System.Data.DataColumn("VsOrdineData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVsOrdineData)
            Me.columnLibero1 = New Global.System.Data.DataColumn("Libero1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero1)
            Me.columnLibero2 = New Global.System.Data.DataColumn("Libero2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero2)
            Me.columnLibero3 = New Global.System.Data.DataColumn("Libero3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero3)
            Me.columnLibero4 = New Global.System.Data.DataColumn("Libero4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero4)
            Me.columnLibero5 = New Global.System.Data.DataColumn("Libero5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero5)
            Me.columnLibero6 = New Global.System.Data.DataColumn("Libero6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero6)
            Me.columnListino = New Global.System.Data.DataColumn("Listino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListino)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnIdMag = New Global.System.Data.DataColumn("IdMag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMag)
            Me.columnIdContatto = New Global.System.Data.DataColumn("IdContatto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdContatto)
            Me.columnIdCantiere = New Global.System.Data.DataColumn("IdCantiere", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCantiere)
            Me.columnSiglaPreparatore = New Global.System.Data.DataColumn("SiglaPreparatore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiglaPreparatore)
            Me.columnIdVt = New Global.System.Data.DataColumn("IdVt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdVt)
            Me.columnStampaTotale = New Global.System.Data.DataColumn("StampaTotale", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampaTotale)
            Me.columnCodAgSub = New Global.System.Data.DataColumn("CodAgSub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAgSub)
            Me.columnIdBanca = New Global.System.Data.DataColumn("IdBanca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdBanca)
            Me.columnIdCommessa = New Global.System.Data.DataColumn("IdCommessa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessa)
            Me.columnIdCommessaImp = New Global.System.Data.DataColumn("IdCommessaImp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessaImp)
            Me.columnIdCommessaGruppoImp = New Global.System.Data.DataColumn("IdCommessaGruppoImp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessaGruppoImp)
            Me.columnGruppoImp = New Global.System.Data.DataColumn("GruppoImp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppoImp)
            Me.columnSeqLancioProd = New Global.System.Data.DataColumn("SeqLancioProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeqLancioProd)
            Me.columnNoteSped = New Global.System.Data.DataColumn("NoteSped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteSped)
            Me.columnIdVt2 = New Global.System.Data.DataColumn("IdVt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdVt2)
            Me.columnSpese2 = New Global.System.Data.DataColumn("Spese2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpese2)
            Me.columnCISpese2 = New Global.System.Data.DataColumn("CISpese2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCISpese2)
            Me.columnTotImp = New Global.System.Data.DataColumn("TotImp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotImp)
            Me.columnTotNI = New Global.System.Data.DataColumn("TotNI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotNI)
            Me.columnTotEs = New Global.System.Data.DataColumn("TotEs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotEs)
            Me.columnTotIva = New Global.System.Data.DataColumn("TotIva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotIva)
            Me.columnTotDocIvato = New Global.System.Data.DataColumn("TotDocIvato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotDocIvato)
            Me.columnDataConsegnaConf = New Global.System.Data.DataColumn("DataConsegnaConf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegnaConf)
            Me.columnGGPreavviso = New Global.System.Data.DataColumn("GGPreavviso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGGPreavviso)
            Me.columnRev = New Global.System.Data.DataColumn("Rev", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRev)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdOrd}, true))
            Me.columnIdOrd.AutoIncrement = true
            Me.columnIdOrd.AutoIncrementSeed = -1
            Me.columnIdOrd.AutoIncrementStep = -1
            Me.columnIdOrd.AllowDBNull = false
            Me.columnIdOrd.ReadOnly = true
            Me.columnIdOrd.Unique = true
            Me.columnTipoOrd.AllowDBNull = false
            Me.columnTipoOrd.MaxLength = 2
            Me.columnAnno.AllowDBNull = false
            Me.columnNOrd.AllowDBNull = false
            Me.columnDataOrd.AllowDBNull = false
            Me.columnRagioneSociale.MaxLength = 50
            Me.columnRag2.MaxLength = 30
            Me.columnIndirizzo.MaxLength = 50
            Me.columnCAP.MaxLength = 8
            Me.columnLocalità.MaxLength = 30
            Me.columnProvincia.MaxLength = 2
            Me.columnCodPag.MaxLength = 5
            Me.columnBanca.MaxLength = 30
            Me.columnFiliale.MaxLength = 30
            Me.columnRif1.MaxLength = 50
            Me.columnRif2.MaxLength = 50
            Me.columnCodIva.MaxLength = 4
            Me.columnNote.MaxLength = 1073741823
            Me.columnCodDiv.MaxLength = 4
            Me.columnPorto.MaxLength = 20
            Me.columnCausale.MaxLength = 20
            Me.columnMagazzino.MaxLength = 2
            Me.columnCausMag.MaxLength = 4
            Me.columnCodAg.MaxLength = 4
            Me.columnDestSped.MaxLength = 3
            Me.columnTrasp.MaxLength = 30
            Me.columnMezzo.MaxLength = 30
            Me.columnNomeContatto.MaxLength = 50
            Me.columnCodIvaCliente.MaxLength = 4
            Me.columnVsOrdineNumero.MaxLength = 10
            Me.columnLibero1.MaxLength = 50
            Me.columnLibero2.MaxLength = 50
            Me.columnListino.MaxLength = 4
            Me.columnSconto.MaxLength = 20
            Me.columnSiglaPreparatore.MaxLength = 50
            Me.columnStampaTotale.AllowDBNull = false
            Me.columnCodAgSub.MaxLength = 4
            Me.columnGruppoImp.MaxLength = 15
            Me.columnNoteSped.MaxLength = 2147483647
            Me.columnCISpese2.MaxLength = 4
            Me.columnRev.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOrdiniRow() As OrdiniRow
            Return CType(Me.NewRow,OrdiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdiniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OrdiniRowChangedEvent) Is Nothing) Then
                RaiseEvent OrdiniRowChanged(Me, New OrdiniRowChangeEvent(CType(e.Row,OrdiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrdiniRowChangingEvent) Is Nothing) Then
                RaiseEvent OrdiniRowChanging(Me, New OrdiniRowChangeEvent(CType(e.Row,OrdiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrdiniRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrdiniRowDeleted(Me, New OrdiniRowChangeEvent(CType(e.Row,OrdiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrdiniRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrdiniRowDeleting(Me, New OrdiniRowChangeEvent(CType(e.Row,OrdiniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOrdiniRow(ByVal row As OrdiniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As WelsavioEntDataSet = New WelsavioEntDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OrdiniDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OrdiniSottoDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniSottoRow)
        
        Private columnIdSottoOrd As Global.System.Data.DataColumn
        
        Private columnIdOrd As Global.System.Data.DataColumn
        
        Private columnNRiga As Global.System.Data.DataColumn
        
        Private columnCodart As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnQuantità As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnUm As Global.System.Data.DataColumn
        
        Private columnCodIva As Global.System.Data.DataColumn
        
        Private columnPdc As Global.System.Data.DataColumn
        
        Private columnSconti As Global.System.Data.DataColumn
        
        Private columnConsegna As Global.System.Data.DataColumn
        
        Private columnMovimento As Global.System.Data.DataColumn
        
        Private columnQtàEvasa As Global.System.Data.DataColumn
        
        Private columnSaldato As Global.System.Data.DataColumn
        
        Private columnTotriga As Global.System.Data.DataColumn
        
        Private columnProvv As Global.System.Data.DataColumn
        
        Private columnList As Global.System.Data.DataColumn
        
        Private columnNoteDescr As Global.System.Data.DataColumn
        
        Private columnCodcat As Global.System.Data.DataColumn
        
        Private columnTratt As Global.System.Data.DataColumn
        
        Private columnSped As Global.System.Data.DataColumn
        
        Private columnLibero1 As Global.System.Data.DataColumn
        
        Private columnLibero2 As Global.System.Data.DataColumn
        
        Private columnLibero3 As Global.System.Data.DataColumn
        
        Private columnLibero4 As Global.System.Data.DataColumn
        
        Private columnLibero5 As Global.System.Data.DataColumn
        
        Private columnLibero6 As Global.System.Data.DataColumn
        
        Private columnQDaEv As Global.System.Data.DataColumn
        
        Private columnASaldo As Global.System.Data.DataColumn
        
        Private columnTipoImporto As Global.System.Data.DataColumn
        
        Private columnIdPacchetto As Global.System.Data.DataColumn
        
        Private columnCausRiga As Global.System.Data.DataColumn
        
        Private columnOrigineSconti As Global.System.Data.DataColumn
        
        Private columnIdRigaPadre As Global.System.Data.DataColumn
        
        Private columnRagg As Global.System.Data.DataColumn
        
        Private columnSaltoPagina As Global.System.Data.DataColumn
        
        Private columnProvvImporto As Global.System.Data.DataColumn
        
        Private columnProvvSub As Global.System.Data.DataColumn
        
        Private columnProvvImportoSub As Global.System.Data.DataColumn
        
        Private columnIdCalamaioSotto As Global.System.Data.DataColumn
        
        Private columnIdCommessa As Global.System.Data.DataColumn
        
        Private columnIdCommessaSottoImp As Global.System.Data.DataColumn
        
        Private columnIdCommessaSottoOrd As Global.System.Data.DataColumn
        
        Private columnQtàInProd As Global.System.Data.DataColumn
        
        Private columnQtàProdotta As Global.System.Data.DataColumn
        
        Private columnSeqLancioProd As Global.System.Data.DataColumn
        
        Private columnRifNCommessa As Global.System.Data.DataColumn
        
        Private columnRifAnnoCommessa As Global.System.Data.DataColumn
        
        Private columnRifAltroCommessa As Global.System.Data.DataColumn
        
        Private columnIdSottoOrd_Coll As Global.System.Data.DataColumn
        
        Private columnIdSottoOrd_Paron As Global.System.Data.DataColumn
        
        Private columnDimX As Global.System.Data.DataColumn
        
        Private columnDimY As Global.System.Data.DataColumn
        
        Private columnDimZ As Global.System.Data.DataColumn
        
        Private columnIdCommessaSottoOrdLav As Global.System.Data.DataColumn
        
        Private columnCodDog As Global.System.Data.DataColumn
        
        Private columnRAEE As Global.System.Data.DataColumn
        
        Private columnConsegnaConf As Global.System.Data.DataColumn
        
        Private columnStatoOrdine As Global.System.Data.DataColumn
        
        Private columnCostoStandard As Global.System.Data.DataColumn
        
        Private columnScontiCosto As Global.System.Data.DataColumn
        
        Private columnIdCommessaSottoPrev As Global.System.Data.DataColumn
        
        Private columnIdAnagRif As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OrdiniSotto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdSottoOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdSottoOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NRigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRiga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PdcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPdc
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniSottoRowChanging As OrdiniSottoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniSottoRowChanged As OrdiniSottoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniSottoRowDeleting As OrdiniSottoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniSottoRowDeleted As OrdiniSottoRowChangeEventHandler
        
    End Class
    
End Class
