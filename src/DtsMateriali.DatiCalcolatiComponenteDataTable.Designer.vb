Option Strict Off
Option Explicit On

Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCalcolatiComponenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCalcolatiComponenteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCOligoLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCOligoLav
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiCalcolatiComponenteRow
            Get
                Return CType(Me.Rows(index),DatiCalcolatiComponenteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiComponenteRowChanging As DatiCalcolatiComponenteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiComponenteRowChanged As DatiCalcolatiComponenteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiComponenteRowDeleting As DatiCalcolatiComponenteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCalcolatiComponenteRowDeleted As DatiCalcolatiComponenteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiCalcolatiComponenteRow(ByVal row As DatiCalcolatiComponenteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiCalcolatiComponenteRow( _
                    ByVal TensRottura As Single,  _
                    ByVal TensSnervamento As Single,  _
                    ByVal TensFatica As Single,  _
                    ByVal TensMediaLavoro As Single,  _
                    ByVal TensAmpiezzaLavoro As Single,  _
                    ByVal TensMassimaLavoro As Single,  _
                    ByVal TensAmpiezzaOligoLavoro As Single,  _
                    ByVal TensMassimaOligoLavoro As Single,  _
                    ByVal TensAmpiezzaFaticaLavoro As Single,  _
                    ByVal TensMassimaFaticaLavoro As Single,  _
                    ByVal TensAmpiezzaFaticaLavoroEf As Single,  _
                    ByVal CoeffALav As Single,  _
                    ByVal CoeffCLav As Single,  _
                    ByVal CoeffAOligoLav As Single,  _
                    ByVal CoeffCOligoLav As Single,  _
                    ByVal CoeffAEf As Single,  _
                    ByVal CoeffCEf As Single,  _
                    ByVal CoeffCd As Single,  _
                    ByVal CoeffCq As Single,  _
                    ByVal CoeffKf As Single,  _
                    ByVal CoeffCc As Single,  _
                    ByVal CoeffCs As Single,  _
                    ByVal CoefficienteRiduzione As Single,  _
                    ByVal NumCicliLavoro As Integer,  _
                    ByVal NumCicliFatica As Integer,  _
                    ByVal NumCicliOligo As Integer,  _
                    ByVal Spiega As String,  _
                    ByVal Dato As String) As DatiCalcolatiComponenteRow
            Dim rowDatiCalcolatiComponenteRow As DatiCalcolatiComponenteRow = CType(Me.NewRow,DatiCalcolatiComponenteRow)
            Dim columnValuesArray() As Object = New Object() {TensRottura, TensSnervamento, TensFatica, TensMediaLavoro, TensAmpiezzaLavoro, TensMassimaLavoro, TensAmpiezzaOligoLavoro, TensMassimaOligoLavoro, TensAmpiezzaFaticaLavoro, TensMassimaFaticaLavoro, TensAmpiezzaFaticaLavoroEf, CoeffALav, CoeffCLav, CoeffAOligoLav, CoeffCOligoLav, CoeffAEf, CoeffCEf, CoeffCd, CoeffCq, CoeffKf, CoeffCc, CoeffCs, CoefficienteRiduzione, NumCicliLavoro, NumCicliFatica, NumCicliOligo, Spiega, Dato}
            rowDatiCalcolatiComponenteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCalcolatiComponenteRow)
            Return rowDatiCalcolatiComponenteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiCalcolatiComponenteRow( _
                    ByVal TensRottura As Single,  _
                    ByVal TensSnervamento As Single,  _
                    ByVal TensFatica As Single,  _
                    ByVal TensMediaLavoro As Single,  _
                    ByVal TensAmpiezzaLavoro As Single,  _
                    ByVal TensAmpiezzaOligoLavoro As Single,  _
                    ByVal TensAmpiezzaFaticaLavoro As Single,  _
                    ByVal TensAmpiezzaFaticaLavoroEf As Single,  _
                    ByVal CoeffALav As Single,  _
                    ByVal CoeffCLav As Single,  _
                    ByVal CoeffAOligoLav As Single,  _
                    ByVal CoeffCOligoLav As Single,  _
                    ByVal CoeffAEf As Single,  _
                    ByVal CoeffCEf As Single,  _
                    ByVal CoeffCd As Single,  _
                    ByVal CoeffCq As Single,  _
                    ByVal CoeffKf As Single,  _
                    ByVal CoeffCc As Single,  _
                    ByVal CoeffCs As Single,  _
                    ByVal CoefficienteRiduzione As Single,  _
                    ByVal NumCicliLavoro As Integer,  _
                    ByVal NumCicliFatica As Integer,  _
                    ByVal NumCicliOligo As Integer,  _
                    ByVal Spiega As String,  _
                    ByVal Dato As String) As DatiCalcolatiComponenteRow
            Dim rowDatiCalcolatiComponenteRow As DatiCalcolatiComponenteRow = CType(Me.NewRow,DatiCalcolatiComponenteRow)
            Dim columnValuesArray() As Object = New Object() {TensRottura, TensSnervamento, TensFatica, TensMediaLavoro, TensAmpiezzaLavoro, Nothing, TensAmpiezzaOligoLavoro, Nothing, TensAmpiezzaFaticaLavoro, Nothing, TensAmpiezzaFaticaLavoroEf, CoeffALav, CoeffCLav, CoeffAOligoLav, CoeffCOligoLav, CoeffAEf, CoeffCEf, CoeffCd, CoeffCq, CoeffKf, CoeffCc, CoeffCs, CoefficienteRiduzione, NumCicliLavoro, NumCicliFatica, NumCicliOligo, Spiega, Dato}
            rowDatiCalcolatiComponenteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCalcolatiComponenteRow)
            Return rowDatiCalcolatiComponenteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiCalcolatiComponenteDataTable = CType(MyBase.Clone,DatiCalcolatiComponenteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiCalcolatiComponenteDataTable()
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
            Me.columnCoeffAEf = MyBase.Columns("CoeffAEf")
            Me.columnCoeffCEf = MyBase.Columns("CoeffCEf")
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
            Me.columnCoeffAEf = New Global.System.Data.DataColumn("CoeffAEf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffAEf)
            Me.columnCoeffCEf = New Global.System.Data.DataColumn("CoeffCEf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCEf)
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
            Me.columnTensMediaLavoro.DefaultValue = CType(0,Single)
            Me.columnTensAmpiezzaLavoro.DefaultValue = CType(0,Single)
            Me.columnTensMassimaLavoro.ReadOnly = true
            Me.columnTensAmpiezzaOligoLavoro.DefaultValue = CType(0,Single)
            Me.columnTensMassimaOligoLavoro.ReadOnly = true
            Me.columnTensAmpiezzaFaticaLavoro.ReadOnly = true
            Me.columnTensAmpiezzaFaticaLavoro.DefaultValue = CType(0,Single)
            Me.columnTensMassimaFaticaLavoro.ReadOnly = true
            Me.columnCoeffCd.DefaultValue = CType(1,Single)
            Me.columnCoeffCq.DefaultValue = CType(1,Single)
            Me.columnCoeffKf.DefaultValue = CType(1,Single)
            Me.columnCoeffCc.DefaultValue = CType(1,Single)
            Me.columnCoeffCs.DefaultValue = CType(1,Single)
            Me.columnCoefficienteRiduzione.DefaultValue = CType(1,Single)
            Me.columnNumCicliLavoro.DefaultValue = CType(0,Integer)
            Me.columnSpiega.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiCalcolatiComponenteRow() As DatiCalcolatiComponenteRow
            Return CType(Me.NewRow,DatiCalcolatiComponenteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiCalcolatiComponenteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiCalcolatiComponenteRow)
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
            If (Not (Me.DatiCalcolatiComponenteRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiCalcolatiComponenteRowChanged(Me, New DatiCalcolatiComponenteRowChangeEvent(CType(e.Row,DatiCalcolatiComponenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiCalcolatiComponenteRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiCalcolatiComponenteRowChanging(Me, New DatiCalcolatiComponenteRowChangeEvent(CType(e.Row,DatiCalcolatiComponenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiCalcolatiComponenteRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiCalcolatiComponenteRowDeleted(Me, New DatiCalcolatiComponenteRowChangeEvent(CType(e.Row,DatiCalcolatiComponenteRow), e.Action))
            End If
        End Sub
    End Class
    
End Class
