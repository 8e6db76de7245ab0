''' <summary>
''' Pairs an integer id and a description with eight Single values, exposed through properties named
''' N, NE, E, SE, S, SO, O and NO. Either constructor leaves those eight values at 0, the Single
''' default. Every property is a plain get/set with no checks.
''' </summary>
Public Class Contesto
    'Contesto definito da codice e descrizione
    Private _id As Integer
    Private _descrizione As String
    Private _n As Single
    Private _ne As Single
    Private _e As Single
    Private _se As Single
    Private _s As Single
    Private _so As Single
    Private _o As Single
    Private _no As Single

    ''' <summary>
    ''' The parameterless constructor sets only the id and the description; the eight values keep
    ''' their default of 0.
    ''' </summary>
    Sub New()
        _id = 0
        _descrizione = ""
    End Sub

    Sub New(ByVal id As Integer, ByVal desc As String)
        _id = id
        _descrizione = desc
    End Sub

    ''' <summary>
    ''' Contesti.Aggiungi(cn) writes this property after storing the object, replacing any id the
    ''' caller gave, so the setter must stay writable.
    ''' </summary>
    Property Id() As Integer
        Get
            Return _id
        End Get

        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property

    Property Descrizione() As String
        Get
            Return _descrizione
        End Get

        Set(ByVal Value As String)
            _descrizione = Value
        End Set
    End Property

    Property N() As Single
        Get
            Return _n
        End Get

        Set(ByVal Value As Single)
            _n = Value
        End Set
    End Property

    Property NE() As Single
        Get
            Return _ne
        End Get

        Set(ByVal Value As Single)
            _ne = Value
        End Set
    End Property


    Property E() As Single
        Get
            Return _e
        End Get

        Set(ByVal Value As Single)
            _e = Value
        End Set
    End Property

    Property SE() As Single
        Get
            Return _se
        End Get

        Set(ByVal Value As Single)
            _se = Value
        End Set
    End Property


    Property S() As Single
        Get
            Return _s
        End Get

        Set(ByVal Value As Single)
            _s = Value
        End Set
    End Property

    Property SO() As Single
        Get
            Return _so
        End Get

        Set(ByVal Value As Single)
            _so = Value
        End Set
    End Property

    Property O() As Single
        Get
            Return _o
        End Get

        Set(ByVal Value As Single)
            _o = Value
        End Set
    End Property

    ''' <summary>
    ''' NO is used as a property name as it stands; like the other seven, its setter stores any
    ''' Single unchecked.
    ''' </summary>
    Property NO() As Single
        Get
            Return _no
        End Get

        Set(ByVal Value As Single)
            _no = Value
        End Set
    End Property
End Class
