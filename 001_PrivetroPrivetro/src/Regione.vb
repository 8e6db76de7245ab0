''' <summary>
''' Holds a read-only id and name. Regioni keeps such objects in a SortedList keyed by integer,
''' adding them under a given id or under a free key it picks itself.
''' </summary>
Public Class Regione
	Private _id As Integer
    Private _nome As String
    Private _province As New Province

	Public Sub New(ByVal id As Integer, ByVal desc As String)
		_id = id
        _nome = desc
	End Sub

    Public ReadOnly Property Id() As Integer
        Get
            Return _id
        End Get
    End Property

    Public ReadOnly Property Nome() As String
        Get
            Return _nome
        End Get
    End Property

End Class


Public Class Regioni
    Private _items As SortedList

	Public ReadOnly Property Totale() As Integer
		Get
			Return _items.Count
		End Get
    End Property


    Public Function Aggiungi(ByVal id As Integer, ByVal nome As String) As Regione
        Dim regione As New Regione(id, nome)
        _items.Add(id, regione)
        Return regione
    End Function

    Public Sub Aggiungi(ByVal rg As Regione)
        ' The key is Count + 1, or the first free key above it when an id added explicitly
        ' already uses that key.
        Dim idx As Integer = _items.Count + 1
        Do While _items.ContainsKey(idx)
            idx += 1
        Loop
        ' A fresh Regione is stored because Id has no setter; the rg passed in is not kept, and
        ' its Id stays as it was.
        _items.Add(idx, New Regione(idx, rg.Nome))
    End Sub

    Public Function Trova(ByVal id As Integer) As Regione
        Return CType(_items.Item(id), Regione)
    End Function

    Public Function TrovaIndice(ByVal id As Integer) As Regione
        Return CType(_items.GetByIndex(id), Regione)
    End Function

    Public Sub Elimina(ByVal id As Integer)
        ' Works by position like TrovaIndice, where index 0 is the smallest key; an index outside
        ' 0 to Totale − 1 throws ArgumentOutOfRangeException.
        _items.RemoveAt(id)
    End Sub

    Public Sub Svuota()
        _items.Clear()
    End Sub

    Public Sub New()
        _items = New SortedList()
    End Sub
End Class
