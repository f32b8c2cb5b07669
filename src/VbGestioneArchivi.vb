''' <summary>
''' CaricaDati is the loading entry point and delegates to CaricaDatiMateriali, which builds two
''' 13-entry arrays where Cod(i) is the code for material name Nome(i).
''' </summary>
Friend Module VbGestioneArchivi
    '********* Caricamento dei dati ************
    Friend Sub CaricaDati()
        CaricaDatiMateriali()


    End Sub

    Private Sub CaricaDatiMateriali()
        Dim Nome() As String = {" Fe 360", "Fe 490", " Fe 590", "Fe 690", _
                  "C 25", " C 35", "C 40", "C 45", " C 60", "35 CrMo 4", "42 CrMo 4", _
                  "39 NiCrMo 3", "30 NiCrMo 12"}
        Dim Cod() As String = {"F01", "F02", "F03", "F04", "C01", "C02", "C03", "C04", "C05", _
                "C06", "C07", "C08", "C09"}
        Dim i As Integer


        For i = 0 To Nome.Count - 1

        Next i


    End Sub

End Module
