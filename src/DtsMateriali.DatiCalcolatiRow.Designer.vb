Option Strict Off
Option Explicit On

Partial Public Class DtsMateriali
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TipoTrattamentoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoTrattamento As TipoTrattamentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTrattamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoTrattamento.NomeTrattamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTrattamento' nella tabella 'TipoTrattamento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoTrattamento.NomeTrattamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoTrattamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoTrattamento.TipoTrattamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoTrattamento' nella tabella 'TipoTrattamento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoTrattamento.TipoTrattamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeTrattamentoNull() As Boolean
            Return Me.IsNull(Me.tableTipoTrattamento.NomeTrattamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeTrattamentoNull()
            Me(Me.tableTipoTrattamento.NomeTrattamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoTrattamentoNull() As Boolean
            Return Me.IsNull(Me.tableTipoTrattamento.TipoTrattamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoTrattamentoNull()
            Me(Me.tableTipoTrattamento.TipoTrattamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDatiMaterialiRows() As DatiMaterialiRow()
            If (Me.Table.ChildRelations("TipoTrattamento_DatiMateriali") Is Nothing) Then
                Return New DatiMaterialiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TipoTrattamento_DatiMateriali")),DatiMaterialiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EffettoDatiGeneraliRow
        Inherits Global.System.Data.DataRow
        
        Private tableEffettoDatiGenerali As EffettoDatiGeneraliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEffettoDatiGenerali = CType(Me.Table,EffettoDatiGeneraliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoEffetto() As String
            Get
                Return CType(Me(Me.tableEffettoDatiGenerali.CodiceTipoEffettoColumn),String)
            End Get
            Set
                Me(Me.tableEffettoDatiGenerali.CodiceTipoEffettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeTipoEffetto() As String
            Get
                Try 
                    Return CType(Me(Me.tableEffettoDatiGenerali.NomeTipoEffettoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeTipoEffetto' nella tabella 'EffettoDatiGenerali' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffettoDatiGenerali.NomeTipoEffettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoParametro() As String
            Get
                Try 
                    Return CType(Me(Me.tableEffettoDatiGenerali.CodiceTipoParametroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceTipoParametro' nella tabella 'EffettoDatiGenerali' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffettoDatiGenerali.CodiceTipoParametroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceDatiAsseX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEffettoDatiGenerali.CodiceDatiAsseXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDatiAsseX' nella tabella 'EffettoDatiGenerali' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffettoDatiGenerali.CodiceDatiAsseXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeTipoEffettoNull() As Boolean
            Return Me.IsNull(Me.tableEffettoDatiGenerali.NomeTipoEffettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeTipoEffettoNull()
            Me(Me.tableEffettoDatiGenerali.NomeTipoEffettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceTipoParametroNull() As Boolean
            Return Me.IsNull(Me.tableEffettoDatiGenerali.CodiceTipoParametroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceTipoParametroNull()
            Me(Me.tableEffettoDatiGenerali.CodiceTipoParametroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceDatiAsseXNull() As Boolean
            Return Me.IsNull(Me.tableEffettoDatiGenerali.CodiceDatiAsseXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceDatiAsseXNull()
            Me(Me.tableEffettoDatiGenerali.CodiceDatiAsseXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEffettoDatiNumericiRows() As EffettoDatiNumericiRow()
            If (Me.Table.ChildRelations("EffettoDatiGenerali_EffettoDatiNumerici") Is Nothing) Then
                Return New EffettoDatiNumericiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EffettoDatiGenerali_EffettoDatiNumerici")),EffettoDatiNumericiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EffettoDatiNumericiRow
        Inherits Global.System.Data.DataRow
        
        Private tableEffettoDatiNumerici As EffettoDatiNumericiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEffettoDatiNumerici = CType(Me.Table,EffettoDatiNumericiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoEffetto() As String
            Get
                Return CType(Me(Me.tableEffettoDatiNumerici.CodiceTipoEffettoColumn),String)
            End Get
            Set
                Me(Me.tableEffettoDatiNumerici.CodiceTipoEffettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValoreParametro() As Single
            Get
                Return CType(Me(Me.tableEffettoDatiNumerici.ValoreParametroColumn),Single)
            End Get
            Set
                Me(Me.tableEffettoDatiNumerici.ValoreParametroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatiAsseX() As Single
            Get
                Return CType(Me(Me.tableEffettoDatiNumerici.DatiAsseXColumn),Single)
            End Get
            Set
                Me(Me.tableEffettoDatiNumerici.DatiAsseXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatiFattore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEffettoDatiNumerici.DatiFattoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DatiFattore' nella tabella 'EffettoDatiNumerici' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEffettoDatiNumerici.DatiFattoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffettoDatiGeneraliRow() As EffettoDatiGeneraliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EffettoDatiGenerali_EffettoDatiNumerici")),EffettoDatiGeneraliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EffettoDatiGenerali_EffettoDatiNumerici"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatiFattoreNull() As Boolean
            Return Me.IsNull(Me.tableEffettoDatiNumerici.DatiFattoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatiFattoreNull()
            Me(Me.tableEffettoDatiNumerici.DatiFattoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatiCalcolatiRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiCalcolati As DatiCalcolatiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiCalcolati = CType(Me.Table,DatiCalcolatiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensRottura() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensRotturaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensRottura' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensRotturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensSnervamento() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensSnervamentoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensSnervamento' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensSnervamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensFatica() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensFaticaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensFatica' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensFaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMediaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensMediaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMediaLavoro' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensMediaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensAmpiezzaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaLavoro' nella tabella 'DatiCalcolati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensAmpiezzaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensMassimaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaLavoro' nella tabella 'DatiCalcolati' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensMassimaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaOligoLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensAmpiezzaOligoLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaOligoLavoro' nella tabella 'DatiCalcolati' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensAmpiezzaOligoLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaOligoLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensMassimaOligoLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaOligoLavoro' nella tabella 'DatiCalcolati' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensMassimaOligoLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaFaticaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensAmpiezzaFaticaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaFaticaLavoro' nella tabella 'DatiCalcolati' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensAmpiezzaFaticaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensMassimaFaticaLavoro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensMassimaFaticaLavoroColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensMassimaFaticaLavoro' nella tabella 'DatiCalcolati' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensMassimaFaticaLavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TensAmpiezzaFaticaLavoroEf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.TensAmpiezzaFaticaLavoroEfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TensAmpiezzaFaticaLavoroEf' nella tabella 'DatiCalcolati' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.TensAmpiezzaFaticaLavoroEfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffALav() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.CoeffALavColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffALav' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.CoeffALavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCLav() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.CoeffCLavColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCLav' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.CoeffCLavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffAOligoLav() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.CoeffAOligoLavColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffAOligoLav' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.CoeffAOligoLavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCOligoLav() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.CoeffCOligoLavColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCOligoLav' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.CoeffCOligoLavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffALavEf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.CoeffALavEfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffALavEf' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.CoeffALavEfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoeffCLavEf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDatiCalcolati.CoeffCLavEfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoeffCLavEf' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCalcolati.CoeffCLavEfColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
