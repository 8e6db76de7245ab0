''' <summary>
''' Telaio is a record of an integer Id, a Descrizione string and a Single U defaulting to 0. Telai
''' keeps these records in a SortedList keyed by integer id in ascending order. A record is added
''' with a chosen id, which throws on a duplicate, or with the first free id. It is looked up by key
''' or by zero-based position.
''' </summary>
Public Class Telaio

    Private _id As Integer = 0
    Private _descrizione As String = ""
    Private _U As Single = 0.0

    Public Sub New()
    End Sub

    Public Sub New(ByVal id As Integer, ByVal desc As String)
        _id = id
        _descrizione = desc
        ' VB names are case-insensitive, so _u is the same field as _U, and this line only
        ' restates its 0 default.
        _u = 0.0
    End Sub
    Public Property Id() As Integer
        Get
            Return (_id)
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property

    Public Property Descrizione() As String
        Get
            Return _descrizione
        End Get
        Set(ByVal value As String)
            _descrizione = value
        End Set
    End Property

    Public Property U() As Single
        Get
            Return _U
        End Get
        Set(ByVal value As Single)
            _U = value
        End Set
    End Property

End Class
Public Class Telai
    Dim _items As New Collections.SortedList

    Public Sub New()

    End Sub
    Public ReadOnly Property Totale() As Integer
        Get
            Return _items.Count
        End Get
    End Property
    Public Function Aggiungi(ByVal id As Integer, ByVal descrizione As String) As Telaio
        Dim tl As New Telaio(id, descrizione)
        _items.Add(id, tl)

        Return tl
    End Function
    ''' <summary>
    ''' The id is the first unused key from Count + 1 upward and replaces the frame's own Id.
    ''' </summary>
    Public Sub Aggiungi(ByVal tl As Telaio)
        ' With keys 1, 3 and 4, Count + 1 is 4, which is taken, so the new frame gets 5.
        Dim Id As Integer = _items.Count + 1
        Do While _items.ContainsKey(Id)
            Id += 1
        Loop
        _items.Add(Id, tl)
        _items(Id).id = Id
    End Sub
    Public Function Trova(ByVal id As Integer) As Telaio
        Return _items(id)
    End Function
    Public Function TrovaIndice(ByVal id As Integer) As Telaio
        Return _items.GetByIndex(id)
    End Function
    Public Sub Elimina(ByVal id As Integer)
        ' Removes by zero-based position, not by key, so Elimina(0) drops the entry with the
        ' smallest id.
        _items.RemoveAt(id)
    End Sub
    Public Sub Svuota()
        _items.Clear()
    End Sub
End Class
