Namespace DtsMaterialiTableAdapters

    ' The archive was an Access file read through OleDb, which Mono does not have: the adapters fill
    ' the typed tables from DatiMateriali.xml, DtsMateriali's DataSet XML beside Fatica.exe.
    Public MustInherit Class ArchivioTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Every call reads the whole XML file again into a new DtsMateriali. The file is found
        ''' beside the assembly that defines DtsMateriali, so the result does not depend on the
        ''' working directory.
        ''' </summary>
        Protected Function RiempieTabella(ByVal Tabella As DataTable) As Integer
            Dim Archivio As New DtsMateriali
            Archivio.ReadXml(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(DtsMateriali).Assembly.Location), "DatiMateriali.xml"))
            ' ClearBeforeFill defaults to True, so a Fill replaces what the table held. With
            ' False, the file's rows are merged into the existing ones.
            If ClearBeforeFill Then Tabella.Clear()
            ' The file's table is picked by the target's TableName. If the file has no table of
            ' that name, the lookup yields Nothing and Merge throws.
            Tabella.Merge(Archivio.Tables(Tabella.TableName))
            ' The count is of the rows read from the file, not of the target table after the
            ' merge. These differ when ClearBeforeFill is False.
            Return Archivio.Tables(Tabella.TableName).Rows.Count
        End Function
    End Class

    Public Class DatiMaterialiTableAdapter
        Inherits ArchivioTableAdapter

        ''' <summary>
        ''' Each Fill only fixes the typed table. Its TableName decides which table of the file is
        ''' copied.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DtsMateriali.DatiMaterialiDataTable) As Integer
            Return RiempieTabella(dataTable)
        End Function
    End Class

    Public Class NomiMaterialiTableAdapter
        Inherits ArchivioTableAdapter

        Public Function Fill(ByVal dataTable As DtsMateriali.NomiMaterialiDataTable) As Integer
            Return RiempieTabella(dataTable)
        End Function
    End Class

    Public Class TipoTrattamentoTableAdapter
        Inherits ArchivioTableAdapter

        Public Function Fill(ByVal dataTable As DtsMateriali.TipoTrattamentoDataTable) As Integer
            Return RiempieTabella(dataTable)
        End Function
    End Class

    Public Class EffettoDatiGeneraliTableAdapter
        Inherits ArchivioTableAdapter

        Public Function Fill(ByVal dataTable As DtsMateriali.EffettoDatiGeneraliDataTable) As Integer
            Return RiempieTabella(dataTable)
        End Function
    End Class

    Public Class EffettoDatiNumericiTableAdapter
        Inherits ArchivioTableAdapter

        Public Function Fill(ByVal dataTable As DtsMateriali.EffettoDatiNumericiDataTable) As Integer
            Return RiempieTabella(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Only holds settings and adapter references as plain properties; nothing shown here reads
    ''' them.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As IDbConnection
        Public Property DatiMaterialiTableAdapter As DatiMaterialiTableAdapter
        Public Property NomiMaterialiTableAdapter As NomiMaterialiTableAdapter
        Public Property TipoTrattamentoTableAdapter As TipoTrattamentoTableAdapter
        Public Property EffettoDatiGeneraliTableAdapter As EffettoDatiGeneraliTableAdapter
        Public Property EffettoDatiNumericiTableAdapter As EffettoDatiNumericiTableAdapter

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class

End Namespace
