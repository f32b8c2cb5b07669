' Draws, on the GraficoEffetto control, one curve per entry of ParametroY ("A" and "B") over a
' fixed grid of Rm values from 200 to 1400 and Co values from 1 to 8, then reads off the Co for
' the Rm typed in TxtAsseX. Load fills the axis arrays and seeds the text box. Selection changes,
' text edits and the draw button only refresh the control, so all drawing happens in
' DisegnaGrafico through the Paint handler. DisegnaGrafico first stores the pixel extents in the
' XG/YG fields that Xcor and Ycor read, so those mappers must run after it. The Co it paints and
' its inverse are left in labels, which the update button copies out, and printing reuses the same
' routine.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports Fatica.Strutture
Imports System.Drawing.Printing
Public Class FrmEffettoCorrosioneGrafico

    ''' <summary>
    ''' Axis values in data units: each element becomes a grid line and a tick label, and their
    ''' minimum and maximum set the range that Xcor and Ycor map and clamp to.
    ''' </summary>
    Private PuntiAsseX() As Single
    Private PuntiAsseY() As Single
    Private ParametroY() As String
    ''' <summary>
    ''' Pixel extents of the plotting area. They are rewritten on every DisegnaGrafico call from the
    ''' current control size, so they follow resizing.
    ''' </summary>
    Private XGMin As Int32
    Private XGMax As Int32
    Private YGMin As Int32
    Private YGMax As Int32


#Region "Form"
    Private Sub CmdChiude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiude.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

  
    Private Sub FrmEffettoCorrosioneGrafico_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        TxtAsseX.Focus()
    End Sub

    Private Sub Grafico_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GraficoEffetto.Paint
        DisegnaGrafico(e.Graphics)

    End Sub



    Private Sub FrmEffettoCorrosioneGrafico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both arrays are ascending, but only their Min and Max feed the scaling; the order
        ' matters only for the point order handed to DrawCurve.
        PuntiAsseX = New Single() {200, 300, 400, 500, 600, 700, 800, 900, 1000, 1100, 1200, 1300, 1400}
        PuntiAsseY = New Single() {1, 2, 3, 4, 5, 6, 7, 8}
        ParametroY = {"A", "B"}
        ' Setting the text raises TxtAsseX.TextChanged, which already repaints before the explicit
        ' Refresh below.
        TxtAsseX.Text = Strutture.DatiMateriale.TensioneRottura.ToString()
        GraficoEffetto.Refresh()
    End Sub

    Private Sub CmbTipoCorrosione_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstTipoCorrosione.SelectedIndexChanged, CmbTipoCorrosione.SelectedIndexChanged
        Dim Par As String
        ' Late-bound on sender, so it serves both the list and the combo: index 0 gives "A", index
        ' 1 gives "B", and no selection (-1) gives "". An empty parameter later blanks both result
        ' labels.
        Select Case sender.SelectedIndex
            Case 0
                Par = "A"
            Case 1
                Par = "B"
            Case Else
                'nulla selezionato
                Par = ""
        End Select
        Me.TxtParametro.Text = Par
        Me.GraficoEffetto.Refresh()

    End Sub

    ''' <summary>
    ''' Saves the inverse exactly as shown, so it reflects the last paint. The text is empty when Rm
    ''' is not positive or no water is chosen, and then nothing is saved.
    ''' </summary>
    Private Sub CmdAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAggiorna.Click
        If EtiValoreK.Text = "" Then Exit Sub
        VbAvvioFatica.DatiLavoro.CoeffCc = EtiValoreK.Text
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The origin is moved to the bottom-left margin and the Y axis is flipped, so plot coordinates
    ''' grow upward. Text is drawn only after flipping back, because otherwise the glyphs would
    ''' appear upside down. Fonts, pens and the StringFormat are disposed at the end of every call.
    ''' </summary>
    Public Sub DisegnaGrafico(ByRef e As Graphics)
        Dim font1 As Font = New Font("Arial", 9)
        Dim font2 As Font = New Font("Arial", 10, FontStyle.Italic)
        Dim font3 As Font = New Font("Arial", 5)

        Dim Pen1 As New Pen(Color.Blue, 2)
        Pen1.Width = 2
        Dim Pen2 As New Pen(Color.Magenta, 0)
        Pen2.Width = 2
        Dim Pen3 As New Pen(Color.Red, 0)
        Pen3.Width = 0.2
        Dim PenNero As New Pen(Color.Black, 4)
        PenNero.Width = 2

        Dim MarginX As Integer = 80
        Dim MarginY As Integer = 80
        Dim MarginXG As Integer = 50
        Dim MarginYG As Integer = 50
        Dim AltezzaGraph As Integer = GraficoEffetto.Height
        Dim LarghezzaGraph As Integer = GraficoEffetto.Width
        ' The 80-pixel reduction leaves 50 pixels on the left and bottom for labels and 30 on the
        ' right and top.
        Dim AltezzaNettaGrafico As Integer = AltezzaGraph - MarginY
        Dim LarghezzaNettaGrafico As Integer = LarghezzaGraph - MarginX
        Dim Xmin As Single = PuntiAsseX.Min
        Dim Xmax As Single = PuntiAsseX.Max
        Dim Ymin As Single = PuntiAsseY.Min
        Dim Ymax As Single = PuntiAsseY.Max

        XGMin = 0
        XGMax = LarghezzaNettaGrafico
        YGMin = 0
        YGMax = AltezzaNettaGrafico
        'mi devo calcolare il blocco che rende disegnabile il diagramma
        Dim RapApect As Single = AltezzaGraph / LarghezzaGraph
        Dim ScalaX As Double = XGMax / (PuntiAsseX.Max - PuntiAsseX.Min)
        With e
            .TranslateTransform(MarginXG, AltezzaGraph - MarginYG)
            .ScaleTransform(1, -1)
            ' disegno solo il quadrato
            Dim Punto1 As New Point(0, 0)
            Dim Punto2 As New Point(LarghezzaNettaGrafico, AltezzaNettaGrafico)
            Dim Rettangolo As New Rectangle(Punto1, Punto2)
            .DrawRectangle(Pens.Green, Rettangolo)

            'disegno le linee verticali
            Dim Punti(1) As Point
            Dim X1 As Single
            Dim X2 As Single
            Dim Y1 As Single
            Dim Y2 As Single
            Dim Valore As Single
            ' Starts at 1 and stops one short of the last index, so the first and last values,
            ' which fall on the green frame, get no red line.
            For j As Int32 = 1 To PuntiAsseX.Count - 1 - 1
                Valore = PuntiAsseX(j)
                X1 = Xcor(Valore)
                Y1 = Ycor(PuntiAsseY.Min)
                X2 = X1
                Y2 = Ycor(PuntiAsseY.Max)
                Punti(0) = New Point(X1, Y1)
                Punti(1) = New Point(X2, Y2)
                .DrawLine(Pen3, Punti(0), Punti(1))
            Next

            'disegno le linee orizzontale
            For j As Int32 = 1 To PuntiAsseY.Count - 1 - 1
                Valore = PuntiAsseY(j)
                X1 = Xcor(PuntiAsseX.Min)
                Y1 = Ycor(Valore)
                X2 = Xcor(PuntiAsseX.Max)
                Y2 = Y1
                Punti(0) = New Point(X1, Y1)
                Punti(1) = New Point(X2, Y2)
                .DrawLine(Pen3, Punti(0), Punti(1))
            Next
            .SmoothingMode = SmoothingMode.AntiAlias
            'le curve ora

            Dim Indice As String = Replace(TxtParametro.Text, ",", ".")


            ' Every curve samples all 13 Rm values. The curve whose name equals the chosen
            ' parameter is drawn in magenta and the others in blue.
            For j As Int32 = 0 To ParametroY.Count - 1
                Dim Parametro As String = ParametroY(j)
                Dim PuntiParam(PuntiAsseX.Count - 1) As Point
                For i As Int32 = 0 To PuntiAsseX.Count - 1
                    Dim ValoreCorrente As Single = PuntiAsseX(i)
                    PuntiParam(i).X = Xcor(ValoreCorrente)
                    PuntiParam(i).Y = Ycor(C_c(ValoreCorrente, Parametro))
                Next

                If Parametro = Indice Then
                    .DrawCurve(Pen2, PuntiParam)
                Else
                    .DrawCurve(Pen1, PuntiParam)
                End If
            Next

            'disegno dei punti
            Dim Xtemporaneo As Double = Val(TxtAsseX.Text)
            ' Val returns 0 for text that does not start with a number, so an empty or non-numeric
            ' entry takes this branch and clears both labels.
            If Xtemporaneo <= 0.0 Or Indice = "" Then
                EtiValoreK.Text = ""
                EtiValoreCo.Text = ""
            Else
                Dim Yvalore As Single = C_c(Xtemporaneo, Indice)
                EtiValoreCo.Text = Yvalore.ToString("N2")
                ' The inverse is formatted from the unrounded value, so it can differ slightly
                ' from 1 divided by the displayed Co.
                EtiValoreK.Text = (1 / Yvalore).ToString("N2")

                Dim PuntiK(2) As Point
                ' Xcor and Ycor clamp their input, so 0.0 maps to the lowest axis value (Rm 200,
                ' Co 1). The black polyline therefore runs from the bottom edge up to the curve
                ' and left to the frame's left edge.
                PuntiK(0) = New Point(Xcor(Xtemporaneo), Ycor(0.0))
                PuntiK(1) = New Point(Xcor(Xtemporaneo), Ycor(Yvalore))
                PuntiK(2) = New Point(Xcor(0.0), Ycor(Yvalore))
                .DrawLines(PenNero, PuntiK)
            End If
        End With

        'disegnamo la scrittura dei numeri
        e.ScaleTransform(1, -1)

        Dim stringFormat As New StringFormat()
        Dim rectF As New RectangleF()

        stringFormat.Alignment = StringAlignment.Far
        rectF.Height = 30
        rectF.Y = 9
        rectF.Width = 35
        For j As Int32 = 0 To PuntiAsseX.Count - 1
            Dim ValoreD As Single = PuntiAsseX(j)
            ' Each 35-pixel box is right-aligned and shifted left by 15 pixels so that its text
            ' ends near the tick. A Y of 9 places it just below the axis, because Y grows downward
            ' again.
            rectF.X = Xcor(ValoreD) - 15
            e.DrawString(ValoreD.ToString, font1, Brushes.Black, rectF, stringFormat)
        Next

        rectF.X = -30
        rectF.Width = 30
        For j As Int32 = 0 To PuntiAsseY.Count - 1
            Dim ValoreD As Single = PuntiAsseY(j)
            ' After flipping back, the screen Y of a value is -Ycor. The 5-pixel shift roughly
            ' centres the label on its grid line.
            rectF.Y = 0 - Ycor(ValoreD) - 5
            e.DrawString(ValoreD.ToString("N1"), font1, Brushes.Black, rectF, stringFormat)
        Next

        rectF.X = Xcor(PuntiAsseX.Max * 0.9)
        rectF.Y = 25
        rectF.Width = 30
        e.DrawString("Rm", font2, Brushes.Black, rectF, stringFormat)

        rectF.Y = 0 - Ycor(PuntiAsseY.Max * 0.96)
        rectF.X = -40
        rectF.Width = 30
        e.DrawString("Co", font2, Brushes.Black, rectF, stringFormat)
        ' Disposes everything created at the top of the method, including the unused font3, so
        ' repeated paints do not accumulate GDI handles.
        For Each Risorsa As IDisposable In New IDisposable() {font1, font2, font3, Pen1, Pen2, Pen3, PenNero, stringFormat}
            Risorsa.Dispose()
        Next

    End Sub

    ''' <summary>
    ''' Linear map from data to pixels after clamping to the axis range. For example, with a
    ''' 580-pixel-wide control the net width is 500, so Rm 700 gives 500 × (700 − 200) / 1200 ≈
    ''' 208.3, which is stored as 208.
    ''' </summary>
    Private Function Xcor(ByVal ValoreCorrente As Single) As Int32
        Dim MinValore As Single = PuntiAsseX.Min
        Dim MaxValore As Single = PuntiAsseX.Max

        Dim Dato As Single = ValoreCorrente
        Dim DiffGrafico As Int32 = XGMax - XGMin
        ' Clamping keeps out-of-range inputs on the frame. For example, a typed Rm of 1600 is
        ' drawn at the right edge instead of outside the plot.
        If Dato > MaxValore Then Dato = MaxValore Else If Dato < MinValore Then Dato = MinValore

        Try
            ' The Try only guards the arithmetic. On an exception the error is reported through
            ' MostraErrore and the coordinate falls back to 0.
            Xcor = XGMin + (DiffGrafico * (Dato - MinValore)) / (MaxValore - MinValore)

        Catch ex As Exception
            MostraErrore(ex, "")
            Xcor = 0
        End Try
    End Function


    ''' <summary>
    ''' Works the same way as Xcor on the Co axis. For example, with a net height of 300 pixels, Co
    ''' 4.5 gives 300 × (4.5 − 1) / 7 = 150.
    ''' </summary>
    Private Function Ycor(ByVal ValoreCorrente As Single) As Int32
        Dim MinValore As Single = PuntiAsseY.Min
        Dim MaxValore As Single = PuntiAsseY.Max
        Dim Dato As Single = ValoreCorrente
        Dim DiffGrafico As Int32 = YGMax - YGMin
        If Dato > MaxValore Then Dato = MaxValore Else If Dato < MinValore Then Dato = MinValore
        Try
            Ycor = YGMin + (DiffGrafico * (Dato - MinValore)) / (MaxValore - MinValore)


        Catch ex As Exception
            MostraErrore(ex, "")
            Ycor = 0
        End Try
    End Function

   

    ''' <summary>
    ''' Handling TextChanged here redraws on every keystroke, so the labels and guide lines always
    ''' match the current text.
    ''' </summary>
    Private Sub CmdDisegna_Click_(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDisegna.Click, TxtAsseX.TextChanged
        GraficoEffetto.Refresh()
    End Sub


#Region "STAMPA"

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim DlgStampaSelezionaStampante As New ClsPrintPreviewDialogSelectPrinter
        Dim prevDlg As New PrintPreviewDialog
        Dim fontPrinter As New Font("Microsoft Sans Serif", 15)

        StampaDocumento.DefaultPageSettings.Landscape = True
        With StampaDocumento
            ' Removing the handler before adding it keeps exactly one subscription, however many
            ' times the print button is pressed.
            RemoveHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            AddHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            .DefaultPageSettings = StampaDocumento.DefaultPageSettings
            .DefaultPageSettings.PrinterSettings = StampaDocumento.PrinterSettings
            .PrintController = StampaDocumento.PrintController
            .DefaultPageSettings.PrinterSettings.FromPage = 0
            .DefaultPageSettings.PrinterSettings.ToPage = 1000
        End With

        Try
            DlgStampaSelezionaStampante.Document = StampaDocumento
            DlgStampaSelezionaStampante.ShowDialog()
        Catch exc As Exception
            MostraErrore(exc, "Stampa Effetto corrosione")
        Finally
            DlgStampaSelezionaStampante.Dispose()
            prevDlg.Dispose()
            fontPrinter.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Draws with the printer's Graphics but still sizes the chart from the on-screen control, so
    ''' the printed chart has the control's pixel dimensions.
    ''' </summary>
    Private Sub StampaDocumento_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            ' Creare un oggetto da stampare, il disegno
            DisegnaGrafico(e.Graphics)
        Catch ex As Exception
            MostraErrore(ex, "Stampa Effetto dimensionale")
        End Try
    End Sub

#End Region
End Class
