' Holds the data of one building: its fixed number and description, where it is, some flags, eight
' integer intervention fields and a group of sub-objects covering structure, envelopes, systems,
' energy figures, certification and checks. Most sub-objects are created together with the
' instance, so they can be read at once without a Nothing check; Dati_serra_solare is the
' exception. The constructor also creates a FileZenrotia.File and passes its progress percentages
' on as this class's own ProgressState event. Ottieni_campo turns a numeric field code into the
' matching text value.
Imports System.Data.OleDb
Imports System.IO
Imports System.Math


Partial Public Class Edificio

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on ManageProgressState follows whichever instance
    ''' is assigned here; the old instance stops being handled once a new one is assigned.
    ''' </summary>
    Private WithEvents fl As FileZenrotia.File 'file su cui operano read() e write()
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Evento che segnala l'avanzamento della fase
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Event ProgressState As ProgressStateEventHandler
    ''' <summary>
    ''' fl is created first so that progress events can be forwarded as soon as the object exists.
    ''' id and desc are the only values set here; every other field keeps its initializer or the
    ''' type default.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal desc As String)
        fl = New FileZenrotia.File

        _id = id
        _descrizione = desc

    End Sub
    ''' <summary>
    ''' Passes the percentage on unchanged, so whoever subscribes to Edificio.ProgressState sees the
    ''' same numbers fl reports, in the same order.
    ''' </summary>
    Public Sub ManageProgressState(ByVal perc As Integer) Handles fl.ProgressState
        RaiseEvent ProgressState(perc)
    End Sub


    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Campo per il numero progressivo dell'edificio 
    ' nella pratica; consecutivo e fisso
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public ReadOnly Property Id() As Integer
        Get
            Return _id
        End Get
    End Property
    ''' <summary>
    ''' In this class it is assigned only in the constructor, and Id has no setter, so the number
    ''' cannot change after creation.
    ''' </summary>
    Private _id As Integer
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'proprietà per l'edificio
    Public Property Descrizione() As String
        Get
            Return _descrizione
        End Get
        Set(ByVal Value As String)

            _descrizione = Value
        End Set
    End Property
    Private _descrizione As String

    Public Property Regione() As String
        Get
            Return _regione
        End Get
        Set(ByVal Value As String)

            _regione = Value
        End Set
    End Property
    Private _regione As String

    Public Property Provincia() As String
        Get
            Return _provincia
        End Get
        Set(ByVal Value As String)

            _provincia = Value
        End Set
    End Property
    Private _provincia As String
    Public Property Comune() As String
        Get
            Return _comune
        End Get
        Set(ByVal Value As String)

            _comune = Value
        End Set
    End Property
    Private _comune As String
    ''' <summary>
    ''' Kept as plain text with no parsing or format check, so any string, including an empty one,
    ''' is accepted.
    ''' </summary>
    Public Property DataEmissione() As String
        Get
            Return _dataemissione
        End Get
        Set(ByVal Value As String)

            _dataemissione = Value
        End Set
    End Property
    Private _dataemissione As String
    ''' <summary>
    ''' This is only a flag: setting it to True does not create Dati_serra_solare, which stays
    ''' Nothing until assigned.
    ''' </summary>
    Public Property SerraSolare() As Boolean
        Get
            Return _serrasolare
        End Get
        Set(ByVal Value As Boolean)

            _serrasolare = Value
        End Set
    End Property
    Private _serrasolare As Boolean


    ''' <summary>
    ''' intervento1 to intervento8 are plain integer stores with no range check and no link to each
    ''' other or to the other fields.
    ''' </summary>
    Public Property intervento1() As Integer
        Get
            Return _intervento1

        End Get
        Set(ByVal Value As Integer)
            _intervento1 = Value

        End Set
    End Property
    Private _intervento1 As Integer
    Public Property intervento2() As Integer
        Get
            Return _intervento2

        End Get
        Set(ByVal Value As Integer)
            _intervento2 = Value

        End Set
    End Property
    Private _intervento2 As Integer
    Public Property intervento3() As Integer
        Get
            Return _intervento3

        End Get
        Set(ByVal Value As Integer)
            _intervento3 = Value

        End Set
    End Property
    Private _intervento3 As Integer
    Public Property intervento4() As Integer
        Get
            Return _intervento4

        End Get
        Set(ByVal Value As Integer)
            _intervento4 = Value

        End Set
    End Property
    Private _intervento4 As Integer
    Public Property intervento5() As Integer
        Get
            Return _intervento5

        End Get
        Set(ByVal Value As Integer)
            _intervento5 = Value

        End Set
    End Property
    Private _intervento5 As Integer
    Public Property intervento6() As Integer
        Get
            Return _intervento6

        End Get
        Set(ByVal Value As Integer)
            _intervento6 = Value

        End Set
    End Property
    Private _intervento6 As Integer
    Public Property intervento7() As Integer
        Get
            Return _intervento7

        End Get
        Set(ByVal Value As Integer)
            _intervento7 = Value

        End Set
    End Property
    Private _intervento7 As Integer
    Public Property intervento8() As Integer
        Get
            Return _intervento8

        End Get
        Set(ByVal Value As Integer)
            _intervento8 = Value

        End Set
    End Property
    Private _intervento8 As Integer
    ''' <summary>
    ''' Starts as a RangeAnni built with 0 and an empty string, so the property never returns
    ''' Nothing on a new object; the setter still accepts Nothing.
    ''' </summary>
    Private _rangeanni As New RangeAnni(0, "")
    Public Property RangeAnni() As RangeAnni
        Get
            Return _rangeanni
        End Get
        Set(ByVal Value As RangeAnni)

            _rangeanni = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as RangeAnni: a default Struttura(0, "") that is replaced through the setter.
    ''' </summary>
    Private _struttura As New Struttura(0, "")
    Public Property Struttura() As Struttura
        Get
            Return _struttura
        End Get
        Set(ByVal Value As Struttura)

            _struttura = Value
        End Set
    End Property


    ''' <summary>
    ''' Created once per Edificio, so each building has its own instance; the setter replaces the
    ''' reference and does not merge contents.
    ''' </summary>
    Private _ristrutturazioni As New Ristrutturazioni
    Public Property Ristrutturazioni() As Ristrutturazioni
        Get
            Return _ristrutturazioni
        End Get
        Set(ByVal Value As Ristrutturazioni)

            _ristrutturazioni = Value
        End Set
    End Property


    Private _involucri_opachi As New Involucri_opachi
    Public Property Involucri_opachi() As Involucri_opachi
        Get
            Return _involucri_opachi
        End Get
        Set(ByVal Value As Involucri_opachi)

            _involucri_opachi = Value
        End Set
    End Property
    Private _involucri_trasparenti As New Involucri_trasparenti
    Public Property Involucri_trasparenti() As Involucri_trasparenti
        Get
            Return _involucri_trasparenti
        End Get
        Set(ByVal Value As Involucri_trasparenti)

            _involucri_trasparenti = Value
        End Set
    End Property


    Private _ambienti_riscaldati As New Ambienti_riscaldati
    Public Property Ambienti_riscaldati() As Ambienti_riscaldati
        Get
            Return _ambienti_riscaldati
        End Get
        Set(ByVal Value As Ambienti_riscaldati)

            _ambienti_riscaldati = Value
        End Set
    End Property

    Private _destinazione_uso As New DestinazioneUso
    Public Property DestinazioneUso() As DestinazioneUso
        Get
            Return _destinazione_uso
        End Get
        Set(ByVal Value As DestinazioneUso)
            _destinazione_uso = Value

        End Set
    End Property

    Private _contesto As New Contesto(0, "")
    Public Property Contesto() As Contesto
        Get
            Return _contesto
        End Get
        Set(ByVal Value As Contesto)
            _contesto = Value

        End Set
    End Property
    ''' <summary>
    ''' Unlike the other sub-objects this field has no initializer, so it is Nothing on a new
    ''' Edificio and callers must check it before use.
    ''' </summary>
    Private _dati_serra_solare As Dati_serra_solare
    Public Property Dati_serra_solare() As Dati_serra_solare
        Get
            Return _dati_serra_solare
        End Get
        Set(ByVal Value As Dati_serra_solare)
            _dati_serra_solare = Value
        End Set
    End Property
    ''' <summary>
    ''' Created at field initialization like the other sub-objects; assigning through the setter
    ''' replaces the whole object.
    ''' </summary>
    Private _datiamministrativi As New DatiAmministrativi

    Public Property DatiAmministrativi() As DatiAmministrativi
        Get
            Return _datiamministrativi
        End Get
        Set(ByVal Value As DatiAmministrativi)

            _datiamministrativi = Value
        End Set
    End Property

    Private _impianto_acs As New Impianto_acs

    Public Property ImpiantoAcs() As Impianto_acs
        Get
            Return _impianto_acs
        End Get
        Set(ByVal Value As Impianto_acs)

            _impianto_acs = Value
        End Set
    End Property


    Private _impianto_riscaldamento As New Impianto_riscaldamento

    Public Property ImpiantoRiscaldamento() As Impianto_riscaldamento
        Get
            Return _impianto_riscaldamento
        End Get
        Set(ByVal Value As Impianto_riscaldamento)

            _impianto_riscaldamento = Value
        End Set
    End Property

    ''' <summary>
    ''' The heating and cooling figures are two separate objects, so setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Private _dati_riscaldamento As New KWh_Riscaldamento
    Public Property Dati_riscaldamento() As KWh_Riscaldamento
        Get
            Return _dati_riscaldamento
        End Get
        Set(ByVal Value As KWh_Riscaldamento)
            _dati_riscaldamento = Value
        End Set
    End Property
    Private _dati_raffrescamento As New KWh_Raffrescamento
    Public Property Dati_raffrescamento() As KWh_Raffrescamento
        Get
            Return _dati_raffrescamento
        End Get
        Set(ByVal Value As KWh_Raffrescamento)
            _dati_raffrescamento = Value
        End Set
    End Property

    Private _dati_certificazione As New Certificazione
    Public Property Dati_certificazione() As Certificazione
        Get
            Return _dati_certificazione
        End Get
        Set(ByVal Value As Certificazione)
            _dati_certificazione = Value
        End Set
    End Property


    Private _relazione_tecnica As New RelazioneTecnica
    Public Property Relazione_tecnica() As RelazioneTecnica
        Get
            Return _relazione_tecnica
        End Get
        Set(ByVal Value As RelazioneTecnica)
            _relazione_tecnica = Value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so this instance stays the same for the building's whole life; its contents can
    ''' still change through its own members.
    ''' </summary>
    Private _verifiche_igrometriche As New Verifiche_igrometriche
    Public ReadOnly Property Verifiche_Igrometriche() As Verifiche_igrometriche
        Get
            Return _verifiche_igrometriche
        End Get

    End Property
    ''' <summary>
    ''' Same as Verifiche_Igrometriche: the reference cannot be replaced, only the object's own
    ''' contents can change.
    ''' </summary>
    Private _verifiche_trasmittanze As New Verifiche_trasmittanze
    Public ReadOnly Property Verifiche_Trasmittanze() As Verifiche_trasmittanze
        Get
            Return _verifiche_trasmittanze
        End Get

    End Property


    ''' <summary>
    ''' Replaced as a whole through the setter, like the other sub-object properties.
    ''' </summary>
    Private _allegato_E As New AllegatoE
    Public Property Allegato_E() As AllegatoE
        Get
            Return _allegato_E
        End Get
        Set(ByVal Value As AllegatoE)
            _allegato_E = Value
        End Set
    End Property


    ''' <summary>
    ''' Maps a numeric code to a text field of this building: code 1 gives the municipality and code
    ''' 2 the description. For example, id_campo = 7 does not match any listed case and goes to Case
    ''' Else.
    ''' </summary>
    Private Function Ottieni_campo(ByVal id_campo As Integer) As String
        Select Case id_campo
            Case 1
                ' _comune has no initializer, so this returns Nothing if Comune was never set.
                Return _comune


            Case 2
                ' Set by the constructor, so this returns the desc given at creation unless
                ' Descrizione was changed later.
                Return _descrizione
            Case 3


            Case 4

            Case 5

            Case Else
                ' Covers 0, negative codes and anything above 5, so those inputs get an empty
                ' string rather than an error.
                Return ""
        End Select

    End Function

End Class
