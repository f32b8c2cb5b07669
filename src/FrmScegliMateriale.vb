Public Class FrmScegliMateriale

    Friend DataBaseMateriali As String = ""
    Friend StringaConDatiMateriali As String = ""
    Friend CnDatiMateriali As OleDb.OleDbConnection
    Friend DaDatiMateriali As OleDb.OleDbDataAdapter, DaNomiMateriali As OleDb.OleDbDataAdapter

    Private Sub DBGMateriale_KeyDown(ByVal KeyCode As Integer, _
                                     ByVal Shift As Integer)

        Select Case KeyCode
            ' Enter key, character code 13.
            Case Asc(vbCr)
                Me.Close()
        End Select
    End Sub

    Private Sub FrmScegliMateriale_Load(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles MyBase.Load

        ' ClearBeforeFill is True on all three adapters, so loading again replaces the rows
        ' instead of adding to them.
        Me.DatiMaterialiTableAdapter.Fill(Me.DtsMateriali.DatiMateriali)
        Me.NomiMaterialiTableAdapter.Fill(Me.DtsMateriali.NomiMateriali)
        Me.TipoTrattamentoTableAdapter.Fill(Me.DtsMateriali.TipoTrattamento)

        ' Columns without a direction sort ascending.
        Me.BdsDatiMateriali.Sort = "NormaUNI,CodiceNomeMateriale,   DimensioneFinale Asc"


    End Sub

    Private Sub CmdChiude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiude.Click

        ' Set to 0 when closing without a choice. The designer starts it at 1.
        EtiQuadro.Text = "0"
        Me.Close()
        Me.Dispose()


    End Sub

    Private Sub CmdScegli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdScegli.Click


        Dim NomeMateriale As String = BdsDatiMateriali.Current.row.C_Nomemateriale
        Dim MaterialePrecedente As Strutture.TipoDatiMateriale = Strutture.DatiMateriale

        Try
            Strutture.DatiMateriale.CodiceDatiMateriale = BdsDatiMateriali.Current.row.CodiceDatiMateriale
            Strutture.DatiMateriale.CodiceMateriale = BdsDatiMateriali.Current.row.CodiceNomeMateriale
            Strutture.DatiMateriale.NomeMateriale = BdsDatiMateriali.Current.row.C_NomeMateriale_Trattamento
            Strutture.DatiMateriale.TensioneLimitefatica = BdsDatiMateriali.Current.row.Limitedifatica
            Strutture.DatiMateriale.TensioneRottura = BdsDatiMateriali.Current.row.caricorottura
            Strutture.DatiMateriale.TensioneSnervamento = BdsDatiMateriali.Current.row.caricosnervamento
            ' Fixed at 2,000,000 cycles for every material. AggiornaDatiCurveWohler uses it as the
            ' cycle count at the fatigue limit.
            Strutture.DatiMateriale.NumeroCicliFatica = 2000000.0
        Catch ex As Exception
            MostraErrore(ex, "Sceglie materiale")
            ' A row that cannot be read is not chosen: the earlier material stays and the window
            ' stays open.
            Strutture.DatiMateriale = MaterialePrecedente
            Exit Sub
        End Try

        FrmMdiInizio.BarraStato.Panels.Item("NomeMateriale").Text = Strutture.DatiMateriale.NomeMateriale

        Me.Close()

    End Sub

    Private Function AggiornaDatiCurveWohler() As Boolean
        Dim tensrottura As Single, tensLimiteFatica As Single, TensSnervamento As Single
        Dim NumCicliFatica As Single

        ' Cleared first, so every False return below leaves the table empty.
        DsMat.DatiCurveWohler.Clear()

        tensrottura = Strutture.DatiMateriale.TensioneRottura
        tensLimiteFatica = Strutture.DatiMateriale.TensioneLimitefatica
        TensSnervamento = Strutture.DatiMateriale.TensioneSnervamento
        NumCicliFatica = Strutture.DatiMateriale.NumeroCicliFatica

        'controllo che tutti i dati pervenuti siano diversi da zero e
        'che tensrottura sia maggiore della tens snervamento,
        'la tens snervamento sia maggiore tens limite fatica ed
        'infine che tens limite fatica non sia maggiore di tensrottura

        If tensrottura = 0 Or tensLimiteFatica = 0 Or TensSnervamento = 0 Then Return False

        'rottura <= feFatica controlla se la tensioneLimiteFatica è meggiore della TensioneRottura


        If tensrottura <= tensLimiteFatica Or tensrottura <= TensSnervamento Then
            ' Curves are built only when all three stresses are nonzero and rottura > snervamento
            ' > limite fatica.
            Return False

        'snervamento  < feFatica controlla se la tensioneLimiteFatica è meggiore della TensioneSnervamento
        ElseIf TensSnervamento <= tensLimiteFatica Then

            Return False
        End If


        'determino le tensioni massime da considerare sull asse delle ordinate nel grafico
        Dim TensMin As Integer, TensMax As Integer
        'calcolo la tensoione massima per le ordinate del diagramma delle fatica della tabella di spooner
        TensMax = TensioneMax(tensrottura)
        'calcola tensione minima delle ordinate del diagramma della tabella di spooner
        TensMin = TensioneMin(tensLimiteFatica)

        'carica l'array con la serie di porti che possono essere utilizzati come o ordinate al piede
        ReDim PuntiAsseY(CInt((TensMax - TensMin) / 100))
        Dim numpunti As Integer, valore As Integer
        ' PuntiAsseY has one slot more than the step count, so both ends are included. TensMin 100
        ' and TensMax 900 give 9 points, from 100 to 900.
        For numpunti = 0 To PuntiAsseY.Count - 1
            valore = TensMin + numpunti * 100
            PuntiAsseY(numpunti) = valore
        Next


        'calcola le grandezze che caraterizzano delle curve di wohler secondo Goodman
        'utilizando le tensioni di rottura e quella di limiteFatica trovate sulla tabella di spooner

        Dim numCurva As Integer, rowD As DataRow
        Dim Tensione As Single
        Dim LimiteFatica As Single
        Dim nd As Integer
        Dim Oligociclico As Single
        Dim NumOligo As Integer
        Dim Acost As Double

        Dim Ccost As Double

        Dim k As Integer

        Tensione = 0
        numCurva = 0
        '
        'carica i dati relativi alle curve di wohler
        Do Until Tensione >= TensSnervamento * 0.8

            ' One row per mean stress of 0, 100, 200 and so on, while below 80% of yield. A yield
            ' of 500 gives rows for 0 to 300.
            rowD = DsMat.DatiCurveWohler.NewRow

            rowD("TensRottura") = tensrottura
            rowD("TensMedia") = Tensione

            LimiteFatica = LimiteFaticaGoodmann(tensrottura, tensLimiteFatica, Tensione)
            rowD("TensAmpiezzafatica") = LimiteFatica


            ' 0 falls back to 2,000,000, the same value CmdScegli_Click stores.
            If NumCicliFatica = 0 Then NumCicliFatica = 2000000
            rowD("NumCicliFatica") = NumCicliFatica

            nd = 1000
            Oligociclico = CalcolaLimiteOligociclico(tensrottura, Tensione)
            rowD("TensAmpiezzaOligociclica") = Oligociclico
            rowD("NumCicliOligo") = nd

            'curva con rapporto R=-1 quella di wohler vera e propria
            'passa per F=1000 con ampiezza del limiteOligociclico
            'passa per F=2*10^6 con l'ampiezza di limiteFatica
            CalcolaCostantiWohler(Acost, Ccost, Oligociclico, LimiteFatica, NumCicliFatica, nd, k)
            ' Stored here, before the same variables go to the second call.
            rowD("CoeffA") = Acost
            rowD("CoeffC") = Ccost

            'curva a rapporto R=+1
            CalcolaCostantiWohler(Acost, Ccost, tensrottura, Oligociclico, nd, 1, k)
            ' Same argument pattern as the call above, with the higher stress first and its cycle
            ' count last, so this segment joins tensrottura at 1 cycle to Oligociclico at 1000
            ' cycles.
            rowD("CoeffAOligo") = Acost
            rowD("CoeffCOligo") = Ccost

            DsMat.DatiCurveWohler.Rows.Add(rowD)

            numCurva = numCurva + 1
            Tensione = numCurva * 100
        Loop

        Return True


    End Function

    Private Sub Form_Load()

        'cerca la bdati materiali
        On Error GoTo ErrFound
        Dim FileDB As String
        FileDB = Dir(DataBaseMateriali)
        If UCase$(FileDB) = UCase$("datimateriali.mdb") Then
            Exit Sub
        Else

            DataBaseMateriali = ""
            FileDB = ""
            Dim Cartella As String
            Cartella = Application.UserAppDataPath
            FileDB = Dir$(Cartella & "\datimateriali.mdb")

            'arrivato qui devo cercare i database nella subdirectory archivi
            If FileDB = "" Then
                Cartella = Cartella & "\archivi"
                FileDB = Dir$(Cartella & "\datimateriali.mdb")
            End If
            'se anche cosi non l'ho trovato devo interrompere la ricerca
            If UCase$(FileDB) = UCase$("datimateriali.mdb") Then
                DataBaseMateriali = Cartella & "\datimateriali.mdb"
                Exit Sub
            Else
                ' When the file is missing, DataBaseMateriali ends up holding the last folder
                ' searched, not a file path.
                DataBaseMateriali = Cartella
                Exit Sub
            End If
        End If
' Reached only through On Error. Every normal path leaves by Exit Sub above.
ErrFound:
        ShowError()
    End Sub

    Private Function TensioneMax(ByVal TensRottura As Single) As Integer

        Dim TensRef As Single
        If TensRottura < 100 Then
            ' Below 100 the same rounding works in tens. 85 gives Ceiling(9.3) = 10, so 100.
            Dim Decine As Integer = Math.Ceiling((TensRottura) / 10 + 0.8)
            If Decine - TensRottura / 10 < 0 Then
                TensRef = (Decine + 1) * 10
            Else
                TensRef = Decine * 10
            End If
        ElseIf TensRottura < 1000 Then
            ' Rounds up to hundreds with at least 80 of headroom. 640 gives Ceiling(7.2) = 8, so
            ' 800.
            Dim Centinaia As Integer = Math.Ceiling((TensRottura) / 100 + 0.8)
            If Centinaia - TensRottura / 100 < 0 Then
                TensRef = (Centinaia + 1) * 100
            Else
                TensRef = Centinaia * 100
            End If
        Else
            Dim Centinaia As Integer = Math.Ceiling((TensRottura) / 100 + 0.8)
            If Centinaia - TensRottura / 100 < 0 Then
                TensRef = (Centinaia + 1) * 100
            Else
                TensRef = Centinaia * 100
            End If
        End If
        Return TensRef

    End Function

    Private Function TensioneMin(ByVal TensRif As Single) As Integer

        ' The ranges share their ends and the first match wins. 100 gives 0, 1000 gives 100 and
        ' 1500 gives 300.
        Select Case TensRif
            Case 0 To 100
                Return 0
            Case 100 To 600
                Return 100
            Case 600 To 1000
                Return 100
            Case 1000 To 1500
                Return 300
            Case Else
                Return 400
        End Select


    End Function

    Private Sub CreaDataSet()
        'costruisce i comandi per ottenere i dati da access negli ODBC tables

        Dim Cm As String = ""


        Cm = "SELECT * FROM DatiMateriali"
        Dim ComandoUno As New OleDb.OleDbCommand(Cm, CnDatiMateriali)
        DaDatiMateriali.SelectCommand = ComandoUno
        ' AddWithKey brings the primary key into the table, so filling again updates matching rows
        ' instead of adding duplicates.
        DaDatiMateriali.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Cm = "SELECT * FROM NOmiMateriali"
        Dim ComandoDue As New OleDb.OleDbCommand(Cm, CnDatiMateriali)
        DaNomiMateriali.SelectCommand = ComandoDue
        DaNomiMateriali.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Cm = "SELECT * from QueDatiMateriali"
        Dim Comando As New OleDb.OleDbCommand(Cm, CnDatiMateriali)
        Dim DaQueDatiMateriali As New OleDb.OleDbDataAdapter(Comando)
        DaQueDatiMateriali.MissingSchemaAction = MissingSchemaAction.AddWithKey


        Try
            ' Opened once here so the three Fill calls share one connection instead of each
            ' opening and closing it.
            CnDatiMateriali.Open()

            Me.DaDatiMateriali.Fill(DsMateriali, "DatiMateriali")
            Me.DaNomiMateriali.Fill(DsMateriali, "NomiMateriali")
            DaQueDatiMateriali.Fill(DsMateriali, "QueDatiMateriali")
            CnDatiMateriali.Close()


        Catch ex As Exception
            CnDatiMateriali.Close()
            MostraErrore(ex, "Apre archivio materiali")
        End Try

    End Sub

    Sub AggiornaStringaConnessioneDatabase()

        Try
            ' ConnectionString cannot change while CnDatiMateriali is open. Such an error is only
            ' shown.
            CnDatiMateriali.ConnectionString = StringaConDatiMateriali

        Catch ex As Exception
            MostraErrore(ex, "Apredatabase ArcPensDip")

        End Try


    End Sub

    Sub LeggeSettaggio()
        ' preleva dal registro le variabili


        Dim Risposta As String = ""
        Dim FileDB As String = ""


        Try
            CartellaArchivi = GetSetting(RegSezione, RegApplicazione, "CartellaArchivi", "")
            DataBaseMateriali = GetSetting(RegSezione, RegApplicazione, "DatabaseArcPensDip", "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try


        If CartellaArchivi = "" Then
            Risposta = "NO"
        End If

        Dim pp = CartellaArchivi

        Const NomeDB = "DatiMaterieli.mdb"

        FileDB = UCase$(Dir$(DataBaseMateriali))

        If DataBaseMateriali = "" Or FileDB <> NomeDB.ToUpper Then Risposta = "NO"

    End Sub

    Friend Sub CambiaSettaggio()

        ' DeleteSetting drops the whole application section, so LeggeSettaggio then gets the
        ' default values of GetSetting for every key.
        Try
            ' rimuove lecposizioni dal registro di win
            DeleteSetting(RegSezione, RegApplicazione)

            Call DsMateriali.Clear()
            Call DsCalcoli.Clear()
            ' ripristina le posizioni di default
            Call LeggeSettaggio()

        Catch ex As Exception
            MostraErrore(ex, "Aggiorno settaggio")
            ' Any failure in this sequence ends the whole program with End after this message.
            MsgBox("E' necessario riavviare il programma", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "Errore nella operazione")
            End
        End Try

    End Sub

    Sub LeggeSettaggioINI()

        Dim contqualcosa As Integer
        Dim FileDB As String = ""

        'posizioni dei database
        DataBaseMateriali = GetSetting(RegSezione, RegApplicazione, "DataBaseMateriali", "")

        'verifica se DataBase Esiste
        Dim Msg As String = Dir$(DataBaseMateriali)
        If UCase$(Msg) = UCase$("DatiMateriali.mdb") Then
            ' tutto OK
        Else
            'rifare il cammino

            DataBaseMateriali = ""

            FileDB = ""
            Dim Cartella As String
            ' This searches the program folder, while Form_Load searches
            ' Application.UserAppDataPath. Both then try an archivi subfolder.
            Cartella = Application.StartupPath
            FileDB = Dir$(Cartella & "\DatiMateriali.mdb")

            'arrivato qui devo cercare i database nella subdirectory archivi
            If FileDB = "" Then
                Cartella = Cartella & "\archivi"
                FileDB = Dir$(Cartella & "\DatiMateriali.mdb")
            End If
            'se anche cosi non l'ho trovato devo interrompere la ricerca
            If UCase$(FileDB) = UCase$("DatiMateriali.mdb") Then
                DataBaseMateriali = Cartella & "\DatiMateriali.mdb"
                ' Saved only when found, so the next start passes the first check directly.
                SaveSetting(RegSezione, RegApplicazione, "DataBaseMateriali", DataBaseMateriali)
            End If
        End If

        'se non trova niente allora imposta a qualche cosa

        If DataBaseMateriali = "" Then
            If contqualcosa > 0 Then
                SaveSetting(RegSezione, RegApplicazione, "DataBaseMateriali", DataBaseMateriali)
            End If
        End If

        FileDB = ""
    End Sub

End Class
