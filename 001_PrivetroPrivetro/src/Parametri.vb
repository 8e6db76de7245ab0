''' <summary>
''' Stores an id/description pair with settable properties. RangesAnni keeps these pairs in a
''' SortedList keyed by integer, either under a caller-given id or under a free key it picks itself.
''' </summary>
Public Class RangeAnni
    Private _id As Integer
    Private _descrizione As String

	Public Sub New(ByVal id As Integer, ByVal desc As String)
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

End Class


Public Class RangesAnni
    Private _items As SortedList

    Public Sub New()
        _items = New SortedList()
    End Sub

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ''' <summary>
    ''' The id becomes the key; SortedList.Add throws ArgumentException if that key is already
    ''' present.
    ''' </summary>
    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As RangeAnni
        Dim tipologia As New RangeAnni(id, descrizione)
        _items.Add(id, tipologia)
        Return tipologia
    End Function
    Public Sub Aggiungi(ByVal ra As RangeAnni)
        ' The key is Count + 1, or the first free key above it after explicit-id adds or a
        ' removal.
        Dim idx As Integer = _items.Count + 1
        Do While _items.ContainsKey(idx)
            idx += 1
        Loop
        _items.Add(idx, ra)
        ' Writes the chosen key back into ra's Id, so the caller's object changes too. For
        ' example, with keys {2,3} Count is 2, key 3 is taken, and ra gets 4.
        _items(idx).id = idx
    End Sub
    Public Function Trova(ByVal id As Integer) As RangeAnni
        Return CType(_items.Item(id), RangeAnni)
    End Function

    Public Function TrovaIndice(ByVal id As Integer) As RangeAnni
        Return CType(_items.GetByIndex(id), RangeAnni)
    End Function

    Public Sub Elimina(ByVal id As Integer)
        ' Removes by zero-based position in key order, not by key.
        _items.RemoveAt(id)
    End Sub

    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class
