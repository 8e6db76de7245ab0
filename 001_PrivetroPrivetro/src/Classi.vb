''' <summary>
''' Holds the data of a technical report as plain fields grouped by numbered sections, plus two
''' small record types and a keyed collection for each of them. RelazioneTecnica keeps one private
''' field per report item. Most are Strings set to an empty string and a few are Booleans set to
''' False, and each is exposed through a property that reads and writes it with no checks.
''' Verifica_igrometrica and Verifica_trasmittanza are flat records with an Integer id and String
''' columns. Verifiche_igrometriche and Verifiche_trasmittanze store those records in a SortedList
''' keyed by id, give an id to any record that arrives with id 0, and allow lookup and removal by id
''' or by sorted position. Each collection's counter for assigned ids only moves up, so an assigned
''' id is never handed out twice by the same instance.
''' </summary>
Public Class RelazioneTecnica

#Region "Dichiarazione Variabili"
    'Sezione 1: Dichiarazione ai sensi dell'art.28, Legge 10/1991 e del DPR n.412/93, 
    'recante norme per il contenimento dei consumi energetici 
    Private __1a As String = ""
    ''' <summary>
    ''' Every String field starts as an empty string rather than Nothing, so a new report returns ""
    ''' from each getter until a setter assigns something else. Assigning Nothing is accepted and
    ''' stored as is.
    ''' </summary>
    Private __id_comune As String = ""
    Private __1c As String = ""
    Private __1d As String = ""
    Private __1e As String = ""
    Private __1ebis As String = ""
    Private __1g As String = ""
    Private __1h As String = ""
    Private __1i As String = ""
    Private __1j As String = ""
    ''' <summary>
    ''' __1k and __2a to __2c are the only Booleans in this first block. They start False, so an
    ''' unset flag reads the same as one explicitly set to False.
    ''' </summary>
    Private __1k As Boolean = False
    Private __2a As Boolean = False
    Private __2b As Boolean = False
    Private __2c As Boolean = False
    ''' <summary>
    ''' __id_province and the other fields named __id_ hold Strings like their neighbours, and this
    ''' class does no lookup or check on their content.
    ''' </summary>
    Private __id_province As String = ""
    Private __4b As String = ""
    Private __4c As String = ""
    Private __id_ambienti_riscaldati As String = ""
    Private __4e As String = ""
    Private __4f As String = ""
    'Sezione 5: Dati relativi all'involucro edilizio
    Private __5_1_aa As String = ""
    ''' <summary>
    ''' Section 5 fields follow a letter-pair suffix pattern (aa to ai, ba to bi, and so on). Only
    ''' the shared name links a field to its property, so a rename must change both.
    ''' </summary>
    Private __5_1_ab As String = ""
    Private __5_1_ac As String = ""
    Private __5_1_ad As String = ""
    Private __5_1_ae As String = ""
    Private __5_1_af As String = ""
    Private __5_1_ag As String = ""
    Private __5_1_ah As String = ""
    Private __5_1_ai As String = ""
    Private __5_1_ba As String = ""
    Private __5_1_bb As String = ""
    Private __5_1_bc As String = ""
    Private __5_1_bd As String = ""
    Private __5_1_be As String = ""
    Private __5_1_bf As String = ""
    Private __5_1_bg As String = ""
    Private __5_1_bh As String = ""
    Private __5_1_bi As String = ""
    ''' <summary>
    ''' __5_1_ca and __5_1_cb are Booleans among String fields, so code that fills section 5 from
    ''' text must convert these two separately.
    ''' </summary>
    Private __5_1_ca As Boolean = False
    Private __5_1_cb As Boolean = False
    Private __5_1_cc As String = ""
    Private __5_1_cd As String = ""
    Private __5_1_ce As String = ""
    Private __5_1_cf As String = ""
    Private __5_1_cg As String = ""
    Private __5_1_ch As String = ""
    Private __5_1_ci As String = ""
    Private __5_1_da As String = ""
    Private __5_1_db As String = ""
    Private __5_1_ea As String = ""
    Private __5_1_eb As String = ""
    Private __5_1_ec As String = ""
    Private __5_1_fa As String = ""
    Private __5_1_ga As String = ""
    Private __5_1_ha As String = ""
    Private __5_1_hb As String = ""
    Private __5_1_hc As String = ""
    Private __5_1_ia As String = ""
    Private __5_1_ib As String = ""
    Private __5_1_ic As String = ""
    Private __5_1_id As String = ""
    Private __5_1_ie As String = ""
    Private __5_1_ja As String = ""
    Private __5_1_ka As String = ""
    Private __5_2_a As String = ""
    Private __5_2_b As String = ""
    Private __5_2_c As String = ""
    Private __5_3_a As String = ""
    'Sezione 6. Impianti termici per la climatizzazion invernale
    Private __6_aa As String = ""
    Private __6_ab As String = ""
    Private __6_ac As String = ""
    Private __6_ad As String = ""
    Private __6_ae As String = ""
    Private __6_af As String = ""
    ''' <summary>
    ''' __id_impianti_riscaldamento sits between the 6_a and 6_b groups and, like the other id
    ''' fields, holds text with no check.
    ''' </summary>
    Private __id_impianti_riscaldamento As String = ""
    Private __6_ba As String = ""
    ''' <summary>
    ''' After __6_ba the next field is __6_be; there are no __6_bb to __6_bd members, so code that
    ''' walks this section by name must not expect them.
    ''' </summary>
    Private __6_be As String = ""
    Private __6_ca As String = ""
    Private __6_cb As String = ""
    Private __6_cc As String = ""
    Private __6_cd As String = ""
    Private __6_ce As String = ""
    Private __6_da As String = ""
    Private __6_ea As String = ""
    Private __6_eb As String = ""
    Private __6_ec As String = ""
    Private __6_fa As String = ""
    Private __6_ga As String = ""
    'Sezione 7. RISPONDENZA AL DIMENSIONAMENTO DI LEGGE RELATIVA ALL'INTERO IMPIANTO TERMICO
    Private __7a As String = ""
    'Sezione 8. RENDIMENTO DI GENERAZIONE RELATIVI ALL'INTERO IMPIANTO TERMICO
    Private __8a As String = ""
    'Sezione 9 CARATTERISTICHE DIMENSIONALI, TERMICHE ED EMISSIVE PER IL DIMENSIONAMENTO DEL SISTEMA E DELLA RETE DI DISTRIBUZIONE
    Private __9a As String = ""
    ''' <summary>
    ''' __9b to __9g, like __9a, are Strings, so any arithmetic on section 9 values needs a parse in
    ''' the caller.
    ''' </summary>
    Private __9b As String = ""
    Private __9c As String = ""
    Private __9d As String = ""
    Private __9e As String = ""
    Private __9f As String = ""
    Private __9g As String = ""
    'Sezione 10. Legionella
    Private __10a As String = ""
    ''' <summary>
    ''' Section 10 fields run from __10a to __10e and follow the same empty-string default as the
    ''' rest.
    ''' </summary>
    Private __10b As String = ""
    Private __10c As String = ""
    Private __10d As String = ""
    Private __10e As String = ""
#End Region

#Region "getset"

    ''' <summary>
    ''' Every property in this region is a plain pass-through. The getter returns the backing field
    ''' and the setter stores the value unchanged, with no validation, trimming or conversion, so
    ''' any parsing or formatting is left to the code that reads and writes them.
    ''' </summary>
    Public Property _1a() As String
        Get
            Return Me.__1a
        End Get
        Set(ByVal value As String)
            Me.__1a = value
        End Set
    End Property

    ''' <summary>
    ''' Each property name is its field's name with one leading underscore removed. Nothing else
    ''' ties the pair together, so they must be kept in step.
    ''' </summary>
    Public Property _id_comune() As String
        Get
            Return Me.__id_comune
        End Get
        Set(ByVal value As String)
            Me.__id_comune = value
        End Set
    End Property

    Public Property _1c() As String
        Get
            Return Me.__1c
        End Get
        Set(ByVal value As String)
            Me.__1c = value
        End Set
    End Property

    Public Property _1d() As String
        Get
            Return Me.__1d
        End Get
        Set(ByVal value As String)
            Me.__1d = value
        End Set
    End Property

    Public Property _1e() As String
        Get
            Return Me.__1e
        End Get
        Set(ByVal value As String)
            Me.__1e = value
        End Set
    End Property

    Public Property _1ebis() As String
        Get
            Return Me.__1ebis
        End Get
        Set(ByVal value As String)
            Me.__1ebis = value
        End Set
    End Property

    Public Property _1g() As String
        Get
            Return Me.__1g
        End Get
        Set(ByVal value As String)
            Me.__1g = value
        End Set
    End Property

    Public Property _1h() As String
        Get
            Return Me.__1h
        End Get
        Set(ByVal value As String)
            Me.__1h = value
        End Set
    End Property

    Public Property _1i() As String
        Get
            Return Me.__1i
        End Get
        Set(ByVal value As String)
            Me.__1i = value
        End Set
    End Property

    Public Property _1j() As String
        Get
            Return Me.__1j
        End Get
        Set(ByVal value As String)
            Me.__1j = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean properties such as this one and _2a to _2c return False until set, which is the same
    ''' value as an explicit False.
    ''' </summary>
    Public Property _1k() As Boolean
        Get
            Return Me.__1k
        End Get
        Set(ByVal value As Boolean)
            Me.__1k = value
        End Set
    End Property

    Public Property _2a() As Boolean
        Get
            Return Me.__2a
        End Get
        Set(ByVal value As Boolean)
            Me.__2a = value
        End Set
    End Property

    Public Property _2b() As Boolean
        Get
            Return Me.__2b
        End Get
        Set(ByVal value As Boolean)
            Me.__2b = value
        End Set
    End Property

    Public Property _2c() As Boolean
        Get
            Return Me.__2c
        End Get
        Set(ByVal value As Boolean)
            Me.__2c = value
        End Set
    End Property

    ''' <summary>
    ''' An empty result here means the value was never set or was set to empty, and the class cannot
    ''' tell which.
    ''' </summary>
    Public Property _id_province() As String
        Get
            Return Me.__id_province
        End Get
        Set(ByVal value As String)
            Me.__id_province = value
        End Set
    End Property

    Public Property _4b() As String
        Get
            Return Me.__4b
        End Get
        Set(ByVal value As String)
            Me.__4b = value
        End Set
    End Property

    Public Property _4c() As String
        Get
            Return Me.__4c
        End Get
        Set(ByVal value As String)
            Me.__4c = value
        End Set
    End Property

    ''' <summary>
    ''' _id_ambienti_riscaldati is stored as text, so a numeric key must be formatted by the caller
    ''' before the set and parsed after the get.
    ''' </summary>
    Public Property _id_ambienti_riscaldati() As String
        Get
            Return Me.__id_ambienti_riscaldati
        End Get
        Set(ByVal value As String)
            Me.__id_ambienti_riscaldati = value
        End Set
    End Property

    Public Property _4e() As String
        Get
            Return Me.__4e
        End Get
        Set(ByVal value As String)
            Me.__4e = value
        End Set
    End Property

    Public Property _4f() As String
        Get
            Return Me.__4f
        End Get
        Set(ByVal value As String)
            Me.__4f = value
        End Set
    End Property

    'Sezione 5: Dati relativi all'involucro edilizio
    Public Property _5_1_aa() As String
        Get
            Return Me.__5_1_aa
        End Get
        Set(ByVal value As String)
            Me.__5_1_aa = value
        End Set
    End Property

    Public Property _5_1_ab() As String
        Get
            Return Me.__5_1_ab
        End Get
        Set(ByVal value As String)
            Me.__5_1_ab = value
        End Set
    End Property

    Public Property _5_1_ac() As String
        Get
            Return Me.__5_1_ac
        End Get
        Set(ByVal value As String)
            Me.__5_1_ac = value
        End Set
    End Property

    Public Property _5_1_ad() As String
        Get
            Return Me.__5_1_ad
        End Get
        Set(ByVal value As String)
            Me.__5_1_ad = value
        End Set
    End Property

    Public Property _5_1_ae() As String
        Get
            Return Me.__5_1_ae
        End Get
        Set(ByVal value As String)
            Me.__5_1_ae = value
        End Set
    End Property

    Public Property _5_1_af() As String
        Get
            Return Me.__5_1_af
        End Get
        Set(ByVal value As String)
            Me.__5_1_af = value
        End Set
    End Property

    Public Property _5_1_ag() As String
        Get
            Return Me.__5_1_ag
        End Get
        Set(ByVal value As String)
            Me.__5_1_ag = value
        End Set
    End Property

    Public Property _5_1_ah() As String
        Get
            Return Me.__5_1_ah
        End Get
        Set(ByVal value As String)
            Me.__5_1_ah = value
        End Set
    End Property

    Public Property _5_1_ai() As String
        Get
            Return Me.__5_1_ai
        End Get
        Set(ByVal value As String)
            Me.__5_1_ai = value
        End Set
    End Property

    Public Property _5_1_ba() As String
        Get
            Return Me.__5_1_ba
        End Get
        Set(ByVal value As String)
            Me.__5_1_ba = value
        End Set
    End Property

    Public Property _5_1_bb() As String
        Get
            Return Me.__5_1_bb
        End Get
        Set(ByVal value As String)
            Me.__5_1_bb = value
        End Set
    End Property

    Public Property _5_1_bc() As String
        Get
            Return Me.__5_1_bc
        End Get
        Set(ByVal value As String)
            Me.__5_1_bc = value
        End Set
    End Property

    Public Property _5_1_bd() As String
        Get
            Return Me.__5_1_bd
        End Get
        Set(ByVal value As String)
            Me.__5_1_bd = value
        End Set
    End Property

    Public Property _5_1_be() As String
        Get
            Return Me.__5_1_be
        End Get
        Set(ByVal value As String)
            Me.__5_1_be = value
        End Set
    End Property

    Public Property _5_1_bf() As String
        Get
            Return Me.__5_1_bf
        End Get
        Set(ByVal value As String)
            Me.__5_1_bf = value
        End Set
    End Property

    Public Property _5_1_bg() As String
        Get
            Return Me.__5_1_bg
        End Get
        Set(ByVal value As String)
            Me.__5_1_bg = value
        End Set
    End Property

    Public Property _5_1_bh() As String
        Get
            Return Me.__5_1_bh
        End Get
        Set(ByVal value As String)
            Me.__5_1_bh = value
        End Set
    End Property

    Public Property _5_1_bi() As String
        Get
            Return Me.__5_1_bi
        End Get
        Set(ByVal value As String)
            Me.__5_1_bi = value
        End Set
    End Property

    ''' <summary>
    ''' _5_1_ca and _5_1_cb take Boolean values, unlike the String properties around them, so
    ''' callers must convert when filling them from text.
    ''' </summary>
    Public Property _5_1_ca() As Boolean
        Get
            Return Me.__5_1_ca
        End Get
        Set(ByVal value As Boolean)
            Me.__5_1_ca = value
        End Set
    End Property

    Public Property _5_1_cb() As Boolean
        Get
            Return Me.__5_1_cb
        End Get
        Set(ByVal value As Boolean)
            Me.__5_1_cb = value
        End Set
    End Property

    Public Property _5_1_cc() As String
        Get
            Return Me.__5_1_cc
        End Get
        Set(ByVal value As String)
            Me.__5_1_cc = value
        End Set
    End Property

    Public Property _5_1_cd() As String
        Get
            Return Me.__5_1_cd
        End Get
        Set(ByVal value As String)
            Me.__5_1_cd = value
        End Set
    End Property

    Public Property _5_1_ce() As String
        Get
            Return Me.__5_1_ce
        End Get
        Set(ByVal value As String)
            Me.__5_1_ce = value
        End Set
    End Property

    Public Property _5_1_cf() As String
        Get
            Return Me.__5_1_cf
        End Get
        Set(ByVal value As String)
            Me.__5_1_cf = value
        End Set
    End Property

    Public Property _5_1_cg() As String
        Get
            Return Me.__5_1_cg
        End Get
        Set(ByVal value As String)
            Me.__5_1_cg = value
        End Set
    End Property

    Public Property _5_1_ch() As String
        Get
            Return Me.__5_1_ch
        End Get
        Set(ByVal value As String)
            Me.__5_1_ch = value
        End Set
    End Property

    Public Property _5_1_ci() As String
        Get
            Return Me.__5_1_ci
        End Get
        Set(ByVal value As String)
            Me.__5_1_ci = value
        End Set
    End Property

    Public Property _5_1_da() As String
        Get
            Return Me.__5_1_da
        End Get
        Set(ByVal value As String)
            Me.__5_1_da = value
        End Set
    End Property

    Public Property _5_1_db() As String
        Get
            Return Me.__5_1_db
        End Get
        Set(ByVal value As String)
            Me.__5_1_db = value
        End Set
    End Property

    Public Property _5_1_ea() As String
        Get
            Return Me.__5_1_ea
        End Get
        Set(ByVal value As String)
            Me.__5_1_ea = value
        End Set
    End Property

    Public Property _5_1_eb() As String
        Get
            Return Me.__5_1_eb
        End Get
        Set(ByVal value As String)
            Me.__5_1_eb = value
        End Set
    End Property

    Public Property _5_1_ec() As String
        Get
            Return Me.__5_1_ec
        End Get
        Set(ByVal value As String)
            Me.__5_1_ec = value
        End Set
    End Property

    Public Property _5_1_fa() As String
        Get
            Return Me.__5_1_fa
        End Get
        Set(ByVal value As String)
            Me.__5_1_fa = value
        End Set
    End Property

    Public Property _5_1_ga() As String
        Get
            Return Me.__5_1_ga
        End Get
        Set(ByVal value As String)
            Me.__5_1_ga = value
        End Set
    End Property

    Public Property _5_1_ha() As String
        Get
            Return Me.__5_1_ha
        End Get
        Set(ByVal value As String)
            Me.__5_1_ha = value
        End Set
    End Property

    Public Property _5_1_hb() As String
        Get
            Return Me.__5_1_hb
        End Get
        Set(ByVal value As String)
            Me.__5_1_hb = value
        End Set
    End Property

    Public Property _5_1_hc() As String
        Get
            Return Me.__5_1_hc
        End Get
        Set(ByVal value As String)
            Me.__5_1_hc = value
        End Set
    End Property

    Public Property _5_1_ia() As String
        Get
            Return Me.__5_1_ia
        End Get
        Set(ByVal value As String)
            Me.__5_1_ia = value
        End Set
    End Property

    Public Property _5_1_ib() As String
        Get
            Return Me.__5_1_ib
        End Get
        Set(ByVal value As String)
            Me.__5_1_ib = value
        End Set
    End Property

    Public Property _5_1_ic() As String
        Get
            Return Me.__5_1_ic
        End Get
        Set(ByVal value As String)
            Me.__5_1_ic = value
        End Set
    End Property

    Public Property _5_1_id() As String
        Get
            Return Me.__5_1_id
        End Get
        Set(ByVal value As String)
            Me.__5_1_id = value
        End Set
    End Property

    Public Property _5_1_ie() As String
        Get
            Return Me.__5_1_ie
        End Get
        Set(ByVal value As String)
            Me.__5_1_ie = value
        End Set
    End Property

    Public Property _5_1_ja() As String
        Get
            Return Me.__5_1_ja
        End Get
        Set(ByVal value As String)
            Me.__5_1_ja = value
        End Set
    End Property

    Public Property _5_1_ka() As String
        Get
            Return Me.__5_1_ka
        End Get
        Set(ByVal value As String)
            Me.__5_1_ka = value
        End Set
    End Property

    Public Property _5_2_a() As String
        Get
            Return Me.__5_2_a
        End Get
        Set(ByVal value As String)
            Me.__5_2_a = value
        End Set
    End Property

    Public Property _5_2_b() As String
        Get
            Return Me.__5_2_b
        End Get
        Set(ByVal value As String)
            Me.__5_2_b = value
        End Set
    End Property

    Public Property _5_2_c() As String
        Get
            Return Me.__5_2_c
        End Get
        Set(ByVal value As String)
            Me.__5_2_c = value
        End Set
    End Property

    Public Property _5_3_a() As String
        Get
            Return Me.__5_3_a
        End Get
        Set(ByVal value As String)
            Me.__5_3_a = value
        End Set
    End Property

    'Sezione 6. Impianti termici per la climatizzazion invernale
    Public Property _6_aa() As String
        Get
            Return Me.__6_aa
        End Get
        Set(ByVal value As String)
            Me.__6_aa = value
        End Set
    End Property

    Public Property _6_ab() As String
        Get
            Return Me.__6_ab
        End Get
        Set(ByVal value As String)
            Me.__6_ab = value
        End Set
    End Property

    Public Property _6_ac() As String
        Get
            Return Me.__6_ac
        End Get
        Set(ByVal value As String)
            Me.__6_ac = value
        End Set
    End Property

    Public Property _6_ad() As String
        Get
            Return Me.__6_ad
        End Get
        Set(ByVal value As String)
            Me.__6_ad = value
        End Set
    End Property

    Public Property _6_ae() As String
        Get
            Return Me.__6_ae
        End Get
        Set(ByVal value As String)
            Me.__6_ae = value
        End Set
    End Property

    Public Property _6_af() As String
        Get
            Return Me.__6_af
        End Get
        Set(ByVal value As String)
            Me.__6_af = value
        End Set
    End Property

    ''' <summary>
    ''' _id_impianti_riscaldamento is grouped with the section 6 properties and stores text
    ''' unchecked, like the other id properties.
    ''' </summary>
    Public Property _id_impianti_riscaldamento() As String
        Get
            Return Me.__id_impianti_riscaldamento
        End Get
        Set(ByVal value As String)
            Me.__id_impianti_riscaldamento = value
        End Set
    End Property

    Public Property _6_ba() As String
        Get
            Return Me.__6_ba
        End Get
        Set(ByVal value As String)
            Me.__6_ba = value
        End Set
    End Property

    ''' <summary>
    ''' _6_be follows _6_ba directly, because the class has no _6_bb to _6_bd properties.
    ''' </summary>
    Public Property _6_be() As String
        Get
            Return Me.__6_be
        End Get
        Set(ByVal value As String)
            Me.__6_be = value
        End Set
    End Property

    Public Property _6_ca() As String
        Get
            Return Me.__6_ca
        End Get
        Set(ByVal value As String)
            Me.__6_ca = value
        End Set
    End Property

    Public Property _6_cb() As String
        Get
            Return Me.__6_cb
        End Get
        Set(ByVal value As String)
            Me.__6_cb = value
        End Set
    End Property

    Public Property _6_cc() As String
        Get
            Return Me.__6_cc
        End Get
        Set(ByVal value As String)
            Me.__6_cc = value
        End Set
    End Property

    Public Property _6_cd() As String
        Get
            Return Me.__6_cd
        End Get
        Set(ByVal value As String)
            Me.__6_cd = value
        End Set
    End Property

    Public Property _6_ce() As String
        Get
            Return Me.__6_ce
        End Get
        Set(ByVal value As String)
            Me.__6_ce = value
        End Set
    End Property

    Public Property _6_da() As String
        Get
            Return Me.__6_da
        End Get
        Set(ByVal value As String)
            Me.__6_da = value
        End Set
    End Property

    Public Property _6_ea() As String
        Get
            Return Me.__6_ea
        End Get
        Set(ByVal value As String)
            Me.__6_ea = value
        End Set
    End Property

    Public Property _6_eb() As String
        Get
            Return Me.__6_eb
        End Get
        Set(ByVal value As String)
            Me.__6_eb = value
        End Set
    End Property

    Public Property _6_ec() As String
        Get
            Return Me.__6_ec
        End Get
        Set(ByVal value As String)
            Me.__6_ec = value
        End Set
    End Property

    Public Property _6_fa() As String
        Get
            Return Me.__6_fa
        End Get
        Set(ByVal value As String)
            Me.__6_fa = value
        End Set
    End Property

    Public Property _6_ga() As String
        Get
            Return Me.__6_ga
        End Get
        Set(ByVal value As String)
            Me.__6_ga = value
        End Set
    End Property

    'Sezione 7. RISPONDENZA AL DIMENSIONAMENTO DI LEGGE RELATIVA ALL'INTERO IMPIANTO TERMICO
    Public Property _7a() As String
        Get
            ' Sections 7 and 8 each have a single String member, _7a and _8a, with the same
            ' pass-through behaviour.
            Return Me.__7a
        End Get
        Set(ByVal value As String)
            Me.__7a = value
        End Set
    End Property

    'Sezione 8. RENDIMENTO DI GENERAZIONE RELATIVI ALL'INTERO IMPIANTO TERMICO
    Public Property _8a() As String
        Get
            Return Me.__8a
        End Get
        Set(ByVal value As String)
            Me.__8a = value
        End Set
    End Property

    'Sezione 9 CARATTERISTICHE DIMENSIONALI, TERMICHE ED EMISSIVE PER IL DIMENSIONAMENTO DEL SISTEMA E DELLA RETE DI DISTRIBUZIONE
    Public Property _9a() As String
        Get
            Return Me.__9a
        End Get
        Set(ByVal value As String)
            Me.__9a = value
        End Set
    End Property

    ''' <summary>
    ''' Section 9 values are Strings, so a caller doing arithmetic on them must parse first and
    ''' handle an empty string.
    ''' </summary>
    Public Property _9b() As String
        Get
            Return Me.__9b
        End Get
        Set(ByVal value As String)
            Me.__9b = value
        End Set
    End Property

    Public Property _9c() As String
        Get
            Return Me.__9c
        End Get
        Set(ByVal value As String)
            Me.__9c = value
        End Set
    End Property

    Public Property _9d() As String
        Get
            Return Me.__9d
        End Get
        Set(ByVal value As String)
            Me.__9d = value
        End Set
    End Property

    Public Property _9e() As String
        Get
            Return Me.__9e
        End Get
        Set(ByVal value As String)
            Me.__9e = value
        End Set
    End Property

    Public Property _9f() As String
        Get
            Return Me.__9f
        End Get
        Set(ByVal value As String)
            Me.__9f = value
        End Set
    End Property

    Public Property _9g() As String
        Get
            Return Me.__9g
        End Get
        Set(ByVal value As String)
            Me.__9g = value
        End Set
    End Property

    'Sezione 10. Legionella
    Public Property _10a() As String
        Get
            Return Me.__10a
        End Get
        Set(ByVal value As String)
            Me.__10a = value
        End Set
    End Property

    ''' <summary>
    ''' _10b to _10e complete section 10; as with every String member here, an unset value reads as
    ''' an empty string.
    ''' </summary>
    Public Property _10b() As String
        Get
            Return Me.__10b
        End Get
        Set(ByVal value As String)
            Me.__10b = value
        End Set
    End Property

    Public Property _10c() As String
        Get
            Return Me.__10c
        End Get
        Set(ByVal value As String)
            Me.__10c = value
        End Set
    End Property

    Public Property _10d() As String
        Get
            Return Me.__10d
        End Get
        Set(ByVal value As String)
            Me.__10d = value
        End Set
    End Property

    Public Property _10e() As String
        Get
            Return Me.__10e
        End Get
        Set(ByVal value As String)
            Me.__10e = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' One row for a Verifiche_igrometriche collection. Every column except id is text, so no check is
''' computed here and verifica holds whatever the caller writes.
''' </summary>
Public Class Verifica_igrometrica
    ''' <summary>
    ''' _id starts at 0, which Verifiche_igrometriche.Aggiungi reads as not yet numbered and
    ''' replaces with the next id from its counter.
    ''' </summary>
    Private _id As Integer
    Private _cod As String = ""
    Private _descrizione As String = ""
    Private _verifica_igrometrica As String = ""
    ''' <summary>
    ''' massa_superficiale and verifica are Strings, not numbers or flags, so comparison and
    ''' formatting are up to the caller.
    ''' </summary>
    Private _massa_superficiale As String = ""
    Private _verifica As String = ""

    ''' <summary>
    ''' Changing id after the record is in a collection does not move it. The SortedList keeps the
    ''' key the record was added under, so Trova and Elimina still need the old value.
    ''' </summary>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            Me._id = value
        End Set
    End Property

    Public Property cod() As String
        Get
            Return Me._cod
        End Get
        Set(ByVal value As String)
            Me._cod = value
        End Set
    End Property

    Public Property descrizione() As String
        Get
            Return Me._descrizione
        End Get
        Set(ByVal value As String)
            Me._descrizione = value
        End Set
    End Property

    Public Property verifica_igrometrica() As String
        Get
            Return Me._verifica_igrometrica
        End Get
        Set(ByVal value As String)
            Me._verifica_igrometrica = value
        End Set
    End Property

    Public Property massa_superficiale() As String
        Get
            Return Me._massa_superficiale
        End Get
        Set(ByVal value As String)
            Me._massa_superficiale = value
        End Set
    End Property

    Public Property verifica() As String
        Get
            Return Me._verifica
        End Get
        Set(ByVal value As String)
            Me._verifica = value
        End Set
    End Property

End Class

''' <summary>
''' Keyed store of Verifica_igrometrica records, addressed either by id or by position in ascending
''' id order.
''' </summary>
Public Class Verifiche_igrometriche

    ''' <summary>
    ''' Keys are boxed Integers, and SortedList keeps them in ascending order, so positions used by
    ''' TrovaIndice and EliminaIndice follow id order, not insertion order. Both branches of
    ''' Aggiungi add Integer keys, which keeps every key comparable with the others.
    ''' </summary>
    Private _items As New System.Collections.SortedList
    ''' <summary>
    ''' Holds the next id to hand out to a record added with id 0. It starts at 1, so an assigned id
    ''' is never 0, which would read as unnumbered again. Only Aggiungi changes it; removal and
    ''' Svuota leave it alone.
    ''' </summary>
    Private nextid As Integer = 1

    ''' <summary>
    ''' Current number of stored records. It drops on removal, so it cannot serve as the next id.
    ''' </summary>
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ''' <summary>
    ''' Adds a record, numbering it first when its id is 0. The record instance itself is stored, so
    ''' the caller's object carries the assigned id afterwards. SortedList.Add throws
    ''' ArgumentException when the key is already present; an explicit id matching a stored one
    ''' triggers this, and the record is then not added.
    ''' </summary>
    Public Sub Aggiungi(ByVal vi As Verifica_igrometrica)
        If vi.id = 0 Then
            Dim id As Integer
            ' nextid is advanced before the Add. Example: on a new collection, three records with
            ' id 0 get ids 1, 2 and 3, and nextid ends at 4.
            id = nextid
            nextid += 1
            _items.Add(id, vi)
            ' The SortedList indexer returns Object, so this assignment is resolved at run time;
            ' it writes the id into the same instance that was passed in as vi.
            _items(id).id = id
        Else
            ' An explicit id is used as the key unchanged. A negative id is accepted and sorts
            ' first, and Math.Max below then leaves nextid as it was, because id + 1 is at most 0.
            _items.Add(vi.id, vi)
            ' nextid stays past the highest explicit id. For example, add explicit 5, then
            ' explicit 2, and nextid is 6, so auto-numbered adds stay clear of existing keys.
            nextid = Math.Max(nextid, vi.id + 1)
        End If
    End Sub

    ''' <summary>
    ''' Looks up by id. SortedList returns Nothing for a key that is not present, so callers must
    ''' test the result before using it.
    ''' </summary>
    Public Function Trova(ByVal id As Integer) As Verifica_igrometrica
        Return _items(id)
    End Function

    ''' <summary>
    ''' The argument is a zero-based position in ascending id order, not an id. Example: with ids 2,
    ''' 5 and 9 stored, TrovaIndice(1) returns the record with id 5. A position below 0, or at or
    ''' past Totale, throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Function TrovaIndice(ByVal id As Integer) As Verifica_igrometrica
        Return _items.GetByIndex(id)
    End Function

    ''' <summary>
    ''' Removes by id; an id that is not present is ignored without error. Aggiungi never hands that
    ''' id out again, because nextid is not lowered.
    ''' </summary>
    Public Sub Elimina(ByVal id As Integer)
        _items.Remove(id)
    End Sub

    ''' <summary>
    ''' Removes by zero-based position in id order. Records after it shift down one place, so
    ''' positions read before a removal no longer match after it. An out-of-range position throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub EliminaIndice(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub

    ''' <summary>
    ''' Empties the collection but keeps nextid, so numbering continues. After three auto-numbered
    ''' adds and Svuota, the next record with id 0 gets 4.
    ''' </summary>
    Public Sub Svuota()
        _items.Clear()
    End Sub

End Class

''' <summary>
''' One row for a Verifiche_trasmittanze collection, shaped like Verifica_igrometrica but holding a
''' value and a limit. Nothing here compares them; verifica is set by the caller.
''' </summary>
Public Class Verifica_trasmittanza
    ''' <summary>
    ''' _id starts at 0, which Verifiche_trasmittanze.Aggiungi treats as a request for the next
    ''' assigned id.
    ''' </summary>
    Private _id As Integer
    Private _cod As String = ""
    Private _descrizione As String = ""
    ''' <summary>
    ''' trasmittanza and trasmittanza_limite are both Strings, so comparing them as numbers needs a
    ''' parse, and an empty default must be handled first.
    ''' </summary>
    Private _trasmittanza As String = ""
    Private _trasmittanza_limite As String = ""
    Private _verifica As String = ""

    ''' <summary>
    ''' As with Verifica_igrometrica, changing id after the record is stored leaves it under its
    ''' original key.
    ''' </summary>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            Me._id = value
        End Set
    End Property

    Public Property cod() As String
        Get
            Return Me._cod
        End Get
        Set(ByVal value As String)
            Me._cod = value
        End Set
    End Property

    Public Property descrizione() As String
        Get
            Return Me._descrizione
        End Get
        Set(ByVal value As String)
            Me._descrizione = value
        End Set
    End Property

    Public Property trasmittanza() As String
        Get
            Return Me._trasmittanza
        End Get
        Set(ByVal value As String)
            Me._trasmittanza = value
        End Set
    End Property

    Public Property trasmittanza_limite() As String
        Get
            Return Me._trasmittanza_limite
        End Get
        Set(ByVal value As String)
            Me._trasmittanza_limite = value
        End Set
    End Property

    Public Property verifica() As String
        Get
            Return Me._verifica
        End Get
        Set(ByVal value As String)
            Me._verifica = value
        End Set
    End Property

End Class

''' <summary>
''' Keyed store of Verifica_trasmittanza records, with the same id and position rules as
''' Verifiche_igrometriche.
''' </summary>
Public Class Verifiche_trasmittanze

    ''' <summary>
    ''' Ascending Integer keys make position 0 the smallest id present, not the first record added.
    ''' </summary>
    Private _items As New System.Collections.SortedList
    ''' <summary>
    ''' Counter for assigned ids, starting at 1 so that 0 stays free to mean unnumbered. It is never
    ''' lowered by removals or Svuota.
    ''' </summary>
    Private nextid As Integer = 1

    ''' <summary>
    ''' Counts records currently stored. After removals it can be well below the highest id in use.
    ''' </summary>
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ''' <summary>
    ''' A record with id 0 is numbered and stored; any other id is used as given. A duplicate id
    ''' makes SortedList.Add throw ArgumentException and leaves the collection and nextid unchanged.
    ''' </summary>
    Public Sub Aggiungi(ByVal vt As Verifica_trasmittanza)
        If vt.id = 0 Then
            Dim id As Integer
            ' Example: with explicit ids 3 and 7 already added, nextid is 8, so the next record
            ' with id 0 gets 8.
            id = nextid
            nextid += 1
            _items.Add(id, vt)
            ' Late-bound write through the Object returned by the indexer. It updates the same
            ' instance as vt, so the caller's reference shows the new id.
            _items(id).id = id
        Else
            ' Explicit ids skip the counter for the key itself; only the Math.Max below keeps
            ' later assigned ids above them.
            _items.Add(vt.id, vt)
            ' nextid stays past the highest explicit id, so a later auto-numbered add cannot hit
            ' an existing key.
            nextid = Math.Max(nextid, vt.id + 1)
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when no record has this id, rather than throwing.
    ''' </summary>
    Public Function Trova(ByVal id As Integer) As Verifica_trasmittanza
        Return _items(id)
    End Function

    ''' <summary>
    ''' Takes a zero-based position in ascending id order. Example: with ids 1, 4 and 6,
    ''' TrovaIndice(2) returns id 6, and TrovaIndice(3) throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Function TrovaIndice(ByVal id As Integer) As Verifica_trasmittanza
        Return _items.GetByIndex(id)
    End Function

    ''' <summary>
    ''' Removing a missing id does nothing. Removing a present one frees its key for an explicit add
    ''' only, since assigned ids keep rising.
    ''' </summary>
    Public Sub Elimina(ByVal id As Integer)
        _items.Remove(id)
    End Sub

    ''' <summary>
    ''' Removes by position. Later records move down one place, so a loop removing by ascending
    ''' position skips the record that moved into the freed slot.
    ''' </summary>
    Public Sub EliminaIndice(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub

    ''' <summary>
    ''' Clears all records but not nextid, so ids assigned after Svuota continue from where
    ''' numbering stopped.
    ''' </summary>
    Public Sub Svuota()
        _items.Clear()
    End Sub

End Class
