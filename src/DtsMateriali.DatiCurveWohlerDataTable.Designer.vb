Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCurveWohlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCurveWohlerRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCurveWohlerRowChanged As DatiCurveWohlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCurveWohlerRowDeleting As DatiCurveWohlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCurveWohlerRowDeleted As DatiCurveWohlerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiCurveWohlerRow(ByVal row As DatiCurveWohlerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiCurveWohlerRow( _
                    ByVal CurvaLavoro As Boolean,  _
                    ByVal CodiceNomeMateriale As String,  _
                    ByVal TensRottura As Single,  _
                    ByVal TensMedia As Single,  _
                    ByVal TensAmpiezzaFatica As String,  _
                    ByVal TensMassimaFatica As Single,  _
                    ByVal TensAmpiezzaOligociclica As Single,  _
                    ByVal TensMassimaOligociclica As Single,  _
                    ByVal NumCicliFatica As Integer,  _
                    ByVal NumCicliOligo As Integer,  _
                    ByVal CoeffA As Single,  _
                    ByVal CoeffC As Single,  _
                    ByVal CoeffAOligo As Single,  _
                    ByVal CoeffCOligo As Single,  _
                    ByVal Dato As String) As DatiCurveWohlerRow
            Dim rowDatiCurveWohlerRow As DatiCurveWohlerRow = CType(Me.NewRow,DatiCurveWohlerRow)
            Dim columnValuesArray() As Object = New Object() {CurvaLavoro, CodiceNomeMateriale, TensRottura, TensMedia, TensAmpiezzaFatica, TensMassimaFatica, TensAmpiezzaOligociclica, TensMassimaOligociclica, NumCicliFatica, NumCicliOligo, CoeffA, CoeffC, CoeffAOligo, CoeffCOligo, Dato}
            rowDatiCurveWohlerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCurveWohlerRow)
            Return rowDatiCurveWohlerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiCurveWohlerRow( _
                    ByVal CurvaLavoro As Boolean,  _
                    ByVal CodiceNomeMateriale As String,  _
                    ByVal TensRottura As Single,  _
                    ByVal TensMedia As Single,  _
                    ByVal TensAmpiezzaFatica As String,  _
                    ByVal TensAmpiezzaOligociclica As Single,  _
                    ByVal NumCicliFatica As Integer,  _
                    ByVal NumCicliOligo As Integer,  _
                    ByVal CoeffA As Single,  _
                    ByVal CoeffC As Single,  _
                    ByVal CoeffAOligo As Single,  _
                    ByVal CoeffCOligo As Single,  _
                    ByVal Dato As String) As DatiCurveWohlerRow
            Dim rowDatiCurveWohlerRow As DatiCurveWohlerRow = CType(Me.NewRow,DatiCurveWohlerRow)
            Dim columnValuesArray() As Object = New Object() {CurvaLavoro, CodiceNomeMateriale, TensRottura, TensMedia, TensAmpiezzaFatica, Nothing, TensAmpiezzaOligociclica, Nothing, NumCicliFatica, NumCicliOligo, CoeffA, CoeffC, CoeffAOligo, CoeffCOligo, Dato}
            rowDatiCurveWohlerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCurveWohlerRow)
            Return rowDatiCurveWohlerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiCurveWohlerDataTable = CType(MyBase.Clone,DatiCurveWohlerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiCurveWohlerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCurvaLavoro = MyBase.Columns("CurvaLavoro")
            Me.columnCodiceNomeMateriale = MyBase.Columns("CodiceNomeMateriale")
            Me.columnTensRottura = MyBase.Columns("TensRottura")
            Me.columnTensMedia = MyBase.Columns("TensMedia")
            Me.columnTensAmpiezzaFatica = MyBase.Columns("TensAmpiezzaFatica")
            Me.columnTensMassimaFatica = MyBase.Columns("TensMassimaFatica")
            Me.columnTensAmpiezzaOligociclica = MyBase.Columns("TensAmpiezzaOligociclica")
            Me.columnTensMassimaOligociclica = MyBase.Columns("TensMassimaOligociclica")
            Me.columnNumCicliFatica = MyBase.Columns("NumCicliFatica")
            Me.columnNumCicliOligo = MyBase.Columns("NumCicliOligo")
            Me.columnCoeffA = MyBase.Columns("CoeffA")
            Me.columnCoeffC = MyBase.Columns("CoeffC")
            Me.columnCoeffAOligo = MyBase.Columns("CoeffAOligo")
            Me.columnCoeffCOligo = MyBase.Columns("CoeffCOligo")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCurvaLavoro = New Global.System.Data.DataColumn("CurvaLavoro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurvaLavoro)
            Me.columnCodiceNomeMateriale = New Global.System.Data.DataColumn("CodiceNomeMateriale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceNomeMateriale)
            Me.columnTensRottura = New Global.System.Data.DataColumn("TensRottura", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensRottura)
            Me.columnTensMedia = New Global.System.Data.DataColumn("TensMedia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMedia)
            Me.columnTensAmpiezzaFatica = New Global.System.Data.DataColumn("TensAmpiezzaFatica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaFatica)
            Me.columnTensMassimaFatica = New Global.System.Data.DataColumn("TensMassimaFatica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaFatica)
            Me.columnTensAmpiezzaOligociclica = New Global.System.Data.DataColumn("TensAmpiezzaOligociclica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaOligociclica)
            Me.columnTensMassimaOligociclica = New Global.System.Data.DataColumn("TensMassimaOligociclica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaOligociclica)
            Me.columnNumCicliFatica = New Global.System.Data.DataColumn("NumCicliFatica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliFatica)
            Me.columnNumCicliOligo = New Global.System.Data.DataColumn("NumCicliOligo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliOligo)
            Me.columnCoeffA = New Global.System.Data.DataColumn("CoeffA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffA)
            Me.columnCoeffC = New Global.System.Data.DataColumn("CoeffC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffC)
            Me.columnCoeffAOligo = New Global.System.Data.DataColumn("CoeffAOligo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffAOligo)
            Me.columnCoeffCOligo = New Global.System.Data.DataColumn("CoeffCOligo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCOligo)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnCurvaLavoro.DefaultValue = CType(false,Boolean)
            Me.columnTensMedia.DefaultValue = CType(0,Single)
            Me.columnTensAmpiezzaFatica.Caption = "DataColumn1"
            Me.columnTensAmpiezzaFatica.DefaultValue = CType("0",String)
            Me.columnTensMassimaFatica.ReadOnly = true
            Me.columnTensAmpiezzaOligociclica.DefaultValue = CType(0,Single)
            Me.columnTensMassimaOligociclica.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiCurveWohlerRow() As DatiCurveWohlerRow
            Return CType(Me.NewRow,DatiCurveWohlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiCurveWohlerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiCurveWohlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TensMassimaFaticaColumn.Expression = "TensMedia+TensAmpiezzaFatica"
            Me.TensMassimaOligociclicaColumn.Expression = "tensMedia+TensAmpiezzaOligoCiclica"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DatiCurveWohlerRowChanged(Me, New DatiCurveWohlerRowChangeEvent(CType(e.Row,DatiCurveWohlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DatiCurveWohlerRowChanging(Me, New DatiCurveWohlerRowChangeEvent(CType(e.Row,DatiCurveWohlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DatiCurveWohlerRowDeleted(Me, New DatiCurveWohlerRowChangeEvent(CType(e.Row,DatiCurveWohlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DatiCurveWohlerRowDeleting(Me, New DatiCurveWohlerRowChangeEvent(CType(e.Row,DatiCurveWohlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDatiCurveWohlerRow(ByVal row As DatiCurveWohlerRow)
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
            attribute2.FixedValue = "DatiCurveWohlerDataTable"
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
    Partial Public Class DatiCalcolatiComponenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCalcolatiComponenteRow)
        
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
        
        Private columnCoeffAEf As Global.System.Data.DataColumn
        
        Private columnCoeffCEf As Global.System.Data.DataColumn
        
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
            Me.New(False)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DatiCalcolatiComponente"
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
        
    End Class
    
End Class
