Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Anagrafica_SpedizioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of Anagrafica_SpedizioniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_anagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_anag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodSpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ragione_SocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagione_Sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PredefinitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredefinito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmministrativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmministrativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteSpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteSped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdSpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdSped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpedVtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpedVt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpedNazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpedNaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpedEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpedEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Libero1_SpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibero1_Sped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpedPIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpedPIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCivicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCivico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodIdentificativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodIdentificativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Anagrafica_SpedizioniRow
            Get
                Return CType(Me.Rows(index),Anagrafica_SpedizioniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anagrafica_SpedizioniRowChanging As Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anagrafica_SpedizioniRowChanged As Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anagrafica_SpedizioniRowDeleting As Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anagrafica_SpedizioniRowDeleted As Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnagrafica_SpedizioniRow(ByVal row As Anagrafica_SpedizioniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnagrafica_SpedizioniRow( _
                    ByVal Id_anag As Integer,  _
                    ByVal CodSped As String,  _
                    ByVal Ragione_Sociale As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Cap As String,  _
                    ByVal Località As String,  _
                    ByVal Pr As String,  _
                    ByVal Telefono As String,  _
                    ByVal Fax As String,  _
                    ByVal Predefinito As Boolean,  _
                    ByVal Amministrativo As Boolean,  _
                    ByVal NoteSped As String,  _
                    ByVal SpedVt As String,  _
                    ByVal SpedNaz As String,  _
                    ByVal SpedEmail As String,  _
                    ByVal Libero1_Sped As String,  _
                    ByVal SpedPIva As String,  _
                    ByVal NumCivico As String,  _
                    ByVal CodIdentificativo As String) As Anagrafica_SpedizioniRow
            Dim rowAnagrafica_SpedizioniRow As Anagrafica_SpedizioniRow = CType(Me.NewRow,Anagrafica_SpedizioniRow)
            Dim columnValuesArray() As Object = New Object() {Id_anag, CodSped, Ragione_Sociale, Indirizzo, Cap, Località, Pr, Telefono, Fax, Predefinito, Amministrativo, NoteSped, Nothing, SpedVt, SpedNaz, SpedEmail, Libero1_Sped, SpedPIva, NumCivico, CodIdentificativo}
            rowAnagrafica_SpedizioniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagrafica_SpedizioniRow)
            Return rowAnagrafica_SpedizioniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdSped(ByVal IdSped As Integer) As Anagrafica_SpedizioniRow
            Return CType(Me.Rows.Find(New Object() {IdSped}),Anagrafica_SpedizioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Anagrafica_SpedizioniDataTable = CType(MyBase.Clone,Anagrafica_SpedizioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Anagrafica_SpedizioniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_anag = MyBase.Columns("Id anag")
            Me.columnCodSped = MyBase.Columns("CodSped")
            Me.columnRagione_Sociale = MyBase.Columns("Ragione Sociale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCap = MyBase.Columns("Cap")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnPr = MyBase.Columns("Pr")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnPredefinito = MyBase.Columns("Predefinito")
            Me.columnAmministrativo = MyBase.Columns("Amministrativo")
            Me.columnNoteSped = MyBase.Columns("NoteSped")
            Me.columnIdSped = MyBase.Columns("IdSped")
            Me.columnSpedVt = MyBase.Columns("SpedVt")
            Me.columnSpedNaz = MyBase.Columns("SpedNaz")
            Me.columnSpedEmail = MyBase.Columns("SpedEmail")
            Me.columnLibero1_Sped = MyBase.Columns("Libero1_Sped")
            Me.columnSpedPIva = MyBase.Columns("SpedPIva")
            Me.columnNumCivico = MyBase.Columns("NumCivico")
            Me.columnCodIdentificativo = MyBase.Columns("CodIdentificativo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_anag = New Global.System.Data.DataColumn("Id anag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_anag)
            Me.columnCodSped = New Global.System.Data.DataColumn("CodSped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSped)
            Me.columnRagione_Sociale = New Global.System.Data.DataColumn("Ragione Sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagione_Sociale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCap = New Global.System.Data.DataColumn("Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnPr = New Global.System.Data.DataColumn("Pr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPr)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnPredefinito = New Global.System.Data.DataColumn("Predefinito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredefinito)
            Me.columnAmministrativo = New Global.System.Data.DataColumn("Amministrativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmministrativo)
            Me.columnNoteSped = New Global.System.Data.DataColumn("NoteSped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteSped)
            Me.columnIdSped = New Global.System.Data.DataColumn("IdSped", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSped)
            Me.columnSpedVt = New Global.System.Data.DataColumn("SpedVt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpedVt)
            Me.columnSpedNaz = New Global.System.Data.DataColumn("SpedNaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpedNaz)
            Me.columnSpedEmail = New Global.System.Data.DataColumn("SpedEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpedEmail)
            Me.columnLibero1_Sped = New Global.System.Data.DataColumn("Libero1_Sped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero1_Sped)
            Me.columnSpedPIva = New Global.System.Data.DataColumn("SpedPIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpedPIva)
            Me.columnNumCivico = New Global.System.Data.DataColumn("NumCivico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCivico)
            Me.columnCodIdentificativo = New Global.System.Data.DataColumn("CodIdentificativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIdentificativo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdSped}, true))
            Me.columnCodSped.MaxLength = 3
            Me.columnRagione_Sociale.MaxLength = 40
            Me.columnIndirizzo.MaxLength = 30
            Me.columnCap.MaxLength = 5
            Me.columnLocalità.MaxLength = 35
            Me.columnPr.MaxLength = 2
            Me.columnTelefono.MaxLength = 12
            Me.columnFax.MaxLength = 12
            Me.columnNoteSped.MaxLength = 536870910
            Me.columnIdSped.AutoIncrement = true
            Me.columnIdSped.AutoIncrementSeed = -1
            Me.columnIdSped.AutoIncrementStep = -1
            Me.columnIdSped.AllowDBNull = false
            Me.columnIdSped.Unique = true
            Me.columnSpedVt.MaxLength = 4
            Me.columnSpedNaz.MaxLength = 4
            Me.columnSpedEmail.MaxLength = 50
            Me.columnLibero1_Sped.MaxLength = 50
            Me.columnSpedPIva.MaxLength = 16
            Me.columnNumCivico.MaxLength = 6
            Me.columnCodIdentificativo.MaxLength = 18
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnagrafica_SpedizioniRow() As Anagrafica_SpedizioniRow
            Return CType(Me.NewRow,Anagrafica_SpedizioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Anagrafica_SpedizioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Anagrafica_SpedizioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Anagrafica_SpedizioniRowChangedEvent) Is Nothing) Then
                RaiseEvent Anagrafica_SpedizioniRowChanged(Me, New Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Anagrafica_SpedizioniRowChangingEvent) Is Nothing) Then
                RaiseEvent Anagrafica_SpedizioniRowChanging(Me, New Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Anagrafica_SpedizioniRowDeletedEvent) Is Nothing) Then
                RaiseEvent Anagrafica_SpedizioniRowDeleted(Me, New Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Anagrafica_SpedizioniRowDeletingEvent) Is Nothing) Then
                RaiseEvent Anagrafica_SpedizioniRowDeleting(Me, New Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnagrafica_SpedizioniRow(ByVal row As Anagrafica_SpedizioniRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
