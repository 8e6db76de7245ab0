''' <summary>
''' Involucro_opaco holds one element's data: an id, a description, four linked objects, a set of
''' Single values, twelve Psol values and an integer Codice. Involucri_opachi keeps these elements
''' in a SortedList keyed by id, with a nextid counter for elements added with Id 0. Each add raises
''' the counter past the id used and nothing lowers it, so auto ids keep rising across Elimina,
''' EliminaIndice and Svuota. Lookup and removal work by key or by position in ascending key order.
''' </summary>
Public Class Involucro_opaco
    Private _id As Integer
    Private _ambiente_circostante As Ambiente_circostante
    Private _tipologia As Tipologia
    Private _tipo_componente As Tipo_Componente
    Private _descrizione_parete As Descrizione_parete
    Private _descrizione As String
    Private _superficie As Single
    Private _assorbimento As Single
    Private _fer As Single
    Private _esposizione As String
    Private _U As Single
    Private _Ft As Single
    Private _a As Single
    Private _Fo As Single
    Private _Ht As Single
    Private _Psol_gen As Single
    Private _Psol_feb As Single
    Private _Psol_mar As Single
    Private _Psol_apr As Single
    Private _Psol_mag As Single
    Private _Psol_giu As Single
    Private _Psol_lug As Single
    Private _Psol_ago As Single
    Private _Psol_set As Single
    Private _Psol_ott As Single
    Private _Psol_nov As Single
    Private _Psol_dic As Single
    Private _codice As Integer

    ''' <summary>
    ''' Numeric fields stay 0 and Esposizione stays Nothing. Only Descrizione starts as an empty
    ''' string.
    ''' </summary>
    Public Sub New()
        _id = 0
        _descrizione = ""
        ' The four linked objects get fresh instances with id 0 and an empty description, so
        ' reading through them right after construction does not meet Nothing. These instances are
        ' not added to any collection.
        _ambiente_circostante = New Ambiente_circostante(0, "")
        _tipologia = New Tipologia(0, "")
        _tipo_componente = New Tipo_Componente(0, "")
        _descrizione_parete = New Descrizione_parete(0, "")
    End Sub
    ''' <summary>
    ''' Same setup as the parameterless constructor, plus the given id and description. Each element
    ''' gets its own linked instances, so changing one element's instance leaves the others alone.
    ''' </summary>
    Sub New(ByVal id As Integer, ByVal desc As String)
        _id = id
        _descrizione = desc
        _ambiente_circostante = New Ambiente_circostante(0, "")
        _tipologia = New Tipologia(0, "")
        _tipo_componente = New Tipo_Componente(0, "")
        _descrizione_parete = New Descrizione_parete(0, "")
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
    ''' <summary>
    ''' The setter keeps the reference it is given. If the object assigned is an entry of
    ''' Ambienti_circostanti, later changes to that entry's Ft or Descrizione show through here.
    ''' </summary>
    Public Property AmbienteCircostante() As Ambiente_circostante
        Get
            Return _ambiente_circostante
        End Get
        Set(ByVal Value As Ambiente_circostante)
            _ambiente_circostante = Value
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
    ''' Likewise shares whatever Descrizione_parete object is assigned, including any later change
    ''' to its Fpt.
    ''' </summary>
    Public Property DescrizioneParete() As Descrizione_parete
        Get
            Return _descrizione_parete
        End Get
        Set(ByVal Value As Descrizione_parete)
            _descrizione_parete = Value
        End Set
    End Property
    Public Property Superficie() As Single
        Get
            Return _superficie
        End Get
        Set(ByVal Value As Single)
            _superficie = Value
        End Set
    End Property
    Public Property Assorbimento() As Single
        Get
            Return _assorbimento
        End Get
        Set(ByVal Value As Single)
            _assorbimento = Value
        End Set
    End Property
    Public Property Fer() As Single
        Get
            Return _fer
        End Get
        Set(ByVal Value As Single)
            _fer = Value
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
    Public Property U() As Single
        Get
            Return _U
        End Get
        Set(ByVal Value As Single)
            _U = Value
        End Set
    End Property
    Public Property Ft() As Single
        Get
            Return _Ft
        End Get
        Set(ByVal Value As Single)
            _Ft = Value
        End Set
    End Property
    Public Property a() As Single
        Get
            Return _a
        End Get
        Set(ByVal Value As Single)
            _a = Value
        End Set
    End Property
    Public Property Fo() As Single
        Get
            Return _Fo
        End Get
        Set(ByVal Value As Single)
            _Fo = Value
        End Set
    End Property
    Public Property Ht() As Single
        Get
            Return _Ht
        End Get
        Set(ByVal Value As Single)
            _Ht = Value
        End Set
    End Property
    ''' <summary>
    ''' The twelve Psol properties, gen through dic, are separate fields with no array behind them.
    ''' Code that sums or loops over them must name each one, and unset values read 0.
    ''' </summary>
    Public Property Psol_Gen() As Single
        Get
            Return _Psol_gen
        End Get
        Set(ByVal Value As Single)
            _Psol_gen = Value
        End Set
    End Property
    Public Property Psol_Feb() As Single
        Get
            Return _Psol_feb
        End Get
        Set(ByVal Value As Single)
            _Psol_feb = Value
        End Set
    End Property
    Public Property Psol_Mar() As Single
        Get
            Return _Psol_mar
        End Get
        Set(ByVal Value As Single)
            _Psol_mar = Value
        End Set
    End Property
    Public Property Psol_Apr() As Single
        Get
            Return _Psol_apr
        End Get
        Set(ByVal Value As Single)
            _Psol_apr = Value
        End Set
    End Property
    Public Property Psol_Mag() As Single
        Get
            Return _Psol_mag
        End Get
        Set(ByVal Value As Single)
            _Psol_mag = Value
        End Set
    End Property
    Public Property Psol_Giu() As Single
        Get
            Return _Psol_giu
        End Get
        Set(ByVal Value As Single)
            _Psol_giu = Value
        End Set
    End Property
    Public Property Psol_Lug() As Single
        Get
            Return _Psol_lug
        End Get
        Set(ByVal Value As Single)
            _Psol_lug = Value
        End Set
    End Property
    Public Property Psol_Ago() As Single
        Get
            Return _Psol_ago
        End Get
        Set(ByVal Value As Single)
            _Psol_ago = Value
        End Set
    End Property
    Public Property Psol_Set() As Single
        Get
            Return _Psol_set
        End Get
        Set(ByVal Value As Single)
            _Psol_set = Value
        End Set
    End Property
    Public Property Psol_Ott() As Single
        Get
            Return _Psol_ott
        End Get
        Set(ByVal Value As Single)
            _Psol_ott = Value
        End Set
    End Property
    Public Property Psol_Nov() As Single
        Get
            Return _Psol_nov
        End Get
        Set(ByVal Value As Single)
            _Psol_nov = Value
        End Set
    End Property
    Public Property Psol_Dic() As Single
        Get
            Return _Psol_dic
        End Get
        Set(ByVal Value As Single)
            _Psol_dic = Value
        End Set
    End Property
    ''' <summary>
    ''' Codice is separate from Id. The collection keys only on Id and never checks Codice, so the
    ''' same Codice may appear on several elements.
    ''' </summary>
    Public Property Codice() As Integer
        Get
            Return _codice
        End Get
        Set(ByVal Value As Integer)
            _codice = Value
        End Set
    End Property
End Class
Public Class Involucri_opachi
    Private _items As SortedList
    ''' <summary>
    ''' Next auto id. It starts at 1, and each add raises it to one past the id used when that is
    ''' higher.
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

    ''' <summary>
    ''' Adding an id that is already stored throws ArgumentException. The counter then becomes id +
    ''' 1 when that is higher, so after id 12 the next auto id is at least 13.
    ''' </summary>
    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Involucro_opaco
        Dim io As New Involucro_opaco(id, descrizione)
        _items.Add(id, io)
        nextid = Math.Max(nextid, id + 1)
        Return io
    End Function
    Public Sub Aggiungi(ByVal io As Involucro_opaco)
        ' An Id of 0 takes the counter value, which is higher than every id added so far, and that
        ' value is written back into io.
        If io.Id = 0 Then
            Dim id As Integer = nextid
            nextid += 1
            _items.Add(id, io)
            ' The stored value is io itself, so the caller's object now holds the new id. The set
            ' is late-bound on the Object returned by the indexer.
            _items(id).id = id
        Else
            _items.Add(io.Id, io)
            ' Adding ids 3, then 10, then an auto-numbered element moves the counter to 4, then
            ' 11, so the auto element gets 11 and the counter becomes 12.
            nextid = Math.Max(nextid, io.Id + 1)
        End If
    End Sub
    Public Function Trova(ByVal id As Integer) As Involucro_opaco
        ' Returns Nothing when the id is not a key.
        Return _items(id)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Involucro_opaco
        ' The argument is a position in ascending key order. With ids 2, 7 and 9, position 1
        ' returns the element with id 7.
        Return _items.GetByIndex(id)
    End Function
    Public Sub Elimina(ByVal id As Integer)
        ' Remove leaves the list unchanged when the id is absent, and the counter is not lowered.
        _items.Remove(id)
    End Sub
    Public Sub EliminaIndice(ByVal id As Integer)
        ' Removes by position in ascending key order. With ids 2, 7 and 9, EliminaIndice(2)
        ' removes id 9, and an index outside 0 to Totale - 1 throws ArgumentOutOfRangeException.
        _items.RemoveAt(id)
    End Sub
    Public Sub Svuota()
        ' Clear empties the list but keeps nextid, so auto ids continue from where they were.
        _items.Clear()
    End Sub
End Class
