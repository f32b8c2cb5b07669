Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsMateriali"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Private tableDatiMateriali As DatiMaterialiDataTable
    
    Private tableNomiMateriali As NomiMaterialiDataTable
    
    Private tableTipoTrattamento As TipoTrattamentoDataTable
    
    Private tableEffettoDatiGenerali As EffettoDatiGeneraliDataTable
    
    Private tableEffettoDatiNumerici As EffettoDatiNumericiDataTable
    
    Private tableDatiCalcolati As DatiCalcolatiDataTable
    
    Private tableAbakRisultati As AbakRisultatiDataTable
    
    Private tableDatiCurveWohler As DatiCurveWohlerDataTable
    
    Private tableDatiCalcolatiComponente As DatiCalcolatiComponenteDataTable
    
    Private relationDatiMateriali_NomiMateriali As Global.System.Data.DataRelation
    
    Private relationTipoTrattamento_DatiMateriali As Global.System.Data.DataRelation
    
    Private relationEffettoDatiGenerali_EffettoDatiNumerici As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DatiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMaterialiDataTable(ds.Tables("DatiMateriali")))
            End If
            If (Not (ds.Tables("NomiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New NomiMaterialiDataTable(ds.Tables("NomiMateriali")))
            End If
            If (Not (ds.Tables("TipoTrattamento")) Is Nothing) Then
                MyBase.Tables.Add(New TipoTrattamentoDataTable(ds.Tables("TipoTrattamento")))
            End If
            If (Not (ds.Tables("EffettoDatiGenerali")) Is Nothing) Then
                MyBase.Tables.Add(New EffettoDatiGeneraliDataTable(ds.Tables("EffettoDatiGenerali")))
            End If
            If (Not (ds.Tables("EffettoDatiNumerici")) Is Nothing) Then
                MyBase.Tables.Add(New EffettoDatiNumericiDataTable(ds.Tables("EffettoDatiNumerici")))
            End If
            If (Not (ds.Tables("DatiCalcolati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiDataTable(ds.Tables("DatiCalcolati")))
            End If
            If (Not (ds.Tables("AbakRisultati")) Is Nothing) Then
                MyBase.Tables.Add(New AbakRisultatiDataTable(ds.Tables("AbakRisultati")))
            End If
            If (Not (ds.Tables("DatiCurveWohler")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCurveWohlerDataTable(ds.Tables("DatiCurveWohler")))
            End If
            If (Not (ds.Tables("DatiCalcolatiComponente")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiComponenteDataTable(ds.Tables("DatiCalcolatiComponente")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiMateriali() As DatiMaterialiDataTable
        Get
            Return Me.tableDatiMateriali
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NomiMateriali() As NomiMaterialiDataTable
        Get
            Return Me.tableNomiMateriali
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoTrattamento() As TipoTrattamentoDataTable
        Get
            Return Me.tableTipoTrattamento
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EffettoDatiGenerali() As EffettoDatiGeneraliDataTable
        Get
            Return Me.tableEffettoDatiGenerali
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EffettoDatiNumerici() As EffettoDatiNumericiDataTable
        Get
            Return Me.tableEffettoDatiNumerici
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiCalcolati() As DatiCalcolatiDataTable
        Get
            Return Me.tableDatiCalcolati
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AbakRisultati() As AbakRisultatiDataTable
        Get
            Return Me.tableAbakRisultati
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiCurveWohler() As DatiCurveWohlerDataTable
        Get
            Return Me.tableDatiCurveWohler
        End Get
    End Property
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiCalcolatiComponente() As DatiCalcolatiComponenteDataTable
        Get
            Return Me.tableDatiCalcolatiComponente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DtsMateriali = CType(MyBase.Clone,DtsMateriali)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DatiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMaterialiDataTable(ds.Tables("DatiMateriali")))
            End If
            If (Not (ds.Tables("NomiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New NomiMaterialiDataTable(ds.Tables("NomiMateriali")))
            End If
            If (Not (ds.Tables("TipoTrattamento")) Is Nothing) Then
                MyBase.Tables.Add(New TipoTrattamentoDataTable(ds.Tables("TipoTrattamento")))
            End If
            If (Not (ds.Tables("EffettoDatiGenerali")) Is Nothing) Then
                MyBase.Tables.Add(New EffettoDatiGeneraliDataTable(ds.Tables("EffettoDatiGenerali")))
            End If
            If (Not (ds.Tables("EffettoDatiNumerici")) Is Nothing) Then
                MyBase.Tables.Add(New EffettoDatiNumericiDataTable(ds.Tables("EffettoDatiNumerici")))
            End If
            If (Not (ds.Tables("DatiCalcolati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiDataTable(ds.Tables("DatiCalcolati")))
            End If
            If (Not (ds.Tables("AbakRisultati")) Is Nothing) Then
                MyBase.Tables.Add(New AbakRisultatiDataTable(ds.Tables("AbakRisultati")))
            End If
            If (Not (ds.Tables("DatiCurveWohler")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCurveWohlerDataTable(ds.Tables("DatiCurveWohler")))
            End If
            If (Not (ds.Tables("DatiCalcolatiComponente")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiComponenteDataTable(ds.Tables("DatiCalcolatiComponente")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDatiMateriali = CType(MyBase.Tables("DatiMateriali"),DatiMaterialiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiMateriali) Is Nothing) Then
                Me.tableDatiMateriali.InitVars
            End If
        End If
        Me.tableNomiMateriali = CType(MyBase.Tables("NomiMateriali"),NomiMaterialiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNomiMateriali) Is Nothing) Then
                Me.tableNomiMateriali.InitVars
            End If
        End If
        Me.tableTipoTrattamento = CType(MyBase.Tables("TipoTrattamento"),TipoTrattamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoTrattamento) Is Nothing) Then
                Me.tableTipoTrattamento.InitVars
            End If
        End If
        Me.tableEffettoDatiGenerali = CType(MyBase.Tables("EffettoDatiGenerali"),EffettoDatiGeneraliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEffettoDatiGenerali) Is Nothing) Then
                Me.tableEffettoDatiGenerali.InitVars
            End If
        End If
        Me.tableEffettoDatiNumerici = CType(MyBase.Tables("EffettoDatiNumerici"),EffettoDatiNumericiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEffettoDatiNumerici) Is Nothing) Then
                Me.tableEffettoDatiNumerici.InitVars
            End If
        End If
        Me.tableDatiCalcolati = CType(MyBase.Tables("DatiCalcolati"),DatiCalcolatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiCalcolati) Is Nothing) Then
                Me.tableDatiCalcolati.InitVars
            End If
        End If
        Me.tableAbakRisultati = CType(MyBase.Tables("AbakRisultati"),AbakRisultatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAbakRisultati) Is Nothing) Then
                Me.tableAbakRisultati.InitVars
            End If
        End If
        Me.tableDatiCurveWohler = CType(MyBase.Tables("DatiCurveWohler"),DatiCurveWohlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiCurveWohler) Is Nothing) Then
                Me.tableDatiCurveWohler.InitVars
            End If
        End If
        Me.tableDatiCalcolatiComponente = CType(MyBase.Tables("DatiCalcolatiComponente"),DatiCalcolatiComponenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiCalcolatiComponente) Is Nothing) Then
                Me.tableDatiCalcolatiComponente.InitVars
            End If
        End If
        Me.relationDatiMateriali_NomiMateriali = Me.Relations("DatiMateriali_NomiMateriali")
        Me.relationTipoTrattamento_DatiMateriali = Me.Relations("TipoTrattamento_DatiMateriali")
        Me.relationEffettoDatiGenerali_EffettoDatiNumerici = Me.Relations("EffettoDatiGenerali_EffettoDatiNumerici")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsMateriali"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsMateriali.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDatiMateriali = New DatiMaterialiDataTable(false)
        MyBase.Tables.Add(Me.tableDatiMateriali)
        Me.tableNomiMateriali = New NomiMaterialiDataTable()
        MyBase.Tables.Add(Me.tableNomiMateriali)
        Me.tableTipoTrattamento = New TipoTrattamentoDataTable()
        MyBase.Tables.Add(Me.tableTipoTrattamento)
        Me.tableEffettoDatiGenerali = New EffettoDatiGeneraliDataTable()
        MyBase.Tables.Add(Me.tableEffettoDatiGenerali)
        Me.tableEffettoDatiNumerici = New EffettoDatiNumericiDataTable()
        MyBase.Tables.Add(Me.tableEffettoDatiNumerici)
        Me.tableDatiCalcolati = New DatiCalcolatiDataTable(false)
        MyBase.Tables.Add(Me.tableDatiCalcolati)
        Me.tableAbakRisultati = New AbakRisultatiDataTable()
        MyBase.Tables.Add(Me.tableAbakRisultati)
        Me.tableDatiCurveWohler = New DatiCurveWohlerDataTable(false)
        MyBase.Tables.Add(Me.tableDatiCurveWohler)
        Me.tableDatiCalcolatiComponente = New DatiCalcolatiComponenteDataTable(false)
        MyBase.Tables.Add(Me.tableDatiCalcolatiComponente)
        Me.relationDatiMateriali_NomiMateriali = New Global.System.Data.DataRelation("DatiMateriali_NomiMateriali", New Global.System.Data.DataColumn() {Me.tableNomiMateriali.CodiceNomeMaterialeColumn}, New Global.System.Data.DataColumn() {Me.tableDatiMateriali.CodiceNomeMaterialeColumn}, false)
        Me.Relations.Add(Me.relationDatiMateriali_NomiMateriali)
        Me.relationTipoTrattamento_DatiMateriali = New Global.System.Data.DataRelation("TipoTrattamento_DatiMateriali", New Global.System.Data.DataColumn() {Me.tableTipoTrattamento.CodiceTrattamentoColumn}, New Global.System.Data.DataColumn() {Me.tableDatiMateriali.CodiceTrattamentoColumn}, false)
        Me.Relations.Add(Me.relationTipoTrattamento_DatiMateriali)
        Me.relationEffettoDatiGenerali_EffettoDatiNumerici = New Global.System.Data.DataRelation("EffettoDatiGenerali_EffettoDatiNumerici", New Global.System.Data.DataColumn() {Me.tableEffettoDatiGenerali.CodiceTipoEffettoColumn}, New Global.System.Data.DataColumn() {Me.tableEffettoDatiNumerici.CodiceTipoEffettoColumn}, false)
        Me.Relations.Add(Me.relationEffettoDatiGenerali_EffettoDatiNumerici)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiMateriali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNomiMateriali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipoTrattamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEffettoDatiGenerali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEffettoDatiNumerici() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiCalcolati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAbakRisultati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiCurveWohler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiCalcolatiComponente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DtsMateriali = New DtsMateriali()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.DatiMateriali.C_NomeMaterialeColumn.Expression = "Parent(DatiMateriali_NomiMateriali).NomeMateriale"
        Me.DatiMateriali.C_NomeTrattamentoColumn.Expression = "Parent(TipoTrattamento_DatiMateriali).NomeTrattamento"
        Me.DatiMateriali.C_TipoTrattamentoColumn.Expression = "Parent(TipoTrattamento_DatiMateriali).TipoTrattamento"
        Me.DatiMateriali.C_NomeMateriale_TrattamentoColumn.Expression = "C_NomeMateriale + '  ' +C_TipoTrattamento"
        Me.DatiCalcolati.TensMassimaLavoroColumn.Expression = "TensMediaLavoro+TensAmpiezzaLavoro"
        Me.DatiCalcolati.TensMassimaOligoLavoroColumn.Expression = "TensMediaLavoro+TensAmpiezzaOligoLavoro"
        Me.DatiCalcolati.TensMassimaFaticaLavoroColumn.Expression = "TensAmpiezzaFaticaLavoro+TensMediaLavoro"
        Me.DatiCurveWohler.TensMassimaFaticaColumn.Expression = "TensMedia+TensAmpiezzaFatica"
        Me.DatiCurveWohler.TensMassimaOligociclicaColumn.Expression = "tensMedia+TensAmpiezzaOligoCiclica"
        Me.DatiCalcolatiComponente.TensMassimaLavoroColumn.Expression = "TensMediaLavoro+TensAmpiezzaLavoro"
        Me.DatiCalcolatiComponente.TensMassimaOligoLavoroColumn.Expression = "TensMediaLavoro+TensAmpiezzaOligoLavoro"
        Me.DatiCalcolatiComponente.TensMassimaFaticaLavoroColumn.Expression = "TensAmpiezzaFaticaLavoro+TensMediaLavoro"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DatiMaterialiRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiMaterialiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub NomiMaterialiRowChangeEventHandler(ByVal sender As Object, ByVal e As NomiMaterialiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TipoTrattamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoTrattamentoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EffettoDatiGeneraliRowChangeEventHandler(ByVal sender As Object, ByVal e As EffettoDatiGeneraliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EffettoDatiNumericiRowChangeEventHandler(ByVal sender As Object, ByVal e As EffettoDatiNumericiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DatiCalcolatiRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiCalcolatiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AbakRisultatiRowChangeEventHandler(ByVal sender As Object, ByVal e As AbakRisultatiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DatiCurveWohlerRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiCurveWohlerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DatiCalcolatiComponenteRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiCalcolatiComponenteRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DatiMaterialiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatiMaterialiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DatiMaterialiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DatiMaterialiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class NomiMaterialiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NomiMaterialiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As NomiMaterialiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As NomiMaterialiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TipoTrattamentoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TipoTrattamentoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TipoTrattamentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TipoTrattamentoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class EffettoDatiGeneraliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EffettoDatiGeneraliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EffettoDatiGeneraliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As EffettoDatiGeneraliRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class EffettoDatiNumericiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EffettoDatiNumericiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EffettoDatiNumericiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As EffettoDatiNumericiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DatiCalcolatiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatiCalcolatiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DatiCalcolatiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DatiCalcolatiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AbakRisultatiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AbakRisultatiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AbakRisultatiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AbakRisultatiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DatiCurveWohlerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatiCurveWohlerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DatiCurveWohlerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DatiCurveWohlerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DatiCalcolatiComponenteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatiCalcolatiComponenteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DatiCalcolatiComponenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DatiCalcolatiComponenteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
