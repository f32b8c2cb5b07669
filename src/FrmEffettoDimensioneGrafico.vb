''' <summary>
''' Plots a fixed curve built from values returned by C_D against the X value typed in TxtAsseX,
''' marks that value on the chart and shows its result in EtiValoreK. Load fills the two data tables
''' and the axis arrays. Every repaint (paint event, typing, CmdDisegna or a printed page) then runs
''' DisegnaGrafico, which sets the XGMin..YGMax fields that Xcor and Ycor use to turn data values
''' into plot coordinates. CmdAggiorna copies the shown value into DatiLavoro.CoeffCd and closes the
''' form. TrovaValoriParametro and TrovaValoriAsseX are public lookups that find the stored rows
''' just below and just above a given value, and they leave a filter set on BdsEffettoDatiNumerici.
''' </summary>
Public Class FrmEffettoDimensioneGrafico
    ''' <summary>
    ''' Tick values set in Load; their Min and Max also fix the data range that Xcor and Ycor clamp
    ''' to and map from, so changing them rescales the whole chart.
    ''' </summary>
    Private PuntiAsseX() As Single
    Private PuntiAsseY() As Single
    '
    'variabili utilizzate per trasformare coordinate assi grafici
    Private XGMin As Integer
    ''' <summary>
    ''' XGMax and YGMax are set only inside DisegnaGrafico, so Xcor and Ycor give meaningful results
    ''' only after a draw has started; XGMin and YGMin stay 0.
    ''' </summary>
    Private XGMax As Integer
    Private YGMin As Integer
    Private YGMax As Integer
    '

    '**********************************************************************
    Private Sub Grafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GraficoEffetto.Paint
        ' Each repaint recomputes the layout from the control's current size, so resizing needs no
        ' extra handling.
        Call DisegnaGrafico(e.Graphics)
    End Sub
    '**********************************************************************
    Private Sub FrmEffettoDimensioneGrafico_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so focus goes back to the input box whenever the form returns
        ' to the front.
        TxtAsseX.Focus()
    End Sub
    '**********************************************************************
    Private Sub FrmEffettoDimensioneGrafico_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled here; the lookup methods report no data if either binding source
        ' is still empty.
        Me.EffettoDatiGeneraliTableAdapter.Fill(Me.DtsMateriali.EffettoDatiGenerali)
        Me.EffettoDatiNumericiTableAdapter.Fill(Me.DtsMateriali.EffettoDatiNumerici)
        'Inizializza i vettori dei 2 assi
        PuntiAsseX = {0, 20, 40, 60, 80, 100, 120, 140, 160, 180, 200}
        ' Eleven ticks on each axis: X from 0 to 200 in steps of 20, Y from 0 to 1 in steps of
        ' 0.1. They must be set before the first paint because DisegnaGrafico calls Min and Max on
        ' them.
        PuntiAsseY = {0, 0.1, 0.2, 0.3, 0.4, 0.5, 0.6, 0.7, 0.8, 0.9, 1}
        'disegna grafico
        GraficoEffetto.Refresh()
    End Sub

    '**********************************************************************
    Private Sub CmdChiude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiude.Click
        Me.Close()
        Me.Dispose()
    End Sub

    '**********************************************************************
    Private Sub CmdAggiorna_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAggiorna.Click
        'Legge il valore di Cd dall'etichetta; vuota se il diametro non è valido
        If Me.EtiValoreK.Text = "" Then Exit Sub
        ' EtiValoreK holds the text DisegnaGrafico wrote with two decimals, so the stored
        ' coefficient is the rounded figure, e.g. a computed 0.8347 is stored as 0.83.
        DatiLavoro.CoeffCd = CSng(Me.EtiValoreK.Text)
        Me.Close()
        Me.Dispose()
    End Sub

    '**********************************************************************
    Public Sub TrovaValoriParametro(ByVal TipoDati As String, ByVal ValoreParametro As String, ByRef ParametroInf As Single, ByRef ParametroSup As Single)
        'TipoDati può essere Dati o Grafico e si riferise ai record della tabella numerici
        Dim RowDati As DataRowView
        Dim RowSel As DataRow
        Dim Trovato As Boolean
        Dim Valore As Single
        Dim MessaggioNonValido As String
        Dim Beep As Short

        ' Doubling apostrophes keeps TipoDati inside a single string literal in the filter
        ' expression. The filter stays on the binding source after return, so later readers of
        ' BdsEffettoDatiNumerici see only this chart type.
        BdsEffettoDatiNumerici.Filter = "CodiceTipoGrafico like '" & Replace(TipoDati, "'", "''") & "'"

        'verifica se sono presenti dati in memoria
        If BdsEffettoDatiGenerali.Count = 0 Then
            MessaggioNonValido = "Nessun Dato in memoria"
            Beep = 0
            Call MsgBar(MessaggioNonValido, Beep)
            Exit Sub
        Else
            ' Checked after filtering, so this also catches a TipoDati with no matching rows; in
            ' every early exit the ByRef outputs keep whatever the caller passed in.
            If BdsEffettoDatiNumerici.Count = 0 Then
                MessaggioNonValido = "Nessun Dato in memoria"
                Beep = 0
                Call MsgBar(MessaggioNonValido, Beep)
                Exit Sub
            End If
        End If
        ' Val reads the leading number and ignores the rest, always with a dot as decimal
        ' separator, so "12.5 mm" gives 12.5 and non-numeric text gives 0.
        Valore = Val(ValoreParametro)

        ' Walks rows in list order and relies on ValoreParametro ascending: each smaller value
        ' overwrites ParametroInf and the first larger one stops the loop. Example: rows 10, 20,
        ' 30 with input 25 give Inf 20 and Sup 30; input 20 gives 20 for both; input 35 sets Inf
        ' to 30 and leaves Sup unchanged; input 5 leaves Inf unchanged.
        For Each RowDati In Me.BdsEffettoDatiNumerici.List
            If RowDati.Item("ValoreParametro") = Valore Then
                ParametroSup = Valore
                ParametroInf = Valore
                Exit Sub
            Else
                If RowDati.Item("ValoreParametro") < Valore Then
                    ParametroInf = RowDati.Item("ValoreParametro")
                Else
                    If RowDati.Item("ValoreParametro") > Valore Then
                        ParametroSup = RowDati.Item("ValoreParametro")
                        Exit Sub
                    End If
                End If
            End If
        Next

    End Sub

    '**********************************************************************
    Public Sub TrovaValoriAsseX(ByVal TipoDati As String, ByVal ValoreParametro As String, ByRef AsseXInf As Single, ByRef AsseXSup As Single, ByRef ValoreInf As Single, ByRef ValoreSup As Single)
        'TipoDati può essere Dati o Grafico e si riferise ai record della tabella numerici
        Dim RowDati As DataRowView
        Dim RowSel As DataRow
        Dim Trovato As Boolean
        Dim Valore As Single
        Dim ValoreCorrente As Single
        Dim MessaggioNonValido As String
        Dim Beep As Short

        ' Same filter and empty-data checks as TrovaValoriParametro, again leaving the binding
        ' source filtered afterwards.
        BdsEffettoDatiNumerici.Filter = "CodiceTipoGrafico like '" & Replace(TipoDati, "'", "''") & "'"

        'verifica se sono presenti dati in memoria
        If BdsEffettoDatiGenerali.Count = 0 Then
            MessaggioNonValido = "Nessun Dato in memoria"
            Beep = 0
            Call MsgBar(MessaggioNonValido, Beep)
            Exit Sub
        Else
            If BdsEffettoDatiNumerici.Count = 0 Then
                MessaggioNonValido = "Nessun Dato in memoria"
                Beep = 0
                Call MsgBar(MessaggioNonValido, Beep)
                Exit Sub
            End If
        End If
        'Valore contiene il parametro del grafico
        Valore = Val(ValoreParametro)
        'ValoreCorrente contiene il valore dall'archivio
        For Each RowDati In Me.BdsEffettoDatiNumerici.List
            ' Brackets on DatiFattore instead of ValoreParametro, with the same ascending-order
            ' scan; ValoreInf and ValoreSup always receive the same numbers as AsseXInf and
            ' AsseXSup. Example: rows 1.0, 1.5, 2.0 with input 1.7 give 1.5 and 2.0.
            ValoreCorrente = RowDati.Item("DatiFattore")
            If ValoreCorrente = Valore Then
                AsseXSup = Valore
                AsseXInf = Valore
                ValoreInf = ValoreCorrente
                ValoreSup = ValoreCorrente
                Exit Sub
            Else
                If ValoreCorrente < Valore Then
                    AsseXInf = ValoreCorrente
                    ValoreInf = ValoreCorrente
                Else
                    If ValoreCorrente > Valore Then
                        AsseXSup = ValoreCorrente
                        ValoreSup = ValoreCorrente
                        Exit Sub
                    End If
                End If
            End If
        Next

    End Sub

    '**********************************************************************
    Private Sub DisegnaGrafico(ByRef e As Graphics)
        ' Fonts, pens and the string format are created on each call and disposed at the end.
        Dim FontEtichette As New Font("Arial", 9)
        Dim FontTitoli As New Font("Arial", 10, FontStyle.Italic)
        Dim FontLogaritmico As New Font("Arial", 5)
        'disegna griglia grafico
        Dim PennaAzzurraLarga As New Pen(Color.Blue, 2)
        PennaAzzurraLarga.Width = 2
        Dim PennaRossa As New Pen(Color.Red, 0)
        PennaRossa.Width = 0.2F
        Dim PennaOrangeLarga As New Pen(Color.Orange, 0)
        PennaOrangeLarga.Width = 2
        Dim PennaGiallaStretta As New Pen(Color.Yellow, 0)
        PennaGiallaStretta.Width = 0.2F
        Dim PennaPuntiniNeri As New Pen(Color.Black, 1)
        PennaPuntiniNeri.Width = 0.2F
        Dim PennaNera As New Pen(Color.Black, 0)
        PennaNera.Width = 2
        ' 
        Dim GX0 As Integer
        Dim GY0 As Integer
        Dim GXGraficoMax As Integer
        Dim GYGraficoMax As Integer
        Dim GWidth As Integer
        Dim GHeight As Integer
        Dim AltezzaNettaGrafico As Integer
        Dim LarghezzaNettaGrafico As Integer
        Dim ApsectRatioGrafico As Single
        Dim StepPuntiX As Single
        Dim StepPuntiY As Single
        Dim GY As Integer
        Dim GX As Integer
        '
        'Dimensioni Effettive area disegno
        GX0 = 80
        GY0 = 80
        ' The 80-pixel GX0 and GY0 are subtracted from the control size to get the plot area,
        ' while the origin sits 50 pixels in from the left and bottom. That leaves a 30-pixel
        ' margin on the right and top. Example: a 580 by 380 control gives a 500 by 300 plot area.
        GXGraficoMax = 50
        GYGraficoMax = 50
        GHeight = GraficoEffetto.Height
        GWidth = GraficoEffetto.Width
        AltezzaNettaGrafico = GHeight - GY0
        LarghezzaNettaGrafico = GWidth - GX0
        'Valori Minimi e Massimi
        Dim XMin As Single
        Dim XMax As Single
        Dim YMin As Single
        Dim YMax As Single
        XMin = PuntiAsseX.Min()
        XMax = PuntiAsseX.Max()
        YMin = PuntiAsseY.Min()
        YMax = PuntiAsseY.Max()

        ' Xcor and Ycor read these fields, so the mapping always matches the size used for this
        ' draw.
        XGMin = 0
        XGMax = LarghezzaNettaGrafico
        YGMin = 0
        YGMax = AltezzaNettaGrafico
        ApsectRatioGrafico = (GHeight) / (GWidth)
        StepPuntiX = XGMax / (PuntiAsseX.Max() - PuntiAsseX.Min())
        'Traslazione o centro degli assi
        e.TranslateTransform(GXGraficoMax, GHeight - GYGraficoMax)
        'simmetria asse Y rispetto a X
        e.ScaleTransform(1, -1)

        'definizione area grafico
        Dim GStart As New Point(0, 0)
        ' After the translate and flip, (0,0) is the bottom-left of the plot and Y grows upward,
        ' so this rectangle covers exactly the area Xcor and Ycor map onto.
        Dim GFine As New Point(LarghezzaNettaGrafico, AltezzaNettaGrafico)
        Dim RettangoloGrafico As New Rectangle(GStart, GFine)
        e.DrawRectangle(Pens.Green, RettangoloGrafico)
        '
        'Disegna Linee Orizzontali e Verticali
        '
        For C = 1 To PuntiAsseX.Count - 1 - 1
            Dim ValoreCorrente As Single
            ValoreCorrente = PuntiAsseX(C)
            Dim PuntoAsseX_X1 As Single
            Dim PuntoAsseX_Y1 As Single
            Dim PuntoAsseX_X2 As Single
            Dim PuntoAsseX_Y2 As Single

            PuntoAsseX_X1 = Xcor(ValoreCorrente)
            PuntoAsseX_Y1 = Ycor(PuntiAsseY.Min())
            PuntoAsseX_X2 = PuntoAsseX_X1
            PuntoAsseX_Y2 = Ycor(PuntiAsseY.Max())
            Dim RetteGriglia() As Point = {New Point(PuntoAsseX_X1, PuntoAsseX_Y1), New Point(PuntoAsseX_X2, PuntoAsseX_Y2)}
            e.DrawLine(PennaRossa, RetteGriglia(0), RetteGriglia(1))
        Next C
        For C = 1 To PuntiAsseY.Count - 1 - 1
            Dim ValoreCorrente As Single
            ValoreCorrente = PuntiAsseY(C)
            Dim PuntoAsseY_X1 As Single
            Dim PuntoAsseY_Y1 As Single
            Dim PuntoAsseY_X2 As Single
            Dim PuntoAsseY_Y2 As Single

            PuntoAsseY_X1 = Xcor(PuntiAsseX.Min())
            PuntoAsseY_Y1 = Ycor(ValoreCorrente)
            PuntoAsseY_X2 = Xcor(PuntiAsseX.Max())
            PuntoAsseY_Y2 = PuntoAsseY_Y1
            Dim RetteGriglia() As Point = {New Point(PuntoAsseY_X1, PuntoAsseY_Y1), New Point(PuntoAsseY_X2, PuntoAsseY_Y2)}
            e.DrawLine(PennaRossa, RetteGriglia(0), RetteGriglia(1))
        Next C

        ' Antialiasing is switched on only after the grid, so the grid lines stay crisp while the
        ' curve and the marker are smoothed.
        e.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' A straight segment covers X from 0 to 10 and the spline below starts at 10, so the curve
        ' is drawn in two pieces.
        GStart.X = Xcor(0)
        GStart.Y = Ycor(C_D(0))
        GFine.X = Xcor(10)
        GFine.Y = Ycor(C_D(10))
        e.DrawLine(PennaNera, GStart, GFine)
        ' DrawCurve passes a cardinal spline through these 14 points. Because Ycor clamps to 0..1,
        ' any C_D result outside that range is drawn on the border.
        Dim Punti() As Point = {New Point(Xcor(10), Ycor(C_D(10))), New Point(Xcor(15), Ycor(C_D(15))), New Point(Xcor(20), Ycor(C_D(20))), _
                             New Point(Xcor(30), Ycor(C_D(30))), New Point(Xcor(40), Ycor(C_D(40))), New Point(Xcor(50), Ycor(C_D(50))), _
                             New Point(Xcor(60), Ycor(C_D(60))), New Point(Xcor(80), Ycor(C_D(80))), New Point(Xcor(100), Ycor(C_D(100))), _
                             New Point(Xcor(120), Ycor(C_D(120))), New Point(Xcor(140), Ycor(C_D(140))), New Point(Xcor(160), Ycor(C_D(160))), _
                             New Point(Xcor(180), Ycor(C_D(180))), New Point(Xcor(200), Ycor(C_D(200)))}
        e.DrawCurve(PennaNera, Punti)

        '
        'Disegna valori letti nel Grafico
        '

        Dim _Diametro As Single
        Dim PuntiEffettoDimensione() As Point
        ' Val gives 0 for empty or non-numeric text, which falls into the branch that clears
        ' EtiValoreK; CmdAggiorna relies on that empty label to do nothing.
        _Diametro = Val(TxtAsseX.Text)
        If _Diametro <= 0 Then
            Me.EtiValoreK.Text = ""
        Else
            Dim _EffettoDimensione As Single
            _EffettoDimensione = C_D(_Diametro)
            ' Painting keeps EtiValoreK current: every repaint, including a printed page, rewrites
            ' it from the typed value.
            Me.EtiValoreK.Text = _EffettoDimensione.ToString("N2")
            ' Draws a vertical line from the X axis up to the curve, then a horizontal line across
            ' to the Y axis. Xcor clamps to 200, so a larger value is marked at the right edge
            ' while the label still shows C_D of the real value.
            PuntiEffettoDimensione = {New Point(Xcor(_Diametro), Ycor(0)), New Point(Xcor(_Diametro), Ycor(_EffettoDimensione)), New Point(Xcor(0), Ycor(_EffettoDimensione))}
            e.DrawLines(PennaAzzurraLarga, PuntiEffettoDimensione)
        End If
        '
        'Disegna scale sugli assi e titoli assi
        '
        e.ScaleTransform(1, -1)
        Dim AsseXStringaFmt As New StringFormat
        Dim ValoreStringa As New RectangleF

        'Dimensioni in pixel nel sistema coordinate rettangolo PffCorrente per scriver la stringa
        AsseXStringaFmt.Alignment = Drawing.StringAlignment.Far
        ValoreStringa.Height = 30
        ValoreStringa.Y = 9
        ValoreStringa.Width = 30
        For C = 0 To PuntiAsseX.Count - 1
            Dim ValoreCorrente As Single
            ValoreCorrente = PuntiAsseX(C)
            ' Each right-aligned label sits in a 30-wide box that starts 15 pixels left of its
            ' tick, so the text ends 15 pixels right of it.
            ValoreStringa.X = Xcor(ValoreCorrente) - 15
            e.DrawString(ValoreCorrente.ToString, FontEtichette, Brushes.Black, ValoreStringa, AsseXStringaFmt)
        Next C
        ' Y labels sit in a box ending at the plot's left edge (X from -30 to 0); the -5 lifts
        ' each one to roughly centre it on its grid line.
        ValoreStringa.X = -30
        ValoreStringa.Width = 30
        For C = 0 To PuntiAsseY.Count - 1
            Dim ValoreCorrente As Single
            ValoreCorrente = PuntiAsseY(C)
            ValoreStringa.Y = 0 - Ycor(ValoreCorrente) - 5
            e.DrawString(ValoreCorrente.ToString("N1"), FontEtichette, Brushes.Black, ValoreStringa, AsseXStringaFmt)
        Next C

        ' Axis titles: D goes below the X axis at 90% of its range, and Cd goes left of the Y axis
        ' at 96% of its height.
        ValoreStringa.X = Xcor(PuntiAsseX.Max() * 0.9)
        ValoreStringa.Y = 25
        ValoreStringa.Width = 25
        e.DrawString("D", FontTitoli, Brushes.Black, ValoreStringa, AsseXStringaFmt)

        ValoreStringa.Y = 0 - Ycor(PuntiAsseY.Max() * 0.96)
        ValoreStringa.X = -40
        ValoreStringa.Width = 25
        e.DrawString("Cd", FontTitoli, Brushes.Black, ValoreStringa, AsseXStringaFmt)
        ' Disposed explicitly because a new set is created on every paint and every printed page.
        For Each Risorsa As IDisposable In New IDisposable() {FontEtichette, FontTitoli, FontLogaritmico, PennaAzzurraLarga, PennaRossa, PennaOrangeLarga, PennaGiallaStretta, PennaPuntiniNeri, PennaNera, AsseXStringaFmt}
            Risorsa.Dispose()
        Next
    End Sub

    '***********************************************************************
    Private Sub CmdDisegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    '***********************************************************************
    Private Function Xcor(ByVal ValoreCorrente As Single) As Integer
        ' Clamps the value into the PuntiAsseX range, then maps it linearly onto XGMin..XGMax,
        ' rounding to Integer on return. Example: with XGMax 500, Xcor(50) = 500*50/200 = 125, and
        ' Xcor(250) clamps to 200 and gives 500.
        Dim ValoreMin As Single
        Dim ValoreMax As Single
        '
        ValoreMin = PuntiAsseX.Min()
        ValoreMax = PuntiAsseX.Max()
        Dim ValoreCorrentePuntoDisegno As Single
        Dim RangeValorePuntoDisegno As Integer
        RangeValorePuntoDisegno = XGMax - XGMin
        ValoreCorrentePuntoDisegno = ValoreCorrente
        If ValoreCorrentePuntoDisegno > ValoreMax Then
            ValoreCorrentePuntoDisegno = ValoreMax
        Else
            If ValoreCorrentePuntoDisegno < ValoreMin Then
                ValoreCorrentePuntoDisegno = ValoreMin
            End If
        End If
        Try
            Xcor = XGMin + (RangeValorePuntoDisegno * (ValoreCorrentePuntoDisegno - ValoreMin)) / (ValoreMax - ValoreMin)
        Catch ex As Exception
            ' On an exception the error is reported and Nothing, which is 0 for Integer, is
            ' returned, so the point lands on the left edge of the plot.
            Call MostraErrore(ex, "")
            Xcor = Nothing

        End Try

    End Function
    '***********************************************************************
    Private Function Ycor(ByVal ValoreCorrente As Single) As Integer
        ' Same clamping and mapping on the Y range 0..1 onto YGMin..YGMax; with YGMax 300,
        ' Ycor(0.5) gives 150 and any value above 1 gives 300.
        Dim ValoreMin As Single
        Dim ValoreMax As Single

        ValoreMin = PuntiAsseY.Min()
        ValoreMax = PuntiAsseY.Max()
        Dim ValoreCorrentePuntoDisegno As Single
        Dim RangeValorePuntoDisegno As Integer
        RangeValorePuntoDisegno = YGMax - YGMin
        ValoreCorrentePuntoDisegno = ValoreCorrente
        If ValoreCorrentePuntoDisegno > ValoreMax Then
            ValoreCorrentePuntoDisegno = ValoreMax
        Else
            If ValoreCorrentePuntoDisegno < ValoreMin Then
                ValoreCorrentePuntoDisegno = ValoreMin
            End If

        End If
        Try
            Ycor = YGMin + (RangeValorePuntoDisegno * (ValoreCorrentePuntoDisegno - ValoreMin)) / (ValoreMax - ValoreMin)
        Catch ex As Exception
            Call MostraErrore(ex, "")
            Ycor = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Also handles TextChanged, so each keystroke in TxtAsseX repaints the chart and updates
    ''' EtiValoreK.
    ''' </summary>
    Private Sub CmdDisegna_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAsseX.TextChanged, CmdDisegna.Click
        'disegna grafico
        GraficoEffetto.Refresh()
    End Sub


    '********************************************************************** 
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim Ok As Boolean
        Dim FontStampante As Boolean
        Dim DlgStampaSelezionaStampante As ClsPrintPreviewDialogSelectPrinter
        Dim DlgAnteprima As PrintPreviewDialog
        Dim FontStampanteCorrente As Font

        Ok = True
        FontStampante = False
        DlgStampaSelezionaStampante = New ClsPrintPreviewDialogSelectPrinter
        DlgAnteprima = New PrintPreviewDialog()
        'Setta orientamento stampa
        FontStampanteCorrente = New Font("Microsoft Sans Serif", 15)
        ' Landscape is set on the form's PrintDocument, so it stays in effect for later prints.
        StampaDocumento.DefaultPageSettings.Landscape = True
        With StampaDocumento
            ' Removing before adding keeps exactly one PrintPage subscription however many times
            ' the button is clicked, so each page is drawn once.
            RemoveHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            AddHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            .DefaultPageSettings = StampaDocumento.DefaultPageSettings
            .DefaultPageSettings.PrinterSettings = StampaDocumento.PrinterSettings
            .PrintController = StampaDocumento.PrintController
            .DefaultPageSettings.PrinterSettings.FromPage = 0
            .DefaultPageSettings.PrinterSettings.ToPage = 1000
            Try
                ' Errors raised while the dialog is shown are reported instead of propagating out
                ' of the click handler.
                DlgStampaSelezionaStampante.Document = StampaDocumento
                DlgStampaSelezionaStampante.ShowDialog()
            Catch ex As Exception
                Call MostraErrore(ex, "Stampa Effetto dimensionale")
            End Try
        End With
        DlgStampaSelezionaStampante.Dispose()
        DlgAnteprima.Dispose()
        FontStampanteCorrente.Dispose()
    End Sub
    '**********************************************************************
    Private Sub StampaDocumento_StampaPagina(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs)
        Try
            ' The chart is sized from GraficoEffetto's dimensions, not the page bounds.
            ' HasMorePages is never set, so printing stops after one page.
            DisegnaGrafico(e.Graphics)
        Catch ex As Exception
            Call MostraErrore(ex, "Stampa Effetto dimensionale")
        End Try
    End Sub

End Class
