''' <summary>
''' Involucro_trasparente holds one element's data: an id and a description, five linked objects,
''' spacing and depth values, U values, surfaces, 24 Psolare values split into _I and _E sets, a
''' total surface, g and the count n_serramenti. Values such as Uw, Ht_serramento and
''' Superficie_totale are stored as given, and none of them is computed from the others in this
''' class. Involucri_trasparenti keeps the elements in a SortedList keyed by id and assigns auto ids
''' from a counter that each add raises past the id used. Lookup and removal work both by key and by
''' position in ascending key order.
''' </summary>
Public Class Involucro_trasparente
    Private _id As Integer
    Private _ambiente_circostante As Ambiente_circostante
    Private _tipologia As Tipologia
    Private _tipo_componente As Tipo_Componente
    ''' <summary>
    ''' Both constructors also give _fattore_solare and _telaio fresh objects, like the other three
    ''' object fields, so none of the five is Nothing right after construction.
    ''' </summary>
    Private _fattore_solare As Fattore_solare
    Private _telaio As Telaio
    Private _descrizione As String
    Private _esposizione As String
    Private _distanziatore As String
    ''' <summary>
    ''' The four spacing and depth values are plain Singles with no range check, so negative or zero
    ''' values are stored as given.
    ''' </summary>
    Private _dist_orizz As Single
    Private _prof_orizz As Single
    Private _dist_vert As Single
    Private _prof_vert As Single
    Private _fo As Single
    Private _ff As Single
    Private _Lg As Single
    Private _Ug As Single
    Private _Uf As Single
    Private _PSIg As Single
    Private _superficie_cassonetti As Single
    Private _ostruzioni As Single
    Private _fattore_riduzione As Single
    ''' <summary>
    ''' Superficie_telaio, Superficie_vetro and Superficie_totale are independent fields. Setting
    ''' one does not update the others, and nothing here keeps them consistent.
    ''' </summary>
    Private _superficie_telaio As Single
    Private _superficie_vetro As Single
    Private _perimetro_vetro As Single
    ''' <summary>
    ''' Uw is stored as given. It is not computed from Ug, Uf, PSIg, Lg or the surfaces.
    ''' </summary>
    Private _Uw As Single
    Private _U_cassonetto As Single
    Private _Ht_cassonetto As Single
    Private _Ht_serramento As Single

    ''' <summary>
    ''' Twelve _I fields and twelve _E fields, one for each suffix from gen through dic. The two
    ''' sets are independent, and any value not set reads 0.
    ''' </summary>
    Private _Psolare_Tr_gen_I As Single
    Private _Psolare_Tr_feb_I As Single
    Private _Psolare_Tr_mar_I As Single
    Private _Psolare_Tr_apr_I As Single
    Private _Psolare_Tr_mag_I As Single
    Private _Psolare_Tr_giu_I As Single
    Private _Psolare_Tr_lug_I As Single
    Private _Psolare_Tr_ago_I As Single
    Private _Psolare_Tr_set_I As Single
    Private _Psolare_Tr_ott_I As Single
    Private _Psolare_Tr_nov_I As Single
    Private _Psolare_Tr_dic_I As Single
    Private _Psolare_Tr_gen_E As Single
    Private _Psolare_Tr_feb_E As Single
    Private _Psolare_Tr_mar_E As Single
    Private _Psolare_Tr_apr_E As Single
    Private _Psolare_Tr_mag_E As Single
    Private _Psolare_Tr_giu_E As Single
    Private _Psolare_Tr_lug_E As Single
    Private _Psolare_Tr_ago_E As Single
    Private _Psolare_Tr_set_E As Single
    Private _Psolare_Tr_ott_E As Single
    Private _Psolare_Tr_nov_E As Single
    Private _Psolare_Tr_dic_E As Single

    Private _Superficie_totale As Single
    Private _g As Single
    ''' <summary>
    ''' Both constructors start this count at 1, while the other numbers start at 0. Its setter
    ''' accepts any Integer, including 0 or negative values.
    ''' </summary>
    Private _n_serramenti As Integer

    ''' <summary>
    ''' Esposizione and Distanziatore stay Nothing here, while Descrizione starts as an empty
    ''' string.
    ''' </summary>
    Public Sub New()
        _id = 0
        _descrizione = ""
        _n_serramenti = 1
        _ambiente_circostante = New Ambiente_circostante(0, "")
        _tipologia = New Tipologia(0, "")
        _tipo_componente = New Tipo_Componente(0, "")
        _fattore_solare = New Fattore_solare(0, "")
        ' Telaio is built with its parameterless constructor, while the other four linked objects
        ' get id 0 and an empty description.
        _telaio = New Telaio()
    End Sub
    ''' <summary>
    ''' Repeats the parameterless setup with the given id and description. Each call builds its own
    ''' linked objects, so no two elements share them until a setter assigns a shared one.
    ''' </summary>
    Sub New(ByVal id As Integer, ByVal desc As String)
        _id = id
        _descrizione = desc
        _n_serramenti = 1
        _ambiente_circostante = New Ambiente_circostante(0, "")
        _tipologia = New Tipologia(0, "")
        _tipo_componente = New Tipo_Componente(0, "")
        _fattore_solare = New Fattore_solare(0, "")
        _telaio = New Telaio()

    End Sub
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
    Public Property Descrizione() As String
        Get
            Return _descrizione
        End Get
        Set(ByVal Value As String)
            _descrizione = Value
        End Set
    End Property
    Public Property Tipologia() As Tipologia
        Get
            Return _tipologia
        End Get
        Set(ByVal Value As Tipologia)
            _tipologia = Value
        End Set
    End Property
    Public Property TipoComponente() As Tipo_Componente
        Get
            Return _tipo_componente
        End Get
        Set(ByVal Value As Tipo_Componente)
            _tipo_componente = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter keeps the given reference. Assigning an entry of Ambienti_circostanti shares that
    ''' object, so later changes to its Ft show through here.
    ''' </summary>
    Public Property AmbienteCircostante() As Ambiente_circostante
        Get
            Return _ambiente_circostante
        End Get
        Set(ByVal Value As Ambiente_circostante)
            _ambiente_circostante = Value
        End Set
    End Property
    ''' <summary>
    ''' Stores the reference as given. Two elements assigned the same Fattore_solare object see each
    ''' other's changes to it.
    ''' </summary>
    Public Property FattoreSolare() As Fattore_solare
        Get
            Return _fattore_solare
        End Get
        Set(ByVal Value As Fattore_solare)
            _fattore_solare = Value
        End Set
    End Property
    ''' <summary>
    ''' Stores the reference as given, so an assigned Telaio object may be shared between elements.
    ''' </summary>
    Public Property Telaio() As Telaio
        Get
            Return _telaio
        End Get
        Set(ByVal Value As Telaio)
            _telaio = Value
        End Set
    End Property
    Public Property Esposizione() As String
        Get
            Return _esposizione
        End Get
        Set(ByVal Value As String)
            _esposizione = Value
        End Set
    End Property
    ''' <summary>
    ''' Accepts any string and stays Nothing until it is set.
    ''' </summary>
    Public Property Distanziatore() As String
        Get
            Return _distanziatore
        End Get
        Set(ByVal Value As String)
            _distanziatore = Value
        End Set
    End Property
    Public Property Dist_orizz() As Single
        Get
            Return _dist_orizz
        End Get
        Set(ByVal Value As Single)
            _dist_orizz = Value
        End Set
    End Property
    Public Property Prof_orizz() As Single
        Get
            Return _prof_orizz
        End Get
        Set(ByVal Value As Single)
            _prof_orizz = Value
        End Set
    End Property
    Public Property Dist_vert() As Single
        Get
            Return _dist_vert
        End Get
        Set(ByVal Value As Single)
            _dist_vert = Value
        End Set
    End Property
    Public Property Prof_vert() As Single
        Get
            Return _prof_vert
        End Get
        Set(ByVal Value As Single)
            _prof_vert = Value
        End Set
    End Property
    Public Property Fo() As Single
        Get
            Return _fo
        End Get
        Set(ByVal Value As Single)
            _fo = Value
        End Set
    End Property
    Public Property Ff() As Single
        Get
            Return _ff
        End Get
        Set(ByVal Value As Single)
            _ff = Value
        End Set
    End Property
    Public Property Lg() As Single
        Get
            Return _Lg
        End Get
        Set(ByVal Value As Single)
            _Lg = Value
        End Set
    End Property
    Public Property Ug() As Single
        Get
            Return _Ug
        End Get
        Set(ByVal Value As Single)
            _Ug = Value
        End Set
    End Property
    Public Property Uf() As Single
        Get
            Return _Uf
        End Get
        Set(ByVal Value As Single)
            _Uf = Value
        End Set
    End Property
    Public Property PSIg() As Single
        Get
            Return _PSIg
        End Get
        Set(ByVal Value As Single)
            _PSIg = Value
        End Set
    End Property
    Public Property SuperficieCassonetti() As Single
        Get
            Return _superficie_cassonetti
        End Get
        Set(ByVal Value As Single)
            _superficie_cassonetti = Value
        End Set
    End Property
    Public Property Ostruzioni() As Single
        Get
            Return _ostruzioni
        End Get
        Set(ByVal Value As Single)
            _ostruzioni = Value
        End Set
    End Property
    ''' <summary>
    ''' A plain Single. This class does not link it to the FattoreSolare object or to Ostruzioni.
    ''' </summary>
    Public Property Fattore_riduzione() As Single
        Get
            Return _fattore_riduzione
        End Get
        Set(ByVal Value As Single)
            _fattore_riduzione = Value
        End Set
    End Property
    Public Property Superficie_telaio() As Single
        Get
            Return _superficie_telaio
        End Get
        Set(ByVal Value As Single)
            _superficie_telaio = Value
        End Set
    End Property
    Public Property Superficie_vetro() As Single
        Get
            Return _superficie_vetro
        End Get
        Set(ByVal Value As Single)
            _superficie_vetro = Value
        End Set
    End Property
    Public Property Perimetro_vetro() As Single
        Get
            Return _perimetro_vetro
        End Get
        Set(ByVal Value As Single)
            _perimetro_vetro = Value
        End Set
    End Property
    Public Property Uw() As Single
        Get
            Return _Uw
        End Get
        Set(ByVal Value As Single)
            _Uw = Value
        End Set
    End Property
    ''' <summary>
    ''' U_cassonetto and Ht_cassonetto are stored values, not derived from SuperficieCassonetti or
    ''' from each other.
    ''' </summary>
    Public Property U_cassonetto() As Single
        Get
            Return _U_cassonetto
        End Get
        Set(ByVal Value As Single)
            _U_cassonetto = Value
        End Set
    End Property
    Public Property Ht_cassonetto() As Single
        Get
            Return _Ht_cassonetto
        End Get
        Set(ByVal Value As Single)
            _Ht_cassonetto = Value
        End Set
    End Property
    ''' <summary>
    ''' Ht_serramento is stored as given and is not combined here with Ht_cassonetto or
    ''' n_serramenti.
    ''' </summary>
    Public Property Ht_serramento() As Single
        Get
            Return _Ht_serramento
        End Get
        Set(ByVal Value As Single)
            _Ht_serramento = Value
        End Set
    End Property
    ''' <summary>
    ''' Each monthly _I setter writes only its own field, so a partial update leaves the other
    ''' months unchanged.
    ''' </summary>
    Public Property Psolare_Tr_gen_I() As Single
        Get
            Return _Psolare_Tr_gen_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_gen_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_feb_I() As Single
        Get
            Return _Psolare_Tr_feb_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_feb_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_mar_I() As Single
        Get
            Return _Psolare_Tr_mar_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_mar_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_apr_I() As Single
        Get
            Return _Psolare_Tr_apr_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_apr_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_mag_I() As Single
        Get
            Return _Psolare_Tr_mag_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_mag_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_giu_I() As Single
        Get
            Return _Psolare_Tr_giu_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_giu_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_lug_I() As Single
        Get
            Return _Psolare_Tr_lug_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_lug_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_ago_I() As Single
        Get
            Return _Psolare_Tr_ago_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_ago_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_set_I() As Single
        Get
            Return _Psolare_Tr_set_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_set_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_ott_I() As Single
        Get
            Return _Psolare_Tr_ott_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_ott_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_nov_I() As Single
        Get
            Return _Psolare_Tr_nov_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_nov_I = Value
        End Set
    End Property
    Public Property Psolare_Tr_dic_I() As Single
        Get
            Return _Psolare_Tr_dic_I
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_dic_I = Value
        End Set
    End Property

    ''' <summary>
    ''' The _E set mirrors the _I set with the same suffixes but separate storage, so writing one
    ''' month's _E value leaves the matching _I value untouched.
    ''' </summary>
    Public Property Psolare_Tr_gen_E() As Single
        Get
            Return _Psolare_Tr_gen_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_gen_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_feb_E() As Single
        Get
            Return _Psolare_Tr_feb_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_feb_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_mar_E() As Single
        Get
            Return _Psolare_Tr_mar_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_mar_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_apr_E() As Single
        Get
            Return _Psolare_Tr_apr_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_apr_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_mag_E() As Single
        Get
            Return _Psolare_Tr_mag_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_mag_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_giu_E() As Single
        Get
            Return _Psolare_Tr_giu_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_giu_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_lug_E() As Single
        Get
            Return _Psolare_Tr_lug_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_lug_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_ago_E() As Single
        Get
            Return _Psolare_Tr_ago_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_ago_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_set_E() As Single
        Get
            Return _Psolare_Tr_set_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_set_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_ott_E() As Single
        Get
            Return _Psolare_Tr_ott_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_ott_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_nov_E() As Single
        Get
            Return _Psolare_Tr_nov_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_nov_E = Value
        End Set
    End Property
    Public Property Psolare_Tr_dic_E() As Single
        Get
            Return _Psolare_Tr_dic_E
        End Get
        Set(ByVal Value As Single)
            _Psolare_Tr_dic_E = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored as given. Nothing in this class adds up surfaces or multiplies them by n_serramenti.
    ''' </summary>
    Public Property Superficie_totale() As Single
        Get
            Return _Superficie_totale
        End Get
        Set(ByVal Value As Single)
            _Superficie_totale = Value
        End Set
    End Property

    ''' <summary>
    ''' A plain Single that this class never reads from FattoreSolare or writes into it.
    ''' </summary>
    Public Property g() As Single
        Get
            Return _g
        End Get
        Set(ByVal Value As Single)
            _g = Value
        End Set
    End Property

    ''' <summary>
    ''' The collection ignores this count. An element with n_serramenti 3 still takes a single key
    ''' and a single position.
    ''' </summary>
    Public Property n_serramenti() As Integer
        Get
            Return _n_serramenti
        End Get
        Set(ByVal Value As Integer)
            _n_serramenti = Value
        End Set
    End Property

End Class

Public Class Involucri_trasparenti
    ''' <summary>
    ''' Keys are boxed Integer ids, one element per key, kept in ascending order.
    ''' </summary>
    Private _items As SortedList
    ''' <summary>
    ''' Id given to the next element added with id 0. It starts at 1 and becomes one past the highest
    ''' id added.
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

    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Involucro_trasparente
        Dim it As New Involucro_trasparente(id, descrizione)
        ' Add throws ArgumentException on a duplicate id, and then the counter is left untouched
        ' because the next line is never reached.
        _items.Add(id, it)
        ' After adding id 8 as the highest id the counter is 9, so the next auto-numbered element receives 9.
        nextid = Math.Max(nextid, id + 1)
        Return it
    End Function
    Public Sub Aggiungi(ByVal iv As Involucro_trasparente)
        ' An Id of 0 means the element has no id yet. Any other Id is used as the key exactly as
        ' given.
        If iv.Id = 0 Then
            Dim id As Integer = nextid
            ' The counter advances before Add. Because it stays above every id added so far, this
            ' Add does not meet a duplicate key.
            nextid += 1
            _items.Add(id, iv)
            ' The stored value is iv itself, so the caller's object now carries the new id. The
            ' set is late-bound on the Object returned by the indexer.
            _items(id).id = id
        Else
            _items.Add(iv.Id, iv)
            ' Adding an element with Id 3 when the counter is 10 leaves the counter at 10, and the
            ' next auto id is still 10.
            nextid = Math.Max(nextid, iv.Id + 1)
        End If
    End Sub

    Public Function Trova(ByVal id As Integer) As Involucro_trasparente
        ' Returns Nothing when the id is not a key.
        Return _items(id)
    End Function

    Public Function TrovaIndice(ByVal id As Integer) As Involucro_trasparente
        ' The argument is a position, not an id. Position 0 holds the smallest id, and values
        ' outside 0 to Totale - 1 throw ArgumentOutOfRangeException.
        Return _items.GetByIndex(id)
    End Function

    Public Sub Elimina(ByVal id As Integer)
        ' Remove does nothing for an absent id. The counter is not lowered, so a removed id is not
        ' reused by auto numbering.
        _items.Remove(id)
    End Sub
    Public Sub EliminaIndice(ByVal id As Integer)
        ' Removes by position in ascending key order, so EliminaIndice(0) removes the element with
        ' the smallest id.
        _items.RemoveAt(id)
    End Sub

    Public Sub Svuota()
        ' Clear keeps nextid. After emptying a list whose counter is 9, the next auto-numbered
        ' element still gets 9.
        _items.Clear()
    End Sub
End Class
