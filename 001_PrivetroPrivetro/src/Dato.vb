''' <summary>
''' Pairs an integer id with a name, both set only by the constructor and exposed through read-only
''' properties, so neither changes afterward.
''' </summary>
Public Class Dato
    Private _id As Integer
    Private _nome As String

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

    Public Sub New(ByVal id As Integer, ByVal nome As String)
        _id = id
        _nome = nome
    End Sub
End Class
