''' <summary>
''' Copies DatiLavoro and DatiMateriale when constructed and derives every Haigh point there. Later
''' edits to those sources do not update an existing instance.
''' </summary>
Public Class ClsDatiHaigh
    Dim TensMedia As Single
    Dim TensMassima As Single
    Dim TensMinima As Single

    Dim TensRottura As Single
    Dim TensSnerva As Single
    Dim TensFatica As Single

    Dim CoeffCq As Single
    Dim CoeffCd As Single
    Dim CoeffCs As Single
    Dim CoeffCc As Single
    Dim CoeffKf As Single
    Dim CoefficienteRiduzione As Single

    Dim TensRotturaFleRo As Single
    Dim TensSnervaFleRo As Single
    Dim TensFaticaFleRo As Single
    Dim TensFaticaFleRoEff As Single
    Dim TensM10FleRo As Single
    Dim TensM10FleRoEff As Single

    Dim TensRotturaTorAlt As Single
    Dim TensSnervaTorAlt As Single
    Dim TensFaticaTorAlt As Single
    Dim TensFaticaTorAltEff As Single

    Dim XA As Single
    Dim YA As Single
    Dim XB As Single
    Dim YB As Single
    Dim TensFaticaEff As Single

    Dim n_comp
    Dim m_comp
    Dim XA_comp As Single
    Dim YA_comp As Single
    Dim XC_comp As Single
    Dim YC_comp As Single
    Dim XB_comp As Single
    Dim YB_comp As Single
    Dim TensM10 As Single

    Public Sub New()

        'Parametri dati
        TensMedia = DatiLavoro.TensioneMedia
        TensMassima = DatiLavoro.TensioneMassima
        TensMinima = DatiLavoro.TensioneMinima

        TensRottura = DatiMateriale.TensioneRottura
        TensSnerva = DatiMateriale.TensioneSnervamento
        TensFatica = DatiMateriale.TensioneLimitefatica

        CoeffCq = DatiLavoro.CoeffCq
        CoeffCd = DatiLavoro.CoeffCd
        CoeffCs = DatiLavoro.CoeffCs
        CoeffCc = DatiLavoro.CoeffCc
        CoeffKf = DatiLavoro.CoeffKf
        CoefficienteRiduzione = DatiLavoro.CoefficienteRiduzione

        '-Flessione Rotante Alternata

        'Dati a vita infinita (NumCicli 10^6)

        'Tensioni limite
        TensRotturaFleRo = TensRottura / 0.84
        TensSnervaFleRo = TensSnerva / 0.84
        TensFaticaFleRo = TensFatica / 0.84

        TensFaticaFleRoEff = TensFaticaFleRo * CoefficienteRiduzione

        ' Su equal to Sf makes the denominator zero; in Single this yields infinity or NaN, not an
        ' exception.
        TensM10FleRo = TensRotturaFleRo * (TensSnervaFleRo - TensFaticaFleRo) / (TensRotturaFleRo - TensFaticaFleRo)
        TensM10FleRoEff = TensRotturaFleRo * (TensSnervaFleRo - TensFaticaFleRoEff) / (TensRotturaFleRo - TensFaticaFleRoEff)


        '-Torsione Alternata

        'Dati a vita infinita (NumCicli 10^6)

        'Tensioni limite
        TensRotturaTorAlt = TensRottura * 0.52 / 0.84
        ' Torsion limits are 0.52 times the bending ones, so rupture 600 gives 714.3 in bending
        ' and 371.4 in torsion.
        TensSnervaTorAlt = TensSnerva * 0.52 / 0.84
        TensFaticaTorAlt = TensFatica * 0.52 / 0.84

        TensFaticaTorAltEff = TensFaticaTorAlt * CoefficienteRiduzione


        'Calcola retta
        XA = (TensFatica - TensSnerva) / (TensFatica / TensRottura - 1)
        ' XA and YA are where the Goodman line Sa = Sf*(1 - Sm/Su) meets the yield line Sa = Sy -
        ' Sm. Su 600, Sy 400 and Sf 250 give 257.1 and 142.9; XA equals TensM10.
        YA = -XA + TensSnerva
        ' Where Sa = Sf meets the compressive yield line Sa = Sy + Sm, giving -150 and 250 with
        ' the numbers above.
        XB = TensFatica - TensSnerva
        YB = TensFatica
        TensFaticaEff = TensFatica * CoefficienteRiduzione

        ' The line has the reduced limit as intercept and slope -n/Su, so it still reaches zero
        ' amplitude at Su.
        n_comp = TensFaticaEff
        m_comp = -n_comp / TensRottura
        XA_comp = (TensSnerva - n_comp) / (m_comp + 1)
        YA_comp = -XA_comp + TensSnerva
        ' The compressive side uses the sloped line, unlike XB. With coefficient 0.36 (n 90, m
        ' -0.15), XA_comp ≈ 364.7 and XC_comp ≈ -269.6.
        XC_comp = (TensSnerva - n_comp) / (m_comp - 1)
        YC_comp = XC_comp + TensSnerva
        XB_comp = 0
        YB_comp = 0
        TensM10 = TensRottura * (TensSnerva - TensFatica) / (TensRottura - TensFatica)

    End Sub

End Class

Public Class ClsDatiLavoro
    'Dati caratteristici del materiale

    Friend CodiceDatiMateriale As Int32
    Friend CodiceMateriale As Int32
    'Dati caratteristici del materiale
    Friend NomeMateriale As String = ""
    Friend TensioneSnervamento As Single = 0 'MPa
    Friend TensioneRottura As Single = 0 'MPa
    Friend TensioneLimitefatica As Single = 0 'MPa
    Friend NumeroCicliFatica As Single = 0 'cicli di fatica (generalmente 10^6)

    'Dati condizionanti il limite di fatica

    Private PriCoeffCq As Single = 1 'Coeff. di qualità superficiale
    Private PriCoeffCd As Single = 1 'Coeff. di effetto dimensionale
    Private PriCoeffCs As Single = 1 'Coeff. di finitura superficiale
    Private PriCoeffCc As Single = 1 'Coeff. concentrazioni tensionali
    Private PriCoeffKf As Single = 1 'Coeff. di sicurezza
    Friend OpzioneTensioneMassima As Boolean

    'Dati che caratterizzano l'evoluzione dello stato tensionale
    Friend TensioneMedia As Single = 0 'MPa
    Friend TensioneMassima As Single = 0 'MPa
    Friend PriTensioneMinima As Single = 0 'MPa
    Friend NumeroCicliLavoro As Single = 0 'cicli che caratterizzeranno il 50% della vita utile della struttura comunque maggiore di 10^3
    Friend NumCicliOligo As Integer = 1000 'numero di cicli topico per l'inizio dell'oligociclico
    Friend RapportoR As Single = 1 'Rapporto tra tensione minima e massima - lo sistemo in funzione della tensione in uso

    'Calcola la tensione limite con i coefficienti

    Private _TensLimitefaticaComponente As Single = PriTensLimitefaticaComponente()

    'Calcola le costanti coinvolte nell'equazione di wohler
    Private PriCoeffALav
    Private PriCoeffELav
    Private PriCoeffAOligo
    Private PriCoeffEOligo
    Private PriCoeffALavEf
    Private PriCoeffELavEFf

#Region "Proprieta"

    ''' <summary>
    ''' The value is evaluated once, when the object is created, from what the earlier field
    ''' initializers hold. Later changes to the coefficients or to TensioneLimitefatica do not reach
    ''' it.
    ''' </summary>
    Friend ReadOnly Property TensLimitefaticaComponente() As Single
        Get
            Return _TensLimitefaticaComponente
        End Get
    End Property

    Friend ReadOnly Property TensioneMinima() As Single
        Get
            ' Assumes a cycle symmetric about the mean, so minimum = 2*mean - maximum. For
            ' example, mean 100 and maximum 250 give -50.
            Return TensioneMedia - (TensioneMassima - TensioneMedia)
        End Get
    End Property

    Friend Property CoeffCd() As Single
        Get
            Return PriCoeffCd
        End Get
        Set(ByVal value As Single)
            ' Zero or negative input falls back to 1, the neutral factor, rather than being
            ' rejected. The other coefficient setters do the same.
            If value <= 0 Then
                PriCoeffCd = 1
            Else
                PriCoeffCd = value
            End If
        End Set
    End Property

    Friend Property CoeffCq() As Single
        Get
            Return PriCoeffCq
        End Get
        Set(ByVal value As Single)
            If value <= 0 Then
                PriCoeffCq = 1
            Else
                PriCoeffCq = value
            End If

        End Set
    End Property

    Friend Property CoeffCs() As Single
        Get
            Return PriCoeffCs
        End Get
        Set(ByVal value As Single)
            If value <= 0 Then
                PriCoeffCs = 1
            Else
                PriCoeffCs = value
            End If
        End Set
    End Property

    Friend Property CoeffCc() As Single
        Get
            Return PriCoeffCc
        End Get
        Set(ByVal value As Single)
            If value <= 0 Then
                PriCoeffCc = 1
            Else
                PriCoeffCc = value
            End If
        End Set
    End Property

    Friend Property CoeffKf() As Single
        Get
            Return PriCoeffKf
        End Get
        Set(ByVal value As Single)
            If value <= 0 Then
                PriCoeffKf = 1
            Else
                PriCoeffKf = value
            End If
        End Set
    End Property

    Friend ReadOnly Property CoefficienteRiduzione() As Single
        Get
            ' The setters keep every factor positive, so Kf never divides by zero. For example,
            ' 0.9*1*0.8*1/2 = 0.36.
            Return PriCoeffCd * PriCoeffCc * PriCoeffCq * PriCoeffCs / PriCoeffKf
        End Get
    End Property
#End Region

    Private Function PriTensLimitefaticaComponente() As Single

        Return CoefficienteRiduzione * TensioneLimitefatica


    End Function

#Region "GestioneDatiLavoro"
    Friend ReadOnly Property TensLimiteOligociclico() As Single
        Get
            ' Zero once the absolute mean reaches rupture, otherwise 90% of the remaining margin.
            ' For example, rupture 600 and mean 100 give 450.
            If Math.Abs(TensioneMedia) >= TensioneRottura Then
                Return 0
            Else
                Return (TensioneRottura - TensioneMedia) * 0.9
            End If
        End Get
    End Property

    ''' <summary>
    ''' -1 (mean above rupture, checked first) and -2 (fatigue limit above rupture) are codes, not
    ''' stresses. Otherwise this is the Goodman line, so Sf 250, Su 600 and mean 120 give 200.
    ''' </summary>
    Private Function LimiteFaticaGoodmann(ByVal TensRottura As Single, ByVal TensFatica As Single, ByVal TensMedia As Single) As Single
        'Retatta di Goodmann per il calcolo della tensione limite in presenza di una media per integrare il modello di Basquin

        If TensMedia > TensRottura Then
            Return -1
        ElseIf TensFatica > TensRottura Then
            Return -2
        Else
            Return TensFatica - TensFatica * TensMedia / TensRottura
        End If
    End Function

    'Annullamento della media e definizione parabola uniforme con condizione al contorno uguali (Modello di Collins)
    'Le ipotesi uniformi consentono di trasformare l'equazione esponenziale in un'equazione algebrica elementare

    Private Sub CalcolaCostantiWohler(ByRef A As Single, ByRef C As Single)
        'Calcola le costanti della retta lineare y=C*x+D che definiscono la curva di WÖHLER in coo logaritmiche per un dato LIVELLO dI SOLLECITAZIONE (carico o posizione) senza TENSIONE MEDIA
        'Le costanti sono C la pendenza e-1/e ed A la costante dell'equazione originale (NL^C=A con N=numero picchi e L=livello di sollecitazione, ampiezzaTensioni,DeformazioneTraveDinamica)
        'La soluzione proposta è una transizione a vita infinita netta per cui non esiste tra OligoCiclici e Vita Infinita per tensioni medie nulle
        'RIFERIMENTO - AMPLIARE IL GRAFICO DI WÖHLER CON UN SECONDO TRATTO NELL'OLIGO CICLICO 0<N<10^3 (DI RETTA O PARABOLA)
        'IN QUESTO MODO L'ANNULLAMENTO DELLA MEDIA CREA IL CAMBIO DI PENDENZA

        Dim CicliLim As Single
        Dim NumCOlig As Single
        Dim TensLimit As Single
        Dim TensLimitOlig As Single

        CicliLim = Me.NumeroCicliFatica
        NumCOlig = Me.NumCicliOligo
        TensLimit = Me.TensioneLimitefatica
        ' Math.Log returns negative infinity for zero and NaN for negative input without throwing.
        ' So a zero TensLimiteOligociclico or a zero cycle count flows into C and A rather than
        ' into the Catch.
        TensLimitOlig = Me.TensLimiteOligociclico

        ' C is the log-log slope between the two anchors and A equals TensLimit * CicliLim^C, so L
        ' * N^C = A at both. For example, 450 MPa at 1000 cycles and 250 MPa at 10^6 cycles give C
        ' = ln(1.8)/ln(1000) ≈ 0.085 and A ≈ 810.
        Try
            'Calcola il parametro C
            C = (Math.Log(TensLimitOlig) - Math.Log(TensLimit)) / (Math.Log(CicliLim) - Math.Log(NumCOlig))
            'Calcola il parametro A
            A = Math.Exp(Math.Log(TensLimit) + C * Math.Log(CicliLim))
        Catch ex As Exception
            MostraErrore(ex, "Calcola Costanti Wohler")
            Exit Sub
        End Try
    End Sub

#End Region

End Class
