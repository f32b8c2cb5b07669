Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCurveWohlerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaFatica() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.TensAmpiezzaFaticaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaFatica' nella tabella 'DatiCurveWohler' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.TensAmpiezzaFaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaFatica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.TensMassimaFaticaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaFatica' nella tabella 'DatiCurveWohler' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.TensMassimaFaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaOligociclica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.TensAmpiezzaOligociclicaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaOligociclica' nella tabella 'DatiCurveWohler'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.TensAmpiezzaOligociclicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaOligociclica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.TensMassimaOligociclicaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaOligociclica' nella tabella 'DatiCurveWohler' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.TensMassimaOligociclicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCicliFatica() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.NumCicliFaticaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumCicliFatica' nella tabella 'DatiCurveWohler' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.NumCicliFaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumCicliOligo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.NumCicliOligoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumCicliOligo' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.NumCicliOligoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.CoeffAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffA' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.CoeffAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.CoeffCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffC' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.CoeffCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffAOligo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.CoeffAOligoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffAOligo' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.CoeffAOligoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCOligo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.CoeffCOligoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCOligo' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.CoeffCOligoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dato() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCurveWohler.DatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dato' nella tabella 'DatiCurveWohler' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCurveWohler.DatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurvaLavoroNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.CurvaLavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurvaLavoroNull()
            Me(Me.tableDatiCurveWohler.CurvaLavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceNomeMaterialeNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.CodiceNomeMaterialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceNomeMaterialeNull()
            Me(Me.tableDatiCurveWohler.CodiceNomeMaterialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensRotturaNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.TensRotturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensRotturaNull()
            Me(Me.tableDatiCurveWohler.TensRotturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMediaNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.TensMediaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMediaNull()
            Me(Me.tableDatiCurveWohler.TensMediaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensAmpiezzaFaticaNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.TensAmpiezzaFaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensAmpiezzaFaticaNull()
            Me(Me.tableDatiCurveWohler.TensAmpiezzaFaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMassimaFaticaNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.TensMassimaFaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMassimaFaticaNull()
            Me(Me.tableDatiCurveWohler.TensMassimaFaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensAmpiezzaOligociclicaNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.TensAmpiezzaOligociclicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensAmpiezzaOligociclicaNull()
            Me(Me.tableDatiCurveWohler.TensAmpiezzaOligociclicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTensMassimaOligociclicaNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.TensMassimaOligociclicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTensMassimaOligociclicaNull()
            Me(Me.tableDatiCurveWohler.TensMassimaOligociclicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumCicliFaticaNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.NumCicliFaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumCicliFaticaNull()
            Me(Me.tableDatiCurveWohler.NumCicliFaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumCicliOligoNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.NumCicliOligoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumCicliOligoNull()
            Me(Me.tableDatiCurveWohler.NumCicliOligoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoeffANull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.CoeffAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoeffANull()
            Me(Me.tableDatiCurveWohler.CoeffAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoeffCNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.CoeffCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoeffCNull()
            Me(Me.tableDatiCurveWohler.CoeffCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoeffAOligoNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.CoeffAOligoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoeffAOligoNull()
            Me(Me.tableDatiCurveWohler.CoeffAOligoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoeffCOligoNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.CoeffCOligoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoeffCOligoNull()
            Me(Me.tableDatiCurveWohler.CoeffCOligoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatoNull() As Boolean
            Return Me.IsNull(Me.tableDatiCurveWohler.DatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatoNull()
            Me(Me.tableDatiCurveWohler.DatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatiCalcolatiComponenteRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiCalcolatiComponente As DatiCalcolatiComponenteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiCalcolatiComponente = CType(Me.Table,DatiCalcolatiComponenteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensRottura() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensRotturaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensRottura' nella tabella 'DatiCalcolatiComponente' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensRotturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensSnervamento() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensSnervamentoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensSnervamento' nella tabella 'DatiCalcolatiComponente' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensSnervamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensFatica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensFaticaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensFatica' nella tabella 'DatiCalcolatiComponente' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensFaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMediaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensMediaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMediaLavoro' nella tabella 'DatiCalcolatiComponente' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensMediaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensAmpiezzaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaLavoro' nella tabella 'DatiCalcolatiComponente'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensAmpiezzaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensMassimaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaLavoro' nella tabella 'DatiCalcolatiComponente'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensMassimaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaOligoLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensAmpiezzaOligoLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaOligoLavoro' nella tabella 'DatiCalcolatiCompo"& _ 
                            "nente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensAmpiezzaOligoLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaOligoLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensMassimaOligoLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaOligoLavoro' nella tabella 'DatiCalcolatiCompon"& _ 
                            "ente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensMassimaOligoLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaFaticaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensAmpiezzaFaticaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaFaticaLavoro' nella tabella 'DatiCalcolatiCompo"& _ 
                            "nente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensAmpiezzaFaticaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaFaticaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolatiComponente.TensMassimaFaticaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaFaticaLavoro' nella tabella 'DatiCalcolatiCompon"& _ 
                            "ente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolatiComponente.TensMassimaFaticaLavoroColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
