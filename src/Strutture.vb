''' <summary>
''' Declares the value types that carry the program's data: general material and section data,
''' material strengths, notch points, fatigue working conditions, and a beam model of nodes,
''' segments, constraints and point loads. Three public module variables hold the current material,
''' working conditions and notch points, so any module can read or fill them without passing them
''' along; the fatigue module's data check reads DatiMateriale directly. Because these are
''' structures, their values are copied on assignment, so edits must go through the module variable
''' itself.
''' </summary>
Module Strutture
    'Strutture necessarie al programma
#Region "Strutture"
    ''' <summary>
    ''' Struttura per la gestione dei dati generali
    ''' </summary>
    Friend Structure TipoDatiGenerali
        Dim CodiceMateriale As Integer
        Dim NomeMateriale As String
        Dim NomeSezione As String
        Dim ModuloE As Single
        Dim ModuloNi As Single
        Dim ModuloG As Single
        Dim LunghezzaTotale As Single
    End Structure
    ''' <summary>
    ''' Struttura che definisce i dati necessari al calcolo dell'intaglio
    ''' </summary>
    Friend Structure TipoDatiIntaglio
        Dim DatiX As Single
        Dim DatiY As Single
    End Structure
    Friend Structure TipoDatiMateriale
        Dim CodiceDatiMateriale As Integer
        Dim CodiceMateriale As Integer
        Dim NomeMateriale As String
        Dim TensioneSnervamento As Single
        Dim TensioneRottura As Single
        Dim TensioneLimitefatica As Single
        Dim NumeroCicliFatica As Single
    End Structure
    Friend Structure TipoDatiLavoro
        Dim OpzioneTensioneMassima As Boolean 'true tensione massima, false rapporto R
        Dim TensioneMedia As Single
        Dim TensioneMassima As Single
        Dim TensioneMinima As Single
        Dim NumeroCicliLavoro As Single
        Dim RapportoR As Single
        Dim CoeffCq As Single
        Dim CoeffCd As Single
        Dim CoeffCs As Single
        Dim CoeffCc As Single
        Dim CoeffKf As Single
        ''' <summary>
        ''' Derives the minimum stress by mirroring the maximum about the mean instead of reading
        ''' TensioneMinima: a mean of 100 and a maximum of 150 give 100 - (150 - 100) = 50.
        ''' </summary>
        Friend Function TensioneMin() As Single
            Return (Me.TensioneMedia - (Me.TensioneMassima - Me.TensioneMedia))
        End Function
        ''' <summary>
        ''' Multiplies Cd, Cc, Cq and Cs and divides by Kf. A zero Kf is first set to 1, and since
        ''' this runs on Me of a structure, the stored field changes too when the method is called
        ''' on a variable. With Cd 0.9, Cc 0.8, Cq 1, Cs 1 and Kf 2 the result is 0.72 / 2 = 0.36;
        ''' any coefficient left unset at 0 makes the result 0.
        ''' </summary>
        Friend Function CoefficienteRiduzione() As Single
            If CoeffKf = 0 Then
                CoeffKf = 1
            End If
            Return Me.CoeffCd * Me.CoeffCc * Me.CoeffCq * Me.CoeffCs / Me.CoeffKf
        End Function
    End Structure
#End Region
#Region " X Modello "
    '*********************  MODELLAZIONE **********************
    ''' <summary>
    ''' Struttura che contiene il modello della carriola
    ''' </summary>
    Friend Structure TipoDatiNodi
        Dim NumeroNodo As Integer
        Dim Posix As Integer
        Dim PosiY As Integer
        Dim PosiZ As Integer
        Dim Diametro As Integer
        Dim Area As Single
        Dim MomentoInerzia As Single
    End Structure

    Friend Structure TipoTrattoCalcolati
        Dim NUmero As Integer
        Dim NodoInizio As Integer
        Dim NodoFinale As Integer
        Dim Area As Integer
        Dim Massa As Integer
        Dim Ixx As Long
        Dim Ijj As Long 'excentricita
        Dim Izz As Long
    End Structure

    Friend Structure TipoTrattoFornito
        Dim NUmero As Integer
        Dim NodoIniziale As Integer
        Dim NodoFinale As Integer
        Dim CodiceSezione As Integer
        Dim NomeSezione As String
        Dim TipoMateriale As Integer
        Dim ModuloYoung As Long
        Dim MassaVolumica As Single

    End Structure
    Friend Structure TipoTrattoForniti
        Dim NUmero As Integer
        Dim Lunghezza As Integer
        Dim CosX As Integer
        Dim CosY As Integer
        Dim CosZ As Integer
        Dim DiametroEsterno As Integer
        Dim DiametroInterno As Integer
        Dim ModuloYoung As Long
        Dim MassaVolumica As Single

    End Structure
    Friend Structure TipoTabellaVincoli

        Dim Tipo As Integer
        Dim Posizione As Long
        Dim Nome As String
    End Structure
    Friend Structure TipoVincolo
        Dim NUmero As Integer
        Dim NumeroNodo As Integer
        Dim TipodiVincolo As Integer
        Dim PosiZ As Integer
        Dim TraslaX As Byte
        Dim TraslaY As Byte
        Dim TraslaZ As Byte
        Dim RuotaX As Byte
        Dim RuotaY As Byte
        Dim RuotaZ As Byte
    End Structure

    Friend Structure TipoCaricoPuntuale
        Dim NUmero As Integer
        Dim NumeroNodo As Integer
        Dim TipoCarico As Boolean
        Dim AsseX As Byte
        Dim AsseY As Byte
        Dim AsseZ As Byte
        Dim Valore As Integer
    End Structure
#End Region
    ''' <summary>
    ''' Contolla_Datimateriale rejects this unless all three strengths are non-zero and
    ''' TensioneRottura exceeds TensioneSnervamento, which must in turn exceed TensioneLimitefatica.
    ''' </summary>
    Public DatiMateriale As TipoDatiMateriale
    Public DatiLavoroS As TipoDatiLavoro
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until it is sized with ReDim or assigned.
    ''' </summary>
    Public DatiIntaglio() As TipoDatiIntaglio

End Module
