''' <summary>
''' Holds the figures and labels of one Certificazione record: numeric values as Single and
''' descriptive values as String, each behind a plain get/set property. Callers may fill the
''' properties in any order. Nothing in the class ties one value to another, so EP_T, Classe or CO2
''' keep whatever was last assigned and are never computed from the other fields.
''' </summary>
Public Class Certificazione
    ''' <summary>
    ''' Numeric fields start at 0, so reading a value that was never set returns zero instead of
    ''' failing. Single holds about seven significant digits, so large values stored here lose their
    ''' low digits.
    ''' </summary>
    Private _Rendimento_globale As Single = 0
    Private _Zona_climatica As String = ""
    Private _Gradi_giorno As Single = 0
    Private _Volume_lordo_riscaldato As Single = 0
    Private _Superficie_utile_riscaldata As Single = 0
    Private _Trasmittanza_media_involucro As Single = 0
    Private _Trasmittanza_media_copertura As Single = 0
    Private _Trasmittanza_media_basamento As Single = 0
    Private _Trasmittanza_media_serramenti As Single = 0
    ''' <summary>
    ''' String fields are initialised so that a read before any assignment returns a string, not
    ''' Nothing; the setters still accept Nothing afterwards.
    ''' </summary>
    Private _Tipologia_impianto_riscaldamento As String = ""
    Private _Vettore_energetico As String = ""
    Private _EP_H As Single = 0
    Private _E_H As Single = 0
    Private _E_C As Single = 0
    Private _EP_W As Single = 0
    Private _EP_T As Single = 0
    Private _E_FER As Single = 0
    Private _Classe As String = ""
    Private _CO2 As Single = 0

    ''' <summary>
    ''' The properties have no access modifier, so VB makes them Public. Each setter stores the
    ''' value unchanged, so negative numbers, NaN or Nothing pass straight through without any
    ''' check.
    ''' </summary>
    Property Rendimento_globale() As Single
        Get
            Return _Rendimento_globale
        End Get
        Set(ByVal Value As Single)
            _Rendimento_globale = Value
        End Set
    End Property

    Property Zona_climatica() As String
        Get
            Return _Zona_climatica
        End Get
        Set(ByVal Value As String)
            _Zona_climatica = Value
        End Set
    End Property

    Property Gradi_giorno() As Single
        Get
            Return _Gradi_giorno
        End Get
        Set(ByVal Value As Single)
            _Gradi_giorno = Value
        End Set
    End Property

    Property Volume_lordo_riscaldato() As Single
        Get
            Return _Volume_lordo_riscaldato
        End Get
        Set(ByVal Value As Single)
            _Volume_lordo_riscaldato = Value
        End Set
    End Property

    Property Superficie_utile_riscaldata() As Single
        Get
            Return _Superficie_utile_riscaldata
        End Get
        Set(ByVal Value As Single)
            _Superficie_utile_riscaldata = Value
        End Set
    End Property

    Property Trasmittanza_media_involucro() As Single
        Get
            Return _Trasmittanza_media_involucro
        End Get
        Set(ByVal Value As Single)
            _Trasmittanza_media_involucro = Value
        End Set
    End Property

    Property Trasmittanza_media_copertura() As Single
        Get
            Return _Trasmittanza_media_copertura
        End Get
        Set(ByVal Value As Single)
            _Trasmittanza_media_copertura = Value
        End Set
    End Property

    Property Trasmittanza_media_basamento() As Single
        Get
            Return _Trasmittanza_media_basamento
        End Get
        Set(ByVal Value As Single)
            _Trasmittanza_media_basamento = Value
        End Set
    End Property

    Property Trasmittanza_media_serramenti() As Single
        Get
            Return _Trasmittanza_media_serramenti
        End Get
        Set(ByVal Value As Single)
            _Trasmittanza_media_serramenti = Value
        End Set
    End Property

    ''' <summary>
    ''' Tipologia_impianto_riscaldamento and Vettore_energetico are free text; no list of allowed
    ''' values is enforced here.
    ''' </summary>
    Property Tipologia_impianto_riscaldamento() As String
        Get
            Return _Tipologia_impianto_riscaldamento
        End Get
        Set(ByVal Value As String)
            _Tipologia_impianto_riscaldamento = Value
        End Set
    End Property

    Property Vettore_energetico() As String
        Get
            Return _Vettore_energetico
        End Get
        Set(ByVal Value As String)
            _Vettore_energetico = Value
        End Set
    End Property

    ''' <summary>
    ''' EP_H, E_H, E_C, EP_W, EP_T and E_FER are independent slots. Assigning one never updates
    ''' another, so code that changes EP_H must refresh EP_T itself if it relies on the two staying
    ''' consistent.
    ''' </summary>
    Property EP_H() As Single
        Get
            Return _EP_H
        End Get
        Set(ByVal Value As Single)
            _EP_H = Value
        End Set
    End Property

    Property E_H() As Single
        Get
            Return _E_H
        End Get
        Set(ByVal Value As Single)
            _E_H = Value
        End Set
    End Property

    Property E_C() As Single
        Get
            Return _E_C
        End Get
        Set(ByVal Value As Single)
            _E_C = Value
        End Set
    End Property

    Property EP_W() As Single
        Get
            Return _EP_W
        End Get
        Set(ByVal Value As Single)
            _EP_W = Value
        End Set
    End Property

    Property EP_T() As Single
        Get
            Return _EP_T
        End Get
        Set(ByVal Value As Single)
            _EP_T = Value
        End Set
    End Property

    Property E_FER() As Single
        Get
            Return _E_FER
        End Get
        Set(ByVal Value As Single)
            _E_FER = Value
        End Set
    End Property

    ''' <summary>
    ''' Classe is stored exactly as given and is not derived from EP_T or from any other field in
    ''' this class.
    ''' </summary>
    Property Classe() As String
        Get
            Return _Classe
        End Get
        Set(ByVal Value As String)
            _Classe = Value
        End Set
    End Property

    ''' <summary>
    ''' CO2 is the last field; like the others it defaults to 0 and is stored without validation.
    ''' </summary>
    Property CO2() As Single
        Get
            Return _CO2
        End Get
        Set(ByVal Value As Single)
            _CO2 = Value
        End Set
    End Property
End Class
