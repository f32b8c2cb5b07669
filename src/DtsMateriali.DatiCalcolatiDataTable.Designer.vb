Option Strict Off
Option Explicit On

Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCalcolatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCalcolatiRow)
        
        Private columnTensRottura As Global.System.Data.DataColumn
        
        Private columnTensSnervamento As Global.System.Data.DataColumn
        
        Private columnTensFatica As Global.System.Data.DataColumn
        
        Private columnTensMediaLavoro As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaLavoro As Global.System.Data.DataColumn
        
        Private columnTensMassimaLavoro As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaOligoLavoro As Global.System.Data.DataColumn
        
        Private columnTensMassimaOligoLavoro As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaFaticaLavoro As Global.System.Data.DataColumn
        
        Private columnTensMassimaFaticaLavoro As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaFaticaLavoroEf As Global.System.Data.DataColumn
        
        Private columnCoeffALav As Global.System.Data.DataColumn
        
        Private columnCoeffCLav As Global.System.Data.DataColumn
        
        Private columnCoeffAOligoLav As Global.System.Data.DataColumn
        
        Private columnCoeffCOligoLav As Global.System.Data.DataColumn
        
        Private columnCoeffALavEf As Global.System.Data.DataColumn
        
        Private columnCoeffCLavEf As Global.System.Data.DataColumn
        
        Private columnCoeffCd As Global.System.Data.DataColumn
        
        Private columnCoeffCq As Global.System.Data.DataColumn
        
        Private columnCoeffKf As Global.System.Data.DataColumn
        
        Private columnCoeffCc As Global.System.Data.DataColumn
        
        Private columnCoeffCs As Global.System.Data.DataColumn
        
        Private columnCoefficienteRiduzione As Global.System.Data.DataColumn
        
        Private columnNumCicliLavoro As Global.System.Data.DataColumn
        
        Private columnNumCicliFatica As Global.System.Data.DataColumn
        
        Private columnNumCicliOligo As Global.System.Data.DataColumn
        
        Private columnSpiega As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DatiCalcolati"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property TensRotturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensRottura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensSnervamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensSnervamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensFaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensFatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMediaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMediaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMassimaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMassimaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaOligoLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaOligoLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMassimaOligoLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMassimaOligoLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaFaticaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaFaticaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMassimaFaticaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMassimaFaticaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaFaticaLavoroEfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaFaticaLavoroEf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffALavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffALav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCLav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffAOligoLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffAOligoLav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCOligoLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCOligoLav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffALavEfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffALavEf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCLavEfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCLavEf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffKfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffKf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoefficienteRiduzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoefficienteRiduzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCicliLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCicliLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCicliFaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCicliFatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCicliOligoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCicliOligo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpiegaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpiega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiCalcolatiRow
            Get
                Return CType(Me.Rows(index),DatiCalcolatiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiRowChanging As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiRowChanged As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiRowDeleting As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiRowDeleted As DatiCalcolatiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiCalcolatiRow(ByVal row As DatiCalcolatiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiCalcolatiDataTable = CType(MyBase.Clone,DatiCalcolatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiCalcolatiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTensRottura = MyBase.Columns("TensRottura")
            Me.columnTensSnervamento = MyBase.Columns("TensSnervamento")
            Me.columnTensFatica = MyBase.Columns("TensFatica")
            Me.columnTensMediaLavoro = MyBase.Columns("TensMediaLavoro")
            Me.columnTensAmpiezzaLavoro = MyBase.Columns("TensAmpiezzaLavoro")
            Me.columnTensMassimaLavoro = MyBase.Columns("TensMassimaLavoro")
            Me.columnTensAmpiezzaOligoLavoro = MyBase.Columns("TensAmpiezzaOligoLavoro")
            Me.columnTensMassimaOligoLavoro = MyBase.Columns("TensMassimaOligoLavoro")
            Me.columnTensAmpiezzaFaticaLavoro = MyBase.Columns("TensAmpiezzaFaticaLavoro")
            Me.columnTensMassimaFaticaLavoro = MyBase.Columns("TensMassimaFaticaLavoro")
            Me.columnTensAmpiezzaFaticaLavoroEf = MyBase.Columns("TensAmpiezzaFaticaLavoroEf")
            Me.columnCoeffALav = MyBase.Columns("CoeffALav")
            Me.columnCoeffCLav = MyBase.Columns("CoeffCLav")
            Me.columnCoeffAOligoLav = MyBase.Columns("CoeffAOligoLav")
            Me.columnCoeffCOligoLav = MyBase.Columns("CoeffCOligoLav")
            Me.columnCoeffALavEf = MyBase.Columns("CoeffALavEf")
            Me.columnCoeffCLavEf = MyBase.Columns("CoeffCLavEf")
            Me.columnCoeffCd = MyBase.Columns("CoeffCd")
            Me.columnCoeffCq = MyBase.Columns("CoeffCq")
            Me.columnCoeffKf = MyBase.Columns("CoeffKf")
            Me.columnCoeffCc = MyBase.Columns("CoeffCc")
            Me.columnCoeffCs = MyBase.Columns("CoeffCs")
            Me.columnCoefficienteRiduzione = MyBase.Columns("CoefficienteRiduzione")
            Me.columnNumCicliLavoro = MyBase.Columns("NumCicliLavoro")
            Me.columnNumCicliFatica = MyBase.Columns("NumCicliFatica")
            Me.columnNumCicliOligo = MyBase.Columns("NumCicliOligo")
            Me.columnSpiega = MyBase.Columns("Spiega")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTensRottura = New Global.System.Data.DataColumn("TensRottura", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensRottura)
            Me.columnTensSnervamento = New Global.System.Data.DataColumn("TensSnervamento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensSnervamento)
            Me.columnTensFatica = New Global.System.Data.DataColumn("TensFatica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensFatica)
            Me.columnTensMediaLavoro = New Global.System.Data.DataColumn("TensMediaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMediaLavoro)
            Me.columnTensAmpiezzaLavoro = New Global.System.Data.DataColumn("TensAmpiezzaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaLavoro)
            Me.columnTensMassimaLavoro = New Global.System.Data.DataColumn("TensMassimaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaLavoro)
            Me.columnTensAmpiezzaOligoLavoro = New Global.System.Data.DataColumn("TensAmpiezzaOligoLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaOligoLavoro)
            Me.columnTensMassimaOligoLavoro = New Global.System.Data.DataColumn("TensMassimaOligoLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaOligoLavoro)
            Me.columnTensAmpiezzaFaticaLavoro = New Global.System.Data.DataColumn("TensAmpiezzaFaticaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaFaticaLavoro)
            Me.columnTensMassimaFaticaLavoro = New Global.System.Data.DataColumn("TensMassimaFaticaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaFaticaLavoro)
            Me.columnTensAmpiezzaFaticaLavoroEf = New Global.System.Data.DataColumn("TensAmpiezzaFaticaLavoroEf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaFaticaLavoroEf)
            Me.columnCoeffALav = New Global.System.Data.DataColumn("CoeffALav", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffALav)
            Me.columnCoeffCLav = New Global.System.Data.DataColumn("CoeffCLav", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCLav)
            Me.columnCoeffAOligoLav = New Global.System.Data.DataColumn("CoeffAOligoLav", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffAOligoLav)
            Me.columnCoeffCOligoLav = New Global.System.Data.DataColumn("CoeffCOligoLav", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCOligoLav)
            Me.columnCoeffALavEf = New Global.System.Data.DataColumn("CoeffALavEf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffALavEf)
            Me.columnCoeffCLavEf = New Global.System.Data.DataColumn("CoeffCLavEf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCLavEf)
            Me.columnCoeffCd = New Global.System.Data.DataColumn("CoeffCd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCd)
            Me.columnCoeffCq = New Global.System.Data.DataColumn("CoeffCq", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCq)
            Me.columnCoeffKf = New Global.System.Data.DataColumn("CoeffKf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffKf)
            Me.columnCoeffCc = New Global.System.Data.DataColumn("CoeffCc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCc)
            Me.columnCoeffCs = New Global.System.Data.DataColumn("CoeffCs", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCs)
            Me.columnCoefficienteRiduzione = New Global.System.Data.DataColumn("CoefficienteRiduzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoefficienteRiduzione)
            Me.columnNumCicliLavoro = New Global.System.Data.DataColumn("NumCicliLavoro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliLavoro)
            Me.columnNumCicliFatica = New Global.System.Data.DataColumn("NumCicliFatica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliFatica)
            Me.columnNumCicliOligo = New Global.System.Data.DataColumn("NumCicliOligo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliOligo)
            Me.columnSpiega = New Global.System.Data.DataColumn("Spiega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpiega)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnTensRottura.Caption = "CaricoRottura"
            Me.columnTensSnervamento.Caption = "CaricoSnervamento"
            Me.columnTensFatica.Caption = "LimiteDiFatica"
            Me.columnTensMediaLavoro.DefaultValue = CType(0!,Single)
            Me.columnTensAmpiezzaLavoro.DefaultValue = CType(0!,Single)
            Me.columnTensMassimaLavoro.ReadOnly = true
            Me.columnTensAmpiezzaOligoLavoro.DefaultValue = CType(0!,Single)
            Me.columnTensMassimaOligoLavoro.ReadOnly = true
            Me.columnTensAmpiezzaFaticaLavoro.ReadOnly = true
            Me.columnTensAmpiezzaFaticaLavoro.DefaultValue = CType(0!,Single)
            Me.columnTensMassimaFaticaLavoro.ReadOnly = true
            Me.columnCoeffCd.DefaultValue = CType(1!,Single)
            Me.columnCoeffCq.DefaultValue = CType(1!,Single)
            Me.columnCoeffKf.DefaultValue = CType(1!,Single)
            Me.columnCoeffCc.DefaultValue = CType(1!,Single)
            Me.columnCoeffCs.DefaultValue = CType(1!,Single)
            Me.columnCoefficienteRiduzione.DefaultValue = CType(1!,Single)
            Me.columnNumCicliLavoro.DefaultValue = CType(0,Integer)
            Me.columnSpiega.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiCalcolatiRow() As DatiCalcolatiRow
            Return CType(Me.NewRow,DatiCalcolatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiCalcolatiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiCalcolatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TensMassimaLavoroColumn.Expression = "TensMediaLavoro+TensAmpiezzaLavoro"
            Me.TensMassimaOligoLavoroColumn.Expression = "TensMediaLavoro+TensAmpiezzaOligoLavoro"
            Me.TensMassimaFaticaLavoroColumn.Expression = "TensAmpiezzaFaticaLavoro+TensMediaLavoro"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DatiCalcolatiRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiCalcolatiRowChanged(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiCalcolatiRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiCalcolatiRowChanging(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiCalcolatiRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiCalcolatiRowDeleted(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DatiCalcolatiRowDeletingEvent) Is Nothing) Then
                RaiseEvent DatiCalcolatiRowDeleting(Me, New DatiCalcolatiRowChangeEvent(CType(e.Row,DatiCalcolatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDatiCalcolatiRow(ByVal row As DatiCalcolatiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsMateriali = New DtsMateriali()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DatiCalcolatiDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AbakRisultatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of AbakRisultatiRow)
        
        Private columnCodiceNomeMateriale As Global.System.Data.DataColumn
        
        Private columnTensMedia As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaLavoro As Global.System.Data.DataColumn
        
        Private columnTensMassimaLavoro As Global.System.Data.DataColumn
        
        Private columnTensMediaOligociclica As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaOligociclica As Global.System.Data.DataColumn
        
        Private columnTensMassimaOligociclica As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaFatica As Global.System.Data.DataColumn
        
        Private columnTensMassimaFaticaLavoro As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaFaticaOligoEff As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaFaticaLavoroEff As Global.System.Data.DataColumn
        
        Private columnNumCicliLavoro As Global.System.Data.DataColumn
        
        Private columnNumCicliFatica As Global.System.Data.DataColumn
        
        Private columnNumCicliOligo As Global.System.Data.DataColumn
        
        Private columnCoeffAEf As Global.System.Data.DataColumn
        
        Private columnCoeffCEf As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AbakRisultati"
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
        Public ReadOnly Property CodiceNomeMaterialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceNomeMateriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMedia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMassimaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMassimaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMediaOligociclicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMediaOligociclica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaOligociclicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaOligociclica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMassimaOligociclicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMassimaOligociclica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaFaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaFatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMassimaFaticaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMassimaFaticaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaFaticaOligoEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaFaticaOligoEff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensAmpiezzaFaticaLavoroEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaFaticaLavoroEff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCicliLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCicliLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCicliFaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCicliFatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumCicliOligoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCicliOligo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffAEfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffAEf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCEfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCEf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AbakRisultatiRow
            Get
                Return CType(Me.Rows(index),AbakRisultatiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AbakRisultatiRowChanging As AbakRisultatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AbakRisultatiRowChanged As AbakRisultatiRowChangeEventHandler
        
    End Class
    
End Class
