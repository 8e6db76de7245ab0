''' <summary>
''' Stores twelve monthly Single values per provincia for sixteen named series. DatiIrraggiamento is
''' one record of a Long id and values named after the months January through December.
''' DatiIrraggiamenti maps a provincia string to one such record. Irraggiamenti bundles sixteen of
''' those maps: Latitudine, Orizzontale, and groups with the prefixes Sud, EO and SE_SO and the
''' suffixes 10, 30, 60, 90 and lat. To read a value, a caller picks a series from Irraggiamenti,
''' calls Trova with a provincia and reads a month property. Values stay 0 until a caller sets them.
''' </summary>
Public Class DatiIrraggiamento
    ''' <summary>
    ''' DatiIrraggiamenti keys records by provincia and never reads this id, so the id need not
    ''' match anything in the table.
    ''' </summary>
    Private _id As Long = 0
    ''' <summary>
    ''' Every month starts at 0, so a month that was never set reads as 0 rather than failing.
    ''' </summary>
    Private _gennaio As Single = 0
    Private _febbraio As Single = 0
    Private _marzo As Single = 0
    Private _aprile As Single = 0
    Private _maggio As Single = 0
    Private _giugno As Single = 0
    Private _luglio As Single = 0
    Private _agosto As Single = 0
    Private _settembre As Single = 0
    Private _ottobre As Single = 0
    Private _novembre As Single = 0
    Private _dicembre As Single = 0
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Only the id is set here; the twelve monthly values keep their 0 defaults.
    ''' </summary>
    Public Sub New(ByVal id As Long)
        _id = id
    End Sub
    Public Property id() As Long
        Get
            Return _id
        End Get
        Set(ByVal Value As Long)
            _id = Value
        End Set
    End Property
    Public Property gennaio() As Single
        Get
            Return _gennaio
        End Get
        Set(ByVal Value As Single)
            _gennaio = Value
        End Set
    End Property
    Public Property febbraio() As Single
        Get
            Return _febbraio
        End Get
        Set(ByVal Value As Single)
            _febbraio = Value
        End Set
    End Property
    Public Property marzo() As Single
        Get
            Return _marzo
        End Get
        Set(ByVal Value As Single)
            _marzo = Value
        End Set
    End Property
    Public Property aprile() As Single
        Get
            Return _aprile
        End Get
        Set(ByVal Value As Single)
            _aprile = Value
        End Set
    End Property
    Public Property maggio() As Single
        Get
            Return _maggio
        End Get
        Set(ByVal Value As Single)
            _maggio = Value
        End Set
    End Property
    Public Property giugno() As Single
        Get
            Return _giugno
        End Get
        Set(ByVal Value As Single)
            _giugno = Value
        End Set
    End Property
    Public Property luglio() As Single
        Get
            Return _luglio
        End Get
        Set(ByVal Value As Single)
            _luglio = Value
        End Set
    End Property
    Public Property agosto() As Single
        Get
            Return _agosto
        End Get
        Set(ByVal Value As Single)
            _agosto = Value
        End Set
    End Property
    Public Property settembre() As Single
        Get
            Return _settembre
        End Get
        Set(ByVal Value As Single)
            _settembre = Value
        End Set
    End Property
    Public Property ottobre() As Single
        Get
            Return _ottobre
        End Get
        Set(ByVal Value As Single)
            _ottobre = Value
        End Set
    End Property
    Public Property novembre() As Single
        Get
            Return _novembre
        End Get
        Set(ByVal Value As Single)
            _novembre = Value
        End Set
    End Property
    Public Property dicembre() As Single
        Get
            Return _dicembre
        End Get
        Set(ByVal Value As Single)
            _dicembre = Value
        End Set
    End Property
End Class
Public Class DatiIrraggiamenti
    ''' <summary>
    ''' Keys are provincia strings, kept sorted by the list's default string comparison, so a lookup
    ''' must use the same spelling and case as the key that was added.
    ''' </summary>
    Dim _items As New Collections.SortedList
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Counts the provinces in this one table only, not across the sixteen series held by
    ''' Irraggiamenti.
    ''' </summary>
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property
    ''' <summary>
    ''' The record passed in is stored itself, not a copy, so later changes to it show up in
    ''' lookups. A provincia already present makes Add throw an ArgumentException, and a Nothing
    ''' provincia throws ArgumentNullException.
    ''' </summary>
    Public Sub Aggiungi(ByVal provincia As String, ByVal dati As DatiIrraggiamento)
        Dim _dato As New DatiIrraggiamento()
        _items.Add(provincia, dati)
    End Sub
    Public Function Trova(ByVal provincia As String) As DatiIrraggiamento
        ' Returns Nothing when the provincia is absent, so reading a month off the result without
        ' checking raises a NullReferenceException.
        Return _items(provincia)
    End Function
End Class
Public Class Irraggiamenti
    ''' <summary>
    ''' Each of the sixteen tables starts empty, so Trova on any of them returns Nothing until
    ''' records are added with Aggiungi.
    ''' </summary>
    Dim _Irr_Latitudine As New DatiIrraggiamenti()
    Dim _Irr_Orizzontale As New DatiIrraggiamenti()
    Dim _Irr_Sud_10 As New DatiIrraggiamenti()
    Dim _Irr_Sud_30 As New DatiIrraggiamenti()
    Dim _Irr_Sud_60 As New DatiIrraggiamenti()
    Dim _Irr_Sud_90 As New DatiIrraggiamenti()
    Dim _Irr_EO_10 As New DatiIrraggiamenti()
    Dim _Irr_EO_30 As New DatiIrraggiamenti()
    Dim _Irr_EO_60 As New DatiIrraggiamenti()
    Dim _Irr_EO_90 As New DatiIrraggiamenti()
    Dim _Irr_EO_lat As New DatiIrraggiamenti()
    Dim _Irr_SE_SO_10 As New DatiIrraggiamenti()
    Dim _Irr_SE_SO_30 As New DatiIrraggiamenti()
    Dim _Irr_SE_SO_60 As New DatiIrraggiamenti()
    Dim _Irr_SE_SO_90 As New DatiIrraggiamenti()
    Dim _Irr_SE_SO_lat As New DatiIrraggiamenti()
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Each setter replaces a whole table; assigning Nothing makes the getter return Nothing, and
    ''' any later Trova call on it then fails.
    ''' </summary>
    Public Property Irr_Latitudine() As DatiIrraggiamenti
        Get
            Return _Irr_Latitudine
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_Latitudine = value
        End Set
    End Property
    Public Property Irr_Orizzontale() As DatiIrraggiamenti
        Get
            Return _Irr_Orizzontale
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_Orizzontale = value
        End Set
    End Property
    Public Property Irr_Sud_10() As DatiIrraggiamenti
        Get
            Return _Irr_Sud_10
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_Sud_10 = value
        End Set
    End Property
    Public Property Irr_Sud_30() As DatiIrraggiamenti
        Get
            Return _Irr_Sud_30
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_Sud_30 = value
        End Set
    End Property
    Public Property Irr_Sud_60() As DatiIrraggiamenti
        Get
            Return _Irr_Sud_60
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_Sud_60 = value
        End Set
    End Property
    Public Property Irr_Sud_90() As DatiIrraggiamenti
        Get
            Return _Irr_Sud_90
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_Sud_90 = value
        End Set
    End Property
    Public Property Irr_EO_10() As DatiIrraggiamenti
        Get
            Return _Irr_EO_10
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_EO_10 = value
        End Set
    End Property
    Public Property Irr_EO_30() As DatiIrraggiamenti
        Get
            Return _Irr_EO_30
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_EO_30 = value
        End Set
    End Property
    Public Property Irr_EO_60() As DatiIrraggiamenti
        Get
            Return _Irr_EO_60
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_EO_60 = value
        End Set
    End Property
    Public Property Irr_EO_90() As DatiIrraggiamenti
        Get
            Return _Irr_EO_90
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_EO_90 = value
        End Set
    End Property
    Public Property Irr_EO_lat() As DatiIrraggiamenti
        Get
            Return _Irr_EO_lat
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_EO_lat = value
        End Set
    End Property
    Public Property Irr_SE_SO_10() As DatiIrraggiamenti
        Get
            Return _Irr_SE_SO_10
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_SE_SO_10 = value
        End Set
    End Property
    Public Property Irr_SE_SO_30() As DatiIrraggiamenti
        Get
            Return _Irr_SE_SO_30
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_SE_SO_30 = value
        End Set
    End Property
    Public Property Irr_SE_SO_60() As DatiIrraggiamenti
        Get
            Return _Irr_SE_SO_60
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_SE_SO_60 = value
        End Set
    End Property
    Public Property Irr_SE_SO_90() As DatiIrraggiamenti
        Get
            Return _Irr_SE_SO_90
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_SE_SO_90 = value
        End Set
    End Property
    Public Property Irr_SE_SO_lat() As DatiIrraggiamenti
        Get
            Return _Irr_SE_SO_lat
        End Get
        Set(ByVal value As DatiIrraggiamenti)
            _Irr_SE_SO_lat = value
        End Set
    End Property
End Class
