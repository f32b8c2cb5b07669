Option Strict Off
Option Explicit On

Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AbakRisultatiRow
        Inherits Global.System.Data.DataRow
        
        Private tableAbakRisultati As AbakRisultatiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAbakRisultati = CType(Me.Table,AbakRisultatiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMedia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensMediaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMedia' nella tabella 'AbakRisultati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensMediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensAmpiezzaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaLavoro' nella tabella 'AbakRisultati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensAmpiezzaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensMassimaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaLavoro' nella tabella 'AbakRisultati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensMassimaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMediaOligociclica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensMediaOligociclicaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMediaOligociclica' nella tabella 'AbakRisultati' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensMediaOligociclicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaOligociclica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensAmpiezzaOligociclicaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaOligociclica' nella tabella 'AbakRisultati' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensAmpiezzaOligociclicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaOligociclica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensMassimaOligociclicaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaOligociclica' nella tabella 'AbakRisultati' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensMassimaOligociclicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaFatica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensAmpiezzaFaticaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaFatica' nella tabella 'AbakRisultati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensAmpiezzaFaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaFaticaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensMassimaFaticaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaFaticaLavoro' nella tabella 'AbakRisultati' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensMassimaFaticaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaFaticaOligoEff() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensAmpiezzaFaticaOligoEffColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaFaticaOligoEff' nella tabella 'AbakRisultati' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensAmpiezzaFaticaOligoEffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaFaticaLavoroEff() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.TensAmpiezzaFaticaLavoroEffColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaFaticaLavoroEff' nella tabella 'AbakRisultati'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.TensAmpiezzaFaticaLavoroEffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCicliLavoro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.NumCicliLavoroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumCicliLavoro' nella tabella 'AbakRisultati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.NumCicliLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCicliFatica() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.NumCicliFaticaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumCicliFatica' nella tabella 'AbakRisultati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.NumCicliFaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCicliOligo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.NumCicliOligoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumCicliOligo' nella tabella 'AbakRisultati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.NumCicliOligoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffAEf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.CoeffAEfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffAEf' nella tabella 'AbakRisultati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.CoeffAEfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCEf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.CoeffCEfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCEf' nella tabella 'AbakRisultati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.CoeffCEfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dato() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbakRisultati.DatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dato' nella tabella 'AbakRisultati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbakRisultati.DatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceNomeMaterialeNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.CodiceNomeMaterialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceNomeMaterialeNull()
            Me(Me.tableAbakRisultati.CodiceNomeMaterialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMediaNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensMediaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMediaNull()
            Me(Me.tableAbakRisultati.TensMediaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensAmpiezzaLavoroNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensAmpiezzaLavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensAmpiezzaLavoroNull()
            Me(Me.tableAbakRisultati.TensAmpiezzaLavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMassimaLavoroNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensMassimaLavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMassimaLavoroNull()
            Me(Me.tableAbakRisultati.TensMassimaLavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMediaOligociclicaNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensMediaOligociclicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMediaOligociclicaNull()
            Me(Me.tableAbakRisultati.TensMediaOligociclicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensAmpiezzaOligociclicaNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensAmpiezzaOligociclicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensAmpiezzaOligociclicaNull()
            Me(Me.tableAbakRisultati.TensAmpiezzaOligociclicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMassimaOligociclicaNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensMassimaOligociclicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMassimaOligociclicaNull()
            Me(Me.tableAbakRisultati.TensMassimaOligociclicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensAmpiezzaFaticaNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensAmpiezzaFaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensAmpiezzaFaticaNull()
            Me(Me.tableAbakRisultati.TensAmpiezzaFaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMassimaFaticaLavoroNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensMassimaFaticaLavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMassimaFaticaLavoroNull()
            Me(Me.tableAbakRisultati.TensMassimaFaticaLavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensAmpiezzaFaticaOligoEffNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensAmpiezzaFaticaOligoEffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensAmpiezzaFaticaOligoEffNull()
            Me(Me.tableAbakRisultati.TensAmpiezzaFaticaOligoEffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensAmpiezzaFaticaLavoroEffNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.TensAmpiezzaFaticaLavoroEffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensAmpiezzaFaticaLavoroEffNull()
            Me(Me.tableAbakRisultati.TensAmpiezzaFaticaLavoroEffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumCicliLavoroNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.NumCicliLavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumCicliLavoroNull()
            Me(Me.tableAbakRisultati.NumCicliLavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumCicliFaticaNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.NumCicliFaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumCicliFaticaNull()
            Me(Me.tableAbakRisultati.NumCicliFaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumCicliOligoNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.NumCicliOligoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumCicliOligoNull()
            Me(Me.tableAbakRisultati.NumCicliOligoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoeffAEfNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.CoeffAEfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoeffAEfNull()
            Me(Me.tableAbakRisultati.CoeffAEfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoeffCEfNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.CoeffCEfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoeffCEfNull()
            Me(Me.tableAbakRisultati.CoeffCEfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatoNull() As Boolean
            Return Me.IsNull(Me.tableAbakRisultati.DatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatoNull()
            Me(Me.tableAbakRisultati.DatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatiCurveWohlerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiCurveWohler As DatiCurveWohlerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiCurveWohler = CType(Me.Table,DatiCurveWohlerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurvaLavoro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.CurvaLavoroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CurvaLavoro' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.CurvaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceNomeMateriale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.CodiceNomeMaterialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceNomeMateriale' nella tabella 'DatiCurveWohler' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.CodiceNomeMaterialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensRottura() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.TensRotturaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensRottura' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.TensRotturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMedia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.TensMediaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMedia' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.TensMediaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
