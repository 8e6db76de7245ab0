''' <summary>
''' Descrizione_parete carries an integer id, a description and a Single Fpt that starts at 0.
''' Descrizioni_pareti keeps these objects in a SortedList keyed by id. An object added with Id 0
''' receives the first free id from Count + 1 upward, written back into that same object. Trova
''' looks up by key, while TrovaIndice and Elimina work by position in ascending key order.
''' </summary>
Public Class Descrizione_parete
    Private _id As Integer
    Private _descrizione As String
    Private _fpt As Single
    Public Sub New()
        _id = 0
        _descrizione = ""
        _fpt = 0.0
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
    Public Property Fpt() As Single
        Get
            Return _fpt
        End Get
        Set(ByVal Value As Single)
            _fpt = Value
        End Set
    End Property
End Class
''' <summary>
''' Wall descriptions keyed by id in a SortedList. An auto id is Count + 1, or the first id above it
''' that is not already a key.
''' </summary>
Public Class Descrizioni_pareti
    Private _items As SortedList

    Public Sub New()
        _items = New SortedList
    End Sub

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Descrizione_parete
        Dim dp As New Descrizione_parete(id, descrizione)
        _items.Add(id, dp)
        Return dp
    End Function
    Public Sub Aggiungi(ByVal dp As Descrizione_parete)
        If dp.Id = 0 Then
            ' Keys 1, 2 and 4 give Count 3; 4 is taken, so the loop stops at 5. Keys 5 and 6 give
            ' Count 2 and a first try of 3, which is free at once.
            Dim id As Integer = _items.Count + 1
            ' At most Count values from Count + 1 upward can already be keys, so the loop ends
            ' within Count steps.
            Do While _items.ContainsKey(id)
                id += 1
            Loop
            _items.Add(id, dp)
            ' The stored value is dp itself, so the caller's object now holds the new id as well.
            _items(id).id = id
        Else
            _items.Add(dp.Id, dp)
        End If
    End Sub
    Public Function Trova(ByVal id As Integer) As Descrizione_parete
        Return _items(id)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Descrizione_parete
        Return _items.GetByIndex(id)
    End Function
    Public Sub Elimina(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub
    Public Sub Svuota()
        _items.Clear()
    End Sub

End Class
