''' <summary>
''' Impianto_acs is a property bag of strings, Singles, Integers and Booleans with a Long id and no
''' logic of its own. Impianti_acs keeps such objects in a SortedList under Integer keys and hands
''' out ids through the nextid counter. Every add, with an explicit id or an auto id, raises the
''' counter past the id used, and neither removal nor Svuota lowers it, so auto ids keep rising.
''' Lookup and removal work either by key or by position in ascending key order.
''' </summary>
Public Class Impianto_acs
    ''' <summary>
    ''' The id is Long here, while the constructor argument and the collection keys are Integer.
    ''' Impianti_acs converts the id with CInt whenever it becomes a key.
    ''' </summary>
    Private _id As Long
    Private _sc1_tipo_impianto As String
    Private _sc1_versione As String
    Private _sc1_rendimento_sistema_generazione As Single
    Private _sc1t_solare_termico As Integer
    Private _sc1t_tipo_collettore As String
    Private _sc1t_inclinazione_orientamento As String
    Private _sc1t_superficie_captante As Single
    Private _sc1t_efficienza As Single
    Private _sc2_potenza_ausiliari As Single
    Private _sc2_rendimento_sistema_erogazione As Single
    Private _sc3_tipologia_sistema As String
    Private _sc3_tipo_distribuzione As String
    Private _sc3_potenza_ausiliari As Single
    Private _sc3_rendimento_distribuzione As Single
    Private _sc4_volume_accumulo As String
    Private _sc4_potenza_ausiliari As Single
    Private _sc5_rete_elettrica As Integer
    Private _sc5fv_fotovoltaico As Integer
    Private _sc5fv_tipo_celle As String
    Private _sc5fv_inclinazione_orientamento As String
    Private _sc5fv_superficie_captante As Single
    Private _sc5fv_efficienza As Single
    ''' <summary>
    ''' Every field, down to the two flags below, is only stored and returned. Nothing in the class
    ''' derives one value from another, so values that belong together must be kept consistent by
    ''' whoever sets them.
    ''' </summary>
    Private _combustibile_acs As Integer

    Private _Fr_ta As Single
    Private _Fr_UL As Single
    Private _a2 As Single

    ''' <summary>
    ''' Both flags start False, and nothing in this class reads them or changes other fields because
    ''' of them.
    ''' </summary>
    Private _personalizza_ST As Boolean
    Private _personalizza_FV As Boolean

    ''' <summary>
    ''' Only the id is set. Strings stay Nothing, numbers stay 0 and flags stay False until their
    ''' setters are called.
    ''' </summary>
    Public Sub New()
        _id = 0
    End Sub
    ''' <summary>
    ''' The Integer argument widens to the Long field without loss.
    ''' </summary>
    Sub New(ByVal id As Integer)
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
    Public Property sc1_tipo_impianto() As String
        Get
            Return _sc1_tipo_impianto
        End Get
        Set(ByVal value As String)
            _sc1_tipo_impianto = value
        End Set
    End Property
    Public Property sc1_versione() As String
        Get
            Return _sc1_versione
        End Get
        Set(ByVal value As String)
            _sc1_versione = value
        End Set
    End Property
    Public Property sc1_rendimento_sistema_generazione() As Single
        Get
            Return _sc1_rendimento_sistema_generazione
        End Get
        Set(ByVal value As Single)
            _sc1_rendimento_sistema_generazione = value
        End Set
    End Property
    Public Property sc1t_solare_termico() As Integer
        Get
            Return _sc1t_solare_termico
        End Get
        Set(ByVal value As Integer)
            _sc1t_solare_termico = value
        End Set
    End Property
    Public Property sc1t_tipo_collettore() As String
        Get
            Return _sc1t_tipo_collettore
        End Get
        Set(ByVal value As String)
            _sc1t_tipo_collettore = value
        End Set
    End Property
    Public Property sc1t_inclinazione_orientamento() As String
        Get
            Return _sc1t_inclinazione_orientamento
        End Get
        Set(ByVal value As String)
            _sc1t_inclinazione_orientamento = value
        End Set
    End Property
    Public Property sc1t_superficie_captante() As Single
        Get
            Return _sc1t_superficie_captante
        End Get
        Set(ByVal value As Single)
            _sc1t_superficie_captante = value
        End Set
    End Property
    Public Property sc1t_efficienza() As Single
        Get
            Return _sc1t_efficienza
        End Get
        Set(ByVal value As Single)
            _sc1t_efficienza = value
        End Set
    End Property
    Public Property sc2_potenza_ausiliari() As Single
        Get
            Return _sc2_potenza_ausiliari
        End Get
        Set(ByVal value As Single)
            _sc2_potenza_ausiliari = value
        End Set
    End Property
    Public Property sc2_rendimento_sistema_erogazione() As Single
        Get
            Return _sc2_rendimento_sistema_erogazione
        End Get
        Set(ByVal value As Single)
            _sc2_rendimento_sistema_erogazione = value
        End Set
    End Property
    Public Property sc3_tipologia_sistema() As String
        Get
            Return _sc3_tipologia_sistema
        End Get
        Set(ByVal value As String)
            _sc3_tipologia_sistema = value
        End Set
    End Property
    Public Property sc3_tipo_distribuzione() As String
        Get
            Return _sc3_tipo_distribuzione
        End Get
        Set(ByVal value As String)
            _sc3_tipo_distribuzione = value
        End Set
    End Property
    Public Property sc3_potenza_ausiliari() As Single
        Get
            Return _sc3_potenza_ausiliari
        End Get
        Set(ByVal value As Single)
            _sc3_potenza_ausiliari = value
        End Set
    End Property
    Public Property sc3_rendimento_distribuzione() As Single
        Get
            Return _sc3_rendimento_distribuzione
        End Get
        Set(ByVal value As Single)
            _sc3_rendimento_distribuzione = value
        End Set
    End Property
    Public Property sc4_volume_accumulo() As String
        Get
            Return _sc4_volume_accumulo
        End Get
        Set(ByVal value As String)
            _sc4_volume_accumulo = value
        End Set
    End Property
    Public Property sc4_potenza_ausiliari() As Single
        Get
            Return _sc4_potenza_ausiliari
        End Get
        Set(ByVal value As Single)
            _sc4_potenza_ausiliari = value
        End Set
    End Property
    Public Property sc5_rete_elettrica() As Integer
        Get
            Return _sc5_rete_elettrica
        End Get
        Set(ByVal value As Integer)
            _sc5_rete_elettrica = value
        End Set
    End Property
    Public Property sc5fv_fotovoltaico() As Integer
        Get
            Return _sc5fv_fotovoltaico
        End Get
        Set(ByVal value As Integer)
            _sc5fv_fotovoltaico = value
        End Set
    End Property
    Public Property sc5fv_tipo_celle() As String
        Get
            Return _sc5fv_tipo_celle
        End Get
        Set(ByVal value As String)
            _sc5fv_tipo_celle = value
        End Set
    End Property
    Public Property sc5fv_inclinazione_orientamento() As String
        Get
            Return _sc5fv_inclinazione_orientamento
        End Get
        Set(ByVal value As String)
            _sc5fv_inclinazione_orientamento = value
        End Set
    End Property
    Public Property sc5fv_superficie_captante() As Single
        Get
            Return _sc5fv_superficie_captante
        End Get
        Set(ByVal value As Single)
            _sc5fv_superficie_captante = value
        End Set
    End Property
    Public Property sc5fv_efficienza() As Single
        Get
            Return _sc5fv_efficienza
        End Get
        Set(ByVal value As Single)
            _sc5fv_efficienza = value
        End Set
    End Property

    Public Property combustibile_acs() As Integer
        Get
            Return _combustibile_acs
        End Get
        Set(ByVal value As Integer)
            _combustibile_acs = value
        End Set
    End Property

    Public Property Fr_ta() As Single
        Get
            Return _Fr_ta
        End Get
        Set(ByVal value As Single)
            _Fr_ta = value
        End Set
    End Property

    Public Property Fr_UL() As Single
        Get
            Return _Fr_UL
        End Get
        Set(ByVal value As Single)
            _Fr_UL = value
        End Set
    End Property

    Public Property a2() As Single
        Get
            Return _a2
        End Get
        Set(ByVal value As Single)
            _a2 = value
        End Set
    End Property


    Public Property Personalizza_ST() As Boolean
        Get
            Return _personalizza_ST
        End Get
        Set(ByVal value As Boolean)
            _personalizza_ST = value
        End Set
    End Property

    Public Property Personalizza_FV() As Boolean
        Get
            Return _personalizza_FV
        End Get
        Set(ByVal value As Boolean)
            _personalizza_FV = value
        End Set
    End Property

End Class
Public Class Impianti_acs
    ''' <summary>
    ''' Keys are always boxed Integer values. SortedList compares keys through their own CompareTo,
    ''' and an Int64 key beside Int32 keys would throw ArgumentException on comparison.
    ''' </summary>
    Private _items As SortedList
    ''' <summary>
    ''' Id given to the next system added with id 0. It starts at 1 and is moved past the ids
    ''' that are added.
    ''' </summary>
    Private nextid As Integer

    Public Sub New()
        _items = New SortedList
        nextid = 1
    End Sub

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Function Aggiungi(ByVal id As Integer) As Impianto_acs
        Dim a As New Impianto_acs(id)
        ' Add throws ArgumentException on a duplicate id before the next line runs, so a failed
        ' add leaves nextid unchanged.
        _items.Add(id, a)
        ' After adding id 5 as the highest id the counter is 6, so the next auto-numbered system receives 6.
        nextid = Math.Max(nextid, id + 1)
        Return a
    End Function
    Public Sub Aggiungi(ByVal ar As Impianto_acs)
        ' An id of 0 means no id has been assigned yet. The current counter value is taken and the
        ' counter is advanced before Add.
        If ar.id = 0 Then
            Dim id As Integer = nextid
            nextid += 1
            _items.Add(id, ar)
            ' The stored value is ar itself, so the caller's object now carries the assigned id.
            ' The assignment is late-bound on the Object returned by the indexer.
            _items(id).id = id
        Else
            ' CInt throws OverflowException when ar.id lies outside the Integer range, and in that
            ' case nothing is stored.
            _items.Add(CInt(ar.id), ar)
            ' ar.id + 1 is computed as a Long and then converted. An ar.id of 41 raises the
            ' counter to 42, unless the counter is already higher.
            nextid = Math.Max(nextid, CInt(ar.id + 1))
        End If
    End Sub
    Public Function Trova(ByVal id As Integer) As Impianto_acs
        ' A missing key makes the indexer return Nothing, so Trova returns Nothing rather than
        ' throwing.
        Return _items(id)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Impianto_acs
        ' The argument is a position, not an id. Position 0 holds the smallest id, and any value
        ' outside 0 to Totale - 1 throws ArgumentOutOfRangeException.
        Return _items.GetByIndex(id)
    End Function
    Public Sub Elimina(ByVal id As Integer)
        ' Remove does nothing when the id is absent. The counter is not lowered, so a removed id
        ' is not handed out again by auto numbering.
        _items.Remove(id)
    End Sub
    Public Sub EliminaIndice(ByVal id As Integer)
        ' Removes by position in ascending key order. With ids 2, 7 and 9, an index of 1 removes
        ' the system with id 7.
        _items.RemoveAt(id)
    End Sub
    Public Sub Svuota()
        ' Clear empties the list but leaves nextid as it was. If the counter was 7 before
        ' emptying, the next auto id is still 7.
        _items.Clear()
    End Sub

End Class
