''' <summary>
''' Holds a settable id and description. Strutture stores these in a SortedList keyed by integer,
''' either under the caller's id or under a computed free key that is also written into the object.
''' </summary>
Public Class Struttura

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

Public Class Strutture
	Private _items As SortedList
	Public ReadOnly Property Totale() As Integer
		Get
			Return _items.Count
		End Get
	End Property
	Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Struttura
		Dim vt As New Struttura(id, descrizione)
		_items.Add(id, vt)
		Return vt
	End Function

	''' <summary>
	''' Numbers the entry Count + 1 and rewrites its Id to match. If that key is already
	''' in use, the next free key above it is taken instead.
	''' </summary>
	Public Function Aggiungi(ByVal str As Struttura)
		Dim idx As Integer = _items.Count + 1
		Do While _items.ContainsKey(idx)
			idx += 1
		Loop
		' The loop above leaves idx free, so this Add cannot hit a duplicate key.
		_items.Add(idx, str)
		_items(idx).id = idx
	End Function

	Public Function Trova(ByVal id As Integer) As Struttura
		' Returns Nothing when no entry has that key.
		Return CType(_items.Item(id), Struttura)
	End Function

	Public Function TrovaIndice(ByVal id As Integer) As Struttura
		Return CType(_items.GetByIndex(id), Struttura)
	End Function

	Public Sub Elimina(ByVal id As Integer)
		' Removes by position in key order; for example, with keys {3, 7}, Elimina(1) removes key
		' 7.
		_items.RemoveAt(id)
	End Sub

	Public Sub Svuota()
		_items.Clear()
	End Sub

	Public Sub New()
		_items = New SortedList
	End Sub
End Class
