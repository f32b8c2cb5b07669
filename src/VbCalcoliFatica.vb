Module VbCalcoliFatica
    ''' <summary>
    ''' Controllo dei dati immessi nel programma
    ''' </summary>
    Public Function Contolla_Datimateriale() As Boolean
        Dim s As String
        Dim stato As Short
        If DatiMateriale.TensioneRottura = 0 Or DatiMateriale.TensioneLimitefatica = 0 Or DatiMateriale.TensioneSnervamento = 0 Then
            s = "Errore nei dati"
            stato = 0
            MsgBar(s, stato)
            Return False
        End If

        ' Both comparisons are strict, so a rupture strength equal to the fatigue or yield
        ' strength is also rejected.
        If DatiMateriale.TensioneRottura <= DatiMateriale.TensioneLimitefatica Or DatiMateriale.TensioneRottura <= DatiMateriale.TensioneSnervamento Then
            s = "Errore nei dati"
            stato = 0
            MsgBar(s, stato)
            Return False
        End If
        ' la tensione di snervamento non può essere inferiore a quella di fatica
        If DatiMateriale.TensioneSnervamento <= DatiMateriale.TensioneLimitefatica Then
            s = "Errore nei dati"
            stato = 0
            MsgBar(s, stato)
            Return False
        End If
        Return True
    End Function

    '***********    Coefficenti di Wohler  *****

    Public Sub CalcolaCostantiWohler(ByRef A As Single, ByRef C As Single, ByVal SOl As Single, SFat As Single, NoF As Single, NOl As Single, Optional Stato As Integer = 0)
        Try
            'errore se Nol = NoF
            C = (Math.Log(SOl) - Math.Log(SFat)) / (Math.Log(NoF) - Math.Log(NOl))
            A = Math.Exp(Math.Log(SFat) + C * Math.Log(NoF))
        Catch ex As Exception
            MostraErrore(ex, "Calcola Costanti Wohler")
        End Try
    End Sub
    ''' <summary>
    ''' Returns 0 when the absolute mean stress reaches the rupture strength; otherwise it returns
    ''' 90% of the remaining margin. With rupture 600 and mean 100 the result is 450. A negative
    ''' mean raises it: mean -100 gives 630.
    ''' </summary>
    Public Function CalcolaLimiteOligociclico(ByVal TensioneRottura As Single, ByVal TensioneMedia As Single) As Single
        '   1) Determinazione del metodo di calcolo in a seconda del
        '      valore della tensione media

        If Math.Abs(TensioneMedia) >= TensioneRottura Then

            '   La tensione media è uguale o maggiore della Rottura

            Return 0

        Else

            ' tensioni medie nulle o negative
            ' la tensione media è inferiore della Rottura
            Return (TensioneRottura - TensioneMedia) * 0.9

        End If


    End Function

    ''' <summary>
    ''' Limite di fatica Goodmann
    ''' </summary>
    ''' <param name="TensRottura">Tensione di rottura</param>
    ''' <param name="TensFatica">Tensione di fatica</param>
    ''' <param name="TensMedia">Tensione media</param>
    ''' <returns>tensione di fatica</returns>
    ''' <remarks>errore/modificatore=-1 Tensione media maggiore della rottura
    '''          errore if TensFatica > TensRottura
    ''' </remarks>
    Public Function LimiteFaticaGoodmann(ByVal TensRottura As Single, ByVal TensFatica As Single, ByVal TensMedia As Single) As Single
        '   Calcolo con il diagramma di Goodmann
        '      Se la tensione media uguaglia o supera la tensione di rottura
        '      il programma segnala un errore, quindi la formula è sempre valida
        '      formula limite di rottura - Sm/Sr (1-sf/sr)
        If TensMedia > TensRottura Then

            Return -1

        End If

        If TensFatica > TensRottura Then
            Return -2

        End If

        Return TensFatica - (TensFatica * TensMedia / TensRottura)

    End Function
#Region "Coefficenti di sagomatura"
    ''' <summary>
    ''' Calcola i coefficiente di fatica
    ''' </summary>
    ''' <param name="X"> pendenza</param>
    ''' <param name="Parametro">per interpolazione tabella sagomatura</param>
    ''' <returns>Coefficienti di sguotatura</returns>
    ''' <remarks>Capitolo 14.1</remarks>
    Public Function q_t(ByVal X As Single, ByVal Parametro As Single) As Single
        Dim a1, b1, c1, d1 As Single
        Dim X1, X2, Y1, Y2 As Single

        '370 = esterno componente -
        '      interno rivetto o spina -

        If Parametro = 400 Then

            a1 = -0.0036580437
            b1 = 4.3804965
            c1 = 5.6175847
            d1 = -0.049868125

        ElseIf Parametro > 400 And Parametro < 500 Then

            X1 = 400
            X2 = 500

        ElseIf Parametro = 500 Then

            a1 = -0.00042070434
            b1 = 4.919006
            c1 = 5.963995
            d1 = -0.025356596

        ElseIf Parametro > 500 And Parametro < 600 Then

            X1 = 500
            X2 = 600

        ElseIf Parametro = 600 Then

            a1 = -0.00018498121
            b1 = 6.0767303
            c1 = 7.160687
            d1 = -0.05434722

        ElseIf Parametro > 600 And Parametro < 800 Then

            X1 = 600
            X2 = 800

        ElseIf Parametro = 800 Then

            a1 = 0.000264246
            b1 = 7.022559
            c1 = 7.9712315
            d1 = -0.05520242

        ElseIf Parametro > 800 And Parametro < 1000 Then

            X1 = 800
            X2 = 1000
        ElseIf Parametro = 1000 Then

            a1 = -0.0000009197284
            b1 = 8.231678
            c1 = 8.975661
            d1 = -0.061080303

        ElseIf Parametro > 1000 And Parametro < 1200 Then

            X1 = 1000
            X2 = 1200

        ElseIf Parametro = 1200 Then


            a1 = 0.00011714717

            b1 = 9.820554

            c1 = 10.289335

            d1 = -0.018321168

        ElseIf Parametro > 1200 And Parametro < 1400 Then

            X1 = 1200
            X2 = 1400
        ElseIf Parametro = 1400 Then
            a1 = 0.4243011

            b1 = 6.1181674

            c1 = 6.337586

            d1 = -0.023419203

        Else
            Return 0
        End If


        ' X1 stays at its default of 0 for the seven listed values, which is what sends them to
        ' the formula. Each recursive call passes a listed value, so the recursion goes only one
        ' level deep.
        If X1 > 0 Then
            '   Soluzione con interpolazione lineare dei punti intermedi
            Y1 = q_t(X, X1)
            Y2 = q_t(X, X2)
            ' x=((y-y1)(x2-X1)/y2-y1)+X1 Interpolazione
            Return (Y2 - Y1) / (X2 - X1) * (Parametro - X1) + Y1

        Else

            'formula tabella immagini scaricate appunti.
            Return (a1 + b1 * X) / (1 + c1 * X + d1 * X ^ 2)

        End If


    End Function

    ''' <summary>
    ''' X &lt;= 0 returns 0 and X above 5 is clamped to 5. The same rule applies in q200, q120,
    ''' q100, q160, q400 and the _t functions below.
    ''' </summary>
    Public Function q280(ByVal X As Single) As Single

        '   Material with 280 UNI scale

        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5

            Return (-0.020554272000000002 + 1.09235 * X ^ 0.3898) / (0.27927 + X ^ 0.3898)

        End If

    End Function
    Public Function q200(ByVal X As Single) As Single

        '******Declarations *******************
        '* X                    Pendenza primo tratto curva di Wohler
        '* q200                 Coefficiente di sensibilità

        '   Materials with 200 UNI scale
        '002    calcolo del fattore di forma  q  per il carico di fatica

        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            Return (-0.00007579616 + 1.08765 * X ^ 0.402079) / (0.43066 + X ^ 0.402079)

        End If

    End Function
    Public Function q120(ByVal X As Single) As Single

        'pag. 422(es. 426)

        '   Materials with 120 UNI scale

        '******Declarations *******************
        '* X                    Pendenza primo tratto curva di Wohler
        '* q200                 Coefficiente di sensibilità

        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5

            Return (-0.00011031857258296601 + 1.0743467 * X ^ 0.44895512) / (0.6124382 + X ^ 0.44895512)

        End If

    End Function
    Public Function q100(ByVal X As Single) As Single

        '   Materials with 100 UNI scale

        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'per valori x>0 <1 si utilizzano delle approssimazioni

            Return (-0.0000493294958710146 + 0.90482571 * X ^ 0.60260189) / (0.46416302 + X ^ 0.60260189)

        End If

    End Function
    ''' <summary>
    ''' The factor is 1 up to 10 and then falls as a power law, with X clamped at 200. The two parts
    ''' meet near 10, where 1.324 * 10^-0.1212 ≈ 1.00. X = 50 gives about 0.82, and X = 200 or more
    ''' gives about 0.70.
    ''' </summary>
    Public Function C_D(ByVal X As Single) As Single
        'pag 426 / 431 /431
        'cicli caratterisctici (10^6)
        If X <= 10 Then

            Return 1

        Else
            'X=Parametro e diametro
            If X > 200 Then X = 200

            Return 1.324 * X ^ -0.1212

        End If

    End Function
    ''' <summary>
    ''' A negative X returns 1. Parametro must be "A" or "B"; any other value leaves all four
    ''' coefficients at 0, so the cubic returns 0.
    ''' </summary>
    Public Function C_c(ByVal X As Single, ByVal Parametro As String) As Single
        Dim a, B, C, D As Double
        'pag 423/424
        '   fattore di correzione per curva di wohler
        If X < 0 Then
            Return 1
            'X Numero Curva
        Else
            Select Case Parametro
                Case "A"
                    'c risorsa di fatica c1
                    'curva risorsa di fatica prima parte della curva.
                    a = 1.1648364
                    B = 0.0002894697
                    C = 0.0000018159091
                    D = 0
                Case "B"
                    'c superiore a 10^6 secondo pat della curva.
                    'curva di Wohler
                    a = 1.8272848
                    B = -0.0011265171
                    C = 0.0000061004079
                    D = -0.0000000016705517
            End Select

            Return a + B * X + C * X ^ 2 + D * X ^ 3

        End If

    End Function
    ''' <summary>
    ''' A negative X returns 1. Parametro above 160 leaves through Exit Function with the 0 assigned
    ''' on entry.
    ''' </summary>
    Public Function C_r(ByVal X As Single, ByVal Parametro As Single) As Single
        Dim a1, b1, c, d, Y1, Y2 As Single
        Dim X1, X2 As Single

        'pag 427
        '   Attraverso di essa si calcola il fattore correttivo
        '   dovuto alla riduzione della resistenza a fatica in base alla
        '   finitura del manufatto
        'X tensione limite di rottura
        'parametro usare per interpolazione.
        '   Controllo dati
        C_r = 0
        If X < 0 Then

            C_r = 1


        Else
            ' Case order matters: the first matching Case wins, so each listed value must come
            ' before the Is < bound that follows it, and the bounds must stay ascending. Values
            ' below 0.8 fall into the 0.8 to 1.6 interpolation.
            Select Case Parametro
                Case 0.8

                    a1 = 1
                    b1 = 0
                    c = 0
                    d = 0

                Case Is < 1.6

                    X1 = 0.8
                    X2 = 1.6

                Case 1.6

                    a1 = 1.0175189
                    b1 = -0.000089125194
                    c = 0.000000028614247
                    d = 0

                Case Is < 3.2

                    X1 = 1.6
                    X2 = 3.2

                Case 3.2

                    a1 = 1.0325067
                    b1 = -0.00019445799
                    c = 0.00000010661088
                    d = -0.000000000021366742

                Case Is < 6.3

                    X1 = 3.2
                    X2 = 6.3

                Case 6.3

                    a1 = 1.0206054
                    b1 = -0.00027155978
                    c = 0.0000001481144
                    d = -0.000000000026463732

                Case Is < 10

                    X1 = 6.3
                    X2 = 10

                Case 10

                    a1 = 1.0413418
                    b1 = -0.0003686717
                    c = 0.00000011133242
                    d = 0

                Case Is < 40

                    X1 = 10
                    X2 = 40

                Case 40

                    a1 = 1.0793313
                    b1 = -0.0005819018
                    c = 0.00000018341346
                    d = 0

                Case Is < 160

                    X1 = 40
                    X2 = 160

                Case 160

                    a1 = 1.0994056
                    b1 = -0.00073641265
                    c = 0.0000002957043
                    d = -0.000000000054041546

                Case Else

                    Exit Function
            End Select

            If X2 > 0 Then
                Y1 = C_r(X, X1)
                Y2 = C_r(X, X2)

                Return (Y2 - Y1) / (X2 - X1) * (Parametro - X1) + Y1

            Else

                Return a1 + b1 * X + c * X ^ 2 + d * X ^ 3

            End If

        End If

    End Function
#End Region
#Region "Coefficenti di fatica alcuni cancellati"
    ''' <summary>
    ''' These coefficients are the 400 row of q_t. q50_t, q60_t, q80_t, q100_t, q120_t and q140_t
    ''' likewise repeat the 500, 600, 800, 1000, 1200 and 1400 rows, so a change to a row belongs in
    ''' both places.
    ''' </summary>
    Public Function q40_t(ByVal X As Single) As Single
        '370 = esterno componente -
        '      interno rivetto o spina -
        '   The material is a m400
        '002    calcolo del fattore di forma  q  per il carico di fatica
        Dim a1 As Single = -0.0036580437
        Dim b1 As Single = 4.3804965
        Dim c1 As Single = 5.6175847
        Dim d1 As Single = -0.049868125

        '   Controllo di validità dei dati immessi
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'formula tabella immagini scaricate appunti.
            Return (a1 + b1 * X) / (1 + c1 * X + d1 * X ^ 2)

        End If

    End Function
    Public Function q140_t(ByVal X As Single) As Single

        '002    calcolo del fattore di forma  q  per il carico di fatica
        Dim a1 As Single = 0.4243011
        Dim b1 As Single = 6.1181674
        Dim c1 As Single = 6.337586
        Dim d1 As Single = -0.023419203

        '   Controllo di validità dei dati immessi
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'formula tabella immagini scaricate appunti.
            Return (a1 + b1 * X) / (1 + c1 * X + d1 * X ^ 2)

        End If

    End Function

    Public Function q50_t(ByVal X As Single) As Single

        '******Declarations *******************
        '* X                    Pendenza primo tratto curva di Wohler
        '* q200                 Coefficiente di sensibilità

        '   Materials with 370 UNI scale
        'precega C 40 forgiato ricotto.
        '002    calcolo del fattore di forma  q  per il carico di fatica
        Dim a1 As Single = -0.00042070434

        Dim b1 As Single = 4.919006

        Dim c1 As Single = 5.963995

        Dim d1 As Single = -0.025356596
        '   Controllo di validità dei dati immessi
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'formula tabella w appunti
            Return (a1 + b1 * X) / (1 + c1 * X + d1 * X ^ 2D)

        End If


    End Function
    Public Function q100_t(ByVal X As Single) As Single


        '   Materials with 600 UNI scale

        '002    calcolo del fattore di forma  q  per il carico di fatica

        Dim a1 As Single = -0.0000009197284

        Dim b1 As Single = 8.231678

        Dim c1 As Single = 8.975661

        Dim d1 As Single = -0.061080303

        '   Controllo di validità dei dati immessi
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'formula tabella w appunti
            Return (a1 + b1 * X) / (1 + c1 * X + d1 * X ^ 2)

        End If


    End Function
    Public Function q60_t(ByVal X As Single) As Single

        '   Materials with 600 UNI scale
        '002    calcolo del fattore di forma  q  per il carico di fatica
        ' da interporlare per valore tra 600-800
        Dim a1 As Single = -0.00018498121

        Dim b1 As Single = 6.0767303

        Dim c1 As Single = 7.160687

        Dim d1 As Single = -0.05434722

        '   Controllo di validità dei dati immessi
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'formula tabella w appunti
            Return (a1 + b1 * X) / (1 + (c1 * X) + (d1 * X ^ 2D))

        End If

    End Function
    Public Function q120_t(ByVal X As Single) As Single


        '******Declarations *******************
        '* X                    Pendenza primo tratto curva di Wohler
        '* q200                 Coefficiente di sensibilità

        '   Materials with 1200 UNI scale

        '002    calcolo del fattore di forma  q  per il carico di fatica

        Dim a1 As Single = 0.00011714717

        Dim b1 As Single = 9.820554

        Dim c1 As Single = 10.289335

        Dim d1 As Single = -0.018321168

        '   Controllo di validità dei dati immessi
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'formula tabella w appunti
            Return (a1 + b1 * X) / (1 + (c1 * X) + (d1 * X ^ 2D))

        End If


    End Function
    Public Function q80_t(ByVal X As Single) As Single
        '******Declarations *******************
        '* X                    Pendenza primo tratto curva di Wohler
        '* q200                 Coefficiente di sensibilità

        '   Materials with 800 UNI scale

        '002    calcolo del fattore di forma  q  per il carico di fatica

        Dim a1 As Single = 0.000264246

        Dim b1 As Single = 7.022559

        Dim c1 As Single = 7.9712315

        Dim d1 As Single = -0.05520242

        '   Controllo di validità dei dati immessi
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5
            'formula tabella w appunti
            Return (a1 + b1 * X) / (1 + c1 * X + d1 * X ^ 2D)

        End If

    End Function
    Public Function q160(ByVal X As Single) As Single
        '158    'carichi statici 8.4.6   e7.3.4
        '   Materials with 400 UNI scale
        'revocato senza fattore di intaglio 
        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5

            Return (-0.0000037061085083697353 + 1.053829 * X ^ 0.4515152) / (0.4772521 + X ^ 0.4515152)

        End If

    End Function
    Public Function q400(ByVal X As Single) As Single

        '******Declarations *******************
        '* X                    Pendenza primo tratto curva di Wohler
        '* q200                 Coefficiente di sensibilità

        '   Materials with 1200 UNI scale

        '002    calcolo del fattore di forma  q  per il carico di fatica

        If X <= 0 Then

            Return 0

        Else

            If X > 5 Then X = 5

            Return (0.11473745621284799 + 0.99209775 * X ^ 0.89436552) / (0.18416965 + X ^ 0.89436552)

        End If

    End Function
#End Region
#Region "Albero Variabile  semplificato"

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''
    ''' Albero Variabile
    ''' Creato il 2/98
    '''
    '''
    ''' 7.4.1
    ''' Calcolo dei fattori geometrici 
    ''' Formule non riportate
    ''' 
    Public Function K_t_AlbVarSezFlessione(ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single

        Dim AlfaT As Single

        '??ATTENZIONE
        '? passing manda il riferimento dell'elemento'
        '? no invia il valore
        '? usando passing il valore è modificato.
        ' 7.4.1
        AlfaT = (Dmax - Dmin) / 2
        Dim Beta1 As Single = AlfaT / Dmax
        Dim Beta3 As Single = AlfaT / Racc
        Dim A0beta, A1beta, A2beta, A3Beta As Single

        ' Beta3 exactly 2 takes the first range, because the first matching Case wins. Beta3
        ' outside 0.1 to 20, including the infinity a zero Racc gives in Single arithmetic, leaves
        ' every coefficient at 0, so the result is 0.
        Select Case Beta3


            Case 0.1 To 2

                A0beta = 0.947 + 1.206 * Math.Sqrt(Beta3) - 0.131 * Beta3
                A1beta = 0.022 - 3.045 * Math.Sqrt(Beta3) + 0.915 * Beta3
                A2beta = 0.869 + 1.777 * Math.Sqrt(Beta3) - 0.555 * Beta3
                A3Beta = -0.81 + 0.422 * Math.Sqrt(Beta3) - 0.26 * Beta3

            Case 2 To 20

                A0beta = 1.232 + 0.832 * Math.Sqrt(Beta3) - 0.008 * Beta3
                A1beta = -3.813 + 0.968 * Math.Sqrt(Beta3) - 0.26 * Beta3
                A2beta = 7.423 - 4.868 * Math.Sqrt(Beta3) + 0.869 * Beta3
                A3Beta = -3.839 + 3.07 * Math.Sqrt(Beta3) - 0.6 * Beta3

        End Select

        Return A0beta + A1beta * (2 * Beta1) + A2beta * (2 * Beta1) ^ 2 + A3Beta * (2 * Beta1) ^ 3

    End Function
    ''' <summary>
    ''' Same geometry and range rule as the bending case; only the coefficients differ. Beta3
    ''' outside 0.1 to 20 returns 0.
    ''' </summary>
    Public Function K_t_AlbVarSezTrazione(ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single
        On Error Resume Next

        '??ATTENZIONE
        '? passing manda il riferimento dell'elemento'
        '? no invia il valore
        '? usando passing il valore è modificato.
        ' 7.4.1
        Dim AlfaT As Single = (Dmax - Dmin) / 2
        Dim Beta1 As Single = AlfaT / Dmax

        Dim Beta3 As Single = AlfaT / Racc

        '   Select Case
        Dim A0beta, A1beta, A2beta, A3Beta As Single

        Select Case Beta3

            Case 0.1 To 2
                A0beta = 0.926 + 1.157 * Math.Sqrt(Beta3) - 0.099 * Beta3
                A1beta = 0.012 - 3.036 * Math.Sqrt(Beta3) + 0.961 * Beta3
                A2beta = -0.302 + 3.977 * Math.Sqrt(Beta3) - 1.744 * Beta3
                A3Beta = 0.365 - 2.098 * Math.Sqrt(Beta3) + 0.878 * Beta3

            Case 2 To 20

                A0beta = 1.2 + 0.86 * Math.Sqrt(Beta3) - 0.022 * Beta3
                A1beta = -1.805 - 0.346 * Math.Sqrt(Beta3) - 0.038 * Beta3
                A2beta = 2.198 - 0.486 * Math.Sqrt(Beta3) + 0.165 * Beta3
                A3Beta = -0.593 - 0.028 * Math.Sqrt(Beta3) - 0.106 * Beta3

        End Select

        Return A0beta + A1beta * (2 * Beta1) + A2beta * (2 * Beta1) ^ 2 + A3Beta * (2 * Beta1) ^ 3

    End Function
    Public Function K_t_AlbVarSezTorsione(ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single


        '   Larghezza contro parete albero 20 o 21 PgDn o PgUp

        '??ATTENZIONE
        '? passing manda il riferimento dell'elemento'
        '? no invia il valore
        '? usando passing il valore è modificato.
        ' 7.4.1
        Dim AlfaT As Single = (Dmax - Dmin) / 2

        Dim Beta1 As Single = AlfaT / Dmax

        Dim Beta3 As Single = AlfaT / Racc

        Dim A0beta, A1beta, A2beta, A3Beta As Single

        ' Both ranges use the same formulas. Beta3 outside 0.25 to 7 leaves the coefficients at 0
        ' and returns 0.
        Select Case Beta3
            Case 0.25 To 4

                A0beta = 0.905 + 0.783 * Math.Sqrt(Beta3) - 0.075 * Beta3
                A1beta = -0.437 - 1.969 * Math.Sqrt(Beta3) + 0.553 * Beta3
                A2beta = 1.557 + 1.073 * Math.Sqrt(Beta3) - 0.578 * Beta3
                A3Beta = -1.061 + 0.171 * Math.Sqrt(Beta3) + 0.086 * Beta3

            Case 4 To 7

                A0beta = 0.905 + 0.783 * Math.Sqrt(Beta3) - 0.075 * Beta3
                A1beta = -0.437 - 1.969 * Math.Sqrt(Beta3) + 0.553 * Beta3
                A2beta = 1.557 + 1.073 * Math.Sqrt(Beta3) - 0.578 * Beta3
                A3Beta = -1.061 + 0.171 * Math.Sqrt(Beta3) + 0.086 * Beta3


            Case Is >= 2

        End Select

        Return A0beta + A1beta * (2 * Beta1) + A2beta * (2 * Beta1) ^ 2 + A3Beta * (2 * Beta1) ^ 3

    End Function
    ''' <summary>
    ''' Beta4 is the bottom radius over the diameter and must lie in 0.005 to 0.07; otherwise the
    ''' result is 0. Diametro 50 and Raccordo 1 give Beta4 0.02 and Kt ≈ 1.953 + 0.717 - 0.053 ≈
    ''' 2.62.
    ''' </summary>
    Public Function K_t_AlbConCavaChiavettaTorsione(ByVal Diametro As Single, ByVal Raccordo As Single) As Single

        '*****************************************************************************
        '   7. Fattori geometrici nel caso di sezione variabile
        'Formule non riportate

        '   7.2 Albero con cava per chiavetta torsione
        'Raccordo=Raggio di fondo della cava
        Dim Beta4 As Single = Raccordo / Diametro

        Select Case Beta4

            Case 0.005 To 0.07


                Return 1.953 + (0.1434 * (0.1 / Beta4)) - 0.0021 * (0.1 / Beta4) ^ 2


            Case Else

                Return 0

        End Select

    End Function
#End Region
#Region "Intaglio"

    ''' <summary>
    ''' Same variables as the stepped shaft. Beta3 exactly 1 takes the fixed coefficients because
    ''' that Case comes first. Beta3 outside 0.25 to 50 returns 0.
    ''' </summary>
    Public Function K_t_AlbIntagCentFlessione(ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single
        On Error Resume Next

        '   7.4.2.1 Albero con intaglio centrale soggetto a flessione
        'Albero intagliato soggetto a
        'flessione

        'ATTENZIONE ?
        'passing mada il riferimento dell'elemento'
        '?
        '? no invia il valore
        '? usando passing il valore è modificato.

        '7.4.2.1.1 Formule non riproposte

        Dim ALFA As Single = (Dmax - Dmin) / 2
        Dim Beta1 As Single = ALFA / Dmax
        Dim Beta3 As Single = ALFA / Racc
        Dim A0beta As Single = 0
        Dim A1beta As Single = 0
        Dim A2beta As Single = 0
        Dim A3Beta As Single = 0
        '   Select Case
        Select Case Beta3
            Case 1
                A0beta = 3.032
                A1beta = -7.431
                A2beta = 10.39
                A3Beta = -5.009

            Case 0.25 To 2
                A0beta = 0.594 + 2.958 * Math.Sqrt(Beta3) - 0.52 * Beta3
                A1beta = 0.422 - 10.545 * Math.Sqrt(Beta3) + 2.692 * Beta3
                A2beta = 0.501 + 14.375 * Math.Sqrt(Beta3) - 4.486 * Beta3
                A3Beta = -0.613 - 6.573 * Math.Sqrt(Beta3) + 2.177 * Beta3


            Case 2 To 50
                A0beta = 0.965 + 1.926 * Math.Sqrt(Beta3)
                A1beta = -2.773 - 4.414 * Math.Sqrt(Beta3) - 0.017 * Beta3
                A2beta = 4.785 + 4.681 * Math.Sqrt(Beta3) + 0.096 * Beta3
                A3Beta = -1.995 - 2.241 * Math.Sqrt(Beta3) - 0.074 * Beta3

        End Select
        Return A0beta + A1beta * (2 * Beta1) + A2beta * (2 * Beta1) ^ 2 + A3Beta * (2 * Beta1) ^ 3

    End Function
    ''' <summary>
    ''' Alfat is fixed at 0.3, and the result depends on the geometry only through Beta3 = (Dmax -
    ''' Dmin)/2/Racc.
    ''' </summary>
    Public Function K_t_AlbIntagCentFlessioneManna(ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single
        Dim Alfat As Single = 0.3
        On Error Resume Next
        '   Secondo manna pg 72 pdf
        '7.4.2.1.2
        '7.4.3.1.2 senza formula del libro corretta is missing
        Dim ALFA As Single = (Dmax - Dmin) / 2 'D e d diametri estremità
        Dim Beta1 As Single = ALFA / Dmax 'alfa raccordo beta1 e beata 3

        Dim Beta3 As Single = ALFA / Racc
        Dim K1beta3 As Single
        K1beta3 = ((1 + Alfat) * (5 + 4 * Beta3) + (4 * (1 + Alfat) + 3 * Beta3) *
               Math.Sqrt(1 + Beta3)) / (1 + Math.Sqrt(1 + Beta3))

        Return 3 * Beta3 * (1 + Alfat + 3 * Alfat *
               Math.Sqrt(1 + Beta3)) / (4 * K1beta3)

    End Function
    ''' <summary>
    ''' Same structure as the bending notch: Beta3 exactly 1 uses fixed coefficients, and outside
    ''' 0.25 to 50 the result is 0.
    ''' </summary>
    Public Function K_t_AlbIntagCentTorsione(ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single
        On Error Resume Next

        '   7.4.2.2 Albero con intaglio centrale soggetto a torsione
        'Albero intagliato soggetto a
        'torsione

        '?? ATTENZIONE
        'passing manda il riferimento dell'elemento'
        '?
        '? no invia il valore
        '? usando passing il valore è modificato.
        ' 7.4.2.2.1
        Dim ALFA As Single = (Dmax - Dmin) / 2

        Dim Beta1 As Single = ALFA / Dmax

        Dim Beta3 As Single = ALFA / Racc

        ' Select Case
        Dim A0beta, A1beta, A2beta, A3Beta As Single

        Select Case Beta3
            Case 1
                A0beta = 2
                A1beta = -3.555
                A2beta = 4.898
                A3Beta = -2.365

            Case 0.25 To 2
                A0beta = 0.966 + 1.056 * Math.Sqrt(Beta3) - 0.022 * Beta3
                A1beta = -0.192 - 4.037 * Math.Sqrt(Beta3) + 0.674 * Beta3
                A2beta = 0.808 + 5.321 * Math.Sqrt(Beta3) - 1.231 * Beta3
                A3Beta = -0.567 - 2.364 * Math.Sqrt(Beta3) + 0.566 * Beta3


            Case 2 To 50

                A0beta = 1.089 + 0.924 * Math.Sqrt(Beta3) + 0.018 * Beta3
                A1beta = -1.504 - 2.141 * Math.Sqrt(Beta3) - 0.047 * Beta3
                A2beta = 2.486 + 2.289 * Math.Sqrt(Beta3) + 0.091 * Beta3
                A3Beta = -1.056 - 1.104 * Math.Sqrt(Beta3) - 0.059 * Beta3


        End Select

        Return A0beta + A1beta * (2 * Beta1) + A2beta * (2 * Beta1) ^ 2 + A3Beta * (2 * Beta1) ^ 3

    End Function
    ''' <summary>
    ''' Returns 1 for every input.
    ''' </summary>
    Public Function K_t_AlbIntagCentTrazione(ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single
        On Error Resume Next

        '   7.4.2.3 Albero con intaglio centrale soggetto a trazione
        K_t_AlbIntagCentTrazione = 1

    End Function
    ''' <summary>
    ''' The caller supplies the four coefficients already evaluated, and this only applies the cubic
    ''' in 2*Beta1 = (Dmax - Dmin)/Dmax. Dmax 60 and Dmin 50 give 0.167, so the result is C1 +
    ''' 0.167*C2 + 0.0278*C3 + 0.0046*C4.
    ''' </summary>
    Public Function K_t(ByVal C1 As Single, ByVal C2 As Single, ByVal C3 As Single, ByVal C4 As Single, ByVal Dmax As Single, ByVal Dmin As Single, Racc As Single) As Single
        On Error Resume Next
        'ATTENZIONE ?
        'passing manda il riferimento dell'elemento'
        '?
        '? no invia il valore
        '? usando passing il valore è modificato.

        'primo termine formula 7.4.2.2.1 non riportata
        Dim ALFA As Single = (Dmax - Dmin) / 2

        Dim Beta1 As Single = ALFA / Dmax

        Dim Beta3 As Single = ALFA / Racc


        Return C1 + C2 * (2 * Beta1) + C3 * (2 * Beta1) ^ 2 + C4 * (2 * Beta1) ^ 3

    End Function
#End Region

End Module
