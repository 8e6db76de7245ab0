''' <summary>
''' Holds a zona_climatica string with twelve Integer monthly values. Raffrescamenti and
''' Riscaldamenti both create instances by passing zc to the constructor, and store them in a
''' SortedList keyed by that same string. The months are Integer, unlike the Single values in
''' KWh_Mese, so a fractional value must be converted before it is assigned. VB's conversion to
''' Integer rounds to the nearest value with halves going to even, so 2.5 is stored as 2 and 3.5 as
''' 4.
''' </summary>
Public Class Raffrescamento_Riscaldamento ' Scheda informativa zone climatiche
    Private _zona_climatica As String = "" ' Chiave
    Private _gennaio As Integer
    Private _febbraio As Integer
    Private _marzo As Integer
    Private _aprile As Integer
    Private _maggio As Integer
    Private _giugno As Integer
    Private _luglio As Integer
    Private _agosto As Integer
    Private _settembre As Integer
    Private _ottobre As Integer
    Private _novembre As Integer
    Private _dicembre As Integer


    ''' <summary>
    ''' The parameterless constructor leaves every month at 0 and zona_climatica at its field
    ''' initialiser.
    ''' </summary>
    Sub New()
    End Sub

    ''' <summary>
    ''' Raffrescamenti.Aggiungi and Riscaldamenti.Aggiungi use this constructor, so the stored key
    ''' and zona_climatica start out equal.
    ''' </summary>
    Sub New(ByVal zona_climatica As String)
        _zona_climatica = zona_climatica
    End Sub

    ''' <summary>
    ''' Setting zona_climatica after the object is stored in Raffrescamenti or Riscaldamenti does
    ''' not move it in their SortedList, so Trova still finds it only under the old key.
    ''' </summary>
    Property zona_climatica() As String
        Get
            Return _zona_climatica
        End Get

        Set(ByVal Value As String)
            _zona_climatica = Value
        End Set
    End Property


    ''' <summary>
    ''' The month properties here are capitalised, while those in KWh_Mese are lowercase; each
    ''' setter stores any Integer, including negative values.
    ''' </summary>
    Property Gennaio() As Integer
        Get
            Return _gennaio
        End Get

        Set(ByVal Value As Integer)
            _gennaio = Value
        End Set
    End Property

    Property Febbraio() As Integer
        Get
            Return _febbraio
        End Get

        Set(ByVal Value As Integer)
            _febbraio = Value
        End Set
    End Property

    Property Marzo() As Integer
        Get
            Return _marzo
        End Get

        Set(ByVal Value As Integer)
            _marzo = Value
        End Set
    End Property

    Property Aprile() As Integer
        Get
            Return _aprile
        End Get

        Set(ByVal Value As Integer)
            _aprile = Value
        End Set
    End Property

    Property Maggio() As Integer
        Get
            Return _maggio
        End Get

        Set(ByVal Value As Integer)
            _maggio = Value
        End Set
    End Property

    Property Giugno() As Integer
        Get
            Return _giugno
        End Get

        Set(ByVal Value As Integer)
            _giugno = Value
        End Set
    End Property

    Property Luglio() As Integer
        Get
            Return _luglio
        End Get

        Set(ByVal Value As Integer)
            _luglio = Value
        End Set
    End Property


    Property Agosto() As Integer
        Get
            Return _agosto
        End Get

        Set(ByVal Value As Integer)
            _agosto = Value
        End Set
    End Property


    Property Settembre() As Integer
        Get
            Return _settembre
        End Get

        Set(ByVal Value As Integer)
            _settembre = Value
        End Set
    End Property

    Property Ottobre() As Integer
        Get
            Return _ottobre
        End Get

        Set(ByVal Value As Integer)
            _ottobre = Value
        End Set
    End Property

    Property Novembre() As Integer
        Get
            Return _novembre
        End Get

        Set(ByVal Value As Integer)
            _novembre = Value
        End Set
    End Property

    Property Dicembre() As Integer
        Get
            Return _dicembre
        End Get

        Set(ByVal Value As Integer)
            _dicembre = Value
        End Set
    End Property
End Class
