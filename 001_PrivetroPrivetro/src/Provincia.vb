''' <summary>
''' Holds a read-only id and name. Province stores such objects in a SortedList keyed by integer,
''' with lookup by key or by position and removal by position only.
''' </summary>
Public Class Provincia
    Private _id As Integer
    Private _nome As String
    Private _comuni As New Comuni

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

''' <summary>
''' Keyed by explicit ids from Aggiungi(id, nome), or by Count + 1 from Aggiungi(pr), or the first
''' free key above it if that key is already taken.
''' </summary>
Public Class Province
    Private _items As SortedList

    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Function Aggiungi(ByVal id As Integer, ByVal nome As String) As Provincia
        Dim prov As New Provincia(id, nome)
        ' Throws ArgumentException when id is already a key.
        _items.Add(id, prov)
        Return prov
    End Function

    Public Sub Aggiungi(ByVal pr As Provincia)
        Dim idx As Integer = _items.Count + 1
        Do While _items.ContainsKey(idx)
            idx += 1
        Loop
        ' Provincia's Id is read-only, so a new object is built with the assigned key and pr's
        ' Nome. pr itself is not stored and keeps its old Id.
        _items.Add(idx, New Provincia(idx, pr.Nome))
    End Sub

    Public Function Trova(ByVal id As Integer) As Provincia
        Return CType(_items.Item(id), Provincia)
    End Function

    Public Function TrovaIndice(ByVal id As Integer) As Provincia
        Return CType(_items.GetByIndex(id), Provincia)
    End Function

    Public Sub Elimina(ByVal id As Integer)
        ' The argument is a zero-based position in ascending key order, so Elimina(0) drops the
        ' lowest key, not key 0.
        _items.RemoveAt(id)
    End Sub

    Public Sub Svuota()
        _items.Clear()
    End Sub

    Public Sub New()
        _items = New SortedList()
    End Sub

End Class
