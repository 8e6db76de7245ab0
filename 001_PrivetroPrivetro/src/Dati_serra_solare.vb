''' <summary>
''' Holds one record of plain values: two Telaio and two Fattore_solare objects, surface and
''' coefficient numbers stored as Single, and text labels stored as String. Every public property
''' reads or writes exactly one private backing field, with no validation, conversion, event or
''' computed value, so later reads return whatever a caller assigned. Defaults come from the field
''' initialisers: 0 for numbers, an empty string for text, and a newly created instance for each
''' Telaio and Fattore_solare field. Nothing in the class ties one field to another, so callers that
''' fill it must keep related values consistent themselves. The order of property assignments does
''' not matter.
''' </summary>
Public Class Dati_serra_solare
    ''' <summary>
    ''' _id starts at 0 and the class never changes it on its own. A record whose id was never set
    ''' therefore looks the same as one explicitly set to 0.
    ''' </summary>
    Private _id As Integer = 0
    ''' <summary>
    ''' Each of the four object fields is built by its initialiser when a Dati_serra_solare is
    ''' constructed. The matching getters therefore have a value to return on a fresh object before
    ''' any setter is called.
    ''' </summary>
    Private _telaio_risc_serra As New Telaio
    Private _fattore_solare_risc_serra As New Fattore_solare
    Private _telaio_serra_ext As New Telaio
    Private _fattore_solare_serra_ext As New Fattore_solare
    ''' <summary>
    ''' Numeric fields are Single, so each keeps about seven significant digits. For example,
    ''' assigning 0.1 stores 0.100000001490116 when widened to Double, and assigning 16777217 stores
    ''' 16777216.
    ''' </summary>
    Private _U_opaco_risc_serra As Single = 0
    Private _U_opaco_risc_serra2 As Single = 0
    Private _Sup_opaco_risc_serra As Single = 0
    ''' <summary>
    ''' String fields start as an empty string rather than Nothing. The setters still accept
    ''' Nothing, and after such an assignment the getter returns Nothing.
    ''' </summary>
    Private _Esposizione_opaco_risc_serra As String = ""
    Private _Gradazione_risc_serra As String = ""
    Private _Gradazione_risc_serra2 As String = ""

    ''' <summary>
    ''' This group and the group starting at _SupW_tot_serra_ext use the same naming pattern. Each
    ''' value is stored separately, and no total is computed from its parts.
    ''' </summary>
    Private _SupW_tot_risc_serra As Single = 0
    Private _Perimetro_vetro_risc_serra As Single = 0
    Private _Sf_tr_risc_serra As Single = 0
    Private _Sg_tr_risc_serra As Single = 0
    Private _g_tr_risc_serra As Single = 0
    Private _PSI_tr_risc_serra As Single = 0
    Private _Uw_serra_ext As Single = 0
    Private _U_opaco_serra_ext As Single = 0

    ''' <summary>
    ''' Each numbered surface field is paired with the numbered label field below it. The pairing
    ''' exists only in the names, because no code here reads one field to check the other.
    ''' </summary>
    Private _Sup_serra_ext_1 As Single = 0
    Private _esposizione_1 As String = ""
    Private _Sup_serra_ext_2 As Single = 0
    Private _esposizione_2 As String = ""
    Private _Sup_serra_ext_3 As Single = 0
    Private _esposizione_3 As String = ""
    Private _gradazione_finitura_serra_ext As String = ""

    Private _SupW_tot_serra_ext As Single = 0
    Private _Perimetro_vetri_serra_ext As Single = 0
    Private _Sf_tr_serra_ext As Single = 0
    Private _Sg_tr_serra_ext As Single = 0
    Private _g_tr_serra_ext As Single = 0
    Private _PSI_tr_serra_ext As Single = 0
    Private _Uw_tr_serra_ext As Single = 0

    ''' <summary>
    ''' The twelve PsEs fields, and the twelve Pss fields after them, are separate scalars rather
    ''' than arrays. Code that loops over them has to name each property one by one.
    ''' </summary>
    Private _PsEs1_serra As Single = 0
    Private _PsEs2_serra As Single = 0
    Private _PsEs3_serra As Single = 0
    Private _PsEs4_serra As Single = 0
    Private _PsEs5_serra As Single = 0
    Private _PsEs6_serra As Single = 0
    Private _PsEs7_serra As Single = 0
    Private _PsEs8_serra As Single = 0
    Private _PsEs9_serra As Single = 0
    Private _PsEs10_serra As Single = 0
    Private _PsEs11_serra As Single = 0
    Private _PsEs12_serra As Single = 0
    
    ''' <summary>
    ''' Like the PsEs group, these fields start at 0, so any index left unassigned reads back as 0.
    ''' </summary>
    Private _Pss1_serra As Single = 0
    Private _Pss2_serra As Single = 0
    Private _Pss3_serra As Single = 0
    Private _Pss4_serra As Single = 0
    Private _Pss5_serra As Single = 0
    Private _Pss6_serra As Single = 0
    Private _Pss7_serra As Single = 0
    Private _Pss8_serra As Single = 0
    Private _Pss9_serra As Single = 0
    Private _Pss10_serra As Single = 0
    Private _Pss11_serra As Single = 0
    Private _Pss12_serra As Single = 0

    ''' <summary>
    ''' The two Superficie_serr values and the Uf1/Ug1 and Uf2/Ug2 pairs are stored independently.
    ''' Nothing here relates a 1 variant to its 2 variant.
    ''' </summary>
    Private _Superficie_serr1 As Single = 0
    Private _Superficie_serr2 As Single = 0
    Private _Hts As Single = 0
    Private _Uf1 As Single = 0
    Private _Ug1 As Single = 0
    Private _Uf2 As Single = 0
    Private _Ug2 As Single = 0
    Private _SupBalcone As Single = 0
    Private _ExpBalcone As String = ""

    ''' <summary>
    ''' Superficie_totale1 and Superficie_totale2 are stored values, not sums of other fields. They
    ''' change only when their own setters are called.
    ''' </summary>
    Private _Superficie_totale1 As Single = 0
    Private _Superficie_totale2 As Single = 0
    Private _Volume_serra As Single = 0
    Private _Superficie_orizz_serra_ext As Single = 0
    Private _U_orizz_serra_ext As Single = 0
    Private _Alfa_orizz_serra_ext As Single = 0

#Region "Proprieà serra risc"
    ''' <summary>
    ''' id has no uniqueness check, so two instances can carry the same value.
    ''' </summary>
    Public Property id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
    ''' <summary>
    ''' Assigning through this setter replaces the instance created by the field initialiser. The
    ''' new value is stored as given, not merged field by field into the old one.
    ''' </summary>
    Public Property telaio_risc_serra() As Telaio
        Get
            Return _telaio_risc_serra
        End Get
        Set(ByVal Value As Telaio)
            _telaio_risc_serra = Value
        End Set
    End Property


    Public Property fattore_solare_risc_serra() As Fattore_solare
        Get
            Return _fattore_solare_risc_serra
        End Get
        Set(ByVal Value As Fattore_solare)
            _fattore_solare_risc_serra = Value
        End Set
    End Property

    ''' <summary>
    ''' Like every property in this class, the getter returns the backing field unchanged and the
    ''' setter overwrites it without a range check. Negative, infinite or NaN values are kept as
    ''' given.
    ''' </summary>
    Public Property U_opaco_risc_serra() As Single
        Get
            Return _U_opaco_risc_serra
        End Get
        Set(ByVal Value As Single)
            _U_opaco_risc_serra = Value
        End Set
    End Property
    ''' <summary>
    ''' U_opaco_risc_serra2 is a second, independent value. Setting one of the pair leaves the other
    ''' unchanged.
    ''' </summary>
    Public Property U_opaco_risc_serra2() As Single
        Get
            Return _U_opaco_risc_serra2
        End Get
        Set(ByVal Value As Single)
            _U_opaco_risc_serra2 = Value
        End Set
    End Property
    Public Property Sup_opaco_risc_serra() As Single
        Get
            Return _Sup_opaco_risc_serra
        End Get
        Set(ByVal Value As Single)
            _Sup_opaco_risc_serra = Value
        End Set
    End Property


    ''' <summary>
    ''' Any text is accepted here, because no set of allowed values is enforced. Code that compares
    ''' this value elsewhere sees the exact text stored, including case and surrounding spaces.
    ''' </summary>
    Public Property Esposizione_opaco_risc_serra() As String
        Get
            Return _Esposizione_opaco_risc_serra
        End Get
        Set(ByVal Value As String)
            _Esposizione_opaco_risc_serra = Value
        End Set
    End Property

    Public Property Gradazione_risc_serra() As String
        Get
            Return _Gradazione_risc_serra
        End Get
        Set(ByVal Value As String)
            _Gradazione_risc_serra = Value
        End Set
    End Property
    Public Property Gradazione_risc_serra2() As String
        Get
            Return _Gradazione_risc_serra2
        End Get
        Set(ByVal Value As String)
            _Gradazione_risc_serra2 = Value
        End Set
    End Property

    ''' <summary>
    ''' SupW_tot_risc_serra is stored as given. It is not recalculated when Sf_tr_risc_serra,
    ''' Sg_tr_risc_serra or Perimetro_vetro_risc_serra change.
    ''' </summary>
    Public Property SupW_tot_risc_serra() As Single
        Get
            Return _SupW_tot_risc_serra
        End Get
        Set(ByVal Value As Single)
            _SupW_tot_risc_serra = Value
        End Set
    End Property

    Public Property Perimetro_vetro_risc_serra() As Single
        Get
            Return _Perimetro_vetro_risc_serra
        End Get
        Set(ByVal Value As Single)
            _Perimetro_vetro_risc_serra = Value
        End Set
    End Property
    Public Property Sf_tr_risc_serra() As Single
        Get
            Return _Sf_tr_risc_serra
        End Get
        Set(ByVal Value As Single)
            _Sf_tr_risc_serra = Value
        End Set
    End Property
    Public Property Sg_tr_risc_serra() As Single
        Get
            Return _Sg_tr_risc_serra
        End Get
        Set(ByVal Value As Single)
            _Sg_tr_risc_serra = Value
        End Set
    End Property
    Public Property g_tr_risc_serra() As Single
        Get
            Return _g_tr_risc_serra
        End Get
        Set(ByVal Value As Single)
            _g_tr_risc_serra = Value
        End Set
    End Property
    Public Property PSI_tr_risc_serra() As Single
        Get
            Return _PSI_tr_risc_serra
        End Get
        Set(ByVal Value As Single)
            _PSI_tr_risc_serra = Value
        End Set
    End Property

    ''' <summary>
    ''' This value is separate from Uw_tr_serra_ext in the next region, and the two are never
    ''' synchronised by the class.
    ''' </summary>
    Public Property Uw_serra_ext() As Single
        Get
            Return _Uw_serra_ext
        End Get
        Set(ByVal Value As Single)
            _Uw_serra_ext = Value
        End Set
    End Property

#End Region

#Region "Proprieà serra estiva"

        ''' <summary>
        ''' The second Telaio and Fattore_solare pair has its own backing fields. Assigning this
        ''' pair does not touch the fields behind telaio_risc_serra and fattore_solare_risc_serra.
        ''' </summary>
        Public Property telaio_serra_ext() As Telaio
            Get
                Return _telaio_serra_ext
            End Get
            Set(ByVal Value As Telaio)
                _telaio_serra_ext = Value
            End Set
        End Property

        Public Property fattore_solare_serra_ext() As Fattore_solare
            Get
                Return _fattore_solare_serra_ext
            End Get
            Set(ByVal Value As Fattore_solare)
                _fattore_solare_serra_ext = Value
            End Set
        End Property

        Public Property U_opaco_serra_ext() As Single
            Get
                Return _U_opaco_serra_ext
            End Get
            Set(ByVal Value As Single)
                _U_opaco_serra_ext = Value
            End Set
        End Property

        ''' <summary>
        ''' The three surface and label pairs follow the same pass-through pattern. An unused slot
        ''' simply stays at 0 and an empty string.
        ''' </summary>
        Public Property Sup_serra_ext_1() As Single
            Get
                Return _Sup_serra_ext_1
            End Get
            Set(ByVal Value As Single)
                _Sup_serra_ext_1 = Value
            End Set
        End Property
        Public Property esposizione_1() As String
            Get
                Return _esposizione_1
            End Get
            Set(ByVal Value As String)
                _esposizione_1 = Value
            End Set
        End Property

        Public Property Sup_serra_ext_2() As Single
            Get
                Return _Sup_serra_ext_2
            End Get
            Set(ByVal Value As Single)
                _Sup_serra_ext_2 = Value
            End Set
        End Property
        Public Property esposizione_2() As String
            Get
                Return _esposizione_2
            End Get
            Set(ByVal Value As String)
                _esposizione_2 = Value
            End Set
        End Property

        Public Property Sup_serra_ext_3() As Single
            Get
                Return _Sup_serra_ext_3
            End Get
            Set(ByVal Value As Single)
                _Sup_serra_ext_3 = Value
            End Set
        End Property
        Public Property esposizione_3() As String
            Get
                Return _esposizione_3
            End Get
            Set(ByVal Value As String)
                _esposizione_3 = Value
            End Set
        End Property

        Public Property gradazione_finitura_serra_ext() As String
            Get
                Return _gradazione_finitura_serra_ext
            End Get
            Set(ByVal Value As String)
                _gradazione_finitura_serra_ext = Value
            End Set
        End Property
        ''' <summary>
        ''' SupW_tot_serra_ext is not derived from Sf_tr_serra_ext, Sg_tr_serra_ext or
        ''' Perimetro_vetri_serra_ext. Each of them keeps its own assigned value.
        ''' </summary>
        Public Property SupW_tot_serra_ext() As Single
            Get
                Return _SupW_tot_serra_ext
            End Get
            Set(ByVal Value As Single)
                _SupW_tot_serra_ext = Value
            End Set
        End Property

        Public Property Perimetro_vetri_serra_ext() As Single
            Get
                Return _Perimetro_vetri_serra_ext
            End Get
            Set(ByVal Value As Single)
                _Perimetro_vetri_serra_ext = Value
            End Set
        End Property
        Public Property Sf_tr_serra_ext() As Single
            Get
                Return _Sf_tr_serra_ext
            End Get
            Set(ByVal Value As Single)
                _Sf_tr_serra_ext = Value
            End Set
        End Property
        Public Property Sg_tr_serra_ext() As Single
            Get
                Return _Sg_tr_serra_ext
            End Get
            Set(ByVal Value As Single)
                _Sg_tr_serra_ext = Value
            End Set
        End Property
        Public Property g_tr_serra_ext() As Single
            Get
                Return _g_tr_serra_ext
            End Get
            Set(ByVal Value As Single)
                _g_tr_serra_ext = Value
            End Set
        End Property
        Public Property PSI_tr_serra_ext() As Single
            Get
                Return _PSI_tr_serra_ext
            End Get
            Set(ByVal Value As Single)
                _PSI_tr_serra_ext = Value
            End Set
        End Property

    ''' <summary>
    ''' This property is indented differently from its neighbours but still sits inside the region.
    ''' Region markers only group code in the editor and do not affect compilation or behaviour.
    ''' </summary>
    Public Property Uw_tr_serra_ext() As Single
        Get
            Return _Uw_tr_serra_ext
        End Get
        Set(ByVal Value As Single)
            _Uw_tr_serra_ext = Value
        End Set
    End Property


#End Region

    ''' <summary>
    ''' Each PsEs property maps one to one to the field with the same number. The numbering runs
    ''' from 1 to 12, with no index 0.
    ''' </summary>
    Public Property PsEs1_serra() As Single
        Get
            Return _PsEs1_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs1_serra = Value
        End Set
    End Property
    Public Property PsEs2_serra() As Single
        Get
            Return _PsEs2_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs2_serra = Value
        End Set
    End Property
    Public Property PsEs3_serra() As Single
        Get
            Return _PsEs3_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs3_serra = Value
        End Set
    End Property
    Public Property PsEs4_serra() As Single
        Get
            Return _PsEs4_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs4_serra = Value
        End Set
    End Property
    Public Property PsEs5_serra() As Single
        Get
            Return _PsEs5_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs5_serra = Value
        End Set
    End Property
    Public Property PsEs6_serra() As Single
        Get
            Return _PsEs6_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs6_serra = Value
        End Set
    End Property
    Public Property PsEs7_serra() As Single
        Get
            Return _PsEs7_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs7_serra = Value
        End Set
    End Property
    Public Property PsEs8_serra() As Single
        Get
            Return _PsEs8_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs8_serra = Value
        End Set
    End Property
    Public Property PsEs9_serra() As Single
        Get
            Return _PsEs9_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs9_serra = Value
        End Set
    End Property
    Public Property PsEs10_serra() As Single
        Get
            Return _PsEs10_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs10_serra = Value
        End Set
    End Property
    Public Property PsEs11_serra() As Single
        Get
            Return _PsEs11_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs11_serra = Value
        End Set
    End Property
    Public Property PsEs12_serra() As Single
        Get
            Return _PsEs12_serra
        End Get
        Set(ByVal Value As Single)
            _PsEs12_serra = Value
        End Set
    End Property

    ''' <summary>
    ''' The Pss properties mirror the PsEs ones but use their own twelve fields. Writing PsEs3_serra
    ''' does not change Pss3_serra or any other value.
    ''' </summary>
    Public Property Pss1_serra() As Single
        Get
            Return _Pss1_serra
        End Get
        Set(ByVal Value As Single)
            _Pss1_serra = Value
        End Set
    End Property
    Public Property Pss2_serra() As Single
        Get
            Return _Pss2_serra
        End Get
        Set(ByVal Value As Single)
            _Pss2_serra = Value
        End Set
    End Property
    Public Property Pss3_serra() As Single
        Get
            Return _Pss3_serra
        End Get
        Set(ByVal Value As Single)
            _Pss3_serra = Value
        End Set
    End Property
    Public Property Pss4_serra() As Single
        Get
            Return _Pss4_serra
        End Get
        Set(ByVal Value As Single)
            _Pss4_serra = Value
        End Set
    End Property
    Public Property Pss5_serra() As Single
        Get
            Return _Pss5_serra
        End Get
        Set(ByVal Value As Single)
            _Pss5_serra = Value
        End Set
    End Property
    Public Property Pss6_serra() As Single
        Get
            Return _Pss6_serra
        End Get
        Set(ByVal Value As Single)
            _Pss6_serra = Value
        End Set
    End Property
    Public Property Pss7_serra() As Single
        Get
            Return _Pss7_serra
        End Get
        Set(ByVal Value As Single)
            _Pss7_serra = Value
        End Set
    End Property
    Public Property Pss8_serra() As Single
        Get
            Return _Pss8_serra
        End Get
        Set(ByVal Value As Single)
            _Pss8_serra = Value
        End Set
    End Property
    Public Property Pss9_serra() As Single
        Get
            Return _Pss9_serra
        End Get
        Set(ByVal Value As Single)
            _Pss9_serra = Value
        End Set
    End Property
    Public Property Pss10_serra() As Single
        Get
            Return _Pss10_serra
        End Get
        Set(ByVal Value As Single)
            _Pss10_serra = Value
        End Set
    End Property
    Public Property Pss11_serra() As Single
        Get
            Return _Pss11_serra
        End Get
        Set(ByVal Value As Single)
            _Pss11_serra = Value
        End Set
    End Property
    Public Property Pss12_serra() As Single
        Get
            Return _Pss12_serra
        End Get
        Set(ByVal Value As Single)
            _Pss12_serra = Value
        End Set
    End Property


    ''' <summary>
    ''' Both surfaces accept any Single, including negatives, because the setters do no range check.
    ''' </summary>
    Public Property Superficie_serr1() As Single
        Get
            Return _Superficie_serr1
        End Get
        Set(ByVal Value As Single)
            _Superficie_serr1 = Value
        End Set
    End Property
    Public Property Superficie_serr2() As Single
        Get
            Return _Superficie_serr2
        End Get
        Set(ByVal Value As Single)
            _Superficie_serr2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hts is a single stored number with no link to Volume_serra or to any surface field.
    ''' </summary>
    Public Property Hts() As Single
        Get
            Return _Hts
        End Get
        Set(ByVal Value As Single)
            _Hts = Value
        End Set
    End Property


    ''' <summary>
    ''' Uf1, Ug1, Uf2 and Ug2 are four separate values, and nothing in this class combines them into
    ''' another value.
    ''' </summary>
    Public Property Uf1() As Single
        Get
            Return _Uf1
        End Get
        Set(ByVal Value As Single)
            _Uf1 = Value
        End Set
    End Property
    Public Property Ug1() As Single
        Get
            Return _Ug1
        End Get
        Set(ByVal Value As Single)
            _Ug1 = Value
        End Set
    End Property
    Public Property Uf2() As Single
        Get
            Return _Uf2
        End Get
        Set(ByVal Value As Single)
            _Uf2 = Value
        End Set
    End Property
    Public Property Ug2() As Single
        Get
            Return _Ug2
        End Get
        Set(ByVal Value As Single)
            _Ug2 = Value
        End Set
    End Property

    ''' <summary>
    ''' SupBalcone and ExpBalcone are a numeric value and a text value kept side by side. Clearing
    ''' one does not clear the other.
    ''' </summary>
    Public Property SupBalcone() As Single
        Get
            Return _SupBalcone
        End Get
        Set(ByVal Value As Single)
            _SupBalcone = Value
        End Set
    End Property

    Public Property ExpBalcone() As String
        Get
            Return _ExpBalcone
        End Get
        Set(ByVal Value As String)
            _ExpBalcone = Value
        End Set
    End Property

    Public Property Superficie_totale1() As Single
        Get
            Return _Superficie_totale1
        End Get
        Set(ByVal Value As Single)
            _Superficie_totale1 = Value
        End Set
    End Property

    Public Property Superficie_totale2() As Single
        Get
            Return _Superficie_totale2
        End Get
        Set(ByVal Value As Single)
            _Superficie_totale2 = Value
        End Set
    End Property


    ''' <summary>
    ''' Volume_serra is stored, not derived from the surfaces or Hts. A caller that changes those
    ''' values must update it separately if it depends on them.
    ''' </summary>
    Public Property Volume_serra() As Single
        Get
            Return _Volume_serra
        End Get
        Set(ByVal Value As Single)
            _Volume_serra = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the rest of the record, the last three values default to 0 and are overwritten without
    ''' checks.
    ''' </summary>
    Public Property Superficie_orizz_serra_ext() As Single
        Get
            Return _Superficie_orizz_serra_ext
        End Get
        Set(ByVal Value As Single)
            _Superficie_orizz_serra_ext = Value
        End Set
    End Property
    Public Property U_orizz_serra_ext() As Single
        Get
            Return _U_orizz_serra_ext
        End Get
        Set(ByVal Value As Single)
            _U_orizz_serra_ext = Value
        End Set
    End Property
    ''' <summary>
    ''' Alfa_orizz_serra_ext has no range limit, so any Single, including values below 0 or above 1,
    ''' is stored as given.
    ''' </summary>
    Public Property Alfa_orizz_serra_ext() As Single
        Get
            Return _Alfa_orizz_serra_ext
        End Get
        Set(ByVal Value As Single)
            _Alfa_orizz_serra_ext = Value
        End Set
    End Property

End Class
