Option Strict Off
Option Explicit On

Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AbakRisultatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of AbakRisultatiRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AbakRisultatiRowDeleting As AbakRisultatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AbakRisultatiRowDeleted As AbakRisultatiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAbakRisultatiRow(ByVal row As AbakRisultatiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAbakRisultatiRow( _
                    ByVal CodiceNomeMateriale As String,  _
                    ByVal TensMedia As Single,  _
                    ByVal TensAmpiezzaLavoro As Single,  _
                    ByVal TensMassimaLavoro As Single,  _
                    ByVal TensMediaOligociclica As Single,  _
                    ByVal TensAmpiezzaOligociclica As Single,  _
                    ByVal TensMassimaOligociclica As Single,  _
                    ByVal TensAmpiezzaFatica As Single,  _
                    ByVal TensMassimaFaticaLavoro As Single,  _
                    ByVal TensAmpiezzaFaticaOligoEff As Single,  _
                    ByVal TensAmpiezzaFaticaLavoroEff As Single,  _
                    ByVal NumCicliLavoro As Integer,  _
                    ByVal NumCicliFatica As Integer,  _
                    ByVal NumCicliOligo As Integer,  _
                    ByVal CoeffAEf As Single,  _
                    ByVal CoeffCEf As Single,  _
                    ByVal Dato As String) As AbakRisultatiRow
            Dim rowAbakRisultatiRow As AbakRisultatiRow = CType(Me.NewRow,AbakRisultatiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceNomeMateriale, TensMedia, TensAmpiezzaLavoro, TensMassimaLavoro, TensMediaOligociclica, TensAmpiezzaOligociclica, TensMassimaOligociclica, TensAmpiezzaFatica, TensMassimaFaticaLavoro, TensAmpiezzaFaticaOligoEff, TensAmpiezzaFaticaLavoroEff, NumCicliLavoro, NumCicliFatica, NumCicliOligo, CoeffAEf, CoeffCEf, Dato}
            rowAbakRisultatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAbakRisultatiRow)
            Return rowAbakRisultatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AbakRisultatiDataTable = CType(MyBase.Clone,AbakRisultatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AbakRisultatiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceNomeMateriale = MyBase.Columns("CodiceNomeMateriale")
            Me.columnTensMedia = MyBase.Columns("TensMedia")
            Me.columnTensAmpiezzaLavoro = MyBase.Columns("TensAmpiezzaLavoro")
            Me.columnTensMassimaLavoro = MyBase.Columns("TensMassimaLavoro")
            Me.columnTensMediaOligociclica = MyBase.Columns("TensMediaOligociclica")
            Me.columnTensAmpiezzaOligociclica = MyBase.Columns("TensAmpiezzaOligociclica")
            Me.columnTensMassimaOligociclica = MyBase.Columns("TensMassimaOligociclica")
            Me.columnTensAmpiezzaFatica = MyBase.Columns("TensAmpiezzaFatica")
            Me.columnTensMassimaFaticaLavoro = MyBase.Columns("TensMassimaFaticaLavoro")
            Me.columnTensAmpiezzaFaticaOligoEff = MyBase.Columns("TensAmpiezzaFaticaOligoEff")
            Me.columnTensAmpiezzaFaticaLavoroEff = MyBase.Columns("TensAmpiezzaFaticaLavoroEff")
            Me.columnNumCicliLavoro = MyBase.Columns("NumCicliLavoro")
            Me.columnNumCicliFatica = MyBase.Columns("NumCicliFatica")
            Me.columnNumCicliOligo = MyBase.Columns("NumCicliOligo")
            Me.columnCoeffAEf = MyBase.Columns("CoeffAEf")
            Me.columnCoeffCEf = MyBase.Columns("CoeffCEf")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceNomeMateriale = New Global.System.Data.DataColumn("CodiceNomeMateriale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceNomeMateriale)
            Me.columnTensMedia = New Global.System.Data.DataColumn("TensMedia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMedia)
            Me.columnTensAmpiezzaLavoro = New Global.System.Data.DataColumn("TensAmpiezzaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaLavoro)
            Me.columnTensMassimaLavoro = New Global.System.Data.DataColumn("TensMassimaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaLavoro)
            Me.columnTensMediaOligociclica = New Global.System.Data.DataColumn("TensMediaOligociclica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMediaOligociclica)
            Me.columnTensAmpiezzaOligociclica = New Global.System.Data.DataColumn("TensAmpiezzaOligociclica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaOligociclica)
            Me.columnTensMassimaOligociclica = New Global.System.Data.DataColumn("TensMassimaOligociclica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaOligociclica)
            Me.columnTensAmpiezzaFatica = New Global.System.Data.DataColumn("TensAmpiezzaFatica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaFatica)
            Me.columnTensMassimaFaticaLavoro = New Global.System.Data.DataColumn("TensMassimaFaticaLavoro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensMassimaFaticaLavoro)
            Me.columnTensAmpiezzaFaticaOligoEff = New Global.System.Data.DataColumn("TensAmpiezzaFaticaOligoEff", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaFaticaOligoEff)
            Me.columnTensAmpiezzaFaticaLavoroEff = New Global.System.Data.DataColumn("TensAmpiezzaFaticaLavoroEff", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTensAmpiezzaFaticaLavoroEff)
            Me.columnNumCicliLavoro = New Global.System.Data.DataColumn("NumCicliLavoro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliLavoro)
            Me.columnNumCicliFatica = New Global.System.Data.DataColumn("NumCicliFatica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliFatica)
            Me.columnNumCicliOligo = New Global.System.Data.DataColumn("NumCicliOligo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCicliOligo)
            Me.columnCoeffAEf = New Global.System.Data.DataColumn("CoeffAEf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffAEf)
            Me.columnCoeffCEf = New Global.System.Data.DataColumn("CoeffCEf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffCEf)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAbakRisultatiRow() As AbakRisultatiRow
            Return CType(Me.NewRow,AbakRisultatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AbakRisultatiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AbakRisultatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AbakRisultatiRowChangedEvent) Is Nothing) Then
                RaiseEvent AbakRisultatiRowChanged(Me, New AbakRisultatiRowChangeEvent(CType(e.Row,AbakRisultatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AbakRisultatiRowChangingEvent) Is Nothing) Then
                RaiseEvent AbakRisultatiRowChanging(Me, New AbakRisultatiRowChangeEvent(CType(e.Row,AbakRisultatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AbakRisultatiRowDeletedEvent) Is Nothing) Then
                RaiseEvent AbakRisultatiRowDeleted(Me, New AbakRisultatiRowChangeEvent(CType(e.Row,AbakRisultatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AbakRisultatiRowDeletingEvent) Is Nothing) Then
                RaiseEvent AbakRisultatiRowDeleting(Me, New AbakRisultatiRowChangeEvent(CType(e.Row,AbakRisultatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAbakRisultatiRow(ByVal row As AbakRisultatiRow)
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
            attribute2.FixedValue = "AbakRisultatiDataTable"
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
    Partial Public Class DatiCurveWohlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCurveWohlerRow)
        
        Private columnCurvaLavoro As Global.System.Data.DataColumn
        
        Private columnCodiceNomeMateriale As Global.System.Data.DataColumn
        
        Private columnTensRottura As Global.System.Data.DataColumn
        
        Private columnTensMedia As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaFatica As Global.System.Data.DataColumn
        
        Private columnTensMassimaFatica As Global.System.Data.DataColumn
        
        Private columnTensAmpiezzaOligociclica As Global.System.Data.DataColumn
        
        Private columnTensMassimaOligociclica As Global.System.Data.DataColumn
        
        Private columnNumCicliFatica As Global.System.Data.DataColumn
        
        Private columnNumCicliOligo As Global.System.Data.DataColumn
        
        Private columnCoeffA As Global.System.Data.DataColumn
        
        Private columnCoeffC As Global.System.Data.DataColumn
        
        Private columnCoeffAOligo As Global.System.Data.DataColumn
        
        Private columnCoeffCOligo As Global.System.Data.DataColumn
        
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
            Me.TableName = "DatiCurveWohler"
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
        Public ReadOnly Property CurvaLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurvaLavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceNomeMaterialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceNomeMateriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensRotturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensRottura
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
        Public ReadOnly Property TensAmpiezzaFaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensAmpiezzaFatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TensMassimaFaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTensMassimaFatica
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
        Public ReadOnly Property CoeffAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffAOligoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffAOligo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoeffCOligoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeffCOligo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiCurveWohlerRow
            Get
                Return CType(Me.Rows(index),DatiCurveWohlerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiCurveWohlerRowChanging As DatiCurveWohlerRowChangeEventHandler
        
    End Class
    
End Class
