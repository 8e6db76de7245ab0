' -----------------------------
'     KWh Mese
' -----------------------------
'
'   Questa classe rappresenta una grandezza in Kwh per ogni mese dell'anno.

Public Class KWh_Mese
    ''' <summary>
    ''' There are twelve Single fields, one for each month from gennaio to dicembre, each starting
    ''' at 0.0. Duplica must copy every one of them.
    ''' </summary>
    Private _gennaio As Single = 0.0
    Private _febbraio As Single = 0.0
    Private _marzo As Single = 0.0
    Private _aprile As Single = 0.0
    Private _maggio As Single = 0.0
    Private _giugno As Single = 0.0
    Private _luglio As Single = 0.0
    Private _agosto As Single = 0.0
    Private _settembre As Single = 0.0
    Private _ottobre As Single = 0.0
    Private _novembre As Single = 0.0
    Private _dicembre As Single = 0.0

    ''' <summary>
    ''' Builds a new KWh_Mese and copies each of the twelve values into it through the properties.
    ''' Because the values are Single, the copy shares no state with the original, and changing
    ''' either later leaves the other untouched. KWh_Raffrescamento.Duplica and
    ''' KWh_Riscaldamento.Duplica call this once for each of their series. If a new month-level
    ''' field is added, it must also be copied here, or the copy will silently reset it to 0.0.
    ''' </summary>
    Function Duplica() As KWh_Mese
        Dim NewKWh_Mese As New KWh_Mese
        NewKWh_Mese.gennaio = _gennaio
        NewKWh_Mese.febbraio = _febbraio
        NewKWh_Mese.marzo = _marzo
        NewKWh_Mese.aprile = _aprile
        NewKWh_Mese.maggio = _maggio
        NewKWh_Mese.giugno = _giugno
        NewKWh_Mese.luglio = _luglio
        NewKWh_Mese.agosto = _agosto
        NewKWh_Mese.settembre = _settembre
        NewKWh_Mese.ottobre = _ottobre
        NewKWh_Mese.novembre = _novembre
        NewKWh_Mese.dicembre = _dicembre
        Return NewKWh_Mese
    End Function

    ''' <summary>
    ''' The setters store any Single, including negative values or NaN. No total across the months
    ''' is kept, so a caller that needs a yearly sum must add the twelve properties itself.
    ''' </summary>
    Property gennaio() As Single
        Get
            Return _gennaio
        End Get
        Set(ByVal Value As Single)
            _gennaio = Value
        End Set
    End Property

    Property febbraio() As Single
        Get
            Return _febbraio
        End Get
        Set(ByVal Value As Single)
            _febbraio = Value
        End Set
    End Property

    Property marzo() As Single
        Get
            Return _marzo
        End Get
        Set(ByVal Value As Single)
            _marzo = Value
        End Set
    End Property

    Property aprile() As Single
        Get
            Return _aprile
        End Get
        Set(ByVal Value As Single)
            _aprile = Value
        End Set
    End Property

    Property maggio() As Single
        Get
            Return _maggio
        End Get
        Set(ByVal Value As Single)
            _maggio = Value
        End Set
    End Property

    Property giugno() As Single
        Get
            Return _giugno
        End Get
        Set(ByVal Value As Single)
            _giugno = Value
        End Set
    End Property

    Property luglio() As Single
        Get
            Return _luglio
        End Get
        Set(ByVal Value As Single)
            _luglio = Value
        End Set
    End Property

    Property agosto() As Single
        Get
            Return _agosto
        End Get
        Set(ByVal Value As Single)
            _agosto = Value
        End Set
    End Property

    Property settembre() As Single
        Get
            Return _settembre
        End Get
        Set(ByVal Value As Single)
            _settembre = Value
        End Set
    End Property

    Property ottobre() As Single
        Get
            Return _ottobre
        End Get
        Set(ByVal Value As Single)
            _ottobre = Value
        End Set
    End Property

    Property novembre() As Single
        Get
            Return _novembre
        End Get
        Set(ByVal Value As Single)
            _novembre = Value
        End Set
    End Property

    Property dicembre() As Single
        Get
            Return _dicembre
        End Get
        Set(ByVal Value As Single)
            _dicembre = Value
        End Set
    End Property
End Class
