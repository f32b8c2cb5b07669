' Draws a Goodman fatigue diagram for the current material in the Grafico picture box and computes
' a safety factor for the working cycle typed by the user. Most handlers just end with
' Grafico.Refresh, so all calculation runs in DisegnaGraficoGoodMann from the Paint handler, which
' rereads the text boxes and the shared DatiLavoro and DatiMateriale objects on every repaint.
' That method sets the pixel extent fields and the axis ranges PuntiAsseX and PuntiAsseY before it
' calls Xcor and Ycor, which depend on them, and it passes the chosen reference curve to
' F_GradoSicurezza. Printing reuses the same drawing method on the page Graphics, and
' AggiornaValoriDati refills the boxes from the shared data on load and after a material is
' chosen.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Public Class FrmGoodmann
    ''' <summary>
    ''' Pixel extent of the plot area, set from the picture box size at the start of each drawing
    ''' and read by Xcor and Ycor, so they must be assigned before either mapping function runs.
    ''' </summary>
    Private XGMin As Integer
    Private XGMax As Integer
    Private YGMin As Integer
    Private YGMax As Integer
    Dim PoligZ As GraphicsPath
    Dim PoligA As GraphicsPath
    Dim PoligB As GraphicsPath
    Dim PoligC As GraphicsPath
    Dim PoligD As GraphicsPath
    Dim PoligE As GraphicsPath
    Dim RegZ As Region
    Dim RegA As Region
    Dim RegB As Region
    Dim RegC As Region
    Dim RegD As Region
    Dim RegE As Region
    Dim TipoCinghia As String
    Dim Pt0() As Point
    Dim Pt1() As Point
    Dim Pt2() As Point
    Dim Pt3() As Point
    Dim Pt4() As Point
    Dim Pt5() As Point
    Dim Pt6() As Point
    ''' <summary>
    ''' Stress range of each axis as a two-value array; Xcor and Ycor take its Min and Max on every
    ''' call.
    ''' </summary>
    Dim PuntiAsseX() As Single
    Dim PuntiAsseY() As Single
    Dim ValXmin As Single
    Dim ValXMax As Single
    Dim ValYmin As Single
    Dim ValYmax As Single
    ''' <summary>
    ''' Margins subtracted from the picture box width and height to get the plot size; with DeltaX
    ''' and DeltaY at 50 the plot rectangle starts 50 pixels in from the left and bottom and stops
    ''' 15 pixels short of the right and top edges.
    ''' </summary>
    Private B0 As Integer = 65
    Private H0 As Integer = 65
    ''' <summary>
    ''' Offset of the graph origin from the left and bottom edges of the picture box, applied by
    ''' TranslateTransform before any line is drawn.
    ''' </summary>
    Private DeltaX As Integer = 50
    Private DeltaY As Integer = 50

    ''' <summary>
    ''' One of three handlers attached to this checkbox's CheckedChanged; Cambiovalore_CK also
    ''' repaints, so a single toggle triggers more than one Refresh.
    ''' </summary>
    Private Sub CkCalcolaConCoefficienti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkCalcolaConCoefficienti.CheckedChanged
        Grafico.Refresh()
    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub FrmGoodmann_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The boxes are filled before the first repaint so the drawing reads the stored material
        ' values rather than empty text.
        AggiornaValoriDati()
        Grafico.Refresh()

    End Sub

    Private Sub CmdChiude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiude.Click
        Me.Close()
    End Sub

    Private Sub CmdMateriale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMateriale.Click
        ' The dialog is modal, so the reload below runs only after it closes, refilling the boxes
        ' from DatiMateriale and DatiLavoro as they stand then.
        FrmScegliMateriale.EtiQuadro.Text = "1"
        FrmScegliMateriale.ShowDialog()
        AggiornaValoriDati()
        Grafico.Refresh()
    End Sub
    Private Sub Grafico_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grafico.MouseMove
        ' The event's position is in picture-box coordinates.
        EtiPosix.Text = e.X.ToString
        EtiPosiy.Text = e.Y.ToString
    End Sub


    ''' <summary>
    ''' The plot is recomputed from Grafico's current size at paint time, so one repaint at the end
    ''' of a resize is enough.
    ''' </summary>
    Private Sub FrmGoodmann_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Grafico.Refresh()
    End Sub

    Private Sub Grafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Grafico.Paint
        ' All calculation and drawing happens here, on every repaint.
        DisegnaGraficoGoodMann(e.Graphics)
    End Sub

    ''' <summary>
    ''' Every edit of a stress box repaints at once; a partial value that breaks the ordering checks
    ''' in DisegnaGraficoGoodMann leaves the plot empty until the input is valid again.
    ''' </summary>
    Private Sub AggiornaDisegno(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDisegna.Click, MtxtSnervamento.TextChanged, MtxtRottura.TextChanged, MtxtFatica.TextChanged, MtxtMediaLavoro.TextChanged, MtxtMassimaLavoro.TextChanged
        Grafico.Refresh()
    End Sub

    Private Sub Fattore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattoreCc.TextChanged, FattoreCd.TextChanged, FattoreCq.TextChanged, FattoreCs.TextChanged, FattoreKF.TextChanged, CkCalcolaConCoefficienti.CheckedChanged
        ' Only a focused control writes back, so text set from code while the box lacks focus does
        ' not overwrite the coefficients in DatiLavoro; sender is late bound, so every attached
        ' control must expose Focused, Text and Name.
        If sender.focused Then
            Dim Str As String
            Dim Colore As Short
            Try
                MsgBar("", 0)
                Str = sender.Text
                ' The checkbox CheckedChanged also lands here; its name matches no case, so only
                ' the reduction label and the plot are refreshed.
                Select Case sender.name
                    ' Val reads only the leading number with a period as the decimal sign, so
                    ' "1,5" becomes 1 and text with no leading digits becomes 0.
                    Case "FattoreCc" : DatiLavoro.CoeffCc = Val(Str)
                    Case "FattoreCd" : DatiLavoro.CoeffCd = Val(Str)
                    Case "FattoreCq" : DatiLavoro.CoeffCq = Val(Str)
                    Case "FattoreCs" : DatiLavoro.CoeffCs = Val(Str)
                    Case "FattoreKF" : DatiLavoro.CoeffKf = Val(Str)
                End Select
            Catch ex As Exception
                MsgBar("Errore nei dati", 0)
            End Try
            EtiCoefficienteRiduzione.Text = DatiLavoro.CoefficienteRiduzione.ToString
            Grafico.Refresh()
        End If
    End Sub

    Private Sub Tasto_Giu(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MtxtRottura.KeyDown, MtxtSnervamento.KeyDown, MtxtFatica.KeyDown, FattoreCc.KeyDown, FattoreCd.KeyDown, FattoreCq.KeyDown, FattoreCs.KeyDown, FattoreKF.KeyDown
        ' Ctrl plus the coefficient's letter opens the matching chart dialog modally; after it
        ' closes the box is refilled from DatiLavoro, showing whatever coefficient is held there
        ' at that point.
        If e.Control And e.KeyCode = Keys.C And sender.name = "FattoreCc" Then
            FrmEffettoCorrosioneGrafico.EtiQuadro.Text = "3"
            ' The corrosion chart is the only one handed a value, the rupture stress text.
            FrmEffettoCorrosioneGrafico.TxtAsseX.Text = MtxtRottura.Text
            FrmEffettoCorrosioneGrafico.ShowDialog()
            FattoreCc.Text = DatiLavoro.CoeffCc.ToString("0.###")
        ElseIf e.Control And e.KeyCode = Keys.D And sender.name = "FattoreCd" Then
            FrmEffettoDimensioneGrafico.EtiQuadro.Text = "3"
            FrmEffettoDimensioneGrafico.ShowDialog()
            FattoreCd.Text = DatiLavoro.CoeffCd.ToString
        ElseIf e.Control And e.KeyCode = Keys.S And sender.name = "FattoreCs" Then
            FrmEffettoSuperficieGrafico.EtiQuadro.Text = "3"
            FrmEffettoSuperficieGrafico.ShowDialog()

            FattoreCs.Text = DatiLavoro.CoeffCs.ToString
        ElseIf e.Control And e.KeyCode = Keys.Q And sender.name = "FattoreCq" Then
            FrmEffettoSezioneGrafico.EtiQuadro.Text = "3"
            FrmEffettoSezioneGrafico.ShowDialog()
            FattoreCq.Text = DatiLavoro.CoeffCq.ToString

        End If
        ' Runs for every key pressed in these boxes, not only the shortcuts, so the label is
        ' rewritten with two decimals each time.
        EtiCoefficienteRiduzione.Text = DatiLavoro.CoefficienteRiduzione.ToString("N2")

        Select Case e.KeyValue
            Case Keys.Enter
                If Not e.Control Then ' Se è INVIO
                    ' Suppressing the key stops the Enter character reaching the box; FattoreKF
                    ' wraps focus back to MtxtRottura while the other boxes advance in tab order.
                    e.SuppressKeyPress = True
                    If sender.name = "FattoreKF" Then : MtxtRottura.Focus()
                    Else : Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else
                    e.SuppressKeyPress = True
                    If sender.name = "MtxtRottura" Then
                    End If
                End If
        End Select
    End Sub


    Private Sub Controllo_Lascia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtRottura.Leave, MtxtSnervamento.Leave, MtxtFatica.Leave, MtxtMediaLavoro.Leave, MtxtMassimaLavoro.Leave
        ' Restores the white background that Controllo_Enter replaced, so only the box with focus
        ' stays highlighted.
        sender.backcolor = Color.White
    End Sub

    Private Sub Controllo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtRottura.Enter, MtxtSnervamento.Enter, MtxtFatica.Enter, MtxtMediaLavoro.Enter, MtxtMassimaLavoro.Enter
        sender.backcolor = Color.LightYellow
    End Sub

    Private Sub Cambiovalore_CK(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKGradoSicurezzaEffettivo.CheckedChanged, CkFlessioneRotante.CheckedChanged, CkTorsioneAlternata.CheckedChanged, CkTrazioneCompressione.CheckedChanged, CkMedesimoGadoSicurezza.CheckedChanged, CkCalcolaConCoefficienti.CheckedChanged
        ' Unchecking a load type also clears and disables its option button, so that option cannot
        ' stay selected while its curve is hidden; clearing it fires OpzTraCom_CheckedChanged,
        ' which ignores it because the option is not focused.
        Select Case sender.name
            Case "CkFlessioneRotante"
                If CkFlessioneRotante.Checked Then
                    OpzFleRot.Enabled = True
                Else
                    OpzFleRot.Checked = False
                    OpzFleRot.Enabled = False
                End If
            Case "CkTorsioneAlternata"
                If CkTorsioneAlternata.Checked Then
                    OpzTorAlt.Enabled = True
                Else
                    OpzTorAlt.Checked = False
                    OpzTorAlt.Enabled = False
                End If
            Case "CkTrazioneCompressione"
                If CkTrazioneCompressione.Checked Then
                    OpzTraCom.Enabled = True
                Else
                    OpzTraCom.Checked = False
                    OpzTraCom.Enabled = False
                End If
            Case "CkCalcolaConCoefficienti"
                ' CKGradoSicurezzaEffettivo is honoured at paint time only while enabled, so
                ' disabling it here drops the reduced fatigue limit from the safety calculation
                ' without changing its Checked state.
                If Not CkCalcolaConCoefficienti.Checked Then
                    CKGradoSicurezzaEffettivo.Enabled = False
                Else
                    CKGradoSicurezzaEffettivo.Enabled = True
                End If


        End Select
        Grafico.Refresh()
    End Sub
    Private Sub FattoreEffetto_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = False
    End Sub

    Private Sub OpzFleRot_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzFleRot.Click
        ' When EtiForma shows "C" the Cq coefficient is forced to 1 in both the box and
        ' DatiLavoro; the box is not focused, so Fattore_TextChanged does not parse the comma
        ' text.
        If EtiForma.Text = "C" Then
            FattoreCq.Text = "1,000"
            DatiLavoro.CoeffCq = 1

        End If
        Grafico.Refresh()
    End Sub

    ''' <summary>
    ''' Intersects the working ray through the origin, slope TensMax/TensMed, with the Goodman line
    ''' σmax = LimFat + σmed·(TensRot−LimFat)/TensRot, capped at the yield stress. Returns the
    ''' factor and writes the limit point to TensMedD and TensMaxD; on bad input it returns -1 and
    ''' leaves both outputs untouched. Stato is set to 0 only for fully alternating load and stays
    ''' -1 otherwise.
    ''' </summary>
    Private Function F_GradoSicurezza(TensRot As Single, TensSnerv As Single, LimFat As Single, TensMed As Single, TensMax As Single, ByRef TensMedD As Single, ByRef TensMaxD As Single, ByRef Stato As Integer) As Single
        Stato = -1
        If TensRot = 0 Or TensSnerv <= 0 Or LimFat <= 0 Then
            Return -1
        ElseIf TensMax = 0 And TensMed = 0 Then
            Return -1
        ElseIf TensMed = 0 Then
            'Se i carichi sono totalmente alternati
            Stato = 0
            TensMedD = 0
            TensMaxD = TensMax
            ' With zero mean stress the limit is the fatigue limit itself: LimFat 250 and TensMax
            ' 125 give a factor of 2.
            Return LimFat / TensMax
        Else
            Dim cotangenteA As Single = (TensRot - LimFat) / TensRot
            Dim intercetta As Single = LimFat
            Dim cotangenteB As Single = TensMax / TensMed
            ' A ray flatter than the Goodman line never reaches it on the positive side, so there
            ' is no limit point.
            If cotangenteB < cotangenteA Then
                MsgBar("Errore nel calcolo del coefficiente di sicurezza", 0)
                Return -1
            Else
                ' Solving B·x = LimFat + A·x gives x = LimFat/(B − A). Example: TensRot 500,
                ' LimFat 250, TensSnerv 350, TensMed 100, TensMax 200 give A 0.5, B 2, TensMedD
                ' 166.67 and TensMaxD 333.33, below yield, so the factor is 166.67/100 = 1.67.
                TensMedD = intercetta / (cotangenteB - cotangenteA)
                TensMaxD = cotangenteB * TensMedD
                If TensMaxD < TensSnerv Then
                    Return TensMedD / TensMed
                Else
                    ' Past yield the point is pulled back along the ray to σmax = TensSnerv; with
                    ' TensSnerv 300 in the example above, 333.33 exceeds it, so TensMaxD becomes
                    ' 300, TensMedD 150 and the factor 300/200 = 1.5.
                    TensMaxD = TensSnerv
                    TensMedD = TensMaxD / cotangenteB
                    Return TensSnerv / TensMax
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Builds the whole diagram on GG: reads and checks the inputs, derives the curves for the
    ''' three load types, maps stresses to pixels through Xcor and Ycor under a flipped y axis,
    ''' draws the working cycle and its limit, then labels the axes.
    ''' </summary>
    Private Sub DisegnaGraficoGoodMann(ByRef GG As Graphics)
        Dim FontA As New Font("Arial", 9)
        Dim FontB As New Font("Arial", 10, FontStyle.Italic)
        Dim FontC As New Font("Arial", 5)
        Dim myDashPattern() As Single = {7.0F, 3.0F, 7.0F, 3.0F}
        Dim PencilBlu As New Pen(System.Drawing.Color.Blue, 2)

        With PencilBlu
            .Width = 3
        End With

        Dim PencilRed As New Pen(System.Drawing.Color.Red, 0)
        With PencilRed
            .Width = 0.2
        End With

        Dim Pencilchocolate As New Pen(System.Drawing.Color.SaddleBrown, 0)
        With Pencilchocolate : .Width = 3 : End With
        Dim PencilDardGreen As New Pen(System.Drawing.Color.DarkGreen, 0)
        With PencilDardGreen : .Width = 3 : End With
        Dim PenND As New Pen(System.Drawing.Color.Black, 1)
        With PenND : .Width = 1 : End With
        Dim PenBlack As New Pen(System.Drawing.Color.Black, 1)
        With PenBlack : .Width = 2 : End With

        Dim Pencil2 As New Pen(System.Drawing.Color.Black, 1)
        With Pencil2 : .Width = 1 : .DashPattern = myDashPattern : End With

        Dim PencilRed2 As New Pen(System.Drawing.Color.Black, 0)
        With PencilRed2 : .Width = 3 : End With
        Dim pencilRed3 As New Pen(System.Drawing.Color.Red, 0)
        With pencilRed3 : .Width = 2 : End With

        ' The plot size always comes from the on-screen picture box, also when drawing onto a
        ' printer page.
        Dim altezza As Integer
        Dim ampiezza As Integer
        altezza = Grafico.Height
        ampiezza = Grafico.Width

        Dim h As Integer = altezza - H0          ' Acquisizioni delle dimensioni del Picture box per la stampa
        Dim b As Integer = ampiezza - B0

        ' Variabili di calcolo
        Dim k As Integer
        Dim Ang, TensMed, TensMax, TensMin, TensRottura, TensSnerv, LimFatica, x1, y1, x2, y2, x3, y3 As Single
        Dim TRottData, LimFatData, TSnervData As Single
        Dim CoeffCq, CoeffCd, CoeffCs, CoeffCc, Coeffkf As Single
        Dim CoeffRed, SLimFatica, SRottura, SSnerv As Single
        Dim TFlessRotData, TTorsAlterData As Single
        Dim TFlessRottRidData As Single
        Dim TensMedd, TensMaxd, TFlessRottCompData, TtorsAlternComp As Single
        Dim GradSicurezza, TensMedE, TensMaxE, TFlessRottRidDataE As Single
        Dim TFlessRottDataE, TTorsAlterRidDataE, SFlessRotRidDataE, TorsAlterRidDataE As Single
        Dim SFlessRotRidData As Single
        Dim LimFatRif As Single
        Dim TensRifRottura As Single
        Dim tensrif As Single
        Dim Stato As Integer
        Dim Size As System.Drawing.Size
        Dim Posizione As Point
        Dim Area As Rectangle

        TensMed = Val(MtxtMediaLavoro.Text)
        TensMax = Val(MtxtMassimaLavoro.Text)
        ' Mean and maximum define a cycle symmetric about the mean, so the minimum is mirrored:
        ' mean 100 and max 200 give min 0.
        TensMin = TensMed - (TensMax - TensMed)
        TensRottura = Val(MtxtRottura.Text)
        TensSnerv = Val(MtxtSnervamento.Text)
        LimFatica = Val(MtxtFatica.Text)
        CoeffCq = DatiLavoro.CoeffCq
        CoeffCd = DatiLavoro.CoeffCd
        CoeffCs = DatiLavoro.CoeffCs
        CoeffCc = DatiLavoro.CoeffCc
        Coeffkf = DatiLavoro.CoeffKf

        Dim FattoreRiduzione As Single
        FattoreRiduzione = DatiLavoro.CoefficienteRiduzione

        ' Drawing stops unless all three are non-zero and fatigue limit < yield < rupture; the box
        ' then stays blank and the result labels keep their previous text.
        If (TensRottura = 0) Or (LimFatica = 0) Or (TensSnerv = 0) Then Exit Sub
        If TensRottura <= LimFatica Or TensRottura <= TensSnerv Then
            Exit Sub
        End If
        If TensSnerv <= LimFatica Then Exit Sub

        'PUNTO CON LIMITE FATICA RIDOTTO
        SLimFatica = LimFatica * FattoreRiduzione
        EtiCoefficienteRiduzione.Text = FattoreRiduzione.ToString("N2")


        ' CARICO BASSO CICLO
        SRottura = TensRottura * (TensSnerv - LimFatica) / (TensRottura - LimFatica)
        ' SRottura above is the mean stress at which the Goodman line from (0, LimFatica) to
        ' (TensRottura, TensRottura) reaches yield, 500·100/250 = 200 for rupture 500, yield 350,
        ' fatigue 250; this line repeats it with the reduced fatigue limit.
        SSnerv = TensRottura * (TensSnerv - SLimFatica) / (TensRottura - SLimFatica)
        ' carico ALTO CICLO
        TRottData = TensRottura / 0.84
        TSnervData = TensSnerv / 0.84
        LimFatData = LimFatica / 0.84

        SFlessRotRidData = LimFatData * FattoreRiduzione
        TFlessRotData = TRottData * (TSnervData - LimFatData) / (TRottData - LimFatData)
        TFlessRottRidData = TRottData * (TSnervData - SFlessRotRidData) / (TRottData - SFlessRotRidData)
        'carico di torsione alternata
        Dim TRottTorData, LimFatTorData, TSnervTorData, SLimFatTor As Single
        Dim TTorsAlterRidData As Single
        TRottTorData = TensRottura * 0.52 / 0.84
        TSnervTorData = TensSnerv * 0.52 / 0.84
        LimFatTorData = LimFatica * 0.52 / 0.84
        SLimFatTor = LimFatTorData * FattoreRiduzione
        'Torsione alternata
        TTorsAlterData = TRottTorData * (TSnervTorData - LimFatTorData) / (TRottTorData - LimFatTorData)
        TTorsAlterRidData = TRottTorData * (TSnervTorData - SLimFatTor) / (TRottTorData - SLimFatTor)
        '  APERTURA GRAFICI
        PuntiAsseX = {-TensRottura * 0.1, TensRottura * 1.21}
        PuntiAsseY = {-LimFatica * 1.21, TensRottura * 1.21}
        ' These locals shadow the fields of the same names; the axis lines below use them.
        Dim ValXMin As Single = PuntiAsseX.Min
        Dim ValXMax As Single = PuntiAsseX.Max
        Dim ValYmin As Single = PuntiAsseY.Min
        Dim ValYMax As Single = PuntiAsseY.Max

        XGMin = 0
        XGMax = b
        YGMin = 0
        YGMax = h

        ' Moves the origin DeltaX right and DeltaY above the bottom and flips y so positive
        ' stresses go up; everything until the second flip is drawn in these coordinates.
        GG.TranslateTransform(DeltaX, altezza - DeltaY)
        GG.ScaleTransform(1, -1)
        Posizione.X = 0
        Posizione.Y = 0
        Size.Width = XGMax
        Size.Height = YGMax
        Area = New Rectangle(Posizione, Size)
        GG.DrawRectangle(Pens.Green, Area)

        Dim x0, y0, x1a, y1a As Single
        ' The axes stop at 97% of each range end, short of the plot frame.
        x0 = Xcor(ValXmin * 0.97)
        y0 = Ycor(0)

        x1a = Xcor(ValXMax * 0.97)
        y1a = Ycor(0)

        Pt0 = {New Point(x0, y0), New Point(x1a, y1a)}
        GG.DrawLine(PenBlack, Pt0(0), Pt0(1))

        'asse y
        Pt1 = {New Point(Xcor(0), Ycor(ValYmin * 0.97)), New Point(Xcor(0), Ycor(ValYMax * 0.97))}
        GG.DrawLine(PenBlack, Pt1(0), Pt1(1))

        ' The σmax = σmed diagonal from the origin to the top-right of the range; both range tops
        ' are equal, so it has slope 1 in stress terms.
        Pt2 = {New Point(Xcor(0), Ycor(0)), New Point(Xcor(ValXMax), Ycor(ValYMax))}
        GG.DrawLine(PenND, Pt2(0), Pt2(1))
        '      CICLI AD ALTO NUMERO DI CICLI
        Dim TFlessRottRidDataEE As Single
        ' Dashed guides: a horizontal from the y axis and a vertical from the x axis meeting at
        ' (rupture, rupture), then the same pair at yield.
        Pt3 = {New Point(Xcor(0), Ycor(TensRottura)), New Point(Xcor(TensRottura), Ycor(0)), New Point(Xcor(TensRottura), Ycor(TensRottura))}
        GG.DrawLine(Pencil2, Pt3(0), Pt3(2))
        GG.DrawLine(Pencil2, Pt3(1), Pt3(2))
        Pt4 = {New Point(Xcor(0), Ycor(TensSnerv)), New Point(Xcor(TensSnerv), Ycor(0)), New Point(Xcor(TensSnerv), Ycor(TensSnerv))}
        GG.DrawLine(Pencil2, Pt4(0), Pt4(2))
        GG.DrawLine(Pencil2, Pt4(1), Pt4(2))


        If CkTrazioneCompressione.Checked Then
            ' Tension–compression contour: up the Goodman line from (0, LimFatica) to yield at
            ' SRottura, across to the diagonal, down to the mirrored σmin = 2·SRottura − TensSnerv
            ' and back to (0, −LimFatica); with 500/350/250 the corners are (0,250), (200,350),
            ' (350,350), (200,50), (0,−250).
            Pt1 = {New Point(Xcor(0), Ycor(LimFatica)), New Point(Xcor(SRottura), Ycor(TensSnerv)), New Point(Xcor(TensSnerv), Ycor(TensSnerv)),
                   New Point(Xcor(SRottura), Ycor(2 * (SRottura) - (TensSnerv))), New Point(Xcor(0), Ycor(-LimFatica))}
            GG.DrawLines(PencilDardGreen, Pt1)

            ' The red segments continue both Goodman lines past yield to their meeting point at
            ' (TensRottura, TensRottura).
            Pt1 = {New Point(Xcor(SRottura), Ycor(TensSnerv)), New Point(Xcor(TensRottura), Ycor(TensRottura)),
                   New Point(Xcor(SRottura), Ycor(2 * (SRottura) - (TensSnerv)))}
            GG.DrawLines(PencilRed, Pt1)


            ' The reduced contour is added only when a reduction actually applies, coefficients
            ' are in use and this load type is the selected reference.
            If FattoreRiduzione < 1 And CkCalcolaConCoefficienti.Checked And OpzTraCom.Checked Then
                Pt1 = {New Point(Xcor(0), Ycor(SLimFatica)), New Point(Xcor(SSnerv), Ycor(TensSnerv)), New Point(Xcor(TensSnerv), Ycor(TensSnerv)),
                       New Point(Xcor(SSnerv), Ycor(2 * (SSnerv) - (TensSnerv))), New Point(Xcor(0), Ycor(-SLimFatica))}
                GG.DrawLines(PencilDardGreen, Pt1)
            End If
        End If
        If CkTrazioneCompressione.Checked Then
            Pt1 = {New Point(Xcor(SRottura), Ycor(TensSnerv)), New Point(Xcor(TensRottura), Ycor(TensRottura)),
                   New Point(Xcor(SRottura), Ycor(2 * (SRottura) - (TensSnerv)))}
        End If


        'Cicli ad alto numero di cicli
        '   FLESSIONE ROTANTE
        If CkFlessioneRotante.Checked Then
            ' Same contour shape as tension–compression, built from the scaled bending values; the
            ' torsion block below does the same with its own values.
            Pt1 = {New Point(Xcor(0), Ycor(LimFatData)), New Point(Xcor(TFlessRotData), Ycor(TSnervData)), New Point(Xcor(TSnervData), Ycor(TSnervData)),
                   New Point(Xcor(TFlessRotData), Ycor(2 * (TFlessRotData) - (TSnervData))), New Point(Xcor(0), Ycor(-LimFatData))}
            GG.DrawLines(PencilBlu, Pt1)

            If FattoreRiduzione < 1 And CkCalcolaConCoefficienti.Checked And OpzFleRot.Checked Then
                Pt1 = {New Point(Xcor(0), Ycor(SFlessRotRidData)), New Point(Xcor(TFlessRottRidData), Ycor(TSnervData)), New Point(Xcor(TSnervData), Ycor(TSnervData)),
                       New Point(Xcor(TFlessRottRidData), Ycor(2 * (TFlessRottRidData) - (TSnervData))), New Point(Xcor(0), Ycor(-SFlessRotRidData))}
                GG.DrawLines(PencilBlu, Pt1)
            End If
        End If

        '   TORSIONE ALTERNATA
        If CkTorsioneAlternata.Checked Then
            Pt1 = {New Point(Xcor(0), Ycor(LimFatTorData)), New Point(Xcor(TTorsAlterData), Ycor(TSnervTorData)), New Point(Xcor(TSnervTorData), Ycor(TSnervTorData)),
                   New Point(Xcor(TTorsAlterData), Ycor(2 * (TTorsAlterData) - (TSnervTorData))), New Point(Xcor(0), Ycor(-LimFatTorData))}
            GG.DrawLines(Pencilchocolate, Pt1)
            If FattoreRiduzione < 1 And CkCalcolaConCoefficienti.Checked And OpzTorAlt.Checked Then
                Pt1 = {New Point(Xcor(0), Ycor(SLimFatTor)), New Point(Xcor(TTorsAlterRidData), Ycor(TSnervTorData)), New Point(Xcor(TSnervTorData), Ycor(TSnervTorData)),
                       New Point(Xcor(TTorsAlterRidData), Ycor(2 * (TTorsAlterRidData) - (TSnervTorData))), New Point(Xcor(0), Ycor(-SLimFatTor))}
                GG.DrawLines(Pencilchocolate, Pt1)
            End If
        End If

        ' Vertical segment at the working mean stress spanning σmin to σmax, skipped when the
        ' maximum is not positive.
        If TensMax > 0 Then
            Pt1 = {New Point(Xcor(TensMed), Ycor(TensMax)), New Point(Xcor(TensMed), Ycor(TensMin))}
            GG.DrawLines(pencilRed3, Pt1)
        End If


        ' The selected option chooses the curve the safety factor is measured against, with
        ' rupture argument TensRottura, TFlessRotData or TTorsAlterData; if neither of the first
        ' two is checked, the torsion values are used.
        If OpzTraCom.Checked Then
            TensRifRottura = TensRottura
            tensrif = TensSnerv
            LimFatRif = LimFatica

        ElseIf OpzFleRot.Checked Then
            TensRifRottura = TFlessRotData
            tensrif = TSnervData
            LimFatRif = LimFatData

        Else
            TensRifRottura = TTorsAlterData
            tensrif = TSnervTorData
            LimFatRif = LimFatTorData
        End If
        ' The reduction factor reaches the reference fatigue limit only when the effective box is
        ' both enabled, that is coefficients are in use, and checked.
        If CKGradoSicurezzaEffettivo.Enabled Then
            If CKGradoSicurezzaEffettivo.Checked Then
                LimFatRif = LimFatRif * FattoreRiduzione
            End If
        End If

        ' TensMedd and TensMaxd start at 0 and stay 0 when the function returns -1, so the E label
        ' below then sits at the origin.
        GradSicurezza = F_GradoSicurezza(TensRifRottura, tensrif, LimFatRif, TensMed, TensMax, TensMedd, TensMaxd, Stato)

        ' Draws the cycle scaled up to the limit: the ray to the σmax point, the ray to its
        ' mirrored σmin point and the vertical joining them; otherwise the result labels are
        ' cleared.
        If GradSicurezza > 0 Then
            Pt1 = {New Point(Xcor(0), Ycor(0)), New Point(Xcor(TensMedd), Ycor(TensMaxd))}
            GG.DrawLines(pencilRed3, Pt1)
            Pt1 = {New Point(Xcor(0), Ycor(0)), New Point(Xcor(TensMedd), Ycor(2 * (TensMedd) - (TensMaxd)))}
            GG.DrawLines(pencilRed3, Pt1)
            Pt1 = {New Point(Xcor(TensMedd), Ycor(TensMaxd)), New Point(Xcor(TensMedd), Ycor(2 * (TensMedd) - (TensMaxd)))}
            GG.DrawLines(pencilRed3, Pt1)
            EtiGradoSicurezza.Text = GradSicurezza.ToString("N1")
            EtiTensMaxE.Text = TensMaxd.ToString("N1")
            EtiTensMedE.Text = TensMedd.ToString("N1")

        Else
            EtiTensMaxE.Text = ""
            EtiTensMedE.Text = ""
            EtiGradoSicurezza.Text = ""

        End If
        ' Draws a line with the Goodman slope through the working point, with intercept IncarA, up
        ' to the yield value divided by the safety factor. It is skipped for zero mean stress,
        ' where PendeC would divide by zero, and when no safety factor was found.
        If CkMedesimoGadoSicurezza.Checked And Not (TensMed = 0) And GradSicurezza > 0 Then
            tensrif = tensrif / GradSicurezza
            Dim PendeA, IncarA, PendeE, IncarE, PendeC As Single
            PendeA = (TensRifRottura - LimFatRif) / TensRifRottura
            IncarA = (TensMax - TensMed * PendeA)
            ' PendeE is the mean stress where this line reaches tensrif, from IncarA + PendeA·x =
            ' tensrif; with the F_GradoSicurezza example, IncarA = 200 − 100·0.5 = 150, tensrif =
            ' 350/1.67 ≈ 210 and PendeE ≈ 120.
            PendeE = (tensrif - IncarA) / PendeA
            PendeC = (TensMin - -IncarA) / TensMed
            Pt1 = {New Point(Xcor(0), Ycor(IncarA)), New Point(Xcor(PendeE), Ycor(tensrif)), New Point(Xcor(tensrif), Ycor(tensrif)),
                   New Point(Xcor(0), Ycor(-IncarA))}
            GG.DrawLines(PencilBlu, Pt1)
        End If


        ' Flipping y back keeps the text upright; with the translation still active, a level drawn
        ' at Ycor(v) now sits at −Ycor(v), which is why every label uses the negated value.
        GG.ScaleTransform(1, -1)
        Dim Stinga As StringFormat
        Dim RetStr As RectangleF
        Stinga = New StringFormat()
        RetStr = New RectangleF
        Stinga.Alignment = StringAlignment.Near

        RetStr.Height = 30
        ' Axis titles: σmax, σmin near the top of the y axis and σmed near the right end of the x
        ' axis.
        RetStr.Y = -(Ycor(TensRottura * 1.2))
        RetStr.X = 15

        RetStr.Width = 65
        GG.DrawString("σmax, σmin", FontB, Brushes.Black, RetStr, Stinga)
        RetStr.Height = 30
        RetStr.Y = -(Ycor(7))
        RetStr.X = Xcor(TensRottura * 1.1)

        RetStr.Width = 65
        GG.DrawString("σmed", FontB, Brushes.Black, RetStr, Stinga)
        RetStr.Y = -(Ycor(TensRottura))
        RetStr.X = -11

        RetStr.Width = 65
        RetStr.Y = -(Ycor(TensSnerv))
        RetStr.X = -11

        RetStr.Width = 65
        RetStr.Y = -(Ycor(LimFatica))
        RetStr.X = -11

        'Scrive padellino
        RetStr.Width = 65
        RetStr.Y = -(Ycor(TensMaxd))
        RetStr.X = Xcor(TensMedd)

        ' Marks the limit point returned by F_GradoSicurezza; it is drawn even when no factor was
        ' found.
        GG.DrawString("E", FontB, Brushes.Black, RetStr, Stinga)

        ' Vertical centring plus subtracting half the box height puts each value level with its
        ' line.
        Stinga.LineAlignment = System.Drawing.StringAlignment.Center

        RetStr.Width = 40
        RetStr.X = 15
        RetStr.Y = -(Ycor(TensRottura)) - (RetStr.Height / 2)
        GG.DrawString(TensRottura.ToString, FontB, Brushes.Black, RetStr, Stinga)
        RetStr.Y = -(Ycor(TensSnerv)) - (RetStr.Height / 2)
        GG.DrawString(TensSnerv.ToString, FontB, Brushes.Black, RetStr, Stinga)
        RetStr.Y = -(Ycor(LimFatica)) - (RetStr.Height / 2)
        GG.DrawString(LimFatica.ToString, FontB, Brushes.Black, RetStr, Stinga)

        ' X-axis values for rupture and yield, centred under their positions using the 40-pixel
        ' width set above.
        RetStr.Y = -(Ycor(5))
        Stinga.Alignment = StringAlignment.Center
        RetStr.X = Xcor(TensRottura) - (RetStr.Width / 2)
        GG.DrawString(TensRottura.ToString, FontB, Brushes.Black, RetStr, Stinga)
        RetStr.X = Xcor(TensSnerv) - (RetStr.Width / 2)
        GG.DrawString(TensSnerv.ToString, FontB, Brushes.Black, RetStr, Stinga)
        ' On reaching the end, every font and pen and the StringFormat made here are released; GG
        ' belongs to the caller and is left open.
        For Each Risorsa As IDisposable In New IDisposable() {FontA, FontB, FontC, PencilBlu, PencilRed, Pencilchocolate, PencilDardGreen, PenND, PenBlack, Pencil2, PencilRed2, pencilRed3, Stinga}
            Risorsa.Dispose()
        Next


    End Sub

    ''' <summary>
    ''' Maps a stress to a pixel column by linear interpolation from PuntiAsseX onto XGMin..XGMax,
    ''' clamping values outside the range to its ends. With rupture 500 the range is −50..605, so on
    ''' a plot 655 px wide stress 0 maps to 655·50/655 = 50. The Single result is rounded to Integer
    ''' on assignment; an exception is reported through MostraErrore and gives 0.
    ''' </summary>
    Private Function Xcor(ValoreCorrente As Single) As Integer
        Dim ValMin As Single
        Dim ValMax As Single
        Dim ValC As Single
        Dim DeltaG As Integer
        Dim dx, dy As Single
        ValMin = PuntiAsseX.Min
        ValMax = PuntiAsseX.Max
        ValC = ValoreCorrente
        DeltaG = XGMax - XGMin
        'Elimina i valori fuori max e min
        If ValC > ValMax Then
            ValC = ValMax
        ElseIf ValC < ValMin Then
            ValC = ValMin
        End If
        Try
            Xcor = XGMin + DeltaG * (ValC - ValMin) / (ValMax - ValMin)
        Catch ex As Exception
            MostraErrore(ex, "")
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Same mapping for the y axis over PuntiAsseY and YGMin..YGMax; with the range −302.5..605 and
    ''' a plot 363 px high, stress 0 maps to 363·302.5/907.5 = 121.
    ''' </summary>
    Private Function Ycor(ValoreCorrente As Single) As Integer
        Dim ValMin As Single
        Dim ValMax As Single
        Dim ValC As Single
        Dim DeltaG As Integer
        Dim dx, dy As Single
        ValMin = PuntiAsseY.Min
        ValMax = PuntiAsseY.Max
        ValC = ValoreCorrente
        DeltaG = YGMax - YGMin
        'Elimina i valori fuori max e min
        If ValC > ValMax Then
            ValC = ValMax
        ElseIf ValC < ValMin Then
            ValC = ValMin
        End If
        Try
            Ycor = YGMin + DeltaG * (ValC - ValMin) / (ValMax - ValMin)
        Catch ex As Exception
            MostraErrore(ex, "")
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Draws the diagram onto the page Graphics and then disposes that object.
    ''' </summary>
    Private Sub StampaDiagramma(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim oGraphic As Graphics
            oGraphic = e.Graphics
            DisegnaGraficoGoodMann(oGraphic)
            oGraphic.Dispose()
        Catch ex As Exception
            MostraErrore(ex, "Stampa Documento")
        End Try
    End Sub
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim ObjStampa As New ClsPrintPreviewDialogSelectPrinter()
        Dim ObjAnteprima As New PrintPreviewDialog()
        Dim CarattereStampa As Font = New Font("Microsoft Sans Serif", 15)
        ' The page is switched to landscape before the dialog opens.
        StampaDocumento.DefaultPageSettings.Landscape = True
        With StampaDocumento
            ' Removing before adding keeps exactly one PrintPage subscription however often the
            ' button is clicked, so each page is drawn once.
            RemoveHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            AddHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            .DefaultPageSettings = StampaDocumento.DefaultPageSettings
            .DefaultPageSettings.PrinterSettings = StampaDocumento.PrinterSettings
            .PrintController = StampaDocumento.PrintController
            .DefaultPageSettings.PrinterSettings.FromPage = 0
            .DefaultPageSettings.PrinterSettings.ToPage = 1000
        End With
        Try
            ObjStampa.Document = StampaDocumento
            ObjStampa.ShowDialog()
        Catch ex As Exception
            MostraErrore(ex, "Stampa")
        End Try
        ObjStampa.Dispose()
        ObjAnteprima.Dispose()
        CarattereStampa.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the same diagram on the page Graphics, sized from Grafico on screen; errors are
    ''' reported through MostraErrore and not passed on.
    ''' </summary>
    Private Sub StampaDocumento_StampaPagina(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            DisegnaGraficoGoodMann(e.Graphics)
        Catch ex As Exception
            MostraErrore(ex, "Stampa Effetto dimensionale")
        End Try
    End Sub

    Private Sub OpzTraCom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzTraCom.CheckedChanged, OpzTorAlt.CheckedChanged, OpzFleRot.CheckedChanged
        ' Only the focused option repaints, so the radio button that unchecks as a side effect
        ' does not add a second Refresh.
        If sender.focused = True Then Grafico.Refresh()

    End Sub

    Private Sub AggiornaValoriDati()
        ' The material boxes are cleared first, so a non-positive stored value leaves its box
        ' empty, which Val reads as 0 and which makes the drawing stop.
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

        ' A missing cycle count is replaced by 2000000 in the shared material data itself.
        If DatiMateriale.NumeroCicliFatica <= 0 Then DatiMateriale.NumeroCicliFatica = 2000000

        If DatiMateriale.TensioneRottura > 0 Then MtxtRottura.Text = DatiMateriale.TensioneRottura.ToString.Trim
        If DatiMateriale.TensioneSnervamento > 0 Then MtxtSnervamento.Text = DatiMateriale.TensioneSnervamento.ToString.Trim
        If DatiMateriale.TensioneLimitefatica > 0 Then MtxtFatica.Text = DatiMateriale.TensioneLimitefatica.ToString.Trim


        If DatiLavoro.TensioneMedia > 0 Then
            MtxtMediaLavoro.Text = DatiLavoro.TensioneMedia.ToString.Trim
        Else
            ' A non-positive mean is shown as 0, the fully alternating case, while a non-positive
            ' maximum leaves its box empty.
            MtxtMediaLavoro.Text = 0
        End If
        If DatiLavoro.TensioneMassima > 0 Then
            MtxtMassimaLavoro.Text = DatiLavoro.TensioneMassima.ToString.Trim

        Else
            MtxtMassimaLavoro.Text = ""
        End If

    End Sub
End Class
