''' <summary>
''' Pairs a settable Id with a description fixed at construction. Ristrutturazioni keeps these pairs
''' in a SortedList keyed by integer and numbers unkeyed adds itself.
''' </summary>
Public Class Ristrutturazione
#Region " Private members "
	Private _id As Integer
	Private _descrizione As String
#End Region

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

	Public ReadOnly Property Descrizione() As String
		Get
			Return _descrizione
		End Get
	End Property

End Class

Public Class Ristrutturazioni

    Private _items As SortedList
    Public Sub New()
        _items = New SortedList()
    End Sub

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property
    Public Sub Aggiungi(ByVal rst As Ristrutturazione)
        ' Uses the same Count + 1 numbering as the other lists, moving on to the next free id
        ' when that one is already in use.
        Dim idx As Integer = _items.Count + 1
        While _items.ContainsKey(idx)
            idx += 1
        End While
        _items.Add(idx, rst)
        ' Overwrites rst.Id with the chosen key, so the stored object's Id matches its key at this
        ' point, whatever it held before.
        _items(idx).id = idx
    End Sub

    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Ristrutturazione
        Dim rst As New Ristrutturazione(id, descrizione)
        ' Unlike the other overload, this one uses the caller's id as the key, and a duplicate id
        ' throws ArgumentException.
        _items.Add(id, rst)
        Return rst
    End Function

    Public Function Trova(ByVal id As Integer) As Ristrutturazione
        Return CType(_items.Item(id), Ristrutturazione)
    End Function

    Public Function TrovaIndice(ByVal id As Integer) As Ristrutturazione
        Return CType(_items.GetByIndex(id), Ristrutturazione)
    End Function

    Public Sub Elimina(ByVal id As Integer)
        ' Takes a zero-based position, while Trova takes a key; the two agree only when the keys
        ' happen to be 0, 1, 2 and so on.
        _items.RemoveAt(id)
    End Sub

    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class
