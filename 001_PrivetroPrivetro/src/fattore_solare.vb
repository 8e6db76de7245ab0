''' <summary>
''' Fattore_solare is a record of an integer Id, a Tipo_vetratura string and two Single values,
''' Valore and U_vetro. Fattori_solari stores these records in a SortedList keyed by integer id in
''' ascending order. A record is added with a chosen id or with the first free id. It is removed
''' either by key (Elimina) or by zero-based position (EliminaIndice).
''' </summary>
Public Class Fattore_solare

    Private _id As Integer = 0
    Private _tipo_vetratura As String = ""
    Private _valore As Single
    Private _U_vetro As Single

    Public Sub New()
    End Sub
    Public Sub New(ByVal id As Integer, ByVal tipo_vetratura As String)
        _id = id
        _tipo_vetratura = tipo_vetratura
    End Sub

    Public Property Id() As Integer
        Get
            Return (_id)
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Public Property Tipo_vetratura() As String
        Get
            Return _tipo_vetratura
        End Get
        Set(ByVal value As String)
            _tipo_vetratura = value
        End Set
    End Property
    Public Property Valore() As Single
        Get
            Return (_valore)
        End Get
        Set(ByVal value As Single)
            _valore = value
        End Set
    End Property

    Public Property U_vetro() As Single
        Get
            Return (_U_vetro)
        End Get
        Set(ByVal value As Single)
            _U_vetro = value
        End Set
    End Property

End Class
Public Class Fattori_solari

    Dim _items As New Collections.SortedList

    Public Sub New()

    End Sub
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property
    Public Function Aggiungi(ByVal id As Integer, ByVal tipo_vetratura As String) As Fattore_solare
        Dim fs As New Fattore_solare(id, tipo_vetratura)
        _items.Add(id, fs)
        Return fs
    End Function

    ''' <summary>
    ''' The id is the first unused key from Count + 1 upward and is written back into the object.
    ''' </summary>
    Public Sub Aggiungi(ByVal fs As Fattore_solare)
        ' With keys 1, 2 and 5, Count is 3, so 4 is tried and taken; with keys 2, 3 and 4, 4 is
        ' occupied and the loop settles on 5.
        Dim Id As Integer = _items.Count + 1
        Do While _items.ContainsKey(Id)
            Id += 1
        Loop
        _items.Add(Id, fs)
        ' Because the loop guarantees a free key, Add cannot throw here, and the stored object's
        ' Id ends up equal to its key.
        _items(Id).id = Id
    End Sub
    Public Function Trova(ByVal id As Integer) As Fattore_solare
        Return _items(id)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Fattore_solare
        Return _items.GetByIndex(id)
    End Function
    Public Sub Elimina(ByVal id As Integer)
        ' Removing a key that is not present does nothing, whereas EliminaIndice throws when the
        ' position is out of range.
        _items.Remove(id)
    End Sub
    Public Sub EliminaIndice(ByVal id As Integer)
        _items.RemoveAt(id)
    End Sub
    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class
