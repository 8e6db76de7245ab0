Public Class Raffrescamenti
    Private _items As New Collections.SortedList

    ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property

    ' Aggiunge un raffrescamento inserendo la chiave primaria ("Zona climatica")
    Function Aggiungi(ByVal zc As String) As Raffrescamento_Riscaldamento
        Dim rs As New Raffrescamento_Riscaldamento(zc)
        ' Add throws ArgumentException if the zone is already listed, and
        ' ArgumentNullException if zc is Nothing.
        _items.Add(zc, rs)
        Return rs
    End Function

    ' Trova raffrescamento dato zona_climatica
    Function Trova(ByVal zc As String) As Raffrescamento_Riscaldamento
        ' Returns Nothing when the zone is absent.
        Return _items.Item(zc)
    End Function

    ' Trova raffrescamento da indice nell'elenco
    Function TrovaId(ByVal id As Integer) As Raffrescamento_Riscaldamento
        ' Zero-based position in key order. A position out of range throws
        ' ArgumentOutOfRangeException.
        Return _items.GetByIndex(id)
    End Function


    ' Elimina raffrescamento dato zc 
    Sub Elimina(ByVal zc As String)
        _items.Remove(zc)
    End Sub

    Sub Svuota()
        _items.Clear()
    End Sub

    Sub New()
    End Sub
End Class
