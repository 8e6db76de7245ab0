''' <summary>
''' An immutable id-and-name pair: the constructor sets both private fields once, and the two
''' read-only properties return them unchanged.
''' </summary>
Public Class Comune

    Private _id As Integer
    Private _nome As String

    Public Sub New(ByVal id As Integer, ByVal nome As String)
        _id = id
        _nome = nome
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
