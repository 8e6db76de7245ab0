' Stand-in for the ADODB COM library (Microsoft ActiveX Data Objects): Connection, Recordset, Fields, Field and the
' enums the project names. A Jet connection string (Data Source=F) opens the SQLite file F through Mono.Data.Sqlite;
' the ODBC-style string of DbAccess's POSTGRESQL branch (uid, pwd, server, database) opens PostgreSQL through Npgsql.
Namespace ADODB

    Public Enum CursorLocationEnum
        adUseNone = 1
        adUseServer = 2
        adUseClient = 3
    End Enum

    Public Enum DataTypeEnum
        adEmpty = 0
        adSmallInt = 2
        adInteger = 3
        adSingle = 4
        adDouble = 5
        adBoolean = 11
        adVariant = 12
        adDecimal = 14
        adBigInt = 20
        adDBTimeStamp = 135
        adVarChar = 200
    End Enum

    Public Class Connection
        Private conn As DbConnection
        Public Property ConnectionString As String = ""
        Public Property ConnectionTimeout As Integer = 15
        ''' <summary>
        ''' CursorLocation is stored but never read, and every Execute loads its whole result into
        ''' memory, while in ADO this property chooses between server-side and client-side cursors.
        ''' </summary>
        Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer

        ''' <summary>
        ''' UserID, Password and Options are ignored here, so only the uid and pwd inside the
        ''' connection string reach PostgreSQL, whereas ADO passes UserID and Password on to the
        ''' provider.
        ''' </summary>
        Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            Dim parti = Valori(Me.ConnectionString)
            If parti.ContainsKey("data source") Then
                Dim file = FileJet(Me.ConnectionString)
                Dim script = Path.ChangeExtension(file, ".sql")
                Dim crea = Not IO.File.Exists(file) AndAlso IO.File.Exists(script)
                conn = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file & ";FailIfMissing=" & Not crea)
                conn.Open()
                If crea Then Esegui(script)
            Else
                Dim b As New Npgsql.NpgsqlConnectionStringBuilder()
                b.Host = parti("server")
                b.Username = parti("uid")
                b.Password = parti("pwd")
                b.Database = parti("database")
                b.Timeout = ConnectionTimeout
                conn = New Npgsql.NpgsqlConnection(b.ConnectionString)
                conn.Open()
            End If
        End Sub

        ' The database file is made from its script the first time; a failing script leaves no file behind.
        Private Sub Esegui(ByVal script As String)
            Try
                Using t = conn.BeginTransaction(), cmd = conn.CreateCommand()
                    cmd.CommandText = IO.File.ReadAllText(script)
                    cmd.ExecuteNonQuery()
                    t.Commit()
                End Using
            Catch
                Close()
                IO.File.Delete(FileJet(ConnectionString))
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' A second Close does nothing here, whereas ADO raises an error when Close is called on a
        ''' connection that is already closed.
        ''' </summary>
        Public Sub Close()
            If conn IsNot Nothing Then conn.Dispose()
            conn = Nothing
        End Sub

        ''' <summary>
        ''' Options is ignored here, and calling Execute before Open fails with a
        ''' NullReferenceException rather than an ADO error.
        ''' </summary>
        Public Function Execute(ByVal CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional ByVal Options As Integer = -1) As Recordset
            Using cmd = conn.CreateCommand()
                cmd.CommandText = If(TypeOf conn Is Mono.Data.Sqlite.SqliteConnection, Jet(CommandText), CommandText)
                Using r = cmd.ExecuteReader()
                    Dim rs As New Recordset(r)
                    RecordsAffected = r.RecordsAffected
                    Return rs
                End Using
            End Using
        End Function

        ' Jet takes column names that start with a digit unquoted (1a, 5_1_aa); SQLite wants them in brackets.
        Private Shared ReadOnly Inserisci As New Regex("^(\s*insert\s+into\s+[^\s(]+\s*\()([^)]*)", RegexOptions.IgnoreCase)
        Friend Shared Function Jet(ByVal sql As String) As String
            Dim m = Inserisci.Match(sql)
            If Not m.Success Then Return sql
            Return m.Groups(1).Value & Regex.Replace(m.Groups(2).Value, "(?<![\w\[])\d\w*", "[$0]") & sql.Substring(m.Length)
        End Function

        Friend Shared Function Valori(ByVal s As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each p In s.Split(";"c)
                Dim i = p.IndexOf("="c)
                If i > 0 Then d(p.Substring(0, i).Trim()) = p.Substring(i + 1).Trim()
            Next
            Return d
        End Function

        ' The Data Source of a Jet string (backslashes taken as separators), relative to the current directory.
        Friend Shared Function FileJet(ByVal s As String) As String
            Return Path.GetFullPath(Valori(s)("data source").Replace("\"c, Path.DirectorySeparatorChar))
        End Function
    End Class

    Public Interface _Recordset
        ReadOnly Property Fields As Fields
        ReadOnly Property EOF As Boolean
        Sub MoveNext()
        Sub Close()
    End Interface

    ' Holds the rows of one result in memory, positioned on the first.
    Public Class Recordset
        Implements _Recordset
        Friend Righe As New List(Of Object())
        Friend Posizione As Integer
        Private ReadOnly campi As Fields

        Friend Sub New(ByVal r As DbDataReader)
            Dim lista As New List(Of Field)
            For i = 0 To r.FieldCount - 1
                lista.Add(New Field(Me, i, r.GetName(i), Tipo(r.GetFieldType(i))))
            Next
            campi = New Fields(lista)
            While r.FieldCount > 0 AndAlso r.Read()
                Dim riga(r.FieldCount - 1) As Object
                r.GetValues(riga)
                Righe.Add(riga)
            End While
        End Sub

        Private Shared Function Tipo(ByVal t As System.Type) As DataTypeEnum
            Select Case System.Type.GetTypeCode(t)
                Case TypeCode.Boolean : Return DataTypeEnum.adBoolean
                Case TypeCode.Int16 : Return DataTypeEnum.adSmallInt
                Case TypeCode.Int32 : Return DataTypeEnum.adInteger
                Case TypeCode.Int64 : Return DataTypeEnum.adBigInt
                Case TypeCode.Single : Return DataTypeEnum.adSingle
                Case TypeCode.Double : Return DataTypeEnum.adDouble
                Case TypeCode.Decimal : Return DataTypeEnum.adDecimal
                Case TypeCode.DateTime : Return DataTypeEnum.adDBTimeStamp
                Case TypeCode.String : Return DataTypeEnum.adVarChar
                Case Else : Return DataTypeEnum.adVariant
            End Select
        End Function

        Public ReadOnly Property Fields As Fields Implements _Recordset.Fields
            Get
                Return campi
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean Implements _Recordset.EOF
            Get
                Return Posizione >= Righe.Count
            End Get
        End Property

        Public Sub MoveNext() Implements _Recordset.MoveNext
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True.")
            Posizione += 1
        End Sub

        Public Sub Close() Implements _Recordset.Close
            ' Clearing the rows makes EOF read True afterwards, whereas ADO raises an error on any
            ' use of a closed Recordset.
            Righe.Clear()
        End Sub
    End Class

    Public Class Fields
        Private ReadOnly lista As List(Of Field)

        Friend Sub New(ByVal l As List(Of Field))
            lista = l
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return lista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    Dim f = lista.Find(Function(x) String.Equals(x.Name, Index, StringComparison.OrdinalIgnoreCase))
                    If f Is Nothing Then Throw New IndexOutOfRangeException("Item cannot be found: " & Index)
                    Return f
                End If
                Return lista(CInt(Index))
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly rs As Recordset
        Private ReadOnly indice As Integer
        Private ReadOnly nome As String
        Private ReadOnly tipoCampo As DataTypeEnum

        Friend Sub New(ByVal r As Recordset, ByVal i As Integer, ByVal n As String, ByVal t As DataTypeEnum)
            rs = r : indice = i : nome = n : tipoCampo = t
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return nome
            End Get
        End Property

        Public ReadOnly Property Type As DataTypeEnum
            Get
                Return tipoCampo
            End Get
        End Property

        Public ReadOnly Property Value As Object
            Get
                If rs.EOF Then Throw New InvalidOperationException("Either BOF or EOF is True.")
                Return rs.Righe(rs.Posizione)(indice)
            End Get
        End Property
    End Class

End Namespace
