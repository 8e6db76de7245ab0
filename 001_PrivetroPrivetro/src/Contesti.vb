Public Class Contesti
    Private _items As New Collections.SortedList

    ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ' Aggiunge un contesto inserendo ID e descrizione
    Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Contesto
        Dim cn As New Contesto(id, descrizione)
        ' Add throws ArgumentException when the id is already present.
        _items.Add(id, cn)
        Return cn
    End Function

    ' Aggiunge un contesto inserendo un oggetto di tipo Contesto
    ' come argomento
    Sub Aggiungi(ByVal cn As Contesto)
        Dim chiave As Integer
        ' The new key is Count+1 (or the first free key above it), and the last line replaces the caller's id in cn with it.
        chiave = _items.Count + 1
        Do While _items.ContainsKey(chiave)
            chiave += 1
        Loop
        _items.Add(chiave, cn)
        _items(chiave).id = chiave
    End Sub

    ' Trova contesto dato ID
    Function Trova(ByVal id As Integer) As Contesto
        ' Returns Nothing when the id is absent.
        Return _items.Item(id)
    End Function

    ' Trova contesto da indice nell'elenco
    Function TrovaIndice(ByVal id As Integer) As Contesto
        Return _items.GetByIndex(id)
    End Function

    ' Elimina contesto dato indice nell'elenco
    Sub Elimina(ByVal id As Integer)
        ' This is a position, not an id. A position out of range throws
        ' ArgumentOutOfRangeException.
        _items.RemoveAt(id)
    End Sub

    Sub Svuota()
        _items.Clear()
    End Sub
End Class
