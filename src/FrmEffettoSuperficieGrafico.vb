''' <summary>
''' Plots the roughness factor against tensile strength, one curve per finish. EtiValoreK is filled
''' while painting, and Aggiorna stores the value it holds.
''' </summary>
Public Class FrmEffettoSuperficieGrafico

    ''' <summary>
    ''' The seven roughness values, one curve each. DisegnaGrafico compares each to the parsed
    ''' MTxtParametro value to pick the one curve drawn in magenta; the order matches the list
    ''' positions used in the selection handler and NumeroParametro.
    ''' </summary>
    Dim ParametroY() As Single
    ''' <summary>
    ''' The tensile-strength sample points, 200 to 1400 in steps of 100. Their minimum and maximum
    ''' are the data range that Xcor stretches across the frame's width, and each point is one
    ''' vertex of every curve.
    ''' </summary>
    Dim PuntiAsseX() As Single

    ''' <summary>
    ''' The 0 to 1 range of the vertical axis in tenths. The minimum and maximum drive Ycor, and
    ''' only the inner entries get horizontal grid lines.
    ''' </summary>
    Dim PuntiAsseY() As Single

    ''' <summary>
    ''' The pixel extent of the plot, shared by DisegnaGrafico and the Xcor and Ycor mappers.
    ''' DisegnaGrafico rewrites it on every draw before any mapping, so screen and print each use
    ''' the current panel size.
    ''' </summary>
    Dim XGMin As Integer, XGMax As Integer
    Dim YGMin As Integer, YGMax As Integer

    Private Sub FrmEffettoSuperficieGrafico_Activated(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Every repaint also recomputes the EtiValoreK label, so the label is only as fresh as the
    ''' last paint.
    ''' </summary>
    Private Sub Grafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GraficoEffetto.Paint
        DisegnaGrafico(e.Graphics)
    End Sub

    ''' <summary>
    ''' The three arrays must be filled before DisegnaGrafico runs, because it reads their Min and
    ''' Max. The Refresh at the end forces a paint that uses them.
    ''' </summary>
    Private Sub FrmEffettoSuperficieGrafico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '1)PuntiAsseX (200, 300, 400, 500, 600, 700, 800, 900, 1000, 1100, 1200, 1300, 1400)

        ReDim PuntiAsseX(12)
        PuntiAsseX(0) = 200
        PuntiAsseX(1) = 300
        PuntiAsseX(2) = 400
        PuntiAsseX(3) = 500
        PuntiAsseX(4) = 600
        PuntiAsseX(5) = 700
        PuntiAsseX(6) = 800
        PuntiAsseX(7) = 900
        PuntiAsseX(8) = 1000
        PuntiAsseX(9) = 1100
        PuntiAsseX(10) = 1200
        PuntiAsseX(11) = 1300
        PuntiAsseX(12) = 1400
        '2)PuntiAsseY(0, 0.1, 0.2 ... 1.0)
        ReDim PuntiAsseY(10)
        PuntiAsseY(0) = 0
        PuntiAsseY(1) = 0.1
        PuntiAsseY(2) = 0.2
        PuntiAsseY(3) = 0.3
        PuntiAsseY(4) = 0.4
        PuntiAsseY(5) = 0.5
        PuntiAsseY(6) = 0.6
        PuntiAsseY(7) = 0.7
        PuntiAsseY(8) = 0.8
        PuntiAsseY(9) = 0.9
        PuntiAsseY(10) = 1
        '3)Parametro(0.8;1.6;3.2;6.3;10;40;160)
        ReDim ParametroY(6)
        ParametroY(0) = 0.8
        ParametroY(1) = 1.6
        ParametroY(2) = 3.2
        ParametroY(3) = 6.3
        ParametroY(4) = 10
        ParametroY(5) = 40
        ParametroY(6) = 160

        ' Setting this text raises TxtAsseX_TextChanged, which repaints as well; DisegnaGrafico
        ' later reads it back with Val as the strength to mark.
        TxtAsseX.Text = DatiMateriale.TensioneRottura.ToString

        GraficoEffetto.Refresh()

    End Sub

    ''' <summary>
    ''' On Enter, focus moves forward to the next tab-stop control, searching nested controls and
    ''' wrapping past the last one.
    ''' </summary>
    Private Sub Tasto_Giu(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim Nome As String

        Nome = sender.name
        Dim TastoICod As Integer = e.KeyValue
        If TastoICod = System.Windows.Forms.Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

    End Sub

    Private Sub CmdAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAggiorna.Click

        ' The label is only recomputed on paint, so this stores the text from the latest redraw.
        ' It is empty while no finish or no strength is given, and then nothing is stored.
        If EtiValoreK.Text = "" Then Exit Sub
        ' The value is the two-decimal text written by the latest paint, stored as it stands.
        DatiLavoro.CoeffCs = EtiValoreK.Text
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes without storing anything, so DatiLavoro.CoeffCs keeps its earlier value.
    ''' </summary>
    Private Sub CmdChiude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiude.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Both lists share this handler, and the zero-based SelectedIndex plus one picks the value.
    ''' Index 2 gives case 3 and "3,2". No selection (-1) gives case 0 and "0", which DisegnaGrafico
    ''' treats as no finish: it draws no marker and clears the label.
    ''' </summary>
    Private Sub LstTipoRugosita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTipoRugosita.SelectedIndexChanged, LstTipoRugosita.SelectedIndexChanged
        Dim ValoreParametro As String
        Select Case sender.SelectedIndex + 1
            Case 1
                ValoreParametro = "0,8"
            Case 2
                ValoreParametro = "1,6"
            Case 3
                ValoreParametro = "3,2"
            Case 4
                ValoreParametro = "6,3"
            Case 5
                ValoreParametro = "10"
            Case 6
                ValoreParametro = "40"
            Case 7
                ValoreParametro = "160"
            Case Else
                ValoreParametro = "0"
        End Select
        ' The text uses a comma as the decimal sign; DisegnaGrafico swaps it for a dot before Val,
        ' so "3,2" becomes 3.2 and matches ParametroY(2).
        MTxtParametro.Text = ValoreParametro
        GraficoEffetto.Refresh()

    End Sub

    Private Sub TxtAsseX_Change()
        CalcolaK()

    End Sub

    Private Sub CmdCalcola_Click()
        CalcolaK()

    End Sub

    ''' <summary>
    ''' Serves both the screen panel and the printed page, always sizing from the panel. It moves
    ''' the origin 50 px right of the left edge and 50 px above the bottom edge, with y growing
    ''' upward. It then draws the frame, grid, curves and marker, flips back and writes the axis
    ''' labels.
    ''' </summary>
    Public Sub DisegnaGrafico(ByRef e As Graphics)
        Dim CarattereAxis As Font
        Dim CarattereTitoli As Font
        Dim CarattereLegenda As Font

        Dim PennaLinea As Pen
        Dim PennaGriglia As Pen
        Dim LineaDef_s As Pen
        Dim LineaDef_2 As Pen

        Dim LineaDef_s_esercizio As Pen
        Dim LineaDef_2_esercizio As Pen
        Dim LineaDef_2_ritorno As Pen

        Dim GraficoHeight As Integer
        Dim GraficoWidth As Integer
        Dim GraficoAltezza As Integer
        Dim GraficoLarghezza As Integer

        Dim XImg0 As Integer, XImgMax As Integer    'dimensione reale dell'immagine nel riquadro
        Dim YImg0 As Integer, YImgMax As Integer    'di windows

        Dim i As Integer
        Dim Src, Dst As System.Drawing.Point
        Dim p() As System.Drawing.Point
        Dim ScalaWX As Double
        Dim XMinDati As Single, XMaxDati As Single
        Dim YMinDati As Single, YMaxDati As Single

        CarattereAxis = New Font("Arial", 9)
        CarattereTitoli = New Font("Arial", 10, FontStyle.Italic)
        CarattereLegenda = New Font("Arial", 5)

        PennaLinea = New Pen(System.Drawing.Color.Blue, 2)
        PennaLinea.Width = 2

        PennaGriglia = New Pen(System.Drawing.Color.Red, 0)
        PennaGriglia.Width = 0.2

        LineaDef_s_esercizio = New Pen(System.Drawing.Color.Orange, 0)
        LineaDef_s_esercizio.Width = 2
        LineaDef_2_esercizio = New Pen(System.Drawing.Color.Yellow, 0)
        LineaDef_2_esercizio.Width = 0.2

        LineaDef_2_ritorno = New Pen(System.Drawing.Color.Black, 1)
        LineaDef_2_ritorno.Width = 0.2

        LineaDef_s = New Pen(System.Drawing.Color.Black, 0)
        LineaDef_s.Width = 2

        LineaDef_2 = New Pen(System.Drawing.Color.Magenta, 0)
        LineaDef_2.Width = 2

        'Uso le dimensioni altezza e larghezza del grafico
        GraficoHeight = GraficoEffetto.Height
        GraficoWidth = GraficoEffetto.Width

        YImg0 = 80
        XImg0 = 80
        GraficoAltezza = 50
        GraficoLarghezza = 50

        ' Both margins are 80 px, so a 600 by 400 panel gives XImgMax 520 and YImgMax 320.
        YImgMax = GraficoHeight - XImg0
        XImgMax = GraficoWidth - YImg0

        'Calcolo i valori massimi e minimi
        XMinDati = PuntiAsseX.Min
        XMaxDati = PuntiAsseX.Max
        YMinDati = PuntiAsseY.Min
        YMaxDati = PuntiAsseY.Max

        ' With the example panel, Xcor maps 200 to pixel 0 and 1400 to 520, and Ycor maps 0 to 0
        ' and 1 to 320.
        XGMin = 0
        XGMax = XImgMax
        YGMin = 0
        YGMax = YImgMax

        Dim ScalaImmagine As Single

        ScalaImmagine = GraficoHeight / GraficoWidth

        ScalaWX = XGMax / (PuntiAsseX.Max - PuntiAsseX.Min)

        With e

            ' The translate then flip puts y = 0 at the bottom margin. Every y from Ycor is a
            ' distance upward, which is why labels later need the sign undone.
            .TranslateTransform(GraficoAltezza, GraficoHeight - GraficoLarghezza)
            .ScaleTransform(1, -1)
            Src = New System.Drawing.Point(0, 0)
            Dst = New System.Drawing.Point(XImgMax, YImgMax)

            Dim rettangolo As New Rectangle(Src, Dst)
            .DrawRectangle(System.Drawing.Pens.Green, rettangolo)


            Dim Indice As Integer
            Dim ValoreXCor As Single
            Dim ValoreCorrente As Single
            '-----DISEGNO RETTE VERTICALI E ORIZZONTALI

            Dim XCor1 As Single, YCor1 As Single
            Dim XCor2 As Single, YCor2 As Single
            Dim PuntoSrc(1) As System.Drawing.Point

            ' Running from 1 to Count - 2 skips the first and last values, whose lines would lie
            ' on the frame's sides. Vertical lines appear at 300 through 1300.
            For Indice = 1 To PuntiAsseX.Count - 1 - 1
                ValoreCorrente = PuntiAsseX(Indice)
                XCor1 = Xcor(ValoreCorrente)
                YCor1 = Ycor(PuntiAsseY.Min)

                XCor2 = XCor1

                YCor2 = Ycor(PuntiAsseY.Max)

                PuntoSrc(0) = New System.Drawing.Point(XCor1, YCor1)
                PuntoSrc(1) = New System.Drawing.Point(XCor2, YCor2)

                .DrawLine(PennaGriglia, PuntoSrc(0), PuntoSrc(1))

            Next

            ' The same bounds give horizontal lines at 0.1 through 0.9 only.
            For Valore = 1 To PuntiAsseY.Count - 1 - 1
                ValoreCorrente = PuntiAsseY(Valore)
                XCor1 = Xcor(PuntiAsseX.Min)
                YCor1 = Ycor(ValoreCorrente)

                XCor2 = Xcor(PuntiAsseX.Max)

                YCor2 = YCor1

                PuntoSrc(0) = New System.Drawing.Point(XCor1, YCor1)
                PuntoSrc(1) = New System.Drawing.Point(XCor2, YCor2)

                .DrawLine(PennaGriglia, PuntoSrc(0), PuntoSrc(1))


            Next

            .SmoothingMode = Drawing2D.SmoothingMode.AntiAlias


            Dim RugositaCerca As Single

            ' Val reads only a dot as the decimal sign and stops at the first character it cannot
            ' read, so "6,3" becomes 6.3 and an empty box becomes 0.
            RugositaCerca = Val(Replace(MTxtParametro.Text, ",", "."))

            ' Each finish gets 13 points, one per strength sample, with y from C_r for that
            ' strength and roughness. DrawCurve passes a smooth spline through them.
            For Indice = 0 To ParametroY.Count - 1

                ReDim p(PuntiAsseX.Count - 1)
                ValoreCorrente = ParametroY(Indice)

                For I = 0 To PuntiAsseX.Count - 1
                    ValoreXCor = PuntiAsseX(I)
                    p(I).X = Xcor(ValoreXCor)
                    p(I).Y = Ycor(C_r(ValoreXCor, ValoreCorrente))
                Next
                ' Val's Double result is stored as a Single, the same type as ParametroY, so a
                ' selected "6,3" equals the stored 6.3 exactly.
                If ValoreCorrente = RugositaCerca Then
                    .DrawCurve(LineaDef_2, p)
                Else
                    .DrawCurve(PennaLinea, p)
                End If

            Next


            Dim Sigma As Double, SigmaCorrente As Single
            Dim SigmaY As Single

            Sigma = Val(TxtAsseX.Text)
            SigmaCorrente = RugositaCerca
            ' Zero or negative input, including unreadable text, draws no marker and clears the
            ' label.
            If Sigma <= 0 Or SigmaCorrente <= 0 Then
                EtiValoreK.Text = ""
            Else

                ' The same value is shown with two decimals and is what CmdAggiorna stores.
                SigmaY = C_r(Sigma, SigmaCorrente)

                EtiValoreK.Text = SigmaY.ToString("N2")


                'DISEGNO IL RETTANGOLO

                Dim punti(2) As Point

                ' The three points run from the axis up to the curve, then left to the vertical
                ' axis. Xcor clamps, so a strength of 1600 draws at the right edge while SigmaY
                ' still uses 1600. Xcor(0) clamps to 200, the left edge.
                punti(0) = New Point(Xcor(Sigma), Ycor(0))
                punti(1) = New Point(Xcor(Sigma), Ycor(SigmaY))
                punti(2) = New Point(Xcor(0), Ycor(SigmaY))

                .DrawLines(LineaDef_s, punti)
            End If


            ' -- SCRITTE SULLE SCALE


            .ScaleTransform(1, -1)

            Dim SFScala As New StringFormat
            Dim RtFScalaString As New RectangleF


            SFScala.Alignment = StringAlignment.Far
            RtFScalaString.Height = 30
            RtFScalaString.Y = 9
            RtFScalaString.Width = 35

            ' Each label sits in a 35 px box, right-aligned and shifted 15 px left of its tick, 9
            ' px below the axis.
            For Indice = 0 To PuntiAsseX.Count - 1
                ValoreXCor = PuntiAsseX(Indice)
                RtFScalaString.X = Xcor(ValoreXCor) - 15
                .DrawString(ValoreXCor.ToString, CarattereAxis, Brushes.Black, RtFScalaString, SFScala)
            Next

            RtFScalaString.X = -30
            RtFScalaString.Width = 30

            For Indice = 0 To PuntiAsseY.Count - 1
                ValoreXCor = PuntiAsseY(Indice)
                ' Negating Ycor places the label at its grid line after the flip; the -5 raises
                ' the box a little.
                RtFScalaString.Y = 0 - Ycor(ValoreXCor) - 5

                .DrawString(ValoreXCor.ToString("N1"), CarattereAxis, Brushes.Black, RtFScalaString, SFScala)
            Next

            RtFScalaString.X = Xcor(PuntiAsseX.Max * 0.9)
            RtFScalaString.Y = 25
            RtFScalaString.Width = 30
            .DrawString("Rm", CarattereTitoli, Brushes.Black, RtFScalaString, SFScala)

            RtFScalaString.Y = 0 - Ycor(PuntiAsseY.Max * 0.96)
            RtFScalaString.X = -40
            RtFScalaString.Width = 30

            .DrawString("Cr", CarattereTitoli, Brushes.Black, RtFScalaString, SFScala)
            ' Only the fonts, pens and string format made in this call are disposed here. The
            ' shared Pens.Green and Brushes.Black are not in the list.
            For Each Risorsa As IDisposable In New IDisposable() {CarattereAxis, CarattereTitoli, CarattereLegenda, PennaLinea, PennaGriglia, LineaDef_s, LineaDef_2, LineaDef_s_esercizio, LineaDef_2_esercizio, LineaDef_2_ritorno, SFScala}
                Risorsa.Dispose()
            Next

        End With


    End Sub

    ''' <summary>
    ''' The label is computed inside the paint, so a repaint is all that is needed to refresh it.
    ''' </summary>
    Private Sub CalcolaK()

        GraficoEffetto.Refresh()


        Dim Sigma As String
        Sigma = TxtAsseX.Text

    End Sub

    Private Sub TxtAsseX_KeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer)

    End Sub

    Private Sub TxtParametro_Change()
        CalcolaK()
    End Sub

    Private Sub TxtParametro_KeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer)


    End Sub

    ''' <summary>
    ''' Maps a one-based position to the same values as ParametroY. Any other number gives 0.
    ''' </summary>
    Public Function NumeroParametro(ByVal I As Integer) As Single

        Select Case I
            Case 1
                NumeroParametro = 0.8
            Case 2
                NumeroParametro = 1.6
            Case 3
                NumeroParametro = 3.2
            Case 4
                NumeroParametro = 6.3
            Case 5
                NumeroParametro = 10
            Case 6
                NumeroParametro = 40
            Case 7
                NumeroParametro = 160
            Case Else
                NumeroParametro = 0
        End Select

    End Function
    ''' <summary>
    ''' The value is clamped to 200..1400 and then scaled linearly into XGMin..XGMax. With XGMax
    ''' 520, 800 gives 520 * 600 / 1200 = 260. The result is converted to Integer.
    ''' </summary>
    Private Function Xcor(ByVal ValoreCorrente As Single) As Integer

        Dim XINIT As Single, XFIN As Single, X As Single, DX As Integer

        XINIT = PuntiAsseX.Min
        XFIN = PuntiAsseX.Max
        X = ValoreCorrente

        DX = XGMax - XGMin
        If X > XFIN Then
            X = XFIN
        ElseIf X < XINIT Then
            X = XINIT
        End If

        Try
            ' Any failure in the scaling or the Integer conversion is reported, and the point
            ' lands on the left edge.
            Xcor = XGMin + DX * (X - XINIT) / (XFIN - XINIT)
        Catch ex As Exception
            MostraErrore(ex, "")
            Xcor = 0
        End Try

    End Function
    ''' <summary>
    ''' Same clamp and scale on 0..1. With YGMax 320, 0.5 gives 160, and a failure returns 0, the
    ''' bottom edge.
    ''' </summary>
    Private Function Ycor(ByVal ValoreCorrente As Single) As Integer
        Dim YINIT As Single, YFIN As Single, Y As Single, DY As Integer

        YINIT = PuntiAsseY.Min
        YFIN = PuntiAsseY.Max
        Y = ValoreCorrente
        DY = YGMax - YGMin

        If Y > YFIN Then
            Y = YFIN
        ElseIf Y < YINIT Then
            Y = YINIT
        End If

        Try
            Ycor = YGMin + DY * (Y - YINIT) / (YFIN - YINIT)

        Catch ex As Exception
            MostraErrore(ex, "")
            Ycor = 0
            Exit Function
        End Try

    End Function

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim DlgStampaSelezionaStampante As New ClsPrintPreviewDialogSelectPrinter

        ' The page is landscape, but DisegnaGrafico still lays it out from the on-screen panel's
        ' size.
        StampaDocumento.DefaultPageSettings.Landscape = True
        ' Removing the handler first keeps repeated clicks from drawing the page more than once.
        RemoveHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
        AddHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
        DlgStampaSelezionaStampante.Document = StampaDocumento
        DlgStampaSelezionaStampante.ShowDialog()
        DlgStampaSelezionaStampante.Dispose()
    End Sub

    Private Sub StampaDocumento_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            ' Drawing errors on the printed page are reported here rather than escaping from the
            ' print event.
            DisegnaGrafico(e.Graphics)
        Catch ex As Exception
            MostraErrore(ex, "Stampa Effetto superficie")
        End Try
    End Sub

    Private Sub TxtAsseX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAsseX.TextChanged
        ' Each keystroke in the strength box repaints, so the marker and EtiValoreK follow the
        ' typed value.
        GraficoEffetto.Refresh()

    End Sub

End Class
