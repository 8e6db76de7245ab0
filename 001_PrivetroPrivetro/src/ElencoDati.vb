''' <summary>
''' Keeps Dato objects in a SortedList keyed by integer id, in ascending id order.
''' </summary>
Public Class ElencoDati
    Private _items As Collections.SortedList = New Collections.SortedList

    ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Sub Svuota()
        _items.Clear()
    End Sub

    Sub Aggiungi(ByVal id As Integer, ByVal nome As String)
        ' Assigning through Item means an id that is already present replaces the old Dato instead
        ' of throwing.
        _items.Item(id) = New Dato(id, nome)
    End Sub

    Function Trova(ByVal id As Integer) As Dato
        ' For an id that is not present, the SortedList indexer returns Nothing rather than
        ' throwing.
        Return _items.Item(id)
    End Function

    Sub Elimina(ByVal id As Integer)
        ' Remove on an id that is not present does nothing.
        _items.Remove(id)
    End Sub
End Class
