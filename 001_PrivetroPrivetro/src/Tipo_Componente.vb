''' <summary>
''' Holds a settable id and description. Tipo_Componenti stores these in a SortedList under ids
''' supplied by the caller only.
''' </summary>
Public Class Tipo_Componente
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


Public Class Tipo_Componenti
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
	''' No overload here numbers entries automatically: each entry is keyed by the given id, and a
	''' repeated id throws ArgumentException.
	''' </summary>
	Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Tipo_Componente
    Dim comp As New Tipo_Componente(id, descrizione)
    _items.Add(id, comp)
    Return comp
  End Function

	Public Function Trova(ByVal id As Integer) As Tipo_Componente
    ' Returns Nothing if the key is absent.
    Return CType(_items.Item(id), Tipo_Componente)
  End Function

	Public Function TrovaIndice(ByVal id As Integer) As Tipo_Componente
    Return CType(_items.GetByIndex(id), Tipo_Componente)
  End Function

	Public Sub Elimina(ByVal id As Integer)
    ' Removes by position, matching TrovaIndice rather than Trova.
    _items.RemoveAt(id)
  End Sub

	Public Sub Svuota()
    _items.Clear()
  End Sub
End Class
