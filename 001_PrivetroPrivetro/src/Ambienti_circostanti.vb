''' <summary>
''' Ambiente_circostante carries an integer id, a description and a Single Ft that starts at 0.
''' Ambienti_circostanti stores these objects in a SortedList keyed by integer id. An object added
''' with Id 0 is given an id, which is written back into that object. Trova looks up by key, while
''' TrovaIndice and Elimina work by position in ascending key order.
''' </summary>
Public Class Ambiente_circostante
    Private _id As Integer
    Private _descrizione As String
    Private _ft As Single
    Public Sub New()
        _id = 0
        _descrizione = ""
    End Sub
    Sub New(ByVal id As Integer, ByVal desc As String)
        _id = id
        _descrizione = desc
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
    Public Property Ft() As Single
        Get
            Return _ft
        End Get
        Set(ByVal Value As Single)
            _ft = Value
        End Set
    End Property
End Class
''' <summary>
''' Surrounding environments keyed by id in a SortedList. An auto id is Count + 1, or one past the
''' highest key when that key is not below Count + 1.
''' </summary>
Public Class Ambienti_circostanti
    Private _items As SortedList

    Public Sub New()
        _items = New SortedList
    End Sub

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Ambiente_circostante
        Dim ac As New Ambiente_circostante(id, descrizione)
        ' Add throws ArgumentException when id is already a key, and then nothing is stored.
        _items.Add(id, ac)
        Return ac
    End Function
    Public Sub Aggiungi(ByVal ac As Ambiente_circostante)
        If ac.Id = 0 Then
            ' Keys 1, 2 and 5 give Count 3 and a first guess of 4. The highest key, 5, is not
            ' below 4, so the id becomes 6.
            Dim id As Integer = _items.Count + 1
            ' GetKey(Count - 1) is the highest key because the list stays sorted. The Count > 0
            ' test avoids asking for index -1 on an empty list.
            If _items.Count > 0 AndAlso CInt(_items.GetKey(_items.Count - 1)) >= id Then
                id = CInt(_items.GetKey(_items.Count - 1)) + 1
            End If
            _items.Add(id, ac)
            _items(id).id = id
        Else
            _items.Add(ac.Id, ac)
        End If
    End Sub
    Public Function Trova(ByVal id As Integer) As Ambiente_circostante
        Return _items(id)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Ambiente_circostante
        Return _items.GetByIndex(id)
    End Function
    Public Sub Elimina(ByVal id As Integer)
        ' RemoveAt takes a position in ascending key order, not an id. It throws
        ' ArgumentOutOfRangeException outside 0 to Totale - 1.
        _items.RemoveAt(id)
    End Sub
    Public Sub Svuota()
        _items.Clear()
    End Sub

End Class
