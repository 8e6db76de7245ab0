''' <summary>
''' Groups seven monthly series, each a KWh_Mese. Its shape matches KWh_Raffrescamento except that
''' Apporti_serra takes the place of Apporti_solari_opaco. The two classes share no base type, so
''' code handling both must treat them separately. Fields start as new KWh_Mese objects. Duplica
''' deep-copies each series through KWh_Mese.Duplica, so the result shares no series with the
''' original.
''' </summary>
Public Class KWh_Riscaldamento
    Private _Dispersioni_Trasmissione As New KWh_Mese
    Private _Dispersioni_Ventilazione As New KWh_Mese
    Private _Apporti_serra As New KWh_Mese
    Private _Coeff_utilizzazione As New KWh_Mese
    Private _Apporti_interni As New KWh_Mese
    Private _Apporti_solari As New KWh_Mese
    Private _Fabbisogno_netto As New KWh_Mese

    ''' <summary>
    ''' Each of the seven series is duplicated; a series added to the class must also be added here,
    ''' or the copy will hold a fresh all-zero KWh_Mese for it.
    ''' </summary>
    Function Duplica() As KWh_Riscaldamento
        Dim w As New KWh_Riscaldamento
        w.Apporti_interni = _Apporti_interni.Duplica()
        w.Apporti_serra = _Apporti_serra.Duplica()
        w.Apporti_solari = _Apporti_solari.Duplica()
        w.Coeff_utilizzazione = _Coeff_utilizzazione.Duplica()
        w.Dispersioni_Trasmissione = _Dispersioni_Trasmissione.Duplica()
        w.Dispersioni_Ventilazione = _Dispersioni_Ventilazione.Duplica()
        w.Fabbisogno_netto = _Fabbisogno_netto.Duplica()

        Return w
    End Function

    ''' <summary>
    ''' The setters keep the reference they are given, unlike Duplica, so two owners assigned the
    ''' same KWh_Mese see each other's changes.
    ''' </summary>
    Property Dispersioni_Trasmissione() As KWh_Mese
        Get
            Return _Dispersioni_Trasmissione
        End Get
        Set(ByVal Value As KWh_Mese)
            _Dispersioni_Trasmissione = Value
        End Set
    End Property

    Property Dispersioni_Ventilazione() As KWh_Mese
        Get
            Return _Dispersioni_Ventilazione
        End Get
        Set(ByVal Value As KWh_Mese)
            _Dispersioni_Ventilazione = Value
        End Set
    End Property

    Property Apporti_serra() As KWh_Mese
        Get
            Return _Apporti_serra
        End Get
        Set(ByVal Value As KWh_Mese)
            _Apporti_serra = Value
        End Set
    End Property

    Property Coeff_utilizzazione() As KWh_Mese
        Get
            Return _Coeff_utilizzazione
        End Get
        Set(ByVal Value As KWh_Mese)
            _Coeff_utilizzazione = Value
        End Set
    End Property

    Property Apporti_interni() As KWh_Mese
        Get
            Return _Apporti_interni
        End Get
        Set(ByVal Value As KWh_Mese)
            _Apporti_interni = Value
        End Set
    End Property

    Property Apporti_solari() As KWh_Mese
        Get
            Return _Apporti_solari
        End Get
        Set(ByVal Value As KWh_Mese)
            _Apporti_solari = Value
        End Set
    End Property

    Property Fabbisogno_netto() As KWh_Mese
        Get
            Return _Fabbisogno_netto
        End Get
        Set(ByVal Value As KWh_Mese)
            _Fabbisogno_netto = Value
        End Set
    End Property
End Class
