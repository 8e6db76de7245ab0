''' <summary>
''' Aggetto holds an integer Id, a string Angolo and eight Single values (N through NO), all zero or
''' empty until set. Aggetti keeps instances in a SortedList keyed by integer id, so entries stay in
''' ascending key order. An entry is added either with a caller-chosen id, where Add throws if that
''' key already exists, or with an id derived from the highest key. Trova looks up by key, while
''' TrovaIndice and Elimina work by zero-based position in key order, so positions shift after each
''' insertion or removal.
''' </summary>
Public Class Aggetto

    Private _id As Integer = 0
    Private _angolo As String = ""
    ''' <summary>
    ''' The eight values default to 0 and no constructor sets them, so callers fill them through the
    ''' properties.
    ''' </summary>
    Private _n, _ne, _e, _se, _s, _so, _o, _no As Single

    Public Sub New()
    End Sub
    Public Sub New(ByVal id As Integer, ByVal angolo As String)
        _id = id
        _angolo = angolo
    End Sub

    Public Property Id() As Integer
        Get
            Return (_id)
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Public Property Angolo() As String
        Get
            Return _angolo
        End Get
        Set(ByVal value As String)
            _angolo = value
        End Set
    End Property

    Public Property N() As Single
        Get
            Return (_n)
        End Get
        Set(ByVal value As Single)
            _n = value
        End Set
    End Property
    Public Property NE() As Single
        Get
            Return (_ne)
        End Get
        Set(ByVal value As Single)
            _ne = value
        End Set
    End Property
    Public Property E() As Single
        Get
            Return (_e)
        End Get
        Set(ByVal value As Single)
            _e = value
        End Set
    End Property
    Public Property SE() As Single
        Get
            Return (_se)
        End Get
        Set(ByVal value As Single)
            _se = value
        End Set
    End Property
    Public Property S() As Single
        Get
            Return (_s)
        End Get
        Set(ByVal value As Single)
            _s = value
        End Set
    End Property
    Public Property SO() As Single
        Get
            Return (_so)
        End Get
        Set(ByVal value As Single)
            _so = value
        End Set
    End Property
    Public Property O() As Single
        Get
            Return (_o)
        End Get
        Set(ByVal value As Single)
            _o = value
        End Set
    End Property
    Public Property NO() As Single
        Get
            Return (_no)
        End Get
        Set(ByVal value As Single)
            _no = value
        End Set
    End Property
End Class
Public Class Aggetti

    Dim _items As New Collections.SortedList

    Public Sub New()

    End Sub
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property
    Public Function Aggiungi(ByVal id As Integer, ByVal angolo As String) As Aggetto
        Dim cn As New Aggetto(id, angolo)
        _items.Add(id, cn)
        Return cn
    End Function

    ''' <summary>
    ''' The id is taken as the largest existing key + 1 (1 when the list is empty) and overwrites
    ''' the object's own Id.
    ''' </summary>
    Public Sub Aggiungi(ByVal cn As Aggetto)
        Dim Id As Integer = 1
        ' GetKey(Count - 1) is the largest key because the list is sorted; with keys 1, 2 and 5
        ' the new id is 6, even though 3 and 4 are free.
        If _items.Count > 0 Then Id = CInt(_items.GetKey(_items.Count - 1)) + 1
        _items.Add(Id, cn)
        _items(Id).id = Id
    End Sub
    Public Function Trova(ByVal id As Integer) As Aggetto
        ' Returns Nothing, not an error, when no entry has that key.
        Return _items(id)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Aggetto
        Return _items.GetByIndex(id)
    End Function
    Public Sub Elimina(ByVal id As Integer)
        ' Removes by zero-based position, not by key: with keys 1, 2 and 5, Elimina(2) removes the
        ' entry whose key is 5.
        _items.RemoveAt(id)
    End Sub
    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class
