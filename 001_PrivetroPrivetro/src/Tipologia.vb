''' <summary>
''' Holds an id and description plus a Single value and a second integer id. Tipologie stores these
''' in a SortedList under caller-given ids, with lookup by key or by position.
''' </summary>
Public Class Tipologia

	Private _id As Integer
	Private _descrizione As String
	Private _trasmittanza As Single
	Private _id_descrizione_parete As Integer

	Public Sub New(ByVal id As Integer, ByVal desc As String)
		_id = id
		_descrizione = desc
		' The two extra values start at 0 and can be changed only through their properties, not
		' through the constructor.
		_trasmittanza = 0
		_id_descrizione_parete = 0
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

	''' <summary>
	''' The property is spelled Tramittanza while its field is _trasmittanza; callers must use the
	''' property name as written.
	''' </summary>
	Public Property Tramittanza() As Single
		Get
			Return _trasmittanza
		End Get
		Set(ByVal Value As Single)
			_trasmittanza = Value
		End Set
	End Property

	Public Property Id_Descrizione_Parete() As Integer
		Get
			Return _id_descrizione_parete
		End Get
		Set(ByVal Value As Integer)
			_id_descrizione_parete = Value
		End Set
	End Property
End Class

Public Class Tipologie
	Private _items As SortedList

	Public Sub New()
		_items = New SortedList()
	End Sub

	Public ReadOnly Property Totale() As Integer
		Get
			Return _items.Count
		End Get
	End Property

	Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Tipologia
		Dim loc As New Tipologia(id, descrizione)
		' A repeated id throws ArgumentException and leaves the list unchanged.
		_items.Add(id, loc)
		Return loc
	End Function

	Public Function Trova(ByVal id As Integer) As Tipologia
		Return CType(_items.Item(id), Tipologia)
	End Function

	Public Function TrovaIndice(ByVal id As Integer) As Tipologia
		Return CType(_items.GetByIndex(id), Tipologia)
	End Function

	Public Sub Elimina(ByVal id As Integer)
		' Removes by position in ascending key order, not by key.
		_items.RemoveAt(id)
	End Sub

	Public Sub Svuota()
		_items.Clear()
	End Sub
End Class
