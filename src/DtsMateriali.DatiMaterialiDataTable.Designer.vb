Option Strict Off
Option Explicit On

Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatiMaterialiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiMaterialiRow)
        
        Private columnCodiceNomeMateriale As Global.System.Data.DataColumn
        
        Private columnCodiceTrattamento As Global.System.Data.DataColumn
        
        Private columnNormaUNI As Global.System.Data.DataColumn
        
        Private columnDimensioneIniziale As Global.System.Data.DataColumn
        
        Private columnDimensioneFinale As Global.System.Data.DataColumn
        
        Private columnCaricoRottura As Global.System.Data.DataColumn
        
        Private columnCaricoSnervamento As Global.System.Data.DataColumn
        
        Private columnLimiteDiFatica As Global.System.Data.DataColumn
        
        Private columnC_NomeMateriale As Global.System.Data.DataColumn
        
        Private columnC_NomeTrattamento As Global.System.Data.DataColumn
        
        Private columnC_TipoTrattamento As Global.System.Data.DataColumn
        
        Private columnC_NomeMateriale_Trattamento As Global.System.Data.DataColumn
        
        Private columnCodiceDatiMateriale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DatiMateriali"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property CodiceNomeMaterialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceNomeMateriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceTrattamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTrattamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NormaUNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormaUNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DimensioneInizialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDimensioneIniziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DimensioneFinaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDimensioneFinale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaricoRotturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaricoRottura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaricoSnervamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaricoSnervamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LimiteDiFaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteDiFatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_NomeMaterialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NomeMateriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_NomeTrattamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NomeTrattamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_TipoTrattamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_TipoTrattamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_NomeMateriale_TrattamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NomeMateriale_Trattamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceDatiMaterialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceDatiMateriale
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiMaterialiRow
            Get
                Return CType(Me.Rows(index),DatiMaterialiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowChanging As DatiMaterialiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowChanged As DatiMaterialiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowDeleting As DatiMaterialiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowDeleted As DatiMaterialiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiMaterialiRow(ByVal row As DatiMaterialiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiMaterialiRow(ByVal parentNomiMaterialiRowByDatiMateriali_NomiMateriali As NomiMaterialiRow, ByVal parentTipoTrattamentoRowByTipoTrattamento_DatiMateriali As TipoTrattamentoRow, ByVal NormaUNI As Integer, ByVal DimensioneIniziale As Single, ByVal DimensioneFinale As Single, ByVal CaricoRottura As Single, ByVal CaricoSnervamento As Single, ByVal LimiteDiFatica As Single, ByVal C_NomeMateriale As String, ByVal C_NomeTrattamento As String, ByVal C_TipoTrattamento As String, ByVal C_NomeMateriale_Trattamento As String, ByVal CodiceDatiMateriale As Integer) As DatiMaterialiRow
            Dim rowDatiMaterialiRow As DatiMaterialiRow = CType(Me.NewRow,DatiMaterialiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, NormaUNI, DimensioneIniziale, DimensioneFinale, CaricoRottura, CaricoSnervamento, LimiteDiFatica, C_NomeMateriale, C_NomeTrattamento, C_TipoTrattamento, C_NomeMateriale_Trattamento, CodiceDatiMateriale}
            If (Not (parentNomiMaterialiRowByDatiMateriali_NomiMateriali) Is Nothing) Then
                columnValuesArray(0) = parentNomiMaterialiRowByDatiMateriali_NomiMateriali(0)
            End If
            If (Not (parentTipoTrattamentoRowByTipoTrattamento_DatiMateriali) Is Nothing) Then
                columnValuesArray(1) = parentTipoTrattamentoRowByTipoTrattamento_DatiMateriali(0)
            End If
            rowDatiMaterialiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiMaterialiRow)
            Return rowDatiMaterialiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiMaterialiRow(ByVal parentNomiMaterialiRowByDatiMateriali_NomiMateriali As NomiMaterialiRow, ByVal parentTipoTrattamentoRowByTipoTrattamento_DatiMateriali As TipoTrattamentoRow, ByVal NormaUNI As Integer, ByVal DimensioneIniziale As Single, ByVal DimensioneFinale As Single, ByVal CaricoRottura As Single, ByVal CaricoSnervamento As Single, ByVal LimiteDiFatica As Single, ByVal CodiceDatiMateriale As Integer) As DatiMaterialiRow
            Dim rowDatiMaterialiRow As DatiMaterialiRow = CType(Me.NewRow,DatiMaterialiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, NormaUNI, DimensioneIniziale, DimensioneFinale, CaricoRottura, CaricoSnervamento, LimiteDiFatica, Nothing, Nothing, Nothing, Nothing, CodiceDatiMateriale}
            If (Not (parentNomiMaterialiRowByDatiMateriali_NomiMateriali) Is Nothing) Then
                columnValuesArray(0) = parentNomiMaterialiRowByDatiMateriali_NomiMateriali(0)
            End If
            If (Not (parentTipoTrattamentoRowByTipoTrattamento_DatiMateriali) Is Nothing) Then
                columnValuesArray(1) = parentTipoTrattamentoRowByTipoTrattamento_DatiMateriali(0)
            End If
            rowDatiMaterialiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiMaterialiRow)
            Return rowDatiMaterialiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodiceDatiMateriale(ByVal CodiceDatiMateriale As Integer) As DatiMaterialiRow
            Return CType(Me.Rows.Find(New Object() {CodiceDatiMateriale}),DatiMaterialiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiMaterialiDataTable = CType(MyBase.Clone,DatiMaterialiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiMaterialiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceNomeMateriale = MyBase.Columns("CodiceNomeMateriale")
            Me.columnCodiceTrattamento = MyBase.Columns("CodiceTrattamento")
            Me.columnNormaUNI = MyBase.Columns("NormaUNI")
            Me.columnDimensioneIniziale = MyBase.Columns("DimensioneIniziale")
            Me.columnDimensioneFinale = MyBase.Columns("DimensioneFinale")
            Me.columnCaricoRottura = MyBase.Columns("CaricoRottura")
            Me.columnCaricoSnervamento = MyBase.Columns("CaricoSnervamento")
            Me.columnLimiteDiFatica = MyBase.Columns("LimiteDiFatica")
            Me.columnC_NomeMateriale = MyBase.Columns("C_NomeMateriale")
            Me.columnC_NomeTrattamento = MyBase.Columns("C_NomeTrattamento")
            Me.columnC_TipoTrattamento = MyBase.Columns("C_TipoTrattamento")
            Me.columnC_NomeMateriale_Trattamento = MyBase.Columns("C_NomeMateriale_Trattamento")
            Me.columnCodiceDatiMateriale = MyBase.Columns("CodiceDatiMateriale")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceNomeMateriale = New Global.System.Data.DataColumn("CodiceNomeMateriale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceNomeMateriale)
            Me.columnCodiceTrattamento = New Global.System.Data.DataColumn("CodiceTrattamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTrattamento)
            Me.columnNormaUNI = New Global.System.Data.DataColumn("NormaUNI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormaUNI)
            Me.columnDimensioneIniziale = New Global.System.Data.DataColumn("DimensioneIniziale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimensioneIniziale)
            Me.columnDimensioneFinale = New Global.System.Data.DataColumn("DimensioneFinale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimensioneFinale)
            Me.columnCaricoRottura = New Global.System.Data.DataColumn("CaricoRottura", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaricoRottura)
            Me.columnCaricoSnervamento = New Global.System.Data.DataColumn("CaricoSnervamento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaricoSnervamento)
            Me.columnLimiteDiFatica = New Global.System.Data.DataColumn("LimiteDiFatica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteDiFatica)
            Me.columnC_NomeMateriale = New Global.System.Data.DataColumn("C_NomeMateriale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMateriale)
            Me.columnC_NomeTrattamento = New Global.System.Data.DataColumn("C_NomeTrattamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeTrattamento)
            Me.columnC_TipoTrattamento = New Global.System.Data.DataColumn("C_TipoTrattamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_TipoTrattamento)
            Me.columnC_NomeMateriale_Trattamento = New Global.System.Data.DataColumn("C_NomeMateriale_Trattamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMateriale_Trattamento)
            Me.columnCodiceDatiMateriale = New Global.System.Data.DataColumn("CodiceDatiMateriale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDatiMateriale)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceDatiMateriale}, true))
            Me.columnC_NomeMateriale.ReadOnly = true
            Me.columnC_NomeTrattamento.ReadOnly = true
            Me.columnC_TipoTrattamento.ReadOnly = true
            Me.columnC_NomeMateriale_Trattamento.ReadOnly = true
            Me.columnCodiceDatiMateriale.AllowDBNull = false
            Me.columnCodiceDatiMateriale.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiMaterialiRow() As DatiMaterialiRow
            Return CType(Me.NewRow,DatiMaterialiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiMaterialiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiMaterialiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.C_NomeMaterialeColumn.Expression = "Parent(DatiMateriali_NomiMateriali).NomeMateriale"
            Me.C_NomeTrattamentoColumn.Expression = "Parent(TipoTrattamento_DatiMateriali).NomeTrattamento"
            Me.C_TipoTrattamentoColumn.Expression = "Parent(TipoTrattamento_DatiMateriali).TipoTrattamento"
            Me.C_NomeMateriale_TrattamentoColumn.Expression = "C_NomeMateriale + '  ' +C_TipoTrattamento"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DatiMaterialiRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiMaterialiRowChanged(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiMaterialiRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiMaterialiRowChanging(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiMaterialiRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiMaterialiRowDeleted(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DatiMaterialiRowDeletingEvent) Is Nothing) Then
                RaiseEvent DatiMaterialiRowDeleting(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDatiMaterialiRow(ByVal row As DatiMaterialiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
