Public Class FrmMdiInizio


    Private Sub MdiInizio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Mette a posto background controllo per controllo 
        For Each forma As Windows.Forms.Control In Me.Controls
            ' DirectCast throws for every control that is not the MDI client, so only the MDI area
            ' takes the form's back color.
            Try              'Se è una MDI ridimension
                DirectCast(forma, System.Windows.Forms.MdiClient).BackColor = Me.BackColor
            Catch ex As Exception
            End Try
        Next

        'Stato della barra di stato
        BarraStato.Panels("Data").Text = Date.Today.ToShortDateString()

        FrmGrafico.MdiParent = Me

        FrmScegliMateriale.ShowDialog()
    End Sub

   

    ''' <summary>
    ''' End stops the process at once, without closing forms or raising their closing events.
    ''' </summary>
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click, MnuFine.Click
        End
    End Sub

    Private Sub CmdMateriali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMateriali.Click
        FrmScegliMateriale.ShowDialog()
    End Sub


    Private Sub CmdGoodmann_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdGoodmann.Click, CmdWohler.Click, _
                                                                              CmdHaigh.Click, MnuGraficoGoodmann.Click, MnuWohler.Click, MnuGraficoHaigh.Click
        ' Dispatch goes by the control's Name at run time, so renaming a button or menu item in
        ' the designer silently leaves it doing nothing.
        Select Case sender.name
            Case "CmdGoodmann", "MnuGraficoGoodmann"
                FrmGoodmann.ShowDialog()
            Case "CmdWohler", "MnuWohler"
                FrmWohler.ShowDialog()
            Case "CmdHaigh", "MnuGraficoHaigh"
                FrmHaigh.ShowDialog()
        End Select
    End Sub

    Private Sub OpzWohler_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzWohler.CheckedChanged, OpzHaigh.CheckedChanged, OpzGoodmann.CheckedChanged
        If sender.name = "OpzWohler" And sender.checked = True Then
            GbrTipoGraficoW.Visible = True
            AggiornaPuntiAssi("W")
        Else
            GbrTipoGraficoW.Visible = False
        End If
        ' Redraw only when the changed button has the focus.
        If sender.focused Then
            FrmGrafico.Grafico.Refresh()
        End If
    End Sub

    Private Function AggiornaPuntiAssi(ByVal TipoGraf As String)
        'Disegno retta per punti in media X1 (1.000) - X2 (100.000)     'NON UTILIZZARE RETTA PER 2 PERCHE' OTTENGO UNA LINEA DIRITTA PER LE 2 RETTE SOLO PER LOGARITMICA
        'Esprime numero di cicli
        Select Case TipoGraf
            ' H and G leave the axis points as they are.
            Case "H"

            Case "G"
            Case "W"
                VbAvvioFatica.PuntiAsseX = New Single() {100, 1000, 10000, 100000, 1000000, 10000000}

                'Esprime tensione minima e tensione massima su base 50 - 100 multipli
                Dim MinY, MaxY As Integer
                ' Example: rupture 450 gives MaxY 600, fatigue limit 250 gives MinY 100. The upper
                ' bound is 5, giving six lines at 100, 200 … 600.
                MaxY = TensioneMax(Strutture.DatiMateriale.TensioneRottura)
                MinY = TensioneMin(Strutture.DatiMateriale.TensioneLimitefatica)
                'L'array lo metto per primo perche poi la calcolatrice mi attribuisce un valore
                ReDim VbAvvioFatica.PuntiAsseY(((MaxY - MinY) / 100))
                'Inizio con il valore di tensione minimo che è sempre multiplo di 100 e dipende dal tipo di matereriale
                For i = 0 To VbAvvioFatica.PuntiAsseY.Count - 1           'Mi calcolo quanti punti servono in base alla differenza di tensione minma e massima
                    Dim TensioneUtile As Integer
                    TensioneUtile = MinY + i * 100
                    VbAvvioFatica.PuntiAsseY(i) = TensioneUtile  'Riempio i punti che mi saranno utili a stampare le linee che facilitano la lettura
                Next
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Rounds the rupture strength up with at least 0.8 of a step of headroom: steps of 10 below
    ''' 100, of 100 above. Example: 450 gives 4.5 + 0.8 = 5.3, ceiling 6, so 600; 45 gives 60.
    ''' </summary>
    Private Function TensioneMax(ByVal TensRottura As Single) As Integer
        Dim Tens As Single
        If TensRottura < 100 Then
            Dim TempTens As Integer = Math.Ceiling((TensRottura / 10) + 0.8)
            If TempTens - (TensRottura / 10) < 0 Then
                Tens = (TempTens + 1) * 10
            Else
                Tens = TempTens * 10
            End If
        ElseIf TensRottura < 1000 Then
            Dim TempTens As Integer = Math.Ceiling((TensRottura / 100) + 0.8)
            If TempTens - (TensRottura / 100) < 0 Then
                Tens = (TempTens + 1) * 100
            Else
                Tens = TempTens * 100
            End If
        Else
            Dim TempTens As Integer = Math.Ceiling((TensRottura / 100) + 0.8)
            If TempTens - (TensRottura / 100) < 0 Then
                Tens = (TempTens + 1) * 100
            Else
                Tens = TempTens * 100
            End If
        End If
        Return Tens
    End Function       'Torna un valore multiplo di 10/100

    Private Function TensioneMin(ByVal TensRif As Single) As Integer
        ' Ranges overlap, and the first matching Case wins: 100 returns 0, 600 and 1000 return
        ' 100, 1500 returns 300. Negative values fall to Else and return 400.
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

    Private Sub OpzLogaritmico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzLogaritmico.CheckedChanged, OpzSEmilogaritmico.CheckedChanged, OpzNormale.CheckedChanged
        FrmGrafico.Grafico.Refresh()
    End Sub

    Private Sub MnuDimensioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuDimensioni.Click, MnuRugositàSuperficiale.Click, MnuSezione.Click, MnuCorrosione.Click
        Select Case sender.name
            Case "MnuDimensioni"
                FrmEffettoDimensioneGrafico.ShowDialog()
            Case "MnuCorrosione"
                FrmEffettoCorrosioneGrafico.ShowDialog()
            Case "MnuRugositàSuperficiale"
                FrmEffettoSuperficieGrafico.ShowDialog()
            Case "MnuSezione"
                FrmEffettoSezioneGrafico.ShowDialog()
        End Select
    End Sub
End Class
