' Draws a Wöhler fatigue chart for a material and places a user's working condition on it. The
' rupture, yield and fatigue-limit stresses build one curve per mean stress in the DatiCurveWohler
' table, and the working stress or cycle count goes into a single row of DatiCalcolati. Input
' handlers copy text-box values into the shared DatiMateriale and DatiLavoro objects, then call
' Grafico.Refresh. The Paint handler draws the material curves, recomputes DatiCalcolati through
' AggiornaDatiCurveCalcolo and draws the working curves and point, so every repaint is also a
' recalculation. AggiornaDatiCurveWohler must run before painting because it fills the curve table
' and the Y-axis marks PuntiAsseY that the drawing reads. Labels bound to DatiCalcolati show the
' results, and printing reuses the same drawing routine.
Imports System.Drawing.Printing
Public Class FrmWohler

    ''' <summary>
    ''' Margins in pixels taken from the chart control's width and height to size the plotting
    ''' frame; for an 800 by 500 control the frame is 690 by 430.
    ''' </summary>
    Private B0 As Integer = 110
    Private H0 As Integer = 70
    ''' <summary>
    ''' Offset of the chart origin from the control's left and bottom edges. With B0 at 110 and
    ''' DeltaX at 60 the frame leaves 50 pixels on the right, where the mean-stress labels and the
    ''' rotated right-hand title go; H0 at 70 and DeltaY at 60 leave 10 pixels above it.
    ''' </summary>
    Private DeltaX As Integer = 60
    Private DeltaY As Integer = 60

    Private Sub CmdChiude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiude.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The order matters: the X marks must exist before any drawing, the option flag and radio
    ''' button select stress-driven mode before values are loaded, and AggiornaDatiCurveWohler fills
    ''' the curve table and PuntiAsseY that the Refresh paint reads.
    ''' </summary>
    Private Sub FrmWohler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seven cycle-count marks spanning 100 to 20,000,000; the drawing uses the minimum and
        ' maximum as the X range and the interior marks as vertical grid lines.
        ReDim PuntiAsseX(6)
        PuntiAsseX(0) = 100
        PuntiAsseX(1) = 1000
        PuntiAsseX(2) = 10000
        PuntiAsseX(3) = 100000
        PuntiAsseX(4) = 1000000
        PuntiAsseX(5) = 10000000
        PuntiAsseX(6) = 20000000

        Call InizializzaBinding()

        DatiLavoro.OpzioneTensioneMassima = True '   una tensione massima applicata
        OptTensione.Checked = True
        ' Writing the text boxes here raises their TextChanged handlers; because the boxes are not
        ' focused those handlers leave DatiMateriale alone but still rebuild the curves.
        Call AggiornaValoriDati()
        Call AggiornaDatiCurveWohler()
        Grafico.Refresh()
        MtxtRottura.Focus()
    End Sub
    ''' <summary>
    ''' Binds the mean-stress combo to the curve table and each result label to a column of
    ''' DatiCalcolati, so the labels follow the single row that AggiornaDatiCurveCalcolo rebuilds on
    ''' every repaint. The N3 format gives three decimals for the reduction coefficient; N0 gives
    ''' whole numbers for stresses and cycle counts.
    ''' </summary>
    Private Sub InizializzaBinding()
        CmbCKTensioniMedie.DisplayMember = "TensMedia"
        CmbCKTensioniMedie.ValueMember = "TensMedia"
        CmbCKTensioniMedie.DataSource = DsMat.DatiCurveWohler
        Try

            ' Adding a second Text binding to the same control throws, so this must run only once;
            ' any failure is reported and the bindings after it are skipped.
            EtiCoeffA.DataBindings.Add("Text", DsMat.Tables("DatiCalcolati"), "CoeffALav", True)
            EtiCoeffC.DataBindings.Add("Text", DsMat.DatiCalcolati, "CoeffCLav", True)
            EtiCoefficienteRiduzione.DataBindings.Add("Text", DsMat.DatiCalcolati, "CoefficienteRiduzione", True, DataSourceUpdateMode.OnValidation, Nothing, "N3")
            EtiNumCicliFaticaLavoro.DataBindings.Add("Text", DsMat.DatiCalcolati, "NUmCicliLavoro", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiNUmCicliOligo.DataBindings.Add("Text", DsMat.DatiCalcolati, "NUmCicliOligo", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiTensAmpiezzaFaticaLavoro.DataBindings.Add("Text", DsMat.DatiCalcolati, "TensAmpiezzaFaticaLavoroEf", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
            Label36.DataBindings.Add("Text", DsMat.DatiCalcolati, "TensAmpiezzaFaticaLavoro", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")


            EtiTensFaticaLavoro.DataBindings.Add("Text", DsMat.DatiCalcolati, "TensMassimaFaticaLavoro", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiTensAmpiezzaLavoro.DataBindings.Add("Text", DsMat.DatiCalcolati, "TensAmpiezzaLavoro", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiTensOligociclica.DataBindings.Add("Text", DsMat.DatiCalcolati, "TensMassimaOligoLavoro", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")
            EtiTensAmpiezzaOligociclica.DataBindings.Add("Text", DsMat.DatiCalcolati, "TensAmpiezzaOligoLavoro", True, DataSourceUpdateMode.OnValidation, Nothing, "N0")

        Catch ex As Exception
            MostraErrore(ex, "Inizializza Associazione")
        End Try
    End Sub
    ''' <summary>
    ''' Shared KeyDown handler for all input boxes: Ctrl plus a letter on a correction-factor box
    ''' opens the matching factor dialog, and Enter moves focus along the form.
    ''' </summary>
    Private Sub Tasto_Giu(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MtxtRottura.KeyDown, MtxtFatica.KeyDown, MtxtSnervamento.KeyDown, MTxtCicliLimiteFatica.KeyDown,
                                                                                                            FattoreCc.KeyDown, FattoreCd.KeyDown, FattoreCs.KeyDown, FattoreCq.KeyDown, FattoreKF.KeyDown,
                                                                                                            TxtMediaLavoro.KeyDown, TxtMassimaLavoro.KeyDown, TxtCicliFaticaLavoro.KeyDown
        Dim nome As String = sender.name
        ' Ctrl+C on the corrosion factor opens its dialog modally, passing the rupture stress text
        ' as the X value; after it closes the chosen factor is read back from DatiLavoro.CoeffCc.
        ' Return stops the Enter handling below.
        If e.Control And (e.KeyCode = Windows.Forms.Keys.C) And sender.name = "FattoreCc" Then
            FrmEffettoCorrosioneGrafico.EtiQuadro.Text = "3"
            FrmEffettoCorrosioneGrafico.TxtAsseX.Text = MtxtRottura.Text
            FrmEffettoCorrosioneGrafico.ShowDialog()
            FattoreCc.Text = DatiLavoro.CoeffCc.ToString("0.###")
            Return
        End If
        ' Same pattern for the size, surface and section factors, each read back from DatiLavoro
        ' after its dialog closes, without a rupture stress passed in.
        If e.Control And e.KeyCode = Windows.Forms.Keys.D And sender.name = "FattoreCd" Then
            FrmEffettoDimensioneGrafico.EtiQuadro.Text = "3"
            FrmEffettoDimensioneGrafico.ShowDialog()
            FattoreCd.Text = DatiLavoro.CoeffCd.ToString
            Return
        End If
        If e.Control And e.KeyCode = Windows.Forms.Keys.S And sender.name = "FattoreCs" Then
            FrmEffettoSuperficieGrafico.EtiQuadro.Text = "3"
            FrmEffettoSuperficieGrafico.ShowDialog()
            FattoreCs.Text = DatiLavoro.CoeffCs.ToString
            Return
        End If
        If e.Control And e.KeyCode = Windows.Forms.Keys.Q And sender.name = "FattoreCq" Then
            FrmEffettoSezioneGrafico.EtiQuadro.Text = "3"
            FrmEffettoSezioneGrafico.ShowDialog()
            FattoreCq.Text = DatiLavoro.CoeffCq.ToString
            Return
        End If

        ' Enter alone is suppressed so the key never reaches the box, and focus moves to the next
        ' tab stop, wrapping around; the last factor box, FattoreKF, sends focus back to the
        ' rupture stress to restart the input sequence.
        Select Case e.KeyValue
            Case Keys.Enter
                If e.Control = False Then
                    e.SuppressKeyPress = True
                    If nome = "FattoreKF" Then
                        MtxtRottura.Focus()
                    Else
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    End If
                Else
                    ' Ctrl+Enter is suppressed as well and does not move focus.
                    e.SuppressKeyPress = True
                    Select Case nome
                        Case "MtxtRottura"
                    End Select
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Material inputs: only the focused box, the one the user is typing in, writes its value into
    ''' DatiMateriale, so text set by AggiornaValoriDati or CmdNuovo_Click does not overwrite the
    ''' stored material. Text that isn't numeric counts as 0, which makes AggiornaDatiCurveWohler
    ''' reject the data and leave the curve table empty.
    ''' </summary>
    Private Sub MtxtRottura_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MtxtRottura.TextChanged, MtxtFatica.TextChanged, MtxtSnervamento.TextChanged, MTxtCicliLimiteFatica.TextChanged

        If sender.focused Then
            Dim str As String = sender.text
            If Not IsNumeric(str) Then str = "0"
            Select Case sender.name
                Case "MtxtRottura"
                    DatiMateriale.TensioneRottura = CSng(str)
                Case "MtxtSnervamento"
                    DatiMateriale.TensioneSnervamento = CSng(str)
                Case "MtxtFatica"
                    DatiMateriale.TensioneLimitefatica = CSng(str)
                Case "MTxtCicliLimiteFatica"
                    ' The fatigue-limit cycles box is in millions, so 2 becomes 2,000,000; CType
                    ' rounds a fractional entry to a whole number before the multiplication.
                    DatiMateriale.NumeroCicliFatica = CType(str, Integer) * 1000000
            End Select
        End If


        ' The curves are rebuilt on every text change, focused or not. The chart is repainted only
        ' when the rebuild accepted the data; a rejected rebuild has already emptied the table, so
        ' the next paint draws nothing.
        Try
            If AggiornaDatiCurveWohler() Then
                Try
                    Grafico.Refresh()
                Catch ex As Exception
                    MostraErrore(ex, "Ridisegna Grafico")
                End Try
            End If
        Catch ex As Exception
            MostraErrore(ex, "Ridisegna Grafico 00")
        End Try
    End Sub

    ''' <summary>
    ''' Repaint once after a drag-resize ends, since the frame size is taken from the control's
    ''' current size.
    ''' </summary>
    Private Sub FrmWohler_ResizeEnd(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ResizeEnd
        Grafico.Refresh()
    End Sub

    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) Handles MtxtRottura.Leave, MtxtFatica.Leave, MtxtSnervamento.Leave,
                    FattoreCc.Leave, FattoreCd.Leave, FattoreCs.Leave, FattoreCq.Leave, FattoreKF.Leave, TxtMediaLavoro.Leave, TxtMassimaLavoro.Leave, TxtCicliFaticaLavoro.Leave
        sender.backcolor = Color.White
    End Sub

    ''' <summary>
    ''' Highlights the box that has focus; Controllo_Lascia restores white when it loses focus.
    ''' </summary>
    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MtxtRottura.Enter, MtxtFatica.Enter, MtxtSnervamento.Enter,
                    FattoreCc.Enter, FattoreCd.Enter, FattoreCs.Enter, FattoreCq.Enter, FattoreKF.Enter, TxtMediaLavoro.Enter, TxtMassimaLavoro.Enter, TxtCicliFaticaLavoro.Enter

        sender.backcolor = Color.LightYellow
    End Sub
    ''' <summary>
    ''' Keeps only digits, backspace, code 24 and the comma in the working-value boxes. Sep is the
    ''' current culture's decimal separator; whether it is a point or a comma, SepC becomes 44, the
    ''' comma, so the point is refused. Any other separator leaves SepC at its previous value.
    ''' </summary>
    Private Sub SoloValoriNumerici_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtMediaLavoro.KeyPress, TxtMassimaLavoro.KeyPress, TxtCicliFaticaLavoro.KeyPress

        Sep = Asc(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
        If Sep = 46 Then ' punto
            SepC = 44   ' virgola
        ElseIf Sep = 44 Then
            SepC = 44  ' virgola
        End If

        Dim B As Short = Asc(e.KeyChar)
        ' Codes below 48 ('0') are refused except 24, backspace and SepC; codes above 57 ('9') are
        ' refused too, so letters and the minus sign never get in. A refused key is replaced by
        ' character 0.
        If B < 48 And B <> 24 And B <> 8 And B <> SepC Then B = 0
        If B > 57 Then
            B = 0
        End If

        ' A zero typed into an empty box is refused, so an entry cannot start with 0.
        If e.KeyChar = "0" And sender.text.Length = 0 Then
            B = 0
        End If

        e.KeyChar = Chr(B)
    End Sub
    ''' <summary>
    ''' Factor boxes get no filtering: every key is left unhandled and reaches the box, and
    ''' Fattore_TextChanged parses whatever text results.
    ''' </summary>
    Private Sub FattoreEffetto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FattoreCq.KeyPress, FattoreCc.KeyPress, FattoreCd.KeyPress, FattoreCs.KeyPress, FattoreKF.KeyPress
        e.Handled = False
    End Sub

    ''' <summary>
    ''' Also handles the reduction checkbox. When clicked it has focus but matches no case below, so
    ''' it only clears the status bar, refreshes the coefficient label and repaints, which
    ''' recomputes the working data with or without the reduced curve.
    ''' </summary>
    Private Sub Fattore_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FattoreCq.TextChanged, FattoreCc.TextChanged, FattoreCd.TextChanged, FattoreCs.TextChanged, FattoreKF.TextChanged,
        CkCalcolaConCoefficienti.CheckedChanged
        If sender.focused Then
            Dim Testo As String
            Try

                MsgBar("", 0)
                Testo = sender.Text
                Select Case sender.name
                    Case "FattoreCc"
                        ' Val takes the leading number with a point as the decimal separator, and
                        ' text that starts with no number gives 0.
                        DatiLavoro.CoeffCc = Val(Testo)
                    Case "FattoreCd"
                        DatiLavoro.CoeffCd = Val(Testo)
                    Case "FattoreCq"
                        DatiLavoro.CoeffCq = Val(Testo)
                    Case "FattoreCs"
                        DatiLavoro.CoeffCs = Val(Testo)
                    Case "FattoreKF"
                        DatiLavoro.CoeffKf = Val(Testo)
                End Select
            Catch ex As Exception
                MsgBar("Errore nei dati", 0)
            End Try
            ' EtiCoefficienteRiduzione is also bound to the CoefficienteRiduzione column, which
            ' the repaint rewrites through AggiornaDatiCurveCalcolo.
            EtiCoefficienteRiduzione.Text = DatiLavoro.CoefficienteRiduzione.ToString
            Grafico.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' The cycles box is in thousands, so 50 becomes 50,000. A count of 0 formats as empty text.
    ''' The key filter lets the comma through as the decimal separator; Val reads it as a point.
    ''' </summary>
    Private Sub ValoriLavoro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtMediaLavoro.TextChanged, TxtCicliFaticaLavoro.TextChanged, TxtMassimaLavoro.TextChanged
        ' Only the focused box updates DatiLavoro; clearing TxtCicliFaticaLavoro below happens
        ' while that box is not focused, so it does not feed back into this handler.
        If sender.focused Then
            Select Case sender.name
                Case "TxtCicliFaticaLavoro"
                    DatiLavoro.NumeroCicliLavoro = Val(Replace(TxtCicliFaticaLavoro.Text, ",", ".")) * 1000
                    EtiNumCicliFaticaLavoro.Text = DatiLavoro.NumeroCicliLavoro.ToString("###,###,###")
                Case "TxtMassimaLavoro"
                    DatiLavoro.TensioneMassima = Val(Replace(TxtMassimaLavoro.Text, ",", "."))
                    ' A new maximum stress discards any earlier cycle count, so
                    ' AggiornaDatiCurveCalcolo derives the cycles from the stress; in its
                    ' uncorrected branch it does so only when the count is 0.
                    DatiLavoro.NumeroCicliLavoro = 0
                    TxtCicliFaticaLavoro.Text = ""
                Case "TxtMediaLavoro"
                    Try
                        DatiLavoro.TensioneMedia = Val(Replace(TxtMediaLavoro.Text, ",", "."))
                    Catch ex As Exception
                        MostraErrore(ex, "")
                        ' A negative mean marks the value as invalid: AggiornaDatiCurveCalcolo
                        ' returns False for it, and the working curves and point are not drawn.
                        DatiLavoro.TensioneMedia = -1
                    End Try

            End Select
            Grafico.Refresh()
        End If
    End Sub


    ''' <summary>
    ''' The three radio buttons choose normal, semi-logarithmic or logarithmic axes, which
    ''' DisegnaGrafico reads on each paint.
    ''' </summary>
    Private Sub OpzNormale_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpzSEmilogaritmico.CheckedChanged, OpzNormale.CheckedChanged, OpzLogaritmico.CheckedChanged
        Grafico.Refresh()
    End Sub

    ''' <summary>
    ''' Switches between a given maximum stress and a given cycle count. Both buttons raise
    ''' CheckedChanged, but only the one being clicked has focus, so the state is set once per
    ''' click.
    ''' </summary>
    Private Sub OptTensione_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptTensione.CheckedChanged, OptCicli.CheckedChanged
        If sender.focused Then
            TxtCicliFaticaLavoro.Enabled = False
            TxtMassimaLavoro.Enabled = False
            If OptTensione.Checked Then
                TxtMassimaLavoro.Enabled = True
                ' Stress mode: the maximum is rounded to a whole number and the cycle count
                ' zeroed, so the calculation derives the count from the stress.
                DatiLavoro.TensioneMassima = CInt(Val(Replace(TxtMassimaLavoro.Text, ",", ".")))
                DatiLavoro.OpzioneTensioneMassima = True
                DatiLavoro.NumeroCicliLavoro = 0
            Else
                DatiLavoro.OpzioneTensioneMassima = False  '   un numero di cicli applicato
                TxtCicliFaticaLavoro.Enabled = True
                ' Cycles mode: the count is read in thousands like the cycles box, and the stress
                ' is zeroed so the calculation derives the amplitude from the cycles.
                DatiLavoro.NumeroCicliLavoro = CSng(Val(Replace(TxtCicliFaticaLavoro.Text, ",", "."))) * 1000
                DatiLavoro.TensioneMassima = 0
            End If
        End If
        ' Repaints even when the check is set in code, as on load.
        Grafico.Refresh()
    End Sub

    ''' <summary>
    ''' After the material dialog closes, reloads the fields and rebuilds the curves in the same
    ''' order as on load.
    ''' </summary>
    Private Sub CmdMateriale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMateriale.Click
        FrmScegliMateriale.EtiQuadro.Text = "3"
        FrmScegliMateriale.ShowDialog()
        Call AggiornaValoriDati()
        Call AggiornaDatiCurveWohler()
        Grafico.Refresh()
        MtxtRottura.Focus()

    End Sub

    Private Sub CmdDisegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDisegna.Click
        Grafico.Refresh()
    End Sub

    ''' <summary>
    ''' All chart drawing goes through DisegnaGrafico, which printing also uses.
    ''' </summary>
    Private Sub Grafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Grafico.Paint
        DisegnaGrafico(e.Graphics)
    End Sub

    ''' <summary>
    ''' Draws in three passes: frame and grid, one material curve per row of DatiCurveWohler, then
    ''' the working curves and point from DatiCalcolati, followed by the text labels. Every paint
    ''' calls AggiornaDatiCurveCalcolo, so the bound result labels are refreshed here too. Sizes
    ''' come from the Grafico control even when g belongs to a printed page.
    ''' </summary>
    Private Sub DisegnaGrafico(ByRef g As System.Drawing.Graphics)

        ' An empty curve table means AggiornaDatiCurveWohler rejected the material data or has not
        ' run yet; rows exist only after a successful rebuild, which also fills PuntiAsseY, so
        ' leaving here keeps the code below from reading an unfilled axis.
        If DsMat.DatiCurveWohler.Rows.Count = 0 Then Exit Sub

        Dim Font8 As Font
        Dim Font10 As Font
        Dim font5 As Font

        Dim PenNero As Pen
        Dim PenLavoro As Pen
        Dim PenStByl As Pen
        Dim PenStRosso As Pen
        Dim PenQuadro As Pen
        Dim PenAsseX As Pen
        Dim PenYield As Pen
        Dim PenMagenta As Pen

        Dim GHt, GWd As Integer

        ' Fonts and pens are created on each paint and disposed together at the end.
        Font8 = New Font("Arial", 9)
        Font10 = New Font("Arial", 10, FontStyle.Italic)
        font5 = New Font("Arial", 5)
        Dim pattern As Single() = New Single() {7, 3, 7, 3}

        PenStByl = New Pen(Color.Blue, 2)
        PenStByl.Width = 2
        PenAsseX = New Pen(Color.Red, 0)
        PenAsseX.Width = 0.2
        PenStRosso = New Pen(Color.Red, 1)
        PenStRosso.Width = 0.2
        PenStRosso.DashPattern = pattern
        PenYield = New Pen(Color.Brown, 0)
        PenYield.Width = 2
        PenQuadro = New Pen(Color.Yellow, 0)
        PenQuadro.Width = 0.2
        PenNero = New Pen(Color.Black, 1)
        PenNero.Width = 0.2
        PenLavoro = New Pen(Color.Black, 0)
        PenLavoro.Width = 2
        PenMagenta = New Pen(Color.Magenta, 0)
        PenMagenta.Width = 3

        Dim GrafHt As Integer = Grafico.Height()
        Dim GrafWd As Integer = Grafico.Width()
        GHt = GrafHt - H0
        ' The plot frame is the control size minus the margins. XGMin, XGMax, YGMin and YGMax, set
        ' next, hold its pixel range; Ncor reads them when it turns a pixel column into a cycle
        ' count.
        GWd = GrafWd - B0

        Dim minX As Single = PuntiAsseX.Min
        Dim maxX As Single = PuntiAsseX.Max

        Dim minY As Single = PuntiAsseY.Min
        Dim maxY As Single = PuntiAsseY.Max
        XGMin = 0
        XGMax = GWd
        YGMin = 0
        YGMax = GHt
        ' Moves the origin to the bottom-left corner of the frame and flips the Y axis, so larger
        ' stresses are drawn higher. For a 500-pixel-high control the origin sits 440 pixels down,
        ' and the frame's top edge at y = 430 lands 10 pixels from the top.
        g.TranslateTransform(DeltaX, GrafHt - DeltaY)
        g.ScaleTransform(1, -1)
        Dim PP1 As New System.Drawing.Point(0, 0)
        Dim PP2 As New System.Drawing.Point(GWd, GHt)
        Dim rect As New System.Drawing.Rectangle(PP1, PP2)
        g.DrawRectangle(System.Drawing.Pens.Green, rect)

        ' Scale type passed to Xcor and Ycor: L by default, N or S when those radio buttons are
        ' checked.
        Dim Tipo As String = "L"    ' logaritmico
        If OpzNormale.Checked Then Tipo = "N"
        If OpzSEmilogaritmico.Checked Then Tipo = "S"
        ' disegna gli assi 
        If Tipo <> "N" Then
            Dim i, j As Integer
            ' Grid on the log scales only, and only at interior marks: indices 1 to Count − 2 skip
            ' the smallest and largest values. With the seven X marks this draws vertical lines at
            ' 1,000 through 10,000,000.
            j = PuntiAsseX.Count - 2
            For i = 1 To j
                Dim xi, yi, xf, yf As Single
                xi = Xcor(PuntiAsseX(i), Tipo)
                yi = Ycor(PuntiAsseY.Min, Tipo)
                xf = xi
                yf = Ycor(PuntiAsseY.Max, Tipo)

                Dim curvePoints() As Point = {New Point(xi, yi),
                                              New Point(xf, yf)}
                g.DrawLine(PenAsseX, curvePoints(0),
                                     curvePoints(1))
            Next
            ' A red dashed vertical line marks the material's fatigue-limit cycle count across the
            ' full stress range.
            If DatiMateriale.NumeroCicliFatica > 0 Then
                Dim xi, yi, xf, yf As Single
                xi = Xcor(DatiMateriale.NumeroCicliFatica, Tipo)
                yi = Ycor(PuntiAsseY.Min, Tipo)
                xf = xi
                yf = Ycor(PuntiAsseY.Max, Tipo)

                Dim curvePoints() As Point = {New Point(xi, yi),
                                              New Point(xf, yf)}
                g.DrawLine(PenStRosso, curvePoints(0),
                                     curvePoints(1))
            End If

            j = PuntiAsseY.Count - 2
            For i = 1 To j
                Dim xi, yi, xf, yf As Single
                Dim Ynum As Single = PuntiAsseY(i)
                xi = Xcor(PuntiAsseX.Min, Tipo)
                yi = Ycor(Ynum, Tipo)
                xf = Xcor(PuntiAsseX.Max, Tipo)
                yf = yi
                Dim curvePoints() As Point = {New Point(xi, yi),
                                              New Point(xf, yf)}
                g.DrawLine(PenAsseX, curvePoints(0),
                                     curvePoints(1))
            Next
        End If
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Dim Dr As DataRow
        Dim CoeffA, Coeffc As Single
        ' Each row holds the material curve for one mean stress, with CoeffA and CoeffC giving σa
        ' = A·N^−C.
        For Each Dr In DsMat.DatiCurveWohler.Rows
            CoeffA = Dr.Item("CoeffA")
            Coeffc = Dr.Item("CoeffC")
            If Tipo = "N" Then
                Dim PPCurve(22) As Point
                Dim i As Integer = 0
                ' Normal scale: 23 pixel columns spaced geometrically, Xi = moltIN^(i+1), so the
                ' last one lands on GWd − 1 and the points crowd near the origin, where the curve
                ' falls steeply. For GWd = 690, moltIN ≈ 1.329, giving columns about 1, 2, 2, 3 …
                ' 689. Ncor turns each column back into a cycle count before the stress is
                ' evaluated.
                Dim moltIN As Double = (XGMax - XGMin - 1) ^ (1 / (23))
                Dim Xi As Single = moltIN
                Do While i <= 22
                    Dim Nc As Single = Ncor(Xi)
                    Dim TensAmp As Single = CoeffA * Nc ^ (-Coeffc)
                    PPCurve(i).X = Xi
                    PPCurve(i).Y = Ycor(TensAmp, Tipo)
                    i += 1
                    Xi = Xi * moltIN
                Loop
                ' DrawCurve fits a smooth spline through the 23 points.
                g.DrawCurve(PenYield, PPCurve)
            Else
                ' Log scales use a four-point polyline. It starts on the low-cycle segment at the
                ' smallest X mark, passes the knee at NumCicliOligo and the fatigue limit at
                ' NumCicliFatica, then runs flat to 95% of the largest mark, 19,000,000 cycles.
                ' The S and L branches differ only in the scale passed.
                Dim PPCurve(3) As Point
                If Tipo = "S" Then
                    PPCurve(0).X = Xcor(PuntiAsseX.Min, "S")
                    PPCurve(0).Y = Ycor(Dr.Item("CoeffAOligo") * PuntiAsseX.Min ^ (-Dr.Item("CoeffCOligo")), "S")
                    PPCurve(1).X = Xcor(Dr.Item("NumCicliOligo"), "S")
                    PPCurve(1).Y = Ycor(CoeffA * Dr.Item("NumCicliOligo") ^ (-Coeffc), "S")
                    PPCurve(2).X = Xcor(Dr.Item("NumCicliFatica"), "S")
                    PPCurve(2).Y = Ycor(CoeffA * Dr.Item("NumCicliFatica") ^ (-Coeffc), "S")
                    PPCurve(3).X = Xcor(PuntiAsseX.Max * 0.95, "S")
                    PPCurve(3).Y = Ycor(CoeffA * Dr.Item("NumCicliFatica") ^ (-Coeffc), "S")
                ElseIf Tipo = "L" Then
                    PPCurve(0).X = Xcor(PuntiAsseX.Min, "L")
                    PPCurve(0).Y = Ycor(Dr.Item("CoeffAOligo") * PuntiAsseX.Min ^ (-Dr.Item("CoeffCOligo")), "L")
                    PPCurve(1).X = Xcor(Dr.Item("NumCicliOligo"), "L")
                    PPCurve(1).Y = Ycor(CoeffA * Dr.Item("NumCicliOligo") ^ (-Coeffc), "L")
                    PPCurve(2).X = Xcor(Dr.Item("NumCicliFatica"), "L")
                    PPCurve(2).Y = Ycor(CoeffA * Dr.Item("NumCicliFatica") ^ (-Coeffc), "L")
                    PPCurve(3).X = Xcor(PuntiAsseX.Max * 0.95, "L")
                    PPCurve(3).Y = Ycor(CoeffA * Dr.Item("NumCicliFatica") ^ (-Coeffc), "L")
                Else
                    Exit Sub
                End If
                g.DrawLines(PenYield, PPCurve)
            End If
        Next
        ' Recomputes the single DatiCalcolati row from the current inputs and options on every
        ' paint; when it returns False the table is empty and the working part below is skipped.
        Call AggiornaDatiCurveCalcolo()
        If DsMat.DatiCalcolati.Rows.Count > 0 Then

            Dim drCalcolati As DataRow
            Dim TensMedia, TensAmp As Single
            ' The working curves place their knee at 1000 cycles, as the calculation does.
            Dim NumCicliOligo As Integer = 1000
            Dim CoeffALav, CoeffCLav As Double
            Dim NumCicliFatica As Single

            drCalcolati = DsMat.DatiCalcolati.Rows(0)


            TensMedia = drCalcolati.Item("TensMediaLavoro")
            CoeffALav = drCalcolati.Item("CoeffALav")
            CoeffCLav = drCalcolati.Item("CoeffCLav")
            Dim CoeffAOligo As Double = drCalcolati.Item("CoeffAOligoLav")
            Dim CoeffCOligo As Double = drCalcolati.Item("CoeffCOligoLav")
            ' The cycle count where the plateau starts.
            NumCicliFatica = drCalcolati.Item("NumCicliFatica")
            ' Blue working curve for the user's mean stress, built the same way as the material
            ' curves but with the working coefficients and the knee fixed at 1000 cycles.
            If TensMedia >= 0 Then      ' per tensione media negativa non disegna 
                If Tipo = "N" Then
                    Dim PPCurve(22) As Point
                    Dim i As Integer = 0
                    Dim moltIN As Double = (XGMax - XGMin - 1) ^ (1 / (23))
                    Dim Xi As Single = moltIN
                    Do While i <= 22
                        Dim Nc As Single = Ncor(Xi)
                        Dim TensAmp1 As Single = CoeffALav * Nc ^ (-CoeffCLav)
                        PPCurve(i).X = Xi
                        PPCurve(i).Y = Ycor(TensAmp1, Tipo)
                        i += 1
                        Xi = Xi * moltIN

                    Loop
                    g.DrawCurve(PenStByl, PPCurve)
                ElseIf Tipo = "S" Or Tipo = "L" Then
                    Dim PPCurve(3) As Point
                    PPCurve(0).X = Xcor(PuntiAsseX.Min, Tipo)
                    PPCurve(0).Y = Ycor(CoeffAOligo * PuntiAsseX.Min ^ (-CoeffCOligo), Tipo)
                    PPCurve(1).X = Xcor(NumCicliOligo, Tipo)
                    PPCurve(1).Y = Ycor(CoeffALav * NumCicliOligo ^ (-CoeffCLav), Tipo)
                    PPCurve(2).X = Xcor(NumCicliFatica, Tipo)
                    PPCurve(2).Y = Ycor(CoeffALav * NumCicliFatica ^ (-CoeffCLav), Tipo)
                    PPCurve(3).X = Xcor(PuntiAsseX.Max * 0.95, Tipo)
                    PPCurve(3).Y = Ycor(CoeffALav * NumCicliFatica ^ (-CoeffCLav), Tipo)
                    g.DrawLines(PenStByl, PPCurve)
                End If
            End If


            ' With the reduction checkbox set, a magenta curve uses the coefficients refitted
            ' through the fatigue amplitude times the reduction coefficient; its first, low-cycle
            ' point matches the blue curve's.
            If CkCalcolaConCoefficienti.Checked Then

                Dim CoeffACoeff, CoeffCCoeff As Double
                CoeffACoeff = drCalcolati.Item("CoeffALavEf")
                CoeffCCoeff = drCalcolati.Item("CoeffCLavef")

                If TensMedia >= 0 Then      ' per tensione media negativa non disegna 
                    If Tipo = "N" Then
                        Dim PPCurve(22) As Point
                        Dim i As Integer = 0
                        Dim moltIN As Double = (XGMax - XGMin - 1) ^ (1 / (23))
                        Dim Xi As Single = moltIN
                        Do While i <= 22
                            Dim Nc As Single = Ncor(Xi)
                            Dim TensAmp1 As Single = CoeffACoeff * Nc ^ (-CoeffCCoeff)
                            PPCurve(i).X = Xi
                            PPCurve(i).Y = Ycor(TensAmp1, Tipo)
                            i += 1
                            Xi = Xi * moltIN
                        Loop
                        g.DrawCurve(PenMagenta, PPCurve)

                    ElseIf Tipo = "S" Or Tipo = "L" Then
                        Dim PPCurve(3) As Point
                        PPCurve(0).X = Xcor(PuntiAsseX.Min, Tipo)
                        PPCurve(0).Y = Ycor(CoeffAOligo * PuntiAsseX.Min ^ (-CoeffCOligo), Tipo)
                        PPCurve(1).X = Xcor(NumCicliOligo, Tipo)
                        PPCurve(1).Y = Ycor(CoeffACoeff * NumCicliOligo ^ (-CoeffCCoeff), Tipo)
                        PPCurve(2).X = Xcor(NumCicliFatica, Tipo)
                        PPCurve(2).Y = Ycor(CoeffACoeff * NumCicliFatica ^ (-CoeffCCoeff), Tipo)
                        PPCurve(3).X = Xcor(PuntiAsseX.Max * 0.95, Tipo)
                        PPCurve(3).Y = Ycor(CoeffACoeff * NumCicliFatica ^ (-CoeffCCoeff), Tipo)
                        g.DrawLines(PenMagenta, PPCurve)
                    End If
                End If
            End If

            TensAmp = drCalcolati.Item("TensAmpiezzaLavoro")
            Dim Numcicli As Double = drCalcolati.Item("NUmCicliLavoro")
            TensMedia = drCalcolati.Item("TensmediaLavoro")
            Numcicli = drCalcolati.Item("NUmCicliLavoro")
            ' The working point is drawn as a horizontal line from the smallest X mark at the
            ' working amplitude to its cycle count, then down to the lowest Y mark. It is skipped
            ' for a zero amplitude or for counts up to 1000.
            If TensAmp > 0 And Numcicli > 1000 Then
                Dim PPCurve(2) As Point
                ' linea orizzontale asseX
                PPCurve(0).X = Xcor(PuntiAsseX.Min, Tipo)
                PPCurve(0).Y = Ycor(TensAmp, Tipo)
                PPCurve(1).X = Xcor(Numcicli, Tipo)
                PPCurve(1).Y = PPCurve(0).Y
                ' linea verticale 
                PPCurve(2).X = PPCurve(1).X
                PPCurve(2).Y = Ycor(PuntiAsseY.Min, Tipo)
                Try
                    g.DrawLines(PenLavoro, PPCurve)
                Catch ex As Exception
                    MsgBar("Errore nei dati di disegno", 0)
                End Try
            End If
        End If
        ' Flips Y back so text is drawn upright. The origin stays at the frame's bottom-left, so a
        ' point above the axis has a negative y; that is why the label positions use 0 −
        ' Ycor(...).
        g.ScaleTransform(1, -1)

        Dim strFormat As New StringFormat
        Dim trect As New System.Drawing.RectangleF

        strFormat.Alignment = StringAlignment.Near
        trect.Height = 30
        trect.Y = 9
        trect.Width = 60
        Dim inizio As Integer = 1
        ' On the normal scale the step equals Count − 1, so only the first and last X marks, 100
        ' and 20,000,000, are labelled; the log scales label all seven.
        If Tipo = "N" Then inizio = PuntiAsseX.Count - 1
        For i = 0 To PuntiAsseX.Count - 1 Step inizio
            Dim Testo As Single = PuntiAsseX(i)
            trect.X = Xcor(Testo, Tipo) - 20
            g.DrawString(Testo.ToString, Font8, System.Drawing.Brushes.Black, trect, strFormat)
        Next


        ' Y labels sit in the left margin, 30 pixels before the axis, raised 5 pixels to centre on
        ' their grid lines.
        trect.X = -30
        trect.Width = 35
        For i = 0 To PuntiAsseY.Count - 1
            Dim Testo As Single = PuntiAsseY(i)
            trect.Y = 0 - Ycor(Testo, Tipo) - 5
            g.DrawString(Testo.ToString("N0"), Font8, System.Drawing.Brushes.Black, trect, strFormat)
        Next

        ' Each material curve is labelled with its mean stress at the right end of the X range,
        ' near its plateau. On the log scales the text is raised 8 pixels; on the normal scale the
        ' offset is −σa/10, so the label for a 250 amplitude moves 25 pixels down.
        Dim Sfasamento As Single = 8
        Dim PosX As Single = 1
        trect.Width = 60
        For Each Dr In DsMat.DatiCurveWohler.Rows
            Dim TensMedia As Single = Dr.Item("TensMedia")
            Dim Tensamp As Single = Dr.Item("TensAmpiezzaFatica")
            If Tipo = "N" Then Sfasamento = -Tensamp / 10
            trect.X = Xcor(PuntiAsseX.Max * PosX, Tipo)
            trect.Y = 0 - Ycor(Tensamp, Tipo) - Sfasamento
            g.DrawString(TensMedia.ToString("N0"), Font8, System.Drawing.Brushes.Black, trect, strFormat)
        Next

        If DsMat.DatiCalcolati.Rows.Count > 0 Then
            Dim rowCalcolati As DataRow = DsMat.DatiCalcolati.Rows(0)
            Dim TensMediaLav, tensAmpLav As Single
            TensMediaLav = rowCalcolati.Item("TensMediaLavoro")
            tensAmpLav = rowCalcolati.Item("TensAmpiezzaFaticaLavoro")
            ' The working label follows the curve that is actually shown: the reduced fatigue
            ' amplitude when the checkbox is set.
            If CkCalcolaConCoefficienti.Checked Then
                tensAmpLav = rowCalcolati.Item("TensAmpiezzaFaticaLavoroEF")
            End If
            If Tipo = "N" Then Sfasamento = -tensAmpLav / 10
            trect.X = Xcor(PuntiAsseX.Max * PosX, Tipo)
            trect.Y = 0 - Ycor(tensAmpLav, Tipo) - Sfasamento
            g.DrawString(TensMedialav.ToString("N0"), Font8, System.Drawing.Brushes.Black, trect, strFormat)


            ' Explanation text from AggiornaDatiCurveCalcolo, such as the infinite-life note, is
            ' drawn inside the frame 20 pixels above the X axis.
            If rowCalcolati.Item("spiega").ToString.Length > 1 Then
                strFormat.Alignment = StringAlignment.Center
                trect.Height = 30

                trect.Y = 0 - (YGMax + 45)
                g.DrawString(rowCalcolati.Item("spiega"), Font10, System.Drawing.Brushes.Black, Xcor(150, Tipo), 0 - DeltaY / 3)
            End If
        End If


        strFormat.Alignment = StringAlignment.Center
        trect.Height = 30

        trect.Y = 0 - (YGMax + 45)
        ' X-axis title, 30 pixels below the axis, starting at the 600,000-cycle position.
        g.DrawString("Numero di Cicli   N", Font10, System.Drawing.Brushes.Black, Xcor(600000, Tipo), DeltaY / 2)
        ' After rotating by −90°, x runs up the frame and y runs to the right, so the text reads
        ' bottom to top. The left title is centred on half the frame height, 48 pixels left of the
        ' axis. The right title is centred 200 pixels higher and sits 24 pixels past the frame's
        ' right edge, in the margin.
        g.RotateTransform(-90)

        trect.X = (YGMax / 2) - 150
        trect.Y = (0 - DeltaX) * 4 / 5
        trect.Width = 300
        trect.Height = 30
        g.DrawString("Ampiezza tensione   σa", Font10, System.Drawing.Brushes.Black, trect, strFormat)
        trect.X = (YGMax / 2) + 50
        trect.Y = XGMax + (DeltaX * 2 / 5)

        trect.Width = 300
        trect.Height = 30
        g.DrawString("Tensione media   σm", Font10, System.Drawing.Brushes.Black, trect, strFormat)
        For Each Risorsa As IDisposable In New IDisposable() {Font8, Font10, font5, PenStByl, PenAsseX, PenStRosso, PenYield, PenQuadro, PenNero, PenLavoro, PenMagenta, strFormat}
            Risorsa.Dispose()
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the material curve table and the Y-axis marks from DatiMateriale. It returns False,
    ''' leaving the table empty and PuntiAsseY as it was, when a stress is missing or rupture is not
    ''' above both yield and the fatigue limit. It also does so when yield is not above the fatigue
    ''' limit or is more than ten times it.
    ''' </summary>
    Private Function AggiornaDatiCurveWohler() As Boolean
        ' disegna nel grafico le curve che passano per il limite di 
        'rottura per torsione
        DsMat.DatiCurveWohler.Clear()

        Dim TensRottura As Single = DatiMateriale.TensioneRottura
        Dim TensFatica As Single = DatiMateriale.TensioneLimitefatica
        Dim TensSnerv As Single = DatiMateriale.TensioneSnervamento
        Dim NumCicliFatica As Single = DatiMateriale.NumeroCicliFatica
        Dim Tens, TensMaxLimite As Single
        Dim i As Integer
        Dim AggiungiTens As Single
        Dim unDatarow As DataRow
        If TensRottura = 0 Or TensFatica = 0 Or TensSnerv = 0 Then    ' dati mancanti
            Return False
        End If
        If TensRottura <= TensFatica Or TensRottura <= TensSnerv Then
            Return False
        End If
        If TensSnerv <= TensFatica Then
            Return False
        End If
        If TensSnerv / TensFatica > 10 Then
            Return False
        End If
        Tens = 0
        i = 0
        TensMaxLimite = TensFatica
        ' One curve per mean stress in steps of 100 starting at 0, while the mean stays below 80%
        ' of yield. A yield of 355 gives a limit of 284 and three curves, for means 0, 100 and
        ' 200.
        Do While Tens < TensSnerv * 0.8
            ' riempie il dataset con tutte le tensioni ammissibili
            unDatarow = DsMat.DatiCurveWohler.NewRow
            unDatarow.Item("TensRottura") = TensRottura
            unDatarow.Item("TensMedia") = Tens
            ' LimiteFaticaGoodmann gives the fatigue amplitude at this mean, and
            ' CalcolaLimiteOligociclico gives the amplitude at the 1000-cycle knee.
            AggiungiTens = LimiteFaticaGoodmann(TensRottura, TensFatica, Tens)
            unDatarow.Item("TensAmpiezzaFatica") = AggiungiTens
            ' A missing fatigue cycle count falls back to 2,000,000 with a warning; the local
            ' keeps the fallback, so the warning appears once per rebuild.
            If NumCicliFatica = 0 Then
                NumCicliFatica = 2000000
                MsgBox("Attenzione")
            End If
            unDatarow.Item("NumCicliFatica") = NumCicliFatica
            Dim NumCicliOligo = 1000
            Dim TensAmpOligo As Single = CalcolaLimiteOligociclico(TensRottura, Tens)

            unDatarow.Item("TensAmpiezzaOligociclica") = TensAmpOligo
            unDatarow.Item("NumCicliOligo") = NumCicliOligo
            Dim CoeffA, Coeffc As Double

            ' The curve σa = A·N^−C is fitted through (NumCicliOligo, TensAmpOligo) and
            ' (NumCicliFatica, AggiungiTens). The two stresses are passed in the reverse order
            ' of their cycle counts, and the next call keeps the same pairing. For example, 480
            ' MPa at 1000 and 250 MPa at 2,000,000 give C ≈ 0.0858 and A ≈ 868.
            Call CalcolaCostantiWohler(CoeffA, Coeffc, TensAmpOligo, AggiungiTens, NumCicliFatica, NumCicliOligo, 0)

            unDatarow.Item("CoeffA") = CoeffA
            unDatarow.Item("CoeffC") = Coeffc
            ' The low-cycle segment is fitted through the rupture stress at 1 cycle and the knee
            ' amplitude at 1000. Since N = 1 there, A equals the rupture stress; for rupture 600
            ' and a knee of 480, C = ln(600/480)/ln(1000) ≈ 0.0323. CoeffA and Coeffc are
            ' overwritten by this call, which is why the main pair is stored first.
            Call CalcolaCostantiWohler(CoeffA, Coeffc, TensRottura, TensAmpOligo, NumCicliOligo, 1, 0)
            unDatarow.Item("CoeffAOligo") = CoeffA
            unDatarow.Item("CoeffCOligo") = Coeffc
            DsMat.DatiCurveWohler.Rows.Add(unDatarow)
            ' Tracks the smallest fatigue amplitude, rounded, starting from the material fatigue
            ' limit; it sets the lowest Y mark.
            If TensMaxLimite > AggiungiTens Then
                TensMaxLimite = Math.Round(AggiungiTens, 0)
            End If
            i += 1

            Tens = i * 100
        Loop
        Dim TnsMax, TnsMin, Nval As Integer
        TnsMax = TensioneMax(TensRottura)
        TnsMin = TensioneMin(TensMaxLimite)
        If TnsMin = 0 Then TnsMin = 10

        ' Y marks every 100 from TnsMin up toward TnsMax, with the Double bound rounded by ReDim.
        ' Rupture 600 gives TnsMax 700; a smallest amplitude of 200 gives TnsMin 80; (700 −
        ' 80)/100 = 6.2 rounds to 6, so there are seven marks, 80, 180 … 680.
        ReDim PuntiAsseY((TnsMax - TnsMin) / 100)   ' asse Y valore massimo noto 1000

        For Nval = 0 To PuntiAsseY.Count - 1
            Dim valore As Integer = TnsMin + Nval * 100
            PuntiAsseY(Nval) = valore
        Next
        Return True

    End Function
    ''' <summary>
    ''' Builds the single DatiCalcolati row for the working condition. It holds the working curve
    ''' for the user's mean stress, its low-cycle segment and a reduced curve, plus the cycle count
    ''' for a given maximum stress or the amplitude for a given cycle count. It returns False with
    ''' an empty table for missing or inconsistent material stresses, a negative mean or a mean
    ''' above rupture.
    ''' </summary>
    Private Function AggiornaDatiCurveCalcolo() As Boolean
        Dim TensRottura, TensFatica, TensSnerv, NumCicliFatica As Single
        Dim NumCicliOligo As Integer
        Dim NumCicliLavoro As Single
        Dim CoeffA, Coeffc, CoeffC2, CoeffA2 As Double
        Dim TensAmpiezzaFaticaLavoro, TensAmpiezzaOligoLavoro, TensAmpiezzaLavoro, TensMedia, TensMassima As Single

        AggiornaDatiCurveCalcolo = False
        DsMat.DatiCalcolati.Clear()


        If DsMat.DatiCurveWohler.Rows.Count = 0 Then Return False
        If DatiMateriale.TensioneRottura = 0 Or DatiMateriale.TensioneLimitefatica = 0 Or DatiMateriale.TensioneSnervamento = 0 Or DatiLavoro.TensioneMedia < 0 Then Return False
        If DatiMateriale.TensioneRottura <= DatiMateriale.TensioneLimitefatica Or DatiMateriale.TensioneRottura <= DatiMateriale.TensioneSnervamento Or DatiMateriale.TensioneSnervamento <= DatiMateriale.TensioneLimitefatica Then Return False
        If DatiLavoro.TensioneMedia > DatiMateriale.TensioneRottura Then Return False
        TensRottura = DatiMateriale.TensioneRottura
        TensFatica = DatiMateriale.TensioneLimitefatica
        TensSnerv = DatiMateriale.TensioneSnervamento
        NumCicliFatica = DatiMateriale.NumeroCicliFatica
        ' predispone dati lavoro 
        NumCicliLavoro = DatiLavoro.NumeroCicliLavoro
        TensMassima = DatiLavoro.TensioneMassima
        TensMedia = DatiLavoro.TensioneMedia
        ' The amplitude is maximum minus mean: a maximum of 300 with a mean of 100 gives 200.
        TensAmpiezzaLavoro = TensMassima - TensMedia

        ' Counts under 1000 are treated as unset, which in stress mode lets the count be derived
        ' below.
        If NumCicliLavoro < 1000 Then NumCicliLavoro = 0

        TensAmpiezzaFaticaLavoro = LimiteFaticaGoodmann(TensRottura, TensFatica, TensMedia)
        NumCicliOligo = 1000
        TensAmpiezzaOligoLavoro = CalcolaLimiteOligociclico(TensRottura, TensMedia)
        CalcolaCostantiWohler(CoeffA, Coeffc, TensAmpiezzaOligoLavoro, TensAmpiezzaFaticaLavoro, NumCicliFatica, NumCicliOligo, 0)
        CalcolaCostantiWohler(CoeffA2, CoeffC2, TensRottura, TensAmpiezzaOligoLavoro, NumCicliOligo, 1, 0)
        Dim CoefficienteRiduzione As Single = DatiLavoro.CoefficienteRiduzione
        Dim CoeffAC As Double = 0
        Dim Coeffcc As Double = 0
        ' The reduced curve keeps the low-cycle knee but passes through the fatigue amplitude
        ' times DatiLavoro.CoefficienteRiduzione at NumCicliFatica.
        Dim TensLimiteFatica2 As Single = TensAmpiezzaFaticaLavoro * CoefficienteRiduzione
        CalcolaCostantiWohler(CoeffAC, Coeffcc, TensAmpiezzaOligoLavoro, TensLimiteFatica2, NumCicliFatica, NumCicliOligo, 0)
        ' bisogna calcolare i nuovi coefficienti della retta 
        If CkCalcolaConCoefficienti.Checked Then
            ' Stress mode inverts σa = A·N^−C as N = (σa/A)^(−1/C); with A 868 and C 0.0858, an
            ' amplitude of 300 gives about 239,000 cycles. Cycles mode evaluates the curve
            ' directly, and only above 1000 cycles; otherwise the amplitude stays maximum minus
            ' mean.
            If OptTensione.Checked And TensMassima > 0 Then
                If TensAmpiezzaLavoro > 0 Then
                    NumCicliLavoro = (TensAmpiezzaLavoro / CoeffAC) ^ (-1 / Coeffcc)
                End If
            ElseIf OptCicli.Checked And NumCicliLavoro > 1000 Then
                TensAmpiezzaLavoro = CoeffAC * NumCicliLavoro ^ (-Coeffcc)
            End If
        Else
            If OptTensione.Checked And TensMassima > 0 Then
                ' Without the reduction, the count is derived only when no count of 1000 or more
                ' was entered; the stress handlers zero the count, so this holds after a stress
                ' entry.
                If TensAmpiezzaLavoro > 0 And NumCicliLavoro = 0 Then
                    NumCicliLavoro = (TensAmpiezzaLavoro / CoeffA) ^ (-1 / Coeffc)
                End If
            ElseIf OptCicli.Checked And NumCicliLavoro > 1000 Then
                TensAmpiezzaLavoro = CoeffA * NumCicliLavoro ^ (-Coeffc)
            End If
        End If

        Dim spiega As String = ""

        '  messaggi 
        If NumCicliLavoro > NumCicliFatica Then
            ' A derived count beyond the fatigue-limit count means the amplitude is below the
            ' fatigue limit. An amplitude of 200 on the curve above gives about 27 million cycles,
            ' which is clamped to 2,000,000 with this message. When the maximum also exceeds
            ' rupture, only this message is kept.
            spiega = "Tensione inferiore al limite di fatica - Vita Infinita"
            NumCicliLavoro = NumCicliFatica
        ElseIf TensMassima > TensRottura Then
            spiega = "Tensione maggiore della tensione di rottura"
        End If
        ' The column names are the ones read by DisegnaGrafico and the label bindings; Spiega
        ' carries the message drawn on the chart.
        Dim unDatarow As DataRow = DsMat.DatiCalcolati.NewRow
        unDatarow.Item("TensRottura") = TensRottura
        unDatarow.Item("Tenssnervamento") = TensSnerv
        unDatarow.Item("Tensfatica") = TensFatica
        unDatarow.Item("TensMediaLavoro") = TensMedia
        unDatarow.Item("TensAmpiezzaLavoro") = TensAmpiezzaLavoro
        unDatarow.Item("TensAmpiezzaOligoLavoro") = TensAmpiezzaOligoLavoro
        unDatarow.Item("TensAmpiezzaFaticaLavoro") = TensAmpiezzaFaticaLavoro

        unDatarow.Item("CoeffALav") = CoeffA
        unDatarow.Item("CoeffCLav") = Coeffc
        unDatarow.Item("CoeffAOligoLav") = CoeffA2
        unDatarow.Item("CoeffCOligoLav") = CoeffC2

        unDatarow.Item("NumCiclilavoro") = NumCicliLavoro
        unDatarow.Item("NumCicliOligo") = NumCicliOligo
        unDatarow.Item("NumCicliFatica") = NumCicliFatica
        unDatarow.Item("CoefficienteRiduzione") = CoefficienteRiduzione
        unDatarow.Item("TensAmpiezzaFaticaLavoroEf") = TensLimiteFatica2
        unDatarow.Item("CoeffALavEf") = CoeffAC
        unDatarow.Item("CoeffCLavEf") = Coeffcc
        unDatarow.Item("Spiega") = spiega
        DsMat.DatiCalcolati.Rows.Add(unDatarow)
        Return True

    End Function
    ''' <summary>
    ''' Top of the Y axis from the rupture stress R. Since tens always exceeds the scaled stress,
    ''' the result is the ceiling of R/100 + 0.8, times 100 (R/10 and 10 below 100). So 600 gives
    ''' 700, 650 gives 800 and 85 gives 100.
    ''' </summary>
    Private Function TensioneMax(ByVal TensRottura As Single) As Integer
        'E' il riferimento per la determinazione della massima tensione 

        Dim outTens As Single
        Dim tens As Integer

        If TensRottura < 100 Then
            tens = Math.Ceiling((TensRottura / 10) + 0.8)
            If tens - (TensRottura / 10) < 0 Then
                outTens = (tens + 1) * 10
            Else
                outTens = tens * 10
            End If
        ElseIf TensRottura < 1000 Then
            tens = Math.Ceiling((TensRottura / 100) + 0.8)
            If tens - (TensRottura / 100) < 0 Then
                outTens = (tens + 1) * 100
            Else
                outTens = tens * 100
            End If
        Else
            tens = Math.Ceiling((TensRottura / 100) + 0.8)
            If tens - (TensRottura / 100) < 0 Then
                outTens = (tens + 1) * 100
            Else
                outTens = tens * 100
            End If
        End If

        Return outTens
    End Function
    ''' <summary>
    ''' Lowest Y mark: TensRif/25 rounded with Math.Round's banker's rounding, times 10. An input of
    ''' 200 gives 80, 212.5 also gives 80, and anything under 12.5 gives 0, which the caller
    ''' replaces with 10.
    ''' </summary>
    Private Function TensioneMin(ByVal TensRif As Single) As Integer
        ' Restituisce la tensione minima multipli di 10
        ' a un livello di tensione inferiore al 40% del carico di rottura

        Return Math.Round(TensRif / 25, 0) * 10


    End Function

    ''' <summary>
    ''' Sets up landscape printing and shows the printer dialog for StampaDocumento; the page
    ''' content comes from StampaDocumento_StampaPagina.
    ''' </summary>
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim FinestraDialogo As New ClsPrintPreviewDialogSelectPrinter
        Dim AnteprimaStamp As New PrintPreviewDialog
        Dim runningFont As New Font("Microsoft Sans Serif", 15)

        ' imposta parametri di stampa
        StampaDocumento.DefaultPageSettings.Landscape = True

        With StampaDocumento
            ' Removing before adding keeps one PrintPage handler attached however often the button
            ' is pressed; otherwise each click would add another and every page would be drawn
            ' once per click.
            RemoveHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            AddHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina

            .DefaultPageSettings = StampaDocumento.DefaultPageSettings
            .DefaultPageSettings.PrinterSettings = StampaDocumento.PrinterSettings
            .PrintController = StampaDocumento.PrintController

            ' The page range is set from 0 to 1000.
            .DefaultPageSettings.PrinterSettings.FromPage = 0
            .DefaultPageSettings.PrinterSettings.ToPage = 1000

            Try
                FinestraDialogo.Document = StampaDocumento
                FinestraDialogo.ShowDialog()

            Catch ex As Exception
                MostraErrore(ex, "Stampa")
            End Try

        End With
        FinestraDialogo.Dispose()
        AnteprimaStamp.Dispose()
        runningFont.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the chart onto the printed page with the same routine as the screen. Sizes still come
    ''' from the Grafico control, and HasMorePages is left unset, so printing stops after one page.
    ''' </summary>
    Private Sub StampaDocumento_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Try
            DisegnaGrafico(e.Graphics)

        Catch ex As Exception
            MostraErrore(ex, "Stampa Effetto dimensionale")
        End Try
    End Sub
    ''' <summary>
    ''' Inverse of the X scale for the normal chart: clamps a pixel column to XGMin..XGMax and maps
    ''' it linearly onto the cycle range of PuntiAsseX. With XGMax 690, column 345 gives 100 +
    ''' 19,999,900 × 0.5 = 10,000,050 cycles. It depends on DisegnaGrafico having set XGMin and
    ''' XGMax.
    ''' </summary>
    Friend Function Ncor(ByVal XCorrente As Integer) As Single
        Dim XminVal As Single = PuntiAsseX.Min
        Dim XmaxVal As Single = PuntiAsseX.Max
        Dim N As Single = XCorrente

        If N > XGMax Then
            N = XGMax
        ElseIf N < XGMin Then
            N = XGMin
        End If
        Try
            Ncor = XminVal + (XmaxVal - XminVal) * (N - XGMin) / (XGMax - XGMin)
        Catch ex As Exception
            MostraErrore(ex, "")
            Ncor = 0
        End Try
    End Function

    ''' <summary>
    ''' Clears the material and working boxes and sets the fatigue-limit cycles box to 2, meaning 2
    ''' million. The assignments raise the TextChanged handlers before the curves are rebuilt here.
    ''' </summary>
    Private Sub CmdNuovo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdNuovo.Click
        MtxtRottura.Text = ""
        MtxtSnervamento.Text = ""
        MtxtFatica.Text = ""
        TxtMediaLavoro.Text = ""
        TxtMassimaLavoro.Text = ""
        MTxtCicliLimiteFatica.Text = "2".Trim
        Call AggiornaDatiCurveWohler()
        Grafico.Refresh()

    End Sub

    ''' <summary>
    ''' Loads the form from the shared data: factor boxes from DatiLavoro, material stresses from
    ''' DatiMateriale. Boxes are cleared first and only positive values are written back, so a zero
    ''' or unset stress shows as empty. A missing fatigue cycle count is set to 2,000,000 and shown
    ''' as 2.
    ''' </summary>
    Private Function AggiornaValoriDati() As Boolean
        MtxtSnervamento.Text = ""
        MtxtFatica.Text = ""
        MtxtRottura.Text = ""

        Try
            FattoreCc.Text = DatiLavoro.CoeffCc.ToString
            FattoreCd.Text = DatiLavoro.CoeffCd.ToString
            FattoreCs.Text = DatiLavoro.CoeffCs.ToString
            FattoreCq.Text = DatiLavoro.CoeffCq.ToString
            FattoreKF.Text = DatiLavoro.CoeffKf.ToString
            EtiCoefficienteRiduzione.Text = DatiLavoro.CoefficienteRiduzione.ToString
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        EtiNomeMateriale.Text = DatiMateriale.NomeMateriale
        If DatiMateriale.NumeroCicliFatica <= 0 Then
            DatiMateriale.NumeroCicliFatica = 2000000
        End If
        MTxtCicliLimiteFatica.Text = (DatiMateriale.NumeroCicliFatica / 1000000).ToString.Trim

        If DatiMateriale.TensioneRottura > 0 Then
            MtxtRottura.Text = (DatiMateriale.TensioneRottura).ToString.Trim
        End If

        If DatiMateriale.TensioneSnervamento > 0 Then
            MtxtSnervamento.Text = (DatiMateriale.TensioneSnervamento).ToString.Trim
        End If
        If DatiMateriale.TensioneLimitefatica > 0 Then
            MtxtFatica.Text = (DatiMateriale.TensioneLimitefatica).ToString.Trim
        End If
        If DatiLavoro.TensioneMedia > 0 Then
            TxtMediaLavoro.Text = (DatiLavoro.TensioneMedia).ToString.Trim
        Else
            ' A mean that isn't positive shows as 0, while a maximum that isn't positive shows
            ' empty.
            TxtMediaLavoro.Text = 0
        End If
        If DatiLavoro.TensioneMassima > 0 Then
            TxtMassimaLavoro.Text = (DatiLavoro.TensioneMassima).ToString.Trim
        Else
            TxtMassimaLavoro.Text = ""
        End If
        Return True

    End Function

    ''' <summary>
    ''' Refreshes the material boxes from DatiMateriale the same way AggiornaValoriDati does,
    ''' without the factor and working boxes, then rebuilds the curves and repaints.
    ''' </summary>
    Private Sub FrmWohler_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        MtxtSnervamento.Text = ""
        MtxtFatica.Text = ""
        MtxtRottura.Text = ""
        EtiNomeMateriale.Text = DatiMateriale.NomeMateriale
        If DatiMateriale.NumeroCicliFatica <= 0 Then
            DatiMateriale.NumeroCicliFatica = 2000000
        End If
        MTxtCicliLimiteFatica.Text = (DatiMateriale.NumeroCicliFatica / 1000000).ToString.Trim

        If DatiMateriale.TensioneRottura > 0 Then
            MtxtRottura.Text = (DatiMateriale.TensioneRottura).ToString.Trim
        End If
        If DatiMateriale.TensioneSnervamento > 0 Then
            MtxtSnervamento.Text = (DatiMateriale.TensioneSnervamento).ToString.Trim
        End If
        If DatiMateriale.TensioneLimitefatica > 0 Then
            MtxtFatica.Text = (DatiMateriale.TensioneLimitefatica).ToString.Trim
        End If
        Call AggiornaDatiCurveWohler()
        Grafico.Refresh()
        MtxtRottura.Focus()

    End Sub
    ''' <summary>
    ''' Follows the same working-point calculation as AggiornaDatiCurveCalcolo, but builds the
    ''' reduction coefficient from the factor boxes rather than DatiLavoro. A count beyond the
    ''' fatigue limit is clamped without a message, and the reduced coefficients go to the CoeffAEf
    ''' and CoeffCEf columns.
    ''' </summary>
    Private Function AbakCalcolaTensioni() As Boolean
        ' calcola solo le tensioni se i numero cicli e tensione media sono impostati
        'ignora il parametro OpzioneTensioneMassima
        Dim TensRottura, TensFatica, TensSnerv, NumCicliFatica As Single
        Dim NumCicliOligo As Integer
        Dim NumCicliLavoro As Single
        Dim CoeffA, Coeffc, CoeffC2, CoeffA2 As Double
        Dim TensAmpiezzaFaticaLavoro, TensAmpiezzaOligoLavoro, TensAmpiezzaLavoro, TensMedia, TensMassima As Single

        AbakCalcolaTensioni = False
        DsMat.DatiCalcolati.Clear()
        If DsMat.DatiCurveWohler.Rows.Count = 0 Then Return False
        ' calcola solo le tensioni se i numero cicli e tensione media sono impostati
        TensRottura = DatiMateriale.TensioneRottura
        TensFatica = DatiMateriale.TensioneLimitefatica
        TensSnerv = DatiMateriale.TensioneSnervamento
        NumCicliFatica = DatiMateriale.NumeroCicliFatica
        NumCicliLavoro = DatiLavoro.NumeroCicliLavoro
        TensMassima = DatiLavoro.TensioneMassima
        TensMedia = DatiLavoro.TensioneMedia
        TensAmpiezzaLavoro = TensMassima - TensMedia
        ' predispone dati lavoro 
        If NumCicliLavoro < 1000 Then NumCicliLavoro = 0
        Dim coefficienteRiduzione As Single
        '   leva le richieste input
        If TensRottura = 0 Or TensFatica = 0 Or TensSnerv = 0 Or TensMedia < 0 Then Return False
        If TensRottura <= TensFatica Or TensRottura <= TensSnerv Or TensSnerv <= TensFatica Then Return False
        If TensRottura < TensMedia Then Return False
        TensAmpiezzaFaticaLavoro = LimiteFaticaGoodmann(TensRottura, TensFatica, TensMedia)


        ' Limite oligociclico
        NumCicliOligo = 1000
        TensAmpiezzaOligoLavoro = CalcolaLimiteOligociclico(TensRottura, TensMedia)

        CalcolaCostantiWohler(CoeffA, Coeffc, TensAmpiezzaOligoLavoro, TensAmpiezzaFaticaLavoro, NumCicliFatica, NumCicliOligo, 0)
        CalcolaCostantiWohler(CoeffA2, CoeffC2, TensRottura, TensAmpiezzaOligoLavoro, NumCicliOligo, 1, 0)
        ' intervengono i coefficienti
        Dim CdFatt, CcFatt, CqFatt, CsFatt, KfFatt As Single
        CdFatt = 1
        CcFatt = 1
        CqFatt = 1
        CsFatt = DatiLavoro.CoeffCs
        KfFatt = 1

        ' Each factor is read with its comma turned into a point for Val and used only when
        ' positive; otherwise it stays 1, or DatiLavoro.CoeffCs for the surface factor.
        If Val(Replace(FattoreCd.Text, ",", ".", 1, -1, CompareMethod.Binary)) > 0 Then CdFatt = Val(Replace(FattoreCd.Text, ",", ".", 1, -1, CompareMethod.Binary))
        If Val(Replace(FattoreCc.Text, ",", ".", 1, -1, CompareMethod.Binary)) > 0 Then CcFatt = Val(Replace(FattoreCc.Text, ",", ".", 1, -1, CompareMethod.Binary))
        If Val(Replace(FattoreCq.Text, ",", ".", 1, -1, CompareMethod.Binary)) > 0 Then CqFatt = Val(Replace(FattoreCq.Text, ",", ".", 1, -1, CompareMethod.Binary))
        If Val(Replace(FattoreCs.Text, ",", ".", 1, -1, CompareMethod.Binary)) > 0 Then CsFatt = Val(Replace(FattoreCs.Text, ",", ".", 1, -1, CompareMethod.Binary))
        If Val(Replace(FattoreKF.Text, ",", ".", 1, -1, CompareMethod.Binary)) > 0 Then KfFatt = Val(Replace(FattoreKF.Text, ",", ".", 1, -1, CompareMethod.Binary))

        ' Reduction coefficient = Cd·Cc·Cq·Cs/Kf: factors of 0.9, 1, 0.8, 0.85 and 1.2 give
        ' 0.612/1.2 = 0.51. Kf cannot be 0 here because entries that aren't positive keep the
        ' default of 1.
        coefficienteRiduzione = CdFatt * CcFatt * CqFatt * CsFatt / KfFatt
        If coefficienteRiduzione <= 0 Then coefficienteRiduzione = 1

        'op1
        'calcola lo scarto rispetto la tensione limite in base poligonale
        'applica lo scarto alla tensione limite in base ridotta
        Dim TensLimiteFatica2 As Single = TensAmpiezzaFaticaLavoro * coefficienteRiduzione

        Dim CoeffAC As Double = 0
        Dim Coeffcc As Double = 0
        ' azzera per salvare i valori della normale
        'op 1 calcola A e C della retta due in base alla tensione ampiezza lavoro ridotta
        CalcolaCostantiWohler(CoeffAC, Coeffcc, TensAmpiezzaOligoLavoro, TensLimiteFatica2, NumCicliFatica, NumCicliOligo, 0)

        ' bisogna calcolare i nuovi coefficienti della retta 
        If CkCalcolaConCoefficienti.Checked Then
            If OptTensione.Checked And TensMassima > 0 Then
                If TensAmpiezzaLavoro > 0 Then
                    NumCicliLavoro = (TensAmpiezzaLavoro / CoeffAC) ^ (-1 / Coeffcc)
                End If
            ElseIf OptCicli.Checked And NumCicliLavoro > 1000 Then
                TensAmpiezzaLavoro = CoeffAC * NumCicliLavoro ^ (-Coeffcc)
            End If
        Else

            If OptTensione.Checked And TensMassima > 0 Then
                If TensAmpiezzaLavoro > 0 And NumCicliLavoro = 0 Then
                    NumCicliLavoro = (TensAmpiezzaLavoro / CoeffA) ^ (-1 / Coeffc)
                End If
            ElseIf OptCicli.Checked And NumCicliLavoro > 1000 Then
                TensAmpiezzaLavoro = CoeffA * NumCicliLavoro ^ (-Coeffc)
            End If
        End If
        If NumCicliLavoro > NumCicliFatica Then
            NumCicliLavoro = NumCicliFatica
        End If
        ' predispone datatable dati calcolati 

        Dim unDatarow As DataRow = DsMat.DatiCalcolati.NewRow
        unDatarow.Item("TensRottura") = TensRottura
        unDatarow.Item("Tenssnervamento") = TensSnerv
        unDatarow.Item("Tensfatica") = TensFatica
        unDatarow.Item("TensMediaLavoro") = TensMedia
        unDatarow.Item("TensAmpiezzaLavoro") = TensAmpiezzaLavoro
        unDatarow.Item("TensAmpiezzaOligoLavoro") = TensAmpiezzaOligoLavoro
        unDatarow.Item("TensAmpiezzaFaticaLavoro") = TensAmpiezzaFaticaLavoro
        'oup 1
        unDatarow.Item("CoeffALav") = CoeffA
        unDatarow.Item("CoeffCLav") = Coeffc
        unDatarow.Item("CoeffAOligoLav") = CoeffA2
        unDatarow.Item("CoeffCOligoLav") = CoeffC2
        unDatarow.Item("NumCiclilavoro") = NumCicliLavoro
        unDatarow.Item("NumCicliOligo") = NumCicliOligo
        unDatarow.Item("NumCicliFatica") = NumCicliFatica
        unDatarow.Item("CoefficienteRiduzione") = coefficienteRiduzione

        unDatarow.Item("TensAmpiezzaFaticaLavoroEf") = TensLimiteFatica2
        'oup 2 e 3 
        unDatarow.Item("CoeffAEf") = CoeffAC
        unDatarow.Item("CoeffCEf") = Coeffcc
        DsMat.DatiCalcolati.Rows.Add(unDatarow)
        Return True

    End Function

End Class
