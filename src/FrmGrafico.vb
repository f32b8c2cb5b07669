' Draws fatigue diagrams on the Grafico control from material strengths in
' Strutture.DatiMateriale, working stresses and coefficients in VbAvvioFatica.DatiLavoro, and
' curve tables in VbAvvioFatica.DsMat. There are three plots: a Haigh diagram (alternating against
' mean stress), a Goodman diagram in max/min form, and Wöhler S-N curves on a normal, semilog or
' log scale. Each plot moves the origin 50 pixels in from the bottom-left and flips y so values
' grow upward. It turns data values into pixels through Xcor and Ycor, then flips y back to write
' upright labels. B0, H0, DeltaX, DeltaY and the PuntiAsseX/PuntiAsseY ranges are set by the Haigh
' and Goodman methods, while the Wöhler method and Ncor only read them. The Paint handler itself
' draws only a framing rectangle, and ResizeEnd forces that repaint.
Imports System
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Class FrmGrafico
    '
    Private Pt0() As System.Drawing.Point 'Punti che verranno ottenuti con il ricalcolo
    ''' <summary>
    ''' Pt0, Pt1 and Pt2 are scratch point arrays that are overwritten before each DrawLine or
    ''' DrawLines call. The Haigh plot uses only Pt0, and the Goodman plot also uses Pt1 for the
    ''' vertical axis and limit curves and Pt2 for its diagonal.
    ''' </summary>
    Private Pt1() As System.Drawing.Point 'Punti che verranno ottenuti con il ricalcolo
    Private Pt2() As System.Drawing.Point 'Punti che verranno ottenuti con il ricalcolo

    ''' <summary>
    ''' B0 and H0 are set to 65/150 by the Haigh plot and to 65/65 by the Goodman plot. The Wöhler
    ''' plot and RidimensionaGrafico read whatever the last of those left, which is 0 before either
    ''' has run.
    ''' </summary>
    Private B0 As Integer   'Posizione orizzontale iniziale su ciascuna pagina Af4 da stampare
    Private H0 As Integer   'Altezza Testa su ciascuna pagina Af4 da stampare
    ''' <summary>
    ''' Both deltas are set to 50 by the Haigh and Goodman plots. The Wöhler plot reads them for its
    ''' origin shift and title offsets.
    ''' </summary>
    Private DeltaX As Integer
    Private DeltaY As Integer
    ''' <summary>
    ''' Only RidimensionaGrafico writes these fields, because the drawing methods declare local
    ''' MaxX/MaxY of their own.
    ''' </summary>
    Private MaxX As Integer 'Larghezza Utile su ciascuna pagina Af4 da stampare
    Private MaxY As Integer 'Altezza Utile su ciascuna pagina Af4 da stampare
    Private Font09 As New Font("Arial", 9) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
    Private Font10 As New Font("Arial", 10, FontStyle.Italic) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
    Private Font05 As New Font("Arial", 5) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni

    ''' <summary>
    ''' The Haigh plot uses these field pens and resets their widths on every call. The Goodman and
    ''' Wöhler plots create local pens with the same names and dispose them.
    ''' </summary>
    Private PennaBlu As New Pen(Color.Blue, 2)
    Private PennaRossa As New Pen(Color.Red, 0)
    Private PennaMarrone As New Pen(Color.SaddleBrown, 0)
    Private PennaVerde As New Pen(Color.DarkGreen, 0)
    Private PennaNera1 As New Pen(Color.Black, 1)
    Private PennaNera2 As New Pen(Color.Black, 1)
    Private PennaNeraTratt As New Pen(Color.Black, 1)
    ''' <summary>
    ''' Dash and gap lengths in multiples of the pen width, so a width-1 pen draws 7-pixel dashes
    ''' with 3-pixel gaps.
    ''' </summary>
    Private DimensioniTratteggio As Single() = {7.0F, 3.0F, 7.0F, 3.0F}
    Private PennaNera3 As New Pen(Color.Black, 0)
    Private PennaRossa2 As New Pen(Color.Red, 0)

    ''' <summary>
    ''' Recomputes the usable width and height from the control size minus the current margins. It
    ''' returns True for the codes "W", "G" and "H" and False for any other code, in which case the
    ''' fields are still updated first.
    ''' </summary>
    Private Function RidimensionaGrafico(ByVal TipoGraf As String, ByVal TensRottura As Single) As Boolean
        '
        Dim AltPage As Integer
        Dim LarPage As Integer

        AltPage = Grafico.Height
        LarPage = Grafico.Width

        ' Uses the B0/H0 left by the last plot. For example, a 500-pixel-high control with H0 150
        ' gives MaxY 350.
        MaxY = AltPage - H0
        MaxX = LarPage - B0

        ' The "W" and "G" cases do nothing beyond the shared computation above.
        Select Case TipoGraf
            Case "W", "G"
                '

            Case "H"
                '
                Dim MaxYHigh As Double = AltPage * 0.9
                Dim MaxXHigh As Double = AltPage * 0.9

                Dim XMax As Double = (3 * MaxXHigh) / 4
                Dim YMax As Double = (3 * MaxYHigh) / 4
                '

            Case Else
                ' An unknown code is reported as False only after MaxX/MaxY have been overwritten.
                RidimensionaGrafico = False
                Exit Function
        End Select

        RidimensionaGrafico = True

    End Function

    ''' <summary>
    ''' Passes an empty type string, so each repaint draws only the framing rectangle from
    ''' DisegnaRiquadri.
    ''' </summary>
    Private Sub Grafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Grafico.Paint
        Dim Tipogr As String = ""
        DisegnaRiquadri(e.Graphics, Tipogr)
    End Sub

    ''' <summary>
    ''' Dispatches "H" to the Haigh plot and "G" to the Goodman plot. Any other code, including "W",
    ''' draws nothing here.
    ''' </summary>
    Private Sub DisegnaGrafico(ByRef MyGraphics As Graphics, TipoGraf As String)
        '

        Select Case TipoGraf
            Case "H"
                DisegnaGraficoHaigh(MyGraphics)
            Case "G"
                DisegnaGraficoGoodMann(MyGraphics)
        End Select
    End Sub
    ''' <summary>
    ''' The tipograf argument is not read. The frame depends only on the control size.
    ''' </summary>
    Private Sub DisegnaRiquadri(ByRef MyGraphics As Graphics, ByRef tipograf As String)
        ' Shifting by 10 and shrinking width and height by 20 leaves a 10-pixel margin on every
        ' side.
        MyGraphics.TranslateTransform(10, 10)
        Dim Altezza As Integer = Grafico.Height - 20
        Dim Larghezza As Integer = Grafico.Width - 20

        Dim StartPoint As New Drawing.Point(0, 0)
        Dim EndPoint As New Drawing.Point(Larghezza, Altezza)
        ' The Rectangle constructor takes a location and a size, so EndPoint is converted to a
        ' size and gives a Larghezza by Altezza frame starting at the shifted origin.
        Dim Rect As New Drawing.Rectangle(StartPoint, EndPoint)
        MyGraphics.DrawRectangle(Pens.Green, Rect) 'mostra riquadro per disegno

    End Sub
    ''' <summary>
    ''' Draws the Haigh diagram, with mean stress Sm on x and alternating stress Sa on y. It exits
    ''' early when the material or load data are inconsistent. Otherwise it draws the axes, the Su
    ''' triangle, the yield and Goodman envelope, and, for a positive maximum stress, the working
    ''' point with three limit paths. The examples below use Su 600, Sy 400, Se 250 and a load of Sm
    ''' 100 with Smax 150.
    ''' </summary>
    Private Sub DisegnaGraficoHaigh(ByRef MyGraphics As Graphics)
        '
        Dim Font09 As New Font("Arial", 9) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
        Dim Font10 As New Font("Arial", 10, FontStyle.Italic) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
        Dim Font05 As New Font("Arial", 5) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni

        ' These are the shared field pens, so their widths are set again on every call. They are
        ' not disposed at the end, unlike the local fonts.
        PennaBlu.Width = 3
        PennaRossa.Width = 0.2
        PennaMarrone.Width = 3
        PennaVerde.Width = 3
        PennaNera1.Width = 1
        PennaNera2.Width = 2
        PennaNeraTratt.Width = 1
        PennaNeraTratt.DashPattern = DimensioniTratteggio
        PennaNera3.Width = 3
        PennaRossa2.Width = 2

        'definisce l'area in cui va a disegnare, spazio del mondo
        B0 = 65
        ' A top margin of 150 makes the frame 150 pixels shorter than the control. The Wöhler plot
        ' inherits these margins if it runs afterwards.
        H0 = 150

        Dim AltPage As Integer = Grafico.Height
        Dim LarPage As Integer = Grafico.Width
        ' These locals hide the MaxX/MaxY fields, so the fields keep their last
        ' RidimensionaGrafico values.
        Dim MaxY As Integer = AltPage - H0
        Dim MaxX As Integer = LarPage - B0


        Dim TipoGrafico As String = "N"

        Dim TensRottura As Single = Strutture.DatiMateriale.TensioneRottura
        Dim TensSnerv As Single = Strutture.DatiMateriale.TensioneSnervamento
        Dim TensLimFatica As Single = Strutture.DatiMateriale.TensioneLimitefatica

        ' Together with the next two checks, this requires all three strengths to be nonzero and
        ' Su > Sy > Se. The sample 600/400/250 passes. Zero values would divide by zero below, and
        ' a wrong order would make the envelope fold back on itself.
        If TensRottura = 0 Or TensLimFatica = 0 Or TensSnerv = 0 Then
            Exit Sub
        End If

        If TensRottura <= TensLimFatica Or TensRottura <= TensSnerv Then
            Exit Sub
        End If
        '
        If TensSnerv <= TensLimFatica Then
            Exit Sub
        End If
        '
        Dim TensMedia As Single = VbAvvioFatica.DatiLavoro.TensioneMedia
        Dim TensMax As Single = VbAvvioFatica.DatiLavoro.TensioneMassima
        ' The cycle is symmetric about the mean, so Smin = 2·Sm − Smax and Sa = Smax − Sm. For
        ' example, Sm 100 and Smax 150 give Smin 50 and Sa 50.
        Dim TensMin As Single = TensMedia - (TensMax - TensMedia)
        Dim TensAmplitudLavoro As Single = TensMax - TensMedia


        Dim Cq As Single = VbAvvioFatica.DatiLavoro.CoeffCq
        Dim Cd As Single = VbAvvioFatica.DatiLavoro.CoeffCd
        Dim Cs As Single = VbAvvioFatica.DatiLavoro.CoeffCs
        Dim Cc As Single = VbAvvioFatica.DatiLavoro.CoeffCc
        Dim Kf As Single = VbAvvioFatica.DatiLavoro.CoeffKf

        ' A maximum below the mean would give a negative amplitude, so nothing is drawn.
        If TensMax < TensMedia Then 'caso TensMax= TensAlternata
            Exit Sub
        End If

        Dim Cts As Single = Cd * Cc * Cq * Cs / Kf
        '
        'Calcolo del punto di intersezione dell' asse delle y (tensione alternata)
        Dim TensRotturaAlternata As Single = TensRottura * (TensSnerv - TensLimFatica) / (TensRottura - TensLimFatica)
        Dim TensRotturaPsi As Single = TensRottura / 0.84
        Dim TensSnervPsi As Single = TensSnerv / 0.84
        Dim TensFaticaPsi As Single = TensLimFatica / 0.84
        Dim TensFaticaCorrPsiMedio As Single = TensFaticaPsi * Cts
        Dim TensRotturaPsiPunto1 As Single = TensRotturaPsi * (TensSnervPsi - TensFaticaPsi) / (TensRotturaPsi - TensFaticaPsi)
        Dim TensRotturaPsiPunto2 As Single = TensRotturaPsi * (TensSnervPsi - TensFaticaCorrPsiMedio) / (TensRotturaPsi - TensFaticaCorrPsiMedio)
        Dim TensRotturaCoperturaAlternata As Single = TensRottura * 0.52 / 0.84
        Dim TensSnervCoperturaAlternata As Single = TensSnerv * 0.52 / 0.84
        Dim TensFaticaCoperturaAlternata As Single = TensLimFatica * 0.52 / 0.84
        '
        'Calcolo dell'intersezione dal prolungamento del segmento di correzione del limite di fatica (con Goodmann)
        Dim XPuntoA As Single = (TensLimFatica - TensSnerv) / (TensLimFatica / TensRottura - 1)
        '
        'Calcolo dell'intersezione con l'asse delle ascisse
        Dim YPuntoA As Single = -XPuntoA + TensSnerv
        ' A (computed above) is where the Goodman line Sa = Se(1 − Sm/Su) meets the yield line Sa
        ' = Sy − Sm: (150)/(1 − 0.4167) = 257.14, with YPuntoA 142.86. C is where the left yield
        ' line Sa = Sy + Sm reaches Sa = Se, which here is (−150, 250).
        Dim XPuntoC As Single = TensLimFatica - TensSnerv
        Dim YPuntoC As Single = TensLimFatica

        '
        PuntiAsseX = {-TensRottura * 1.1, TensRottura * 1.1}
        ' The plotting range runs from −1.1·Su to 1.1·Su in mean stress, which is −660 to 660 in
        ' the example. Amplitude runs from a little below zero (−0.2·Se) up to 1.1·Su.
        PuntiAsseY = {-TensLimFatica * 0.2, TensRottura * 1.1}

        Dim Xmin As Single = PuntiAsseX.Min 'PuntiAsseX(0)
        Dim Xmax As Single = PuntiAsseX.Max 'PuntiAsseX(4)
        Dim Ymin As Single = PuntiAsseY.Min 'PuntiAsseY(0)
        Dim Ymax As Single = PuntiAsseY.Max 'PuntiAsseY(6)

        ' The pixel extent of the drawing frame, which starts at the translated origin.
        XGMin = 0
        XGMax = MaxX
        YGMin = 0
        YGMax = MaxY

        DeltaX = 50
        DeltaY = 50
        ' The translate followed by the y flip puts a point y pixels up at device row AltPage − 50
        ' − y. For example, AltPage 500 and y 100 give row 350. These transforms add to any
        ' transform already on the Graphics.
        MyGraphics.TranslateTransform(DeltaX, AltPage - DeltaY)
        MyGraphics.ScaleTransform(1, -1)

        Dim StartPoint As New Drawing.Point(0, 0)
        ' The Point is taken as a size, so the frame is MaxX wide and reaches MaxY upward after
        ' the flip. With AltPage 500 it spans device rows 450 up to 100.
        Dim EndPoint As New Drawing.Point(MaxX, MaxY)
        Dim Rect As New Drawing.Rectangle(StartPoint, EndPoint)
        MyGraphics.DrawRectangle(Pens.Green, Rect) 'mostra riquadro per disegno

        'assi
        Dim XInizioAsseX As Single = Xcor(Xmin * 0.97, TipoGrafico)
        ' Both axes stop at 97% of their ranges so the line ends stay inside the frame limits.
        Dim YInizioAsseX As Single = Ycor(0, TipoGrafico)
        Dim XFineAsseX As Single = Xcor(Xmax * 0.97, TipoGrafico)
        Dim YFineAsseX As Single = Ycor(0, TipoGrafico)
        Pt0 = {New Drawing.Point(XInizioAsseX, YInizioAsseX), New Drawing.Point(XFineAsseX, YFineAsseX)}
        MyGraphics.DrawLine(PennaNera2, Pt0(0), Pt0(1))

        ' The vertical amplitude axis through Sm = 0.
        Pt0 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(Ymin * 0.97, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(Ymax * 0.97, TipoGrafico))}
        MyGraphics.DrawLine(PennaNera2, Pt0(0), Pt0(1))

        'Linee Goodmann limite
        Pt0 = {New Drawing.Point(Xcor(-TensRottura * 0.8, TipoGrafico), Ycor(TensRottura * 0.8, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(TensRottura * 0.8, TipoGrafico), Ycor(TensRottura * 0.8, TipoGrafico))}
        ' The dashed V marks Sa = |Sm| up to 0.8·Su on each side.
        MyGraphics.DrawLines(PennaNeraTratt, Pt0)

        'Triangolo di Haigh
        Pt0 = {New Drawing.Point(Xcor(-TensRottura, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensRottura, TipoGrafico)), New Drawing.Point(Xcor(TensRottura, TipoGrafico), Ycor(0, TipoGrafico))}
        ' Red triangle joining ±Su on the mean axis to Su on the amplitude axis.
        MyGraphics.DrawLines(PennaRossa, Pt0)

        ' Red yield lines from C through (0, Sy) to A.
        Pt0 = {New Drawing.Point(Xcor(XPuntoC, TipoGrafico), Ycor(YPuntoC, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(XPuntoA, TipoGrafico), Ycor(YPuntoA, TipoGrafico))}
        MyGraphics.DrawLines(PennaRossa, Pt0)

        Pt0 = {New Drawing.Point(Xcor(-TensSnerv, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(XPuntoC, TipoGrafico), Ycor(YPuntoC, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensLimFatica, TipoGrafico)), New Drawing.Point(Xcor(XPuntoA, TipoGrafico), Ycor(YPuntoA, TipoGrafico)), New Drawing.Point(Xcor(TensSnerv, TipoGrafico), Ycor(0, TipoGrafico))}
        ' Thick black working envelope: (−Sy,0) → C → (0,Se) → A → (Sy,0). It follows the yield
        ' line outside C and A and the Goodman line between them.
        MyGraphics.DrawLines(PennaNera3, Pt0)

        'Carico di lavoro se positivo m>0
        If TensMax > 0 Then
            ' Red guide from (0, Sa) across to the working point (Sm, Sa) and down to (Sm, 0).
            Pt0 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensAmplitudLavoro, TipoGrafico)), New Drawing.Point(Xcor(TensMedia, TipoGrafico), Ycor(TensAmplitudLavoro, TipoGrafico)), New Drawing.Point(Xcor(TensMedia, TipoGrafico), Ycor(0, TipoGrafico))}
            MyGraphics.DrawLines(PennaRossa, Pt0)

            Dim XX As Single = TensMedia
            ' The limit amplitude at constant mean on the Goodman line. For Sm 100 it is 250·(1 −
            ' 100/600) = 208.3.
            Dim YY As Single = (-TensLimFatica / TensRottura * TensMedia) + TensLimFatica
            ' Beyond A the yield line governs instead, so Sm 300 would give 400 − 300 = 100.
            If XX > XPuntoA Then
                YY = -XX + TensSnerv
            End If

            ' Green vertical path from the mean stress up to the envelope.
            Pt0 = {New Drawing.Point(Xcor(TensMedia, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(XX, TipoGrafico), Ycor(YY, TipoGrafico))}
            MyGraphics.DrawLines(PennaVerde, Pt0)

            Dim Ascissadisalto As Single = (TensMin) / TensMax
            ' Mean stress where the ray from the origin through the working point (slope Sa/Sm)
            ' meets the Goodman line; YRCostante is the matching amplitude. Example: Sa 50 and
            ' Sm 100 (slope 0.5) give 250/(0.5 + 0.4167) = 272.7. That is past the corner, so the
            ' yield form 400/1.5 = 266.7 is used.
            Dim XRCostante As Single = TensLimFatica / ((TensAmplitudLavoro / TensMedia) + (TensLimFatica / TensRottura))
            If XRCostante > XPuntoA Then
                XRCostante = TensSnerv / (1 + TensAmplitudLavoro / TensMedia)
            End If
            ' When TensMedia is 0, the Single divisions give infinity, so XRCostante comes out 0
            ' and this product is NaN, which the next line replaces.
            Dim YRCostante As Single = XRCostante * TensAmplitudLavoro / TensMedia
            ' With no mean stress the ray is the amplitude axis, which meets the limit at Se.
            If TensMedia = 0 Then YRCostante = TensLimFatica
            Pt0 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(XRCostante, TipoGrafico), Ycor(YRCostante, TipoGrafico))}
            MyGraphics.DrawLines(PennaBlu, Pt0)

            ' Line of slope 1 starting at (Sm - Sa, 0) and passing through the working point. It
            ' meets the Goodman line at (Se + Sm - Sa)/(1 + Se/Su), or the yield line at (Sy + Sm
            ' - Sa)/2 past the corner. Example: Sm 100 and Sa 50 give 300/1.4167 = 211.8, which is
            ' below 257.14 and so kept, and YSminCostante = 161.8.
            Dim XSminCostante As Single = ((TensLimFatica + TensMedia - TensAmplitudLavoro) / (1 + TensLimFatica / TensRottura))
            If XSminCostante > XPuntoA Then
                XSminCostante = ((TensSnerv + TensMedia - TensAmplitudLavoro) / 2)
            End If
            ' Every point on this brown line has the same Sm − Sa, which is the minimum stress (50
            ' in the example). So 211.8 + 50 − 100 = 161.8.
            Dim YSminCostante As Single = XSminCostante + TensAmplitudLavoro - TensMedia
            Pt0 = {New Drawing.Point(Xcor(TensMedia - TensAmplitudLavoro, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(XSminCostante, TipoGrafico), Ycor(YSminCostante, TipoGrafico))}
            MyGraphics.DrawLines(PennaMarrone, Pt0)

        End If

        ' Flipping back makes y grow downward again, so the labels are upright and −Ycor(v) gives
        ' the device row of value v.
        MyGraphics.ScaleTransform(1, -1)

        ' Create the header string.
        Dim drawFormat As New StringFormat
        Dim drawRect As New RectangleF

        drawFormat.Alignment = StringAlignment.Near
        drawRect.Height = 30
        ' Places σa above the top of the amplitude axis, at the height of 1.2·Su.
        drawRect.Y = -Ycor(TensRottura * 1.2, TipoGrafico)
        drawRect.X = Xcor(0, TipoGrafico)
        drawRect.Width = 65

        MyGraphics.DrawString("σa ", Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)

        drawRect.Height = 30
        ' The σm label sits just above the mean axis, at the height of data value 7, near its
        ' right end.
        drawRect.Y = -Ycor(7, TipoGrafico)
        drawRect.X = Xcor(TensRottura * 1.1, TipoGrafico)
        drawRect.Width = 65

        MyGraphics.DrawString("σm", Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)
        ' Only the locally created fonts and StringFormat are disposed. The field pens stay alive
        ' for the next paint.
        For Each Risorsa As IDisposable In New IDisposable() {Font09, Font10, Font05, drawFormat}
            Risorsa.Dispose()
        Next

    End Sub
    ''' <summary>
    ''' Draws the Goodman diagram in max/min form: mean stress on x, and maximum and minimum stress
    ''' on y. It applies the same data checks as the Haigh plot. It draws the Su and Sy boxes, the
    ''' material limit curve, a corrected curve when the surface and size coefficients reduce the
    ''' limit, and the working load as a vertical segment. Every pen, font and format it creates is
    ''' local and disposed at the end.
    ''' </summary>
    Private Sub DisegnaGraficoGoodMann(ByRef MyGraphics As Graphics)
        '
        Dim Font09 As New Font("Arial", 9) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
        Dim Font10 As New Font("Arial", 10, FontStyle.Italic) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
        Dim Font05 As New Font("Arial", 5) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
        ' The local dash pattern and pens hide the fields of the same names, so changes here do
        ' not affect the Haigh plot.
        Dim DimensioniTratteggio As Single() = {7.0F, 3.0F, 7.0F, 3.0F}

        Dim PennaBlu As New Pen(Color.Blue, 2)
        PennaBlu.Width = 3
        Dim PennaRossa As New Pen(Color.Red, 0)
        PennaRossa.Width = 0.2
        Dim PennaMarrone As New Pen(Color.SaddleBrown, 0)
        PennaMarrone.Width = 3
        Dim PennaVerde As New Pen(Color.DarkGreen, 0)
        PennaVerde.Width = 3
        Dim PennaNera1 As New Pen(Color.Black, 1)
        PennaNera1.Width = 1
        Dim PennaNera2 As New Pen(Color.Black, 1)
        PennaNera2.Width = 2
        Dim PennaNeraTratt As New Pen(Color.Black, 1)
        PennaNeraTratt.Width = 1
        PennaNeraTratt.DashPattern = DimensioniTratteggio
        ' PennaNera4 is created and disposed but never drawn with.
        Dim PennaNera4 As New Pen(Color.Black, 0)
        PennaNera4.Width = 3
        Dim PennaRossa2 As New Pen(Color.Red, 0)
        PennaRossa2.Width = 2

        'definisce l'area in cui va a disegnare, spazio del mondo
        B0 = 65
        ' A 65-pixel top margin, lower than the Haigh plot's 150.
        H0 = 65

        Dim AltPage As Integer = Grafico.Height
        Dim LarPage As Integer = Grafico.Width
        Dim MaxY As Integer = AltPage - H0
        Dim MaxX As Integer = LarPage - B0


        Dim TipoGrafico As String = "N"

        Dim TensRottura As Single = Strutture.DatiMateriale.TensioneRottura
        Dim TensSnerv As Single = Strutture.DatiMateriale.TensioneSnervamento
        Dim TensLimFatica As Single = Strutture.DatiMateriale.TensioneLimitefatica

        Dim TensMedia As Single = VbAvvioFatica.DatiLavoro.TensioneMedia
        Dim TensMax As Single = VbAvvioFatica.DatiLavoro.TensioneMassima
        Dim TensMin As Single = TensMedia - (TensMax - TensMedia)
        Dim Cq As Single = VbAvvioFatica.DatiLavoro.CoeffCq
        Dim Cd As Single = VbAvvioFatica.DatiLavoro.CoeffCd
        Dim Cs As Single = VbAvvioFatica.DatiLavoro.CoeffCs
        Dim Cc As Single = VbAvvioFatica.DatiLavoro.CoeffCc
        Dim Kf As Single = VbAvvioFatica.DatiLavoro.CoeffKf

        ' The same three checks as in the Haigh plot, requiring nonzero strengths with Su > Sy >
        ' Se. The working data are read before these checks but not used when they fail.
        If TensRottura = 0 Or TensLimFatica = 0 Or TensSnerv = 0 Then
            Exit Sub
        End If

        If TensRottura <= TensLimFatica Or TensRottura <= TensSnerv Then
            Exit Sub
        End If
        '
        If TensSnerv <= TensLimFatica Then
            Exit Sub
        End If
        '
        If TensMax < TensMedia Then
            'caso TensMax= TensAlternata
            Exit Sub
        End If
        ' The combined correction factor is Cd·Cc·Cq·Cs divided by Kf. For example,
        ' 0.9·1·1·0.8/1.2 gives 0.6, which makes the corrected fatigue limit 150 for Se 250.
        Dim Cts As Single = Cd * Cc * Cq * Cs / Kf
        Dim TensLimFaticaCorrMediaGood As Single = TensLimFatica * Cts
        ' The mean stress where the upper branch Smax = Se + Sm(1 − Se/Su) reaches Sy. With
        ' 600/400/250 it is 600·150/350 = 257.14.
        Dim TensRotturaAlternataPunto1 As Single = TensRottura * (TensSnerv - TensLimFatica) / (TensRottura - TensLimFatica)
        ' The same knee for the corrected limit. With Se·Cts = 150 it is 600·250/450 = 333.3.
        Dim TensRotturaAlternataPunto2 As Single = TensRottura * (TensSnerv - TensLimFaticaCorrMediaGood) / (TensRottura - TensLimFaticaCorrMediaGood)

        'TENSIONE DI INTERSEZIONE fra tensione retta e retta di snervamento sopra le tensioni sinistre
        Dim TensRotturaPsi As Single = TensRottura / 0.84
        Dim TensSnervPsi As Single = TensSnerv / 0.84
        Dim TensFaticaPsi As Single = TensLimFatica / 0.84
        Dim TensFaticaCorrPsiMedio As Single = TensFaticaPsi * Cts
        Dim TensRotturaPsiPunto1 As Single = TensRotturaPsi * (TensSnervPsi - TensFaticaPsi) / (TensRotturaPsi - TensFaticaPsi)
        Dim TensRotturaPsiPunto2 As Single = TensRotturaPsi * (TensSnervPsi - TensFaticaCorrPsiMedio) / (TensRotturaPsi - TensFaticaCorrPsiMedio)
        Dim TensRotturaCopertura As Single = TensRottura * 0.52 / 0.84
        Dim TensSnervCopertura As Single = TensSnerv * 0.52 / 0.84
        Dim TensFaticaCopertura As Single = TensLimFatica * 0.52 / 0.84
        Dim TensFaticaCorrCopertura As Single = TensFaticaCopertura * Cts
        Dim TensRotturaCoperturaAlternataPunto1 As Single = TensRotturaCopertura * (TensSnervCopertura - TensFaticaCopertura) / (TensRotturaCopertura - TensFaticaCopertura)
        Dim TensRotturaCoperturaAlternataPunto2 As Single = TensRotturaCopertura * (TensSnervCopertura - TensFaticaCorrCopertura) / (TensRotturaCopertura - TensFaticaCorrCopertura)

        'DEFINISCE L'AREA AL DI LA' DELLE ETICHETTE SCALA GRAFICO
        PuntiAsseX = {-TensRottura * 0.1, TensRottura * 1.21}
        ' The vertical range reaches down to −1.21·Se so the lower branch, which ends at −Se,
        ' fits. The horizontal range starts slightly left of zero.
        PuntiAsseY = {-TensLimFatica * 1.21, TensRottura * 1.21}

        Dim Xmin As Single = PuntiAsseX.Min 'PuntiAsseX(0)
        Dim Xmax As Single = PuntiAsseX.Max 'PuntiAsseX(4)
        Dim Ymin As Single = PuntiAsseY.Min 'PuntiAsseY(0)
        Dim Ymax As Single = PuntiAsseY.Max 'PuntiAsseY(6)

        ' The pixel extent of the frame, as in the Haigh plot.
        XGMin = 0
        XGMax = MaxX
        YGMin = 0
        YGMax = MaxY

        'Definisce Margine superiore e sinistro della pagina
        Dim XMin1 As Single = (-1) * (TensRottura * 0.15)
        Dim Xmax1 As Single = TensRottura * 1.1
        Dim Ymin1 As Single = TensRottura * 1.05
        Dim Ymax1 As Single = -TensLimFatica * 1.21 'origine traslata sul punto (0,TensFatica)
        Dim XMin2 As Single = TensRottura * 1.1
        Dim Xmax2 As Single = -TensLimFatica * 1.2
        Dim Ymin2 As Single = TensRottura * 1.05

        DeltaX = 50
        DeltaY = 50
        ' Same origin shift and y flip as the Haigh plot: 50 pixels in from the bottom-left, with
        ' y pointing up.
        MyGraphics.TranslateTransform(DeltaX, AltPage - DeltaY)
        MyGraphics.ScaleTransform(1, -1)

        Dim StartPoint As New Drawing.Point(0, 0)
        Dim EndPoint As New Drawing.Point(MaxX, MaxY)
        Dim Rect As New Drawing.Rectangle(StartPoint, EndPoint)
        MyGraphics.DrawRectangle(Pens.Green, Rect) 'mostra riquadro per disegno

        'assi
        Dim XInizioAsseX As Single = Xcor(Xmin * 0.97, TipoGrafico)
        Dim YInizioAsseX As Single = Ycor(0, TipoGrafico)
        Dim XFineAsseX As Single = Xcor(Xmax * 0.97, TipoGrafico)
        Dim YFineAsseX As Single = Ycor(0, TipoGrafico)

        Pt0 = {New Drawing.Point(XInizioAsseX, YInizioAsseX), New Drawing.Point(XFineAsseX, YFineAsseX)}
        MyGraphics.DrawLine(PennaNera2, Pt0(0), Pt0(1))

        ' The vertical stress axis through zero mean stress.
        Pt1 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(Ymin * 0.97, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(Ymax * 0.97, TipoGrafico))}
        MyGraphics.DrawLine(PennaNera2, Pt1(0), Pt1(1))

        ' The thin diagonal from the origin to (1.21·Su, 1.21·Su) joins the points where the
        ' plotted stress equals the mean, which is zero amplitude.
        Pt2 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(Xmax, TipoGrafico), Ycor(Ymax, TipoGrafico))}
        MyGraphics.DrawLine(PennaNera1, Pt2(0), Pt2(1))

        'Linee Good mann limite    
        Pt0 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensRottura, TipoGrafico)), New Drawing.Point(Xcor(TensRottura, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(TensRottura, TipoGrafico), Ycor(TensRottura, TipoGrafico))}
        ' Dashed lines from (0,Su) and (Su,0) to the corner (Su,Su) outline the Su box. The next
        ' block does the same for Sy.
        MyGraphics.DrawLine(PennaNeraTratt, Pt0(0), Pt0(2))
        MyGraphics.DrawLine(PennaNeraTratt, Pt0(1), Pt0(2))


        Pt0 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(TensSnerv, TipoGrafico), Ycor(0, TipoGrafico)), New Drawing.Point(Xcor(TensSnerv, TipoGrafico), Ycor(TensSnerv, TipoGrafico))}
        MyGraphics.DrawLine(PennaNeraTratt, Pt0(0), Pt0(2))
        MyGraphics.DrawLine(PennaNeraTratt, Pt0(1), Pt0(2))
        '
        'Linee Good mann limite 
        Pt1 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensLimFatica, TipoGrafico)), New Drawing.Point(Xcor(TensRotturaAlternataPunto1, TipoGrafico), Ycor(TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(TensSnerv, TipoGrafico), Ycor(TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(TensRotturaAlternataPunto1, TipoGrafico), Ycor(2 * TensRotturaAlternataPunto1 - TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(-TensLimFatica, TipoGrafico))} 'Ultima punto usato solo per grafico (impostato 110%)
        ' The green limit runs up from (0,Se) to the knee (P1,Sy), flat to (Sy,Sy) on the
        ' diagonal, then down the lower branch Smin = 2·Sm − Smax to (0,−Se). In the example that
        ' is (0,250) → (257.1,400) → (400,400) → (257.1,114.3) → (0,−250).
        MyGraphics.DrawLines(PennaVerde, Pt1)

        'Linee Good Mann limite con coeff correzione
        If Cts < 1 Then
            ' This is drawn only when the coefficients lower the limit. In the example it goes
            ' (0,150) → (333.3,400) → (400,400) → (333.3,266.7) → (0,−150).
            Pt1 = {New Drawing.Point(Xcor(0, TipoGrafico), Ycor(TensLimFaticaCorrMediaGood, TipoGrafico)), New Drawing.Point(Xcor(TensRotturaAlternataPunto2, TipoGrafico), Ycor(TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(TensSnerv, TipoGrafico), Ycor(TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(TensRotturaAlternataPunto2, TipoGrafico), Ycor(2 * TensRotturaAlternataPunto2 - TensSnerv, TipoGrafico)), New Drawing.Point(Xcor(0, TipoGrafico), Ycor(-TensLimFaticaCorrMediaGood, TipoGrafico))} 'Ultima punto usato solo per grafico (impostato 110%)
            MyGraphics.DrawLines(PennaRossa, Pt1)
        End If
        'Asse carico
        If TensMax > 0 Then
            ' A red vertical segment at the working mean, from Smax down to Smin. With Sm 100 and
            ' Smax 150 it runs from 150 to 50.
            Pt1 = {New Drawing.Point(Xcor(TensMedia, TipoGrafico), Ycor(TensMax, TipoGrafico)), New Drawing.Point(Xcor(TensMedia, TipoGrafico), Ycor(TensMin, TipoGrafico))}
            MyGraphics.DrawLines(PennaRossa2, Pt1)

        End If

        ' Flips y back so the text is upright and −Ycor(v) is the row of value v.
        MyGraphics.ScaleTransform(1, -1)

        ' Create the header string.
        Dim drawFormat As New StringFormat
        Dim drawRect As New RectangleF

        drawFormat.Alignment = StringAlignment.Near
        drawRect.Height = 30
        ' X = 15 is a pixel offset from the translated origin, just right of the vertical axis.
        drawRect.Y = -Ycor(TensRottura * 1.2, TipoGrafico)
        drawRect.X = 15
        drawRect.Width = 65
        MyGraphics.DrawString("Smax, Smin", Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)

        drawRect.Height = 30
        ' Places the mean-stress title just above the horizontal axis near 1.1·Su.
        drawRect.Y = -Ycor(7, TipoGrafico)
        drawRect.X = Xcor(TensRottura * 1.1, TipoGrafico)
        drawRect.Width = 65
        MyGraphics.DrawString("Smed", Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)

        drawRect.Y = -Ycor(TensRottura, TipoGrafico)
        drawRect.X = -11
        drawRect.Width = 65

        drawRect.Y = -Ycor(TensSnerv, TipoGrafico)
        drawRect.X = -11
        drawRect.Width = 65

        drawRect.Y = -Ycor(TensLimFatica, TipoGrafico)
        drawRect.X = -11
        drawRect.Width = 65

        Dim YEtichettaE As Single
        Dim XEtichettaE As Single
        ' The two label coordinates keep their default of 0, so "E" is drawn at the origin.
        drawRect.Y = -Ycor(YEtichettaE, TipoGrafico)
        drawRect.X = Xcor(XEtichettaE, TipoGrafico)
        drawRect.Width = 65
        MyGraphics.DrawString("E", Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)

        ' With centred line alignment and the box moved up by half its 30-pixel height, each value
        ' is centred on the row of the stress it labels.
        drawFormat.LineAlignment = StringAlignment.Center
        drawRect.Width = 40
        drawRect.X = 15

        ' Labels Su, Sy and Se on the vertical axis at their own heights.
        drawRect.Y = -Ycor(TensRottura, TipoGrafico) - drawRect.Height / 2
        MyGraphics.DrawString(TensRottura.ToString, Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)
        drawRect.Y = -Ycor(TensSnerv, TipoGrafico) - drawRect.Height / 2
        MyGraphics.DrawString(TensSnerv.ToString, Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)
        drawRect.Y = -Ycor(TensLimFatica, TipoGrafico) - drawRect.Height / 2
        MyGraphics.DrawString(TensLimFatica.ToString, Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)

        ' Row of the value labels just below the horizontal axis.
        drawRect.Y = -Ycor(5, TipoGrafico)
        drawFormat.Alignment = StringAlignment.Center

        ' The 40-pixel box starts 20 pixels left of the tick and is centre-aligned, so the text is
        ' centred under Su, and in the next call under Sy.
        drawRect.X = Xcor(TensRottura, TipoGrafico) - drawRect.Width / 2
        MyGraphics.DrawString(TensRottura.ToString, Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)

        drawRect.X = Xcor(TensSnerv, TipoGrafico) - drawRect.Width / 2
        MyGraphics.DrawString(TensSnerv.ToString, Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)
        ' Disposes everything this method created. Pens.Green is a shared system pen and is left
        ' alone.
        For Each Risorsa As IDisposable In New IDisposable() {Font09, Font10, Font05, PennaBlu, PennaRossa, PennaMarrone, PennaVerde, PennaNera1, PennaNera2, PennaNeraTratt, PennaNera4, PennaRossa2, drawFormat}
            Risorsa.Dispose()
        Next

    End Sub
    ''' <summary>
    ''' Draws one S-N curve per row of DatiCurveWohler, a magenta curve for the working case, and a
    ''' marker for the working amplitude and cycle count. The scale type is chosen from the option
    ''' buttons on FrmMdiInizio. It reads the margins, deltas and axis arrays that earlier code left
    ''' in place, so its layout depends on what ran before.
    ''' </summary>
    Private Sub DisegnaGraficoWohler(ByRef MyGraphics As Graphics)
        '
        If VbAvvioFatica.DsMat.DatiCurveWohler.Rows.Count = 0 Then
            ' With no curve rows there is nothing to draw, and the PuntiAsseX/PuntiAsseY ranges
            ' are not touched.
            Exit Sub
        End If

        Dim Font09 As New Font("Arial", 9) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
        Dim Font10 As New Font("Arial", 10, FontStyle.Italic) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni
        Dim Font05 As New Font("Arial", 5) 'Oggetto usato per determinazione dimensione scritte a seconda impostazioni

        Dim PennaBlu As New Pen(Color.Blue, 2)
        PennaBlu.Width = 2
        Dim PennaRossa As New Pen(Color.Red, 0)
        PennaRossa.Width = 0.2
        Dim PennaVerdeScuro As New Pen(Color.Orange, 0)
        PennaVerdeScuro.Width = 2
        Dim PennaVerdeChiaro As New Pen(Color.Yellow, 0)
        PennaVerdeChiaro.Width = 0.2
        Dim PennaNera As New Pen(Color.Black, 1)
        PennaNera.Width = 0.2
        Dim PennaNera2 As New Pen(Color.Black, 0)
        PennaNera2.Width = 2
        Dim PennaMagenta As New Pen(Color.Magenta, 0)
        PennaMagenta.Width = 3

        Dim Punti(,) As Integer
        Dim Xcalcolo As Single
        Dim Ycalcolo As Single

        Dim AltPage As Integer = Grafico.Height
        Dim LarPage As Integer = Grafico.Width

        ' Uses the field H0 and B0, which are 150 after the Haigh plot, 65 after the Goodman plot,
        ' and 0 if neither has run.
        Dim MaxY As Integer = AltPage - H0
        Dim MaxX As Integer = LarPage - B0

        ' The axis arrays must already hold values. Each curve and label below is positioned from
        ' their minimum and maximum.
        Dim Xmin As Single = PuntiAsseX.Min 'PuntiAsseX(0)
        Dim Xmax As Single = PuntiAsseX.Max 'PuntiAsseX(4)
        Dim Ymin As Single = PuntiAsseY.Min 'PuntiAsseY(0)
        Dim Ymax As Single = PuntiAsseY.Max 'PuntiAsseY(6)

        XGMin = 0
        XGMax = MaxX
        YGMin = 0
        YGMax = MaxY

        ' With DeltaX and DeltaY still at 0, the origin would sit on the bottom-left corner of the
        ' control.
        MyGraphics.TranslateTransform(DeltaX, AltPage - DeltaY)
        MyGraphics.ScaleTransform(1, -1)


        Dim StartPoint As New Drawing.Point(0, 0)
        Dim EndPoint As New Drawing.Point(MaxX, MaxY)
        Dim Rect As New Drawing.Rectangle(StartPoint, EndPoint)
        MyGraphics.DrawRectangle(Pens.Green, Rect) 'mostra riquadro per disegno

        Dim TipoGraf As String = "L"
        ' OpzNormale selects "N", OpzSEmilogaritmico selects "S", and any other state falls back
        ' to "L".
        If My.Forms.FrmMdiInizio.OpzNormale.Checked Then
            TipoGraf = "N"
        ElseIf My.Forms.FrmMdiInizio.OpzSEmilogaritmico.Checked Then
            TipoGraf = "S"
        End If

        Dim TensRottura As Single
        Dim Tensione As Single
        Dim Ncicli As Single
        If TipoGraf <> "N" Then
            ' Grid lines are drawn only for the interior values, index 1 to Count − 2. With five
            ' axis values that gives three vertical lines, because the first and last coincide
            ' with the range edges. Pt0 here is a local that hides the field.
            For i = 1 To PuntiAsseX.Count - 1 - 1 Step 1

                'assi x 
                Dim XInizio As Single = Xcor(PuntiAsseX(i), TipoGraf)
                Dim YInizio As Single = Ycor(PuntiAsseY.Min, TipoGraf)
                Dim XFine As Single = XInizio
                Dim YFine As Single = Ycor(PuntiAsseY.Max, TipoGraf)
                Dim Pt0() As Drawing.Point = {New Drawing.Point(XInizio, YInizio), New Drawing.Point(XFine, YFine)}
                MyGraphics.DrawLine(PennaRossa, Pt0(0), Pt0(1))
                'assi y
            Next

            ' The same interior-only rule applies to the horizontal grid lines.
            For i = 1 To PuntiAsseY.Count - 1 - 1 Step 1
                '
                Dim ActPuntiY As Single = PuntiAsseY(i)
                Dim XInizio As Single = Xcor(PuntiAsseX.Min, TipoGraf)
                Dim YInizio As Single = Ycor(ActPuntiY, TipoGraf)
                Dim XFine As Single = Xcor(PuntiAsseX.Max, TipoGraf)
                Dim YFine As Single = YInizio
                Dim Pt0() As Drawing.Point = {New Drawing.Point(XInizio, YInizio), New Drawing.Point(XFine, YFine)}
                MyGraphics.DrawLine(PennaRossa, Pt0(0), Pt0(1))

            Next

        End If


        ' Diagramma wholer 

        Dim TensAmpiezzaFatica As Single
        Dim NumCicliFatica As Single
        Dim NumCicliFaticaRif As Single
        Dim TensMedia As Single
        Dim TensAmpiezzaOligo As Single
        Dim TensMassimaOligo As Single
        Dim TensMassimaLavoro As Single
        Dim TensMediaLavoro As Single
        Dim TensAmpiezzaFaticaLavoro As Single
        Dim TensAmpiezzaOligoLavoro As Single
        Dim TensMassimaOligoLavoro As Single
        Dim NumCicliOligo As Integer
        Dim CoeffALav As Double
        Dim CoeffCLav As Double
        Dim CoeffAOligoLav As Double
        Dim CoeffCOligoLav As Double
        Dim CoeffAEf As Double
        Dim CoeffCEf As Double

        'Curve 
        For Each myrow As DataRow In VbAvvioFatica.DsMat.DatiCurveWohler.Rows()

            ' Each curve follows S = A·N^(−C) with the row's coefficients.
            Dim CoeffA As Single = myrow("CoeffA") ' Val of coeff a
            Dim CoeffC As Single = myrow("CoeffC") ' val of coeff c

            ' Set inside the loop. Anti-aliasing applies to every curve drawn afterwards.
            MyGraphics.SmoothingMode = SmoothingMode.AntiAlias
            If TipoGraf = "N" Then 'grafico normale

                Dim Punti1(0 To 22) As Drawing.Point
                ' A ratio that makes the 23 pixel positions grow geometrically up to the range
                ' minus one. For a range of 1001, Passo is about 1.350, giving x pixels 1.35,
                ' 1.82, …, 1000.
                Dim Passo As Double = System.Math.Pow(VbAvvioFatica.XGMax - VbAvvioFatica.XGMin - 1, 1 / 23)
                Dim Punti1Xcalcolo As Single = Passo

                For i = 0 To 22 Step 1
                    ' Ncor takes an Integer, so the pixel position is rounded before being mapped
                    ' back to a cycle count. The stress then follows the power law. For example, A
                    ' 1000, C 0.1 and N 1e6 give 251.2.
                    Dim Punti11Xcalcolo As Single = Ncor(Punti1Xcalcolo)
                    Dim Punti1Ycalcolo As Single = CoeffA * System.Math.Pow(Punti11Xcalcolo, -CoeffC)

                    ' x is already a pixel position, so it is stored directly, rounded into the
                    ' Integer field, without passing through Xcor.
                    Punti1(i).X = Punti1Xcalcolo
                    Punti1(i).Y = Ycor(Punti1Ycalcolo, TipoGraf)
                    Punti1Xcalcolo = Punti1Xcalcolo * Passo
                Next

                MyGraphics.DrawCurve(PennaBlu, Punti1)

            ElseIf TipoGraf = "S" Then 'grafico semilogaritmido

                Dim Punti1(0 To 3) As Drawing.Point

                ' Four points: the left edge uses the low-cycle coefficients, the points at
                ' NumCicliOligo and NumCicliFatica use the main A and C, and the last one carries
                ' the stress at NumCicliFatica on to 95% of the x range. The row values are
                ' Objects, so this arithmetic is resolved at run time.
                Punti1(0).X = Xcor(PuntiAsseX.Min, "S")
                Punti1(0).Y = Ycor(myrow("CoeffAOligo") * PuntiAsseX.Min ^ (-myrow("CoeffCOligo")), "S")
                Punti1(1).X = Xcor(myrow("NumCicliOligo"), "S")
                Punti1(1).Y = Ycor(CoeffA * (myrow("NumCicliOligo") ^ (-CoeffC)), "S")
                Punti1(2).X = Xcor(myrow("NumCicliFatica"), "S")
                Punti1(2).Y = Ycor(CoeffA * (myrow("NumCicliFatica") ^ (-CoeffC)), "S")
                ' Its y equals point 2's, so the last segment is the horizontal fatigue-limit
                ' tail.
                Punti1(3).X = Xcor(PuntiAsseX.Max * 0.95, "S")
                Punti1(3).Y = Ycor(CoeffA * (myrow("NumCicliFatica") ^ (-CoeffC)), "S")

                MyGraphics.DrawLines(PennaBlu, Punti1)

            ElseIf TipoGraf = "L" Then 'Grafico Logaritmico

                Dim Punti1(0 To 3) As Drawing.Point

                Punti1(0).X = Xcor(PuntiAsseX.Min, "L")
                Punti1(0).Y = Ycor(myrow("CoeffAOligo") * PuntiAsseX.Min ^ (-myrow("CoeffCOligo")), "L")
                Punti1(1).X = Xcor(myrow("NumCicliOligo"), "L")
                Punti1(1).Y = Ycor(CoeffA * myrow("NumCicliOligo") ^ (-CoeffC), "L")
                Punti1(2).X = Xcor(myrow("NumCicliFatica"), "L")
                Punti1(2).Y = Ycor(CoeffA * myrow("NumCicliFatica") ^ (-CoeffC), "L")
                Punti1(3).X = Xcor(PuntiAsseX.Max * 0.95, "L")
                Punti1(3).Y = Ycor(CoeffA * myrow("NumCicliFatica") ^ (-CoeffC), "L")

                MyGraphics.DrawLines(PennaBlu, Punti1)
            Else
                Exit Sub
            End If
        Next
        ' Only the first row of DatiCalcolati is read.
        If VbAvvioFatica.DsMat.DatiCalcolati.Rows.Count > 0 Then

            Dim calcrow As DataRow = VbAvvioFatica.DsMat.DatiCalcolati.Rows(0)

            TensRottura = calcrow("TensRottura")
            NumCicliFatica = calcrow("NumCicliFatica")
            ' NumCicliOligo is fixed at 1000 here rather than read from the row, and it sets the
            ' knee of the magenta curve.
            NumCicliFaticaRif = 2000000
            TensMassimaLavoro = calcrow("TensMassimaLavoro")
            TensMediaLavoro = calcrow("TensMediaLavoro")
            TensAmpiezzaFaticaLavoro = calcrow("TensAmpiezzaFaticaLavoro")
            NumCicliOligo = 1000
            TensAmpiezzaOligoLavoro = calcrow("TensAmpiezzaOligoLavoro")
            TensMassimaOligoLavoro = calcrow("TensMassimaOligoLavoro")
            CoeffALav = calcrow("CoeffALav")
            CoeffCLav = calcrow("CoeffCLav")
            CoeffAOligoLav = calcrow("CoeffAOligoLav")
            CoeffCOligoLav = calcrow("CoeffCOligoLav")
            CoeffAEf = calcrow("CoeffAEf")
            CoeffCEf = calcrow("CoeffCef")

            ' The working-case curve is drawn only for a positive working mean stress.
            If TensMediaLavoro > 0 Then
                '
                If TipoGraf = "N" Then 'grafico normale
                    Dim Punti1(0 To 22) As Drawing.Point
                    ' Same geometric sampling as the material curves, but using the working
                    ' coefficients CoeffALav and CoeffCLav.
                    Dim Passo As Double = System.Math.Pow(VbAvvioFatica.XGMax - VbAvvioFatica.XGMin - 1, 1 / 23)
                    Dim Punti1Xcalcolo As Single = Passo

                    For i = 0 To 22 Step 1
                        Dim Punti11Xcalcolo As Single = Ncor(Punti1Xcalcolo)
                        Dim Punti1Ycalcolo As Single = CoeffALav * Punti11Xcalcolo ^ -CoeffCLav

                        Punti1(i).X = Punti1Xcalcolo
                        Punti1(i).Y = Ycor(Punti1Ycalcolo, TipoGraf)
                        Punti1Xcalcolo = Punti1Xcalcolo * Passo
                    Next

                    MyGraphics.DrawCurve(PennaMagenta, Punti1)

                ElseIf (TipoGraf = "S" Or TipoGraf = "L") Then 'grafico semilogaritmido o logaritmico

                    Dim Punti1(0 To 3) As Drawing.Point
                    Punti1(0).X = Xcor(PuntiAsseX.Min, TipoGraf)
                    ' Same four-point shape as the material curves, using the working low-cycle
                    ' and main coefficients.
                    Punti1(0).Y = Ycor(CoeffAOligoLav * PuntiAsseX.Min ^ -CoeffCOligoLav, TipoGraf)
                    Punti1(1).X = Xcor(NumCicliOligo, TipoGraf)
                    Punti1(1).Y = Ycor(CoeffALav * NumCicliOligo ^ -CoeffCLav, TipoGraf)
                    Punti1(2).X = Xcor(NumCicliFatica, TipoGraf)
                    Punti1(2).Y = Ycor(CoeffALav * NumCicliFatica ^ -CoeffCLav, TipoGraf)
                    Punti1(3).X = Xcor(PuntiAsseX.Max * 0.95, TipoGraf)
                    Punti1(3).Y = Ycor(CoeffALav * NumCicliFatica ^ -CoeffCLav, TipoGraf)

                    MyGraphics.DrawLines(PennaMagenta, Punti1)
                End If

                'Tensioni

            End If

            Dim TensAmpiezzaLavoro As Single = calcrow("TensAmpiezzaLavoro")
            Dim NumCicliLav As Double = calcrow("NUmCicliLavoro")

            ' The marker needs a positive amplitude and more than 1000 cycles. For example, 5e5
            ' cycles draws a horizontal line at the amplitude from the left edge, then a vertical
            ' line down to the bottom of the y range.
            If TensAmpiezzaLavoro > 0 And NumCicliLav > 1000 Then
                Dim Punti2(0 To 2) As Drawing.Point
                Punti2(0).X = Xcor(PuntiAsseX.Min, TipoGraf)
                Punti2(0).Y = Ycor(TensAmpiezzaLavoro, TipoGraf)
                Punti2(1).X = Xcor(NumCicliLav, TipoGraf)
                Punti2(1).Y = Punti2(0).Y
                Punti2(2).X = Punti2(1).X
                Punti2(2).Y = Ycor(PuntiAsseY.Min, TipoGraf)
                MyGraphics.DrawLines(PennaNera2, Punti2)

            End If

        End If

        ' Flips y back for the labels, so −Ycor(v) is the row of value v.
        MyGraphics.ScaleTransform(1, -1)

        ' Create the header string.
        Dim drawFormat As New StringFormat
        Dim drawRect As New RectangleF

        drawFormat.Alignment = StringAlignment.Near
        drawRect.Height = 30
        ' Tick labels sit 9 pixels below the horizontal axis.
        drawRect.Y = 9
        drawRect.Width = 60

        For i = 0 To PuntiAsseX.Count - 1 Step 1
            Dim XX As Single = PuntiAsseX(i)
            ' Each label box starts 20 pixels left of its tick position.
            drawRect.X = Xcor(XX, TipoGraf) - 20
            MyGraphics.DrawString(XX.ToString, Font09, System.Drawing.Brushes.Black, drawRect, drawFormat)
        Next
        'assi y
        drawRect.X = -30
        drawRect.Width = 35
        For i = 0 To PuntiAsseY.Count - 1 Step 1
            '
            Dim YY As Single = PuntiAsseY(i)
            ' The −5 shifts each label up so it lines up with its grid line. "N0" prints whole
            ' numbers with group separators.
            drawRect.Y = -Ycor(YY, TipoGraf) - 5
            MyGraphics.DrawString(YY.ToString("N0"), Font09, System.Drawing.Brushes.Black, drawRect, drawFormat)
        Next

        drawRect.Width = 60
        For Each myrow As DataRow In VbAvvioFatica.DsMat.DatiCurveWohler.Rows()

            Dim TensAmpiezzaFat As Single = myrow("TensAmpiezzaFatica")
            Dim TensMed As Single = myrow("TensMedia")

            ' Each curve is labelled with its mean stress at 30% of the x range, 15 pixels above
            ' the level of its fatigue amplitude.
            drawRect.X = Xcor(PuntiAsseX.Max * 0.3, TipoGraf)
            drawRect.Y = -Ycor(TensAmpiezzaFat, TipoGraf) - 15
            MyGraphics.DrawString("σm " & TensMed.ToString("N0"), Font09, System.Drawing.Brushes.Black, drawRect, drawFormat)


        Next


        drawFormat.Alignment = StringAlignment.Center
        drawRect.Height = 30
        drawRect.Y = -(YGMax + 45)
        ' Uses the point overload of DrawString, so drawRect is ignored. The title starts at the x
        ' of 600000 cycles, 25 pixels below the axis when DeltaY is 50.
        MyGraphics.DrawString("Numero di Cicli   N", Font10, System.Drawing.Brushes.Black, Xcor(600000, TipoGraf), DeltaY / 2)

        ' After a −90° rotation, the box's x runs up the screen and its y runs right, so the
        ' y-axis title reads bottom to top.
        MyGraphics.RotateTransform(-90)
        ' A 300-pixel box starting 150 before the middle of YGMax centres the title on the axis
        ' height. With YGMax 400 it spans 50 to 350, and Y −40 puts it 40 pixels left of the axis.
        drawRect.X = YGMax / 2 - 150
        drawRect.Y = (-DeltaX) * 4 / 5
        drawRect.Width = 300
        drawRect.Height = 30
        MyGraphics.DrawString("Ampiezza tensione   σa", Font10, System.Drawing.Brushes.Black, drawRect, drawFormat)
        ' Disposes every locally created pen and font and the StringFormat.
        For Each Risorsa As IDisposable In New IDisposable() {Font09, Font10, Font05, PennaBlu, PennaRossa, PennaVerdeScuro, PennaVerdeChiaro, PennaNera, PennaNera2, PennaMagenta, drawFormat}
            Risorsa.Dispose()
        Next


    End Sub
    ''' <summary>
    ''' Maps a pixel x, clamped to VbAvvioFatica.XGMin..XGMax, linearly onto the PuntiAsseX range.
    ''' For example, with XGMin 0, XGMax 500 and PuntiAsseX from 0 to 1,000,000, pixel 250 gives
    ''' 500,000 and pixel 600 clamps to 500, giving 1,000,000.
    ''' </summary>
    Private Function Ncor(ByVal XCorrente As Integer) As Single
        '
        Dim Xc As Single
        '
        Dim XMinGrafico As Single = PuntiAsseX.Min
        Dim XMaxGrafico As Single = PuntiAsseX.Max

        Xc = XCorrente

        ' Clamping keeps the result inside the axis range even if the pixel lies outside the
        ' frame.
        If Xc > VbAvvioFatica.XGMax Then
            Xc = VbAvvioFatica.XGMax
        ElseIf Xc < VbAvvioFatica.XGMin Then
            Xc = VbAvvioFatica.XGMin
        End If

        Try
            ' The mapping is linear whatever scale type is in use. Only the normal-scale curves
            ' call it.
            Ncor = XMinGrafico + ((XMaxGrafico - XMinGrafico) * (Xc - VbAvvioFatica.XGMin) / (VbAvvioFatica.XGMax - VbAvvioFatica.XGMin))
        Catch ex As Exception
            ' Any exception is shown through MostraErrore and the result is 0.
            VbAvvioFatica.MostraErrore(ex, "")
            Ncor = 0
        End Try

        '
    End Function
    ''' <summary>
    ''' ResizeEnd fires once, when the user finishes resizing. Refresh repaints at once, so the
    ''' sizes read from Grafico.Height and Grafico.Width follow the new size.
    ''' </summary>
    Private Sub FrmGrafico_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        Grafico.Refresh()
    End Sub

End Class
