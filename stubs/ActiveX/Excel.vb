' Stands in for Excel automation (Microsoft.Office.Interop.Excel), only the types and members that Module1
' and Form3 name. Everything stays in memory: a new workbook has the sheets Foglio1 to Foglio3, as Excel
' in Italian makes them, and each sheet keeps the values written to its cells. Six files import this
' namespace without an alias, so it declares no other type name (a Label or Font here would hide the
' WinForms one); the sheet collection is nested in Workbook for that reason.
Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Private ReadOnly cartelle As New Workbooks()

        Public Property Visible As Boolean

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return cartelle
            End Get
        End Property

        ' The sheets of the workbook added last.
        Public ReadOnly Property Worksheets As Workbook.Sheets
            Get
                Return cartelle.Attiva.Fogli
            End Get
        End Property
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Friend Attiva As Workbook

        Public Function Add() As Workbook
            Attiva = New Workbook()
            Return Attiva
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Fogli As New Sheets()
        Friend Attivo As Worksheet

        Public Sub New()
            For n As Integer = 1 To 3
                Fogli.Elenco.Add(New Worksheet(Me, "Foglio" & n))
            Next
            Attivo = Fogli.Elenco(0)
        End Sub

        Public Class Sheets
            Friend ReadOnly Elenco As New List(Of Worksheet)

            ' A sheet by its name (any case) or by its number from 1; any other index throws.
            Default Public ReadOnly Property Item(ByVal Index As Object) As Object
                Get
                    For Each foglio As Worksheet In Elenco
                        If TypeOf Index Is String AndAlso String.Equals(foglio.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return foglio
                    Next
                    Return Elenco(CInt(Index) - 1)
                End Get
            End Property
        End Class
    End Class

    Public Class Worksheet
        Private ReadOnly cartella As Workbook
        Friend ReadOnly Valori As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Property Name As String

        Friend Sub New(ByVal cartella As Workbook, ByVal nome As String)
            Me.cartella = cartella
            Name = nome
        End Sub

        ' Makes this the active sheet of its workbook.
        Public Sub [Select]()
            cartella.Attivo = Me
        End Sub

        ' One cell by its address, such as "B7".
        Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
            Get
                Return New Range(Me, CStr(Cell1))
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly foglio As Worksheet
        Private ReadOnly indirizzo As String

        Friend Sub New(ByVal foglio As Worksheet, ByVal indirizzo As String)
            Me.foglio = foglio
            Me.indirizzo = indirizzo
        End Sub

        Public Property Value As Object
            Get
                Dim valore As Object = Nothing
                foglio.Valori.TryGetValue(indirizzo, valore)
                Return valore
            End Get
            Set(ByVal value As Object)
                foglio.Valori(indirizzo) = value
            End Set
        End Property
    End Class

End Namespace
