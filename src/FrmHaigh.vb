' Draws a Haigh diagram, with alternating stress amplitude against mean stress, for the material
' in DatiMateriale and the working load in DatiLavoro, and reports the limit point and safety
' factor for the chosen load path. Each input handler writes the edited value into DatiLavoro or
' DatiMateriale and calls Grafico.Refresh, whose Paint handler runs DisegnaGrafico; the print page
' handler calls the same routine. DisegnaGrafico must set PuntiAsseX, PuntiAsseY and the XG/YG
' pixel range before it calls Xcor and Ycor, which map stresses to pixels. ControllaPosizionePunto
' keeps the latest polygon path and region in fields and replaces them on every call.
Imports System.Math
Imports System.Drawing.Drawing2D
Public Class FrmHaigh
    'zona poligona e relativi punti
    Private Poligono As Drawing2D.GraphicsPath
    Private Regione As Region
    ' intervallo area grafica 
    Private XGMin As Integer
    Private XGMax As Integer
    Private YGMin As Integer
    Private YGMax As Integer

    'punti che definiscono i vaori degli assi
    Private Pt0() As Point
    Private Pt1() As Point
    Private Pt2() As Point
    Private Pt3() As Point
    Private Pt4() As Point
    Private Pt5() As Point
    Private Pt6() As Point
    'Valori asse x ed y
    Private PuntiAsseX() As Single
    Private PuntiAsseY() As Single
    Private ValXmin As Single
    Private ValXMax As Single
    Private ValYmin As Single
    Private ValYmax As Single

    'dimensioni grafico
    Private B0 As Integer = 65, H0 As Integer = 65
    Private DeltaX As Integer = 50, DeltaY As Integer = 50
    Private DatiHaigh As New ClsDatiHaigh

    Private Sub CmdChiude_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiude.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmHaigh_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Starts with the uncorrected diagram, and the effective-safety option stays disabled
        ' until coefficients are switched on, the same rule
        ' CkCalcolaConCoefficienti_CheckedChanged applies.
        CkCalcolaConCoefficienti.Checked = False
        CKGradoSicurezzaEffettivo.Enabled = False
        ' Fills the boxes while none of them has focus, so the TextChanged handlers skip writing
        ' the values back.
        AggiornaValoriDati()
        Grafico.Refresh()

    End Sub

    Private Sub CmdMateriale_Click(sender As Object, e As EventArgs) Handles CmdMateriale.Click
        'scelta quadro TIPO MATERIALE
        FrmScegliMateriale.EtiQuadro.Text = "2"
        ' indico da quale grafico sono arrivato
        FrmScegliMateriale.ShowDialog()

        ' ShowDialog is modal, so by this point the chooser has closed and DatiMateriale holds the
        ' selected material; the boxes and the chart are reloaded from it.
        AggiornaValoriDati()
        Grafico.Refresh()
    End Sub

    ''' <summary>
    ''' Shared key handler: Ctrl plus a letter on a coefficient box opens the matching effect chart,
    ''' and Enter moves focus on. The coefficient chosen in that chart is read back from DatiLavoro
    ''' once the modal dialog closes.
    ''' </summary>
    Private Sub Tasto_Giu(sender As Object, e As KeyEventArgs) Handles MtxtFatica.KeyDown, RadioButton3.KeyDown, MtxtRottura.KeyDown, FattoreCq.KeyDown, FattoreCc.KeyDown, FattoreCd.KeyDown, FattoreCs.KeyDown, MtxtSnervamento.KeyDown, TxtMassimaLavoro.KeyDown, TxtMediaLavoro.KeyDown, TxtCicliFaticaLavoro.KeyDown, FattoreKF.KeyDown
        Dim EtiNome As String

        ' Names are read late-bound from sender, so each branch depends on the control Name
        ' strings matching exactly.
        EtiNome = sender.name

        'comado fattore correttivo corrosione
        If e.Control And e.KeyCode = Keys.C And sender.name = "FattoreCc" Then
            'scelta quadro Effetto Corrosione
            FrmEffettoCorrosioneGrafico.EtiQuadro.Text = "3"
            ' The corrosion chart is seeded with the rupture strength currently typed in
            ' MtxtRottura.
            FrmEffettoCorrosioneGrafico.TxtAsseX.Text = Me.MtxtRottura.Text
            FrmEffettoCorrosioneGrafico.ShowDialog()
            ' se ho salvato il nuovo coefficiente lo visualizzo
            Me.FattoreCc.Text = DatiLavoro.CoeffCc.ToString("0.###")
        ElseIf e.Control And e.KeyCode = Keys.D And sender.name = "FattoreCd" Then
            'scelta quadro Effetto dimensione
            FrmEffettoDimensioneGrafico.EtiQuadro.Text = "3"
            FrmEffettoDimensioneGrafico.ShowDialog()
            'gestito nel controllo fattore effetto se ho salvato il nuovo coefficiente lo visualizzo
            Me.FattoreCd.Text = DatiLavoro.CoeffCd.ToString
        ElseIf e.Control And e.KeyCode = Keys.S And sender.name = "FattoreCs" Then
            FrmEffettoSuperficieGrafico.EtiQuadro.Text = "3"
            FrmEffettoSuperficieGrafico.ShowDialog()
            'gestito nel controllo fattore effetto se ho salvato il nuovo coefficiente lo visualizzo
            Me.FattoreCs.Text = DatiLavoro.CoeffCs.ToString

        ElseIf e.Control And e.KeyCode = Keys.Q And sender.name = "FattoreCq" Then
            'scelta quadro Effetto tipo sezione
            FrmEffettoSezioneGrafico.EtiQuadro.Text = "3"
            FrmEffettoSezioneGrafico.ShowDialog()
            Me.FattoreCq.Text = DatiLavoro.CoeffCq.ToString
        End If

        ' Runs on every key press in any of these boxes, not only after a dialog, so the label
        ' always follows what DatiLavoro holds now.
        EtiCoefficienteRiduzione.Text = DatiLavoro.CoefficienteRiduzione.ToString("N3")

        Select Case e.KeyValue
            Case Keys.Enter
                If Not e.Control Then
                    ' Suppressing the key press keeps Enter from reaching the box as input.
                    e.SuppressKeyPress = True
                    ' Enter on FattoreKF jumps back to MtxtRottura; every other box passes focus
                    ' to the next control in tab order, wrapping at the end.
                    If EtiNome = "FattoreKF" Then
                        Me.MtxtRottura.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else
                    ' Ctrl+Enter is swallowed and otherwise does nothing.
                    e.SuppressKeyPress = True
                    If EtiNome = "MtxtRottura" Then
                    End If
                End If

        End Select

    End Sub

    Private Sub Controllo_Lascia(sender As Object, e As EventArgs) Handles MtxtFatica.Leave, MtxtRottura.Leave, FattoreCq.Leave, FattoreCc.Leave, FattoreCd.Leave, FattoreCs.Leave, MtxtSnervamento.Leave, TxtMediaLavoro.Leave, TxtMassimaLavoro.Leave, FattoreKF.Leave
        ' Restores the white background that Controllo_Enter replaced with light yellow to mark
        ' the box being edited.
        sender.backcolor = Color.White
    End Sub
    Private Sub Controllo_Enter(sender As Object, e As EventArgs) Handles MtxtFatica.Enter, MtxtRottura.Enter, FattoreCq.Enter, FattoreCc.Enter, FattoreCd.Enter, FattoreCs.Enter, MtxtSnervamento.Enter, TxtMediaLavoro.Enter, TxtMassimaLavoro.Enter, FattoreKF.Enter
        sender.backcolor = Color.LightYellow
    End Sub

    ''' <summary>
    ''' Copies an edited coefficient into the matching DatiLavoro property and redraws. The Focused
    ''' check limits this to user typing, so text set by AggiornaValoriDati or after a coefficient
    ''' dialog is not written back.
    ''' </summary>
    Private Sub FattoreEffetto_TextChanged(sender As Object, e As EventArgs) Handles FattoreCd.TextChanged, FattoreCc.TextChanged, FattoreCq.TextChanged, FattoreCs.TextChanged, FattoreKF.TextChanged

        Dim StrAppoggio As String
        If sender.focused Then
            Try
                MsgBar("", 0)
                StrAppoggio = sender.Text
                Select Case sender.name
                    Case "FattoreCc"
                        ' Val reads only a leading number with '.' as the decimal separator and
                        ' yields 0 for blank text, so '0.85' gives 0.85 but '0,85' gives 0.
                        DatiLavoro.CoeffCc = Val(StrAppoggio)
                    Case "FattoreCd"
                        DatiLavoro.CoeffCd = Val(StrAppoggio)
                    Case "FattoreCq"
                        DatiLavoro.CoeffCq = Val(StrAppoggio)
                    Case "FattoreCs"
                        DatiLavoro.CoeffCs = Val(StrAppoggio)
                    Case "FattoreKF"
                        DatiLavoro.CoeffKf = Val(StrAppoggio)
                End Select

            Catch ex As Exception
                MsgBar("Errore nei dati", 0)

            End Try
            ' CoefficienteRiduzione is read after the assignment, so the label and the redrawn
            ' reduced boundary reflect the new coefficient.
            EtiCoefficienteRiduzione.Text = DatiLavoro.CoefficienteRiduzione.ToString("N3")
            Grafico.Refresh()

        End If

    End Sub

    Private Sub CkCalcolaConCoefficienti_CheckedChanged(sender As Object, e As EventArgs) Handles CkCalcolaConCoefficienti.CheckedChanged, CKGradoSicurezzaEffettivo.CheckedChanged
        If sender.focused Then
            ' The effective-safety option acts only on the reduced boundary, so it is enabled only
            ' while coefficients are in use.
            If CkCalcolaConCoefficienti.Checked = False Then
                CKGradoSicurezzaEffettivo.Enabled = False
            Else
                CKGradoSicurezzaEffettivo.Enabled = True
            End If

            Grafico.Refresh()
        End If
    End Sub

    Private Sub OpzTraCom_CheckedChanged(sender As Object, e As EventArgs) Handles OpzTraCom.CheckedChanged, OpzFleRot.CheckedChanged, OpzTorAlt.CheckedChanged, CKGradoSicurezzaEffettivo.CheckedChanged
        ' Load path options and check boxes only change what DisegnaGrafico chooses, so a redraw
        ' is all they need; the Focused check skips changes made in code.
        If sender.focused Then
            Grafico.Refresh()
        End If
    End Sub

    Private Sub CkSmediaCostante_CheckedChanged(sender As Object, e As EventArgs) Handles CkSmediaCostante.CheckedChanged, OpzMinCostante.CheckedChanged, OpzRCostante.CheckedChanged, OpzMediaCostante.CheckedChanged, CkSminCostante.CheckedChanged, CkRCostante.CheckedChanged
        If sender.focused Then
            Grafico.Refresh()
        End If
    End Sub


    ''' <summary>
    ''' Stores an edited working stress or material strength and redraws, but only while the user is
    ''' typing in that box.
    ''' </summary>
    Private Sub ValoriLavoro_Materiale_TextChanged(sender As Object, e As EventArgs) Handles TxtMediaLavoro.TextChanged, TxtMassimaLavoro.TextChanged, TxtCicliFaticaLavoro.TextChanged, MtxtSnervamento.TextChanged, MtxtRottura.TextChanged, MtxtFatica.TextChanged
        If sender.focused Then
            'evito giri ripetuti
            Dim StrAppoggio As String = sender.text
            ' A box cleared or not numeric while typing reads as 0, as in the Wöhler window.
            If Not IsNumeric(StrAppoggio) Then StrAppoggio = "0"

            Select Case sender.name
                Case "TxtMassimaLavoro"
                    ' CInt rounds a fractional entry to a whole number.
                    DatiLavoro.TensioneMassima = CInt(StrAppoggio)
                Case "TxtMediaLavoro"
                    Try
                        ' This case converts the box text itself rather than the cleaned
                        ' StrAppoggio, so a blank or non-numeric mean stress raises, shows the
                        ' error and stores -1.
                        DatiLavoro.TensioneMedia = CInt(TxtMediaLavoro.Text)
                    Catch ex As Exception
                        MostraErrore(ex, "")
                        DatiLavoro.TensioneMedia = -1
                    End Try

                Case "MtxtRottura"

                    ' The text is assigned directly, leaving its conversion to the type of the
                    ' DatiMateriale property.
                    DatiMateriale.TensioneRottura = StrAppoggio
                Case "MtxtSnervamento"
                    DatiMateriale.TensioneSnervamento = StrAppoggio
                Case "MtxtFatica"
                    DatiMateriale.TensioneLimitefatica = StrAppoggio
            End Select

            ' TxtCicliFaticaLavoro has no case above, so editing it only redraws.
            Grafico.Refresh()
        End If

    End Sub

    Private Sub FrmHaigh_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        ' Xcor and Ycor scale to the current control size, so the chart is redrawn once a resize
        ' finishes.
        Me.Grafico.Refresh()
    End Sub

    Private Sub AggiornaGrafico(sender As Object, e As EventArgs) Handles MtxtSnervamento.TextChanged, MtxtRottura.TextChanged, MtxtFatica.TextChanged
        If sender.focused Then
            Grafico.Refresh()
        End If
    End Sub

    Private Sub Grafico_Paint(sender As Object, e As PaintEventArgs) Handles Grafico.Paint
        ' All drawing goes through DisegnaGrafico, which also runs for printed pages.
        DisegnaGrafico(e.Graphics)
    End Sub

    ''' <summary>
    ''' Tells whether the working point, mean TensMedia and amplitude TensAmpiezza, falls inside the
    ''' polygon Punti. The test is done in pixels: the point goes through the same Xcor and Ycor
    ''' mapping as the vertices, so both share one coordinate space and the Graphics argument plays
    ''' no part.
    ''' </summary>
    Private Function ControllaPosizionePunto(ByVal Punti() As System.Drawing.Point, ByVal Grafico As Graphics, ByVal TensAmpiezza As Integer, ByVal TensMedia As Integer) As Boolean
        Try

            ' Creare il percorso grafico, dopo aver liberato quello della chiamata precedente.
            If Poligono IsNot Nothing Then Poligono.Dispose()
            If Regione IsNot Nothing Then Regione.Dispose()
            Poligono = New Drawing2D.GraphicsPath
            ' Aggiunge il poligono al percorso.
            Poligono.AddPolygon(Punti)
            ' Definisce un oggetto Region dal percorso.
            Regione = New Region(Poligono)

            ' TensAmpiezza is an Integer parameter, so a Single amplitude arrives already rounded.
            Dim pt As New Point(Xcor(TensMedia), Ycor(TensAmpiezza))
            If Regione.IsVisible(pt) Then
                ControllaPosizionePunto = True
            Else
                ControllaPosizionePunto = False
            End If
        Catch ex As Exception
            MostraErrore(ex, "")
            ' Any failure is reported and treated as inside, so the limit calculation in
            ' DisegnaGrafico still runs.
            Return True
        End Try
    End Function
    'Attenzione Variabili in byref
    Private Sub DisegnaGrafico(ByRef Grf As Graphics)
        ' Computes the diagram from DatiMateriale and DatiLavoro and draws it on Grf: axes, guide
        ' lines, the infinite-life polygon, the reduced polygon when asked, the working point, and
        ' the limit point for the chosen load path, whose stresses and safety factor go to the
        ' labels.
        Dim StrDialogo As String = ""
        ' Clears the status bar message, which is set again only if the material data fail the
        ' check below.
        MsgBar("", 0)

        Dim fntVoce As New System.Drawing.Font("Arial", 9)
        Dim Caratt11 As New System.Drawing.Font("Arial", 10, FontStyle.Italic)
        Dim fntArial5 As New System.Drawing.Font("Arial", 5)

        'inizializzazione opzioni disegno 
        Dim cp As New Pen(Color.Blue, 2)
        cp.Width = 3

        Dim RettaTan As New Pen(Color.Red, 0)
        RettaTan.Width = 0.2
        Dim Retta As New Pen(Color.SaddleBrown, 0)
        Retta.Width = 3
        Dim RettaRot As New Pen(Color.DarkGreen, 0)
        RettaRot.Width = 3
        Dim Ass As New Pen(Color.Black, 1)
        Ass.Width = 1
        Dim AssX As New Pen(Color.Black, 1)
        AssX.Width = 2
        Dim Ray As New Pen(Color.Magenta, 0)
        Ray.Width = 3
        Dim Tratteggio As New Pen(Color.Black, 1)
        Tratteggio.Width = 1
        Dim myDashDotPattern() As Single = {7, 3, 7, 3}
        Tratteggio.DashPattern = myDashDotPattern

        Dim PoligonoF As New Pen(Color.Black, 0)
        PoligonoF.Width = 3

        ' Poligono VitaInfinita
        Dim LineaVitaInfinita As New Pen(Color.Red, 0)
        LineaVitaInfinita.Width = 2

        'Dimensioni del grafico
        Dim HGraf As Integer = Grafico.Height
        ' The control size is used for printing too, so a printed chart has the on-screen
        ' dimensions.
        Dim LGraf As Integer = Grafico.Width

        'dimensioni disponibili al grafico con spessore 
        Dim HGLoc As Integer = HGraf - H0
        Dim LGLoc As Integer = LGraf - B0

        Dim TensMedia As Single = DatiLavoro.TensioneMedia
        Dim SigmaMax As Single = DatiLavoro.TensioneMassima
        Dim SigmaMin As Single = DatiLavoro.TensioneMinima
        Dim sigmaR As Single = DatiMateriale.TensioneRottura
        Dim sigmaSnerv As Single = DatiMateriale.TensioneSnervamento
        Dim sigmaF As Single = DatiMateriale.TensioneLimitefatica

        ' On invalid material data nothing is drawn and the result labels keep their previous
        ' values.
        If Contolla_Datimateriale() = False Then
            MsgBar("Errore nei dati", 0)
            Exit Sub
        End If

        Dim CoeffCq As Single = DatiLavoro.CoeffCq
        Dim CoeffCd As Single = DatiLavoro.CoeffCd
        Dim CoeffCs As Single = DatiLavoro.CoeffCs
        Dim CoeffCc As Single = DatiLavoro.CoeffCc
        Dim CoeffKf As Single = DatiLavoro.CoeffKf
        Dim CoefficienteRiduzione As Single = DatiLavoro.CoefficienteRiduzione

        Dim sigmaR0 As Single = sigmaR / 0.84
        Dim sigmaSnerv0 As Single = sigmaSnerv / 0.84
        Dim sigmaF0 As Single = sigmaF / 0.84
        Dim sigmaF0Rid As Single = sigmaF0 * CoefficienteRiduzione

        'Calcolo punto E 
        Dim Xe1 As Single = sigmaR0 * (sigmaSnerv0 - sigmaF0) / (sigmaR0 - sigmaF0)
        Dim Ye1 As Single = sigmaR0 * (sigmaSnerv0 - sigmaF0Rid) / (sigmaR0 - sigmaF0Rid)

        Dim sigmaR0Tor As Single = sigmaR * 0.52 / 0.84
        Dim sigmaSnerv0Tor As Single = sigmaSnerv * 0.52 / 0.84
        Dim sigmaF0Tor As Single = sigmaF * 0.52 / 0.84

        '  calcolo coordinate del punto A:INTERSEZ ZONA ERRORE CON CURVA LIMITE
        ' prolungamento linea snervamento 
        Dim XA, YA, YB, XC, YC As Single

        ' Point A, where the Goodman line σa = σf − (σf/σR)·σm meets the yield line σa = σy − σm.
        ' With σR 500, σy 350 and σf 250: XA = (250 − 350)/(0.5 − 1) = 200 and YA = 150.
        XA = (sigmaF - sigmaSnerv) / ((sigmaF / sigmaR) - 1)
        YA = -XA + sigmaSnerv
        'Calcolo punto finale asse X
        XC = sigmaF - sigmaSnerv
        YC = sigmaF


        'Calcolo coefficiente angolare della retta limite
        Dim m2 As Single
        YB = sigmaF

        ' Slope of the unreduced Goodman line, −0.5 in the example.
        m2 = -YB / sigmaR

        'Calcolo tensione alternata limite ridotta = σf,rid
        Dim Yp As Single
        ' With coefficient 0.8 the reduced fatigue limit Yp is 200.
        Yp = sigmaF * CoefficienteRiduzione

        'Calcolo punti frontiera di vita infinita con coefficienti di riduzione
        Dim mCD As Single
        Dim XD, YD As Single
        Dim Xsx, Ysx As Single
        Dim XT, YT As Single

        ' The reduced line σa = Yp + mCD·σm meets the tensile yield line at D and the compressive
        ' one at (Xsx, Ysx). Example: mCD = −0.4, XD = 150/0.6 = 250, YD = 100, Xsx = 150/(−1.4) ≈
        ' −107, Ysx ≈ 243.
        mCD = -Yp / sigmaR
        XD = (sigmaSnerv - Yp) / (mCD + 1)
        YD = -XD + sigmaSnerv
        Xsx = (sigmaSnerv - Yp) / (mCD - 1)
        Ysx = Xsx + sigmaSnerv
        ' YT stays 0 unless the clamp below applies, and the drawing code uses YT > 0 to tell the
        ' two shapes apart.
        XT = 0
        YT = 0

        ' Left of the axis the reduced line rises; if it passes σf before reaching the yield line,
        ' the boundary is cut at σf, adding T on the reduced line and moving the left corner to C.
        ' With coefficient 0.9: Yp = 225, Ysx ≈ 264 ≥ 250, so XT = 25/(−0.45) ≈ −56 and Xsx =
        ' −100.
        If Ysx >= sigmaF Then
            YT = sigmaF
            XT = (YT - Yp) / mCD
            Ysx = YT
            Xsx = Ysx - sigmaSnerv
        End If

        Dim XLimite As Single = sigmaR * (sigmaSnerv - sigmaF) / (sigmaR - sigmaF)

        ReDim PuntiAsseX(1)
        ReDim PuntiAsseY(1)


        ' σm spans ±1.2σR and σa runs from −0.1σf to 1.3σR, giving −600..600 and −25..650 in the
        ' example.
        PuntiAsseX(0) = -sigmaR * 1.2
        PuntiAsseX(1) = sigmaR * 1.2
        PuntiAsseY(0) = -sigmaF * 0.1
        PuntiAsseY(1) = sigmaR * 1.3

        XGMin = 0
        XGMax = LGLoc
        YGMin = 0
        YGMax = HGLoc


        'Disegno
        Grf.TranslateTransform(DeltaX, (HGraf - DeltaY))
        Grf.ScaleTransform(1, -1)

        Dim sp1 As New Point(0, 0)
        Dim sp2 As New Point(LGLoc, HGLoc)
        Dim areaGraf As New Rectangle(sp1, sp2)
        ' Frames the plotting area; the Point sp2 is taken as its size, LGLoc by HGLoc.
        Grf.DrawRectangle(Pens.Green, areaGraf)


        'linea asse X
        Dim pX1, pX2, PY1, PY2 As Single

        ' The σm axis stops at 97% of its range on both sides, so it ends inside the frame.
        pX1 = Xcor(PuntiAsseX(0) * 0.97)
        PY1 = Ycor(0)
        pX2 = Xcor(PuntiAsseX(1) * 0.97)
        PY2 = Ycor(0)


        ReDim Pt0(1)
        Pt0(0) = New System.Drawing.Point(pX1, PY1)
        Pt0(1) = New System.Drawing.Point(pX2, PY2)
        Grf.DrawLine(AssX, Pt0(0), Pt0(1))
        'linea y asse Y
        pX1 = Xcor(0)
        PY1 = Ycor(PuntiAsseY(0) * 0.97)
        pX2 = Xcor(0)
        PY2 = Ycor(PuntiAsseY(1))

        ReDim Pt0(1)
        Pt0(0) = New System.Drawing.Point(pX1, PY1)
        Pt0(1) = New System.Drawing.Point(pX2, PY2)
        Grf.DrawLine(AssX, Pt0(0), Pt0(1))

        'Punti triangolo
        ReDim Pt0(2)
        ' Dashed rays σa = |σm| from the origin, the lines labelled R=0 and R=-∞ further down.
        Pt0(0) = New Point(Xcor(-sigmaR * 0.8), Ycor(sigmaR * 0.8))
        Pt0(1) = New Point(Xcor(0), Ycor(0))
        Pt0(2) = New Point(Xcor(sigmaR * 0.8), Ycor(sigmaR * 0.8))
        Grf.DrawLines(Tratteggio, Pt0)

        'Punti zona errore 

        ReDim Pt0(2)
        ' Thin red triangle |σm| + σa = σR.
        Pt0(0) = New Point(Xcor(-sigmaR), Ycor(0))
        Pt0(1) = New Point(Xcor(0), Ycor(sigmaR))
        Pt0(2) = New Point(Xcor(sigmaR), Ycor(0))
        'zona al limite snervamento
        Grf.DrawLines(RettaTan, Pt0)

        ' Yield lines σa = σy − |σm| between C and A, peaking at σy on the σa axis.
        Pt0(0) = New Point(Xcor(XC), Ycor(YC))
        Pt0(1) = New Point(Xcor(0), Ycor(sigmaSnerv))
        Pt0(2) = New Point(Xcor(XA), Ycor(YA))
        Grf.DrawLines(RettaTan, Pt0)

        ' Unreduced infinite-life boundary as an open polyline from −σy to +σy on the σm axis, in
        ' the example (−350,0), (−100,250), (0,250), (200,150), (350,0); ControllaPosizionePunto
        ' closes the same points into a region.
        Dim PuntiVitaInfinita(4) As Point
        PuntiVitaInfinita(0) = New Point(Xcor(-sigmaSnerv), Ycor(0))
        PuntiVitaInfinita(1) = New Point(Xcor(XC), Ycor(YC))
        PuntiVitaInfinita(2) = New Point(Xcor(0), Ycor(sigmaF))
        PuntiVitaInfinita(3) = New Point(Xcor(XA), Ycor(YA))
        PuntiVitaInfinita(4) = New Point(Xcor(sigmaSnerv), Ycor(0))
        'parte curva zona vita infinita
        Grf.DrawLines(PoligonoF, PuntiVitaInfinita)

        ' Working amplitude σa = σmax − σm, so σmax 200 and σm 100 give 100.
        Dim SgamCorr As Single = SigmaMax - TensMedia

        'parte curva zona vita infinita con coefficienti riduzione
        If CkCalcolaConCoefficienti.Checked = True And CoefficienteRiduzione < 1 Then
            Dim PuntiFinali() As Point

            If YT > 0 Then
                ReDim PuntiFinali(4)
                PuntiFinali(0) = New Point(Xcor(-sigmaSnerv), Ycor(0))
                PuntiFinali(1) = New Point(Xcor(Xsx), Ycor(Ysx))
                PuntiFinali(2) = New Point(Xcor(XT), Ycor(YT))
                PuntiFinali(3) = New Point(Xcor(XD), Ycor(YD))
                PuntiFinali(4) = New Point(Xcor(sigmaSnerv), Ycor(0))
                Grf.DrawLines(Ray, PuntiFinali)

            Else
                ReDim PuntiFinali(3)
                PuntiFinali(0) = New Point(Xcor(-sigmaSnerv), Ycor(0))
                PuntiFinali(1) = New Point(Xcor(Xsx), Ycor(Ysx))
                PuntiFinali(2) = New Point(Xcor(XD), Ycor(YD))
                PuntiFinali(3) = New Point(Xcor(sigmaSnerv), Ycor(0))
                Grf.DrawLines(Ray, PuntiFinali)

            End If

            ControllaPosizionePunto(PuntiFinali, Grf, SgamCorr, TensMedia)

            ReDim Pt0(1)
            Pt0(0) = New Point(Xcor(XD), Ycor(YD))
            Pt0(1) = New Point(Xcor(sigmaR), Ycor(0))
            ' Thin continuation of the reduced line from D down to σR on the σm axis.
            Grf.DrawLine(RettaTan, Pt0(0), Pt0(1))

        Else
            ControllaPosizionePunto(PuntiVitaInfinita, Grf, SgamCorr, TensMedia)

        End If


        ' disegna sgamm a SgamCorr 
        If TensMedia <> 0 Then
            If SigmaMax > TensMedia Then
                ReDim Pt0(2)
                Pt0(0) = New Point(Xcor(0), Ycor(SgamCorr))
                Pt0(1) = New Point(Xcor(TensMedia), Ycor(SgamCorr))
                Pt0(2) = New Point(Xcor(TensMedia), Ycor(0))
                Grf.DrawLines(RettaTan, Pt0)
            Else
                Dim newX As Single
                Dim newY As Single
                newX = TensMedia
                newY = -sigmaF / sigmaR * TensMedia + sigmaF
                If newX > XA Then
                    newY = -newX + sigmaSnerv
                End If
                ReDim Pt0(1)
                Pt0(0) = New Point(Xcor(TensMedia), Ycor(0))
                Pt0(1) = New Point(Xcor(newX), Ycor(newY))
                Grf.DrawLines(RettaTan, Pt0)
            End If

        End If

        'Calcolo tutto 
        Dim SgemC As Single = 0
        Dim SgamC As Single = 0
        Dim RC As Single = 0

        'disegno retta limite per sgamm e sgmed + coefficienti correttivi

        If SigmaMax > TensMedia And ControllaPosizionePunto(PuntiVitaInfinita, Grf, SgamCorr, TensMedia) = True Then


            ' The reduced line Yp + mCD·σm and the corner XD take the place of σf, m2 and XA only
            ' when all three conditions hold.
            If CKGradoSicurezzaEffettivo.Checked = True And CkCalcolaConCoefficienti.Checked = True And CoefficienteRiduzione < 1 Then
                If OpzMediaCostante.Checked = True Then
                    ' Constant mean puts the limit straight above σm. Example with σm 100,
                    ' amplitude 100, Yp 200 and mCD −0.4: SgamC = 160 and RC = 1.6.
                    SgemC = TensMedia
                    SgamC = mCD * SgemC + Yp
                    If SgemC > XD Then
                        SgamC = (-SgemC + sigmaSnerv)
                    End If
                    RC = SgamC / SgamCorr
                    ReDim Pt0(1)
                    Pt0(0) = New Point(Xcor(TensMedia), Ycor(0))
                    Pt0(1) = New Point(Xcor(SgemC), Ycor(SgamC))
                    Grf.DrawLines(RettaRot, Pt0)

                ElseIf OpzRCostante.Checked = True Then
                    ' Constant ratio follows the ray from the origin through the working point,
                    ' with slope σa/σm, which meets the reduced line at Yp/(slope − mCD); slope 1
                    ' gives 200/1.4 ≈ 143 and RC ≈ 1.43. Past XD the ray meets the yield line at
                    ' σy/(1 + slope).
                    Dim mSgamMCorr As Single = (SgamCorr / TensMedia)
                    SgemC = Yp / (mSgamMCorr - mCD)

                    If SgemC > XD Then
                        SgemC = sigmaSnerv / (1 + SgamCorr / TensMedia)
                    End If
                    SgamC = SgemC * mSgamMCorr
                    ReDim Pt0(1)
                    Pt0(0) = New Point(Xcor(0), Ycor(0))
                    Pt0(1) = New Point(Xcor(SgemC), Ycor(SgamC))
                    Grf.DrawLines(cp, Pt0)
                    RC = SgamC / SgamCorr

                ElseIf OpzMinCostante.Checked = True Then
                    ' Constant minimum keeps σmin = σm − σa fixed, so the path is the 45° line σa
                    ' = σm − σmin, and SgamMCorr equals −σmin. Past XD this line meets the yield
                    ' line at (σy − SgamMCorr)/2.
                    Dim SgamMCorr As Single = SgamCorr - TensMedia
                    SgemC = (Yp - SgamMCorr) / (1 - mCD)
                    If SgemC > XD Then
                        SgemC = (sigmaSnerv + TensMedia - SgamCorr) / 2
                    End If
                    SgamC = SgemC + SgamMCorr
                    RC = SgamC / SgamCorr
                    ReDim Pt0(1)
                    ' The path starts on the σm axis at σmin.
                    Pt0(0) = New Point(Xcor(TensMedia - SgamCorr), Ycor(0))
                    Pt0(1) = New Point(Xcor(SgemC), Ycor(SgamC))
                    Grf.DrawLines(Retta, Pt0)
                End If

            Else
                ' Same three paths against the unreduced line; with σm 100 and amplitude 100,
                ' constant mean gives SgamC = 200 and RC = 2.
                If OpzMediaCostante.Checked = True Then
                    SgemC = TensMedia
                    SgamC = m2 * SgemC + YB
                    If SgemC > XA Then
                        SgamC = (-SgemC + sigmaSnerv)
                    End If
                    RC = SgamC / SgamCorr
                    ReDim Pt0(1)
                    Pt0(0) = New Point(Xcor(TensMedia), Ycor(0))
                    Pt0(1) = New Point(Xcor(SgemC), Ycor(SgamC))
                    Grf.DrawLines(RettaRot, Pt0)

                ElseIf OpzRCostante.Checked = True Then
                    Dim m As Single = SigmaMin / SigmaMax
                    ' The ray from the origin meets σa = σf + m2·σm at σf/(slope + σf/σR), which
                    ' for slope 1 is 250/1.5 ≈ 167.
                    SgemC = sigmaF / (SgamCorr / TensMedia + sigmaF / sigmaR)
                    If SgemC > XA Then
                        SgemC = sigmaSnerv / (1 + SgamCorr / TensMedia)
                    End If
                    SgamC = SgemC * SgamCorr / TensMedia
                    ReDim Pt0(1)
                    Pt0(0) = New Point(Xcor(0), Ycor(0))
                    Pt0(1) = New Point(Xcor(SgemC), Ycor(SgamC))
                    Grf.DrawLines(cp, Pt0)

                ElseIf OpzMinCostante.Checked = True Then
                    ' The 45° path through σmin meets the Goodman line at (σf − σmin)/(1 + σf/σR),
                    ' also ≈ 167 when σmin is 0.
                    SgemC = (sigmaF + TensMedia - SgamCorr) / (1 + sigmaF / sigmaR)
                    If SgemC > XA Then
                        SgemC = (sigmaSnerv + TensMedia - SgamCorr) / 2
                    End If
                    SgamC = SgemC + SgamCorr - TensMedia
                    ReDim Pt0(1)
                    Pt0(0) = New Point(Xcor(TensMedia - SgamCorr), Ycor(0))
                    Pt0(1) = New Point(Xcor(SgemC), Ycor(SgamC))
                    Grf.DrawLines(Retta, Pt0)
                End If
                ' RC is set here once for all three unreduced paths.
                RC = SgamC / SgamCorr

            End If
        End If

        ' N0 and N2 format with the current culture's group and decimal separators.
        EtiTensAmpiezzaE.Text = SgamC.ToString("N0")
        EtiTensMediaE.Text = SgemC.ToString("N0")
        EtiTensAmpiezzaLavoro.Text = SgamCorr.ToString("N0")
        EtiGradoSicurezza.Text = RC.ToString("N2")

        'Disegno etichette assi
        Grf.ScaleTransform(1, -1)

        Dim sf As New StringFormat()
        Dim s As String
        Dim rect As New RectangleF()
        sf.Alignment = StringAlignment.Near
        rect.Height = 30
        rect.Y = -Ycor(sigmaR * 1.2)
        rect.X = Xcor(0)
        rect.Width = 65
        Grf.DrawString("σa", Caratt11, Brushes.Black, rect, sf)

        rect.Height = 30
        ' A text box hangs below its top edge, so a top at logical 3 puts the σm label just under
        ' the axis.
        rect.Y = -Ycor(3)
        rect.X = Xcor(sigmaR * 1.08)
        rect.Width = 65
        Grf.DrawString("σmed", Caratt11, Brushes.Black, rect, sf)

        rect.Height = 30
        rect.Y = -Ycor(sigmaF * 1.05)
        rect.X = Xcor(0)
        rect.Width = 65
        ' σf is printed beside its level on the σa axis.
        Grf.DrawString(sigmaF.ToString, Caratt11, Brushes.Black, rect, sf)


        rect.Y = -Ycor(sigmaSnerv)
        rect.X = Xcor(sigmaSnerv)
        rect.Width = 70
        Grf.DrawString("R=0", Caratt11, Brushes.Black, rect, sf)

        rect.Width = 90
        rect.X = Xcor(-sigmaSnerv * 0.95)
        Grf.DrawString("R=-∞", Caratt11, Brushes.Black, rect, sf)


        ' A is right-aligned in a 20-pixel box that starts at point A.
        sf.Alignment = StringAlignment.Far
        rect.Y = -Ycor(YA * 1.05)
        rect.X = Xcor(XA)
        rect.Width = 20
        Grf.DrawString("A", Caratt11, Brushes.Black, rect, sf)
        rect.Height = 30
        rect.Width = 65
        sf.Alignment = StringAlignment.Near
        ' σR is labelled on the σa axis and near both ends of the σm axis, just inside ±σR.
        s = sigmaR.ToString

        rect.Y = -Ycor(sigmaR * 1.1)
        rect.X = Xcor(0)

        Grf.DrawString(s, Caratt11, Brushes.Black, rect, sf)

        rect.Y = -Ycor(3)
        rect.X = Xcor(-sigmaR * 1.05)

        Grf.DrawString(s, Caratt11, Brushes.Black, rect, sf)

        rect.X = Xcor(sigmaR * 0.95)

        Grf.DrawString(s, Caratt11, Brushes.Black, rect, sf)


        rect.Y = -Ycor(sigmaSnerv * 1.05)
        rect.X = Xcor(5)
        ' σy gets the same three labels as σR.
        s = sigmaSnerv.ToString

        Grf.DrawString(s, Caratt11, Brushes.Black, rect, sf)

        rect.Y = -Ycor(3)
        rect.X = Xcor(-sigmaSnerv * 1.05)
        Grf.DrawString(s, Caratt11, Brushes.Black, rect, sf)

        rect.X = Xcor(sigmaSnerv * 0.94)

        Grf.DrawString(s, Caratt11, Brushes.Black, rect, sf)
        ' Fonts, pens and the StringFormat are created for each draw and released here, while Grf
        ' stays with the caller.
        For Each Risorsa As IDisposable In New IDisposable() {fntVoce, Caratt11, fntArial5, cp, RettaTan, Retta, RettaRot, Ass, AssX, Ray, Tratteggio, PoligonoF, LineaVitaInfinita, sf}
            Risorsa.Dispose()
        Next

    End Sub

    ''' <summary>
    ''' Linear map from a σm value to a pixel x within XGMin..XGMax, using the range in PuntiAsseX.
    ''' With −600..600 over 700 pixels, Xcor(0) = 350 and Xcor(500) = 700·1100/1200 ≈ 641.7,
    ''' returned as 642.
    ''' </summary>
    Private Function Xcor(ByVal ValoreCorrente As Single) As Integer
        'Converte la coordinata X logica in coordinata X fisica
        Dim XPunMin As Single = PuntiAsseX.Min
        Dim XPunMax As Single = PuntiAsseX.Max

        Dim XValMin As Single = ValoreCorrente
        Dim XGLoc As Integer = XGMax - XGMin

        ' Values beyond the axis range are pinned to its ends, so off-scale points land on the
        ' frame.
        If XValMin > XPunMax Then XValMin = XPunMax
        If XValMin < XPunMin Then XValMin = XPunMin
        Try
            ' If the result cannot be converted to Integer, the error is shown and 0 is returned.
            Return XGMin + XGLoc * (XValMin - XPunMin) / (XPunMax - XPunMin)
        Catch ex As Exception
            MostraErrore(ex, "")
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Same mapping for σa within YGMin..YGMax. With −25..650 over 400 pixels, Ycor(0) = 400·25/675
    ''' ≈ 14.8, returned as 15, so the σm axis sits 15 pixels above the bottom of the frame.
    ''' </summary>
    Private Function Ycor(ByVal ValoreCorrente As Single) As Integer

        ' converte la coordinata Y logica in coordinata Y fisica

        Dim YPunMin As Single
        Dim YPunMax As Single
        Dim YValMin As Single
        Dim YGLoc As Integer

        YPunMin = PuntiAsseY.Min
        YPunMax = PuntiAsseY.Max
        YValMin = ValoreCorrente
        YGLoc = YGMax - YGMin
        If YValMin > YPunMax Then YValMin = YPunMax
        If YValMin < YPunMin Then YValMin = YPunMin

        Try
            Return YGMin + YGLoc * (YValMin - YPunMin) / (YPunMax - YPunMin)
        Catch ex As Exception
            MostraErrore(ex, "")
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Draws the chart on the graphics of a print page, then disposes that graphics object.
    ''' </summary>
    Private Sub StampaDiagramma(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim Grafico As Graphics = e.Graphics
            DisegnaGrafico(Grafico)
            Grafico.Dispose()

        Catch ex As Exception
            MostraErrore(ex, "Stampa Documento")
        End Try

    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        Dim Dialogo As New ClsPrintPreviewDialogSelectPrinter
        Dim stampante As New System.Windows.Forms.PrintPreviewDialog
        Dim Stamp As New Font("Microsoft Sans Serif", 15)

        ' The page is set to landscape before the preview is shown.
        StampaDocumento.DefaultPageSettings.Landscape = True

        With StampaDocumento
            ' Removing the handler before adding it keeps one PrintPage subscription however many
            ' times Stampa is clicked.
            RemoveHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            AddHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            .DefaultPageSettings = StampaDocumento.DefaultPageSettings
            .DefaultPageSettings.PrinterSettings = StampaDocumento.PrinterSettings
            .PrintController = StampaDocumento.PrintController
            .DefaultPageSettings.PrinterSettings.FromPage = 0
            .DefaultPageSettings.PrinterSettings.ToPage = 1000

        End With

        Try
            ' The preview renders StampaDocumento, which raises PrintPage and so calls
            ' StampaDocumento_StampaPagina.
            Dialogo.Document = StampaDocumento
            Dialogo.ShowDialog()
        Catch ex As Exception
            MostraErrore(ex, "Stampa")
        End Try
        Dialogo.Dispose()
        stampante.Dispose()
        Stamp.Dispose()
    End Sub

    Private Sub StampaDocumento_StampaPagina(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            ' The page gets the chart at the on-screen control size, offset from the page graphics
            ' origin by DeltaX and by the control height less DeltaY.
            DisegnaGrafico(e.Graphics)

        Catch ex As Exception
            MostraErrore(ex, "Stampa Effetto dimensionale")

        End Try

    End Sub

    ''' <summary>
    ''' Shows the DatiLavoro coefficients and stresses and the DatiMateriale strengths. The material
    ''' boxes are cleared first and refilled only with positive values, so a strength of 0 leaves
    ''' its box blank instead of keeping the previous material's value.
    ''' </summary>
    Private Sub AggiornaValoriDati()

        MtxtSnervamento.Text = ""
        MtxtFatica.Text = ""
        MtxtRottura.Text = ""

        Try
            FattoreCc.Text = DatiLavoro.CoeffCc.ToString
            FattoreCd.Text = DatiLavoro.CoeffCd.ToString
            FattoreCs.Text = DatiLavoro.CoeffCs.ToString
            FattoreCq.Text = DatiLavoro.CoeffCq.ToString
            FattoreKF.Text = DatiLavoro.CoeffKf.ToString
            EtiCoefficienteRiduzione.Text = DatiLavoro.CoefficienteRiduzione.ToString("N3")

        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        EtiNomeMateriale.Text = DatiMateriale.NomeMateriale
        ' A fatigue cycle count of zero or less is replaced with 2000000.
        If DatiMateriale.NumeroCicliFatica <= 0 Then DatiMateriale.NumeroCicliFatica = 2000000
        If DatiMateriale.TensioneRottura > 0 Then MtxtRottura.Text = DatiMateriale.TensioneRottura.ToString.Trim
        If DatiMateriale.TensioneSnervamento > 0 Then MtxtSnervamento.Text = DatiMateriale.TensioneSnervamento.ToString.Trim
        If DatiMateriale.TensioneLimitefatica > 0 Then MtxtFatica.Text = DatiMateriale.TensioneLimitefatica.ToString.Trim

        If DatiLavoro.TensioneMedia > 0 Then
            TxtMediaLavoro.Text = DatiLavoro.TensioneMedia.ToString.Trim

        Else
            ' A non-positive mean stress is shown as 0, while a non-positive maximum stress leaves
            ' its box blank.
            TxtMediaLavoro.Text = 0
        End If

        If DatiLavoro.TensioneMassima > 0 Then
            TxtMassimaLavoro.Text = DatiLavoro.TensioneMassima.ToString.Trim
        Else
            TxtMassimaLavoro.Text = ""

        End If

    End Sub

    Private Function CalcolaPuntoE(ByRef Xe As Single, ByRef YE As Single) As Boolean

    End Function

End Class
