' Wraps one database connection of a chosen kind behind a single set of methods that branch on the
' stored type: MySQL through MySql.Data, PostgreSQL through an ADODB connection built from an ODBC
' driver string, or an Access file through the Jet OLE DB provider. Attributes are set by the
' constructor or the properties, and then Connect opens the matching connection object. Query
' results come back either whole, as ExecuteSql builds an in-memory list of rows, or as a cursor.
' With a cursor, Execute leaves a reader or recordset in a shared field, and callers loop
' EndOfData, ReadData and GetFieldName against it. Several methods catch exceptions, raise OnError
' with the method name prefixed and return a fallback value, while the others let exceptions
' propagate. Metadata helpers list databases and tables and describe a table's columns and keys.
Option Explicit On 
Imports System.Windows.Forms
Imports System.Data
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Imports System.Data.Odbc

Imports ADODB

Namespace DbAccess
''' <summary>
''' Each instance serves one database type, and every query method reuses the same shared reader and
''' recordset fields, so only one cursor per instance is readable at a time.
''' </summary>
Public Class Connection

    'Tipi di database gestiti
    Enum TypeDb
        ''' <summary>
        ''' dbtype selects one of these branches in every method; a value outside them matches no
        ''' Case, so Connect still returns True without opening anything.
        ''' </summary>
        MYSQL = 0
        POSTGRESQL = 1
        ACCESS = 2
    End Enum

    ''' <summary>
    ''' Raised instead of throwing, with text such as "Execute:" &amp; sql &amp; " ERR:" &amp;
    ''' exception message.
    ''' </summary>
    Public Event OnError(ByVal msg As String)

    'Connessions
    Dim DbConnMysql As MySqlConnection
    ''' <summary>
    ''' The ADODB connections are created with the instance so Connect can set their properties,
    ''' while the MySQL connection is created only inside Connect or ExecuteSql.
    ''' </summary>
    Dim DbConnPostgreSql As New ADODB.Connection
    Dim DataReaderMysql As MySqlDataReader
    ''' <summary>
    ''' Recordset left open by Execute and ExecuteMul for cursor-style reading through EndOfData and
    ''' ReadData.
    ''' </summary>
    Dim DataReaderPostGreSql As ADODB.Recordset
    Dim DbConnAccess As New ADODB.Connection
    Dim DataReaderAccess As ADODB.Recordset
    ''' <summary>
    ''' Set True after an ADODB query so the first EndOfData call stays on the row the recordset
    ''' already sits on; MySQL needs no flag because Read both advances and tests.
    ''' </summary>
    Private FirstRead As Boolean
    'Atrributi della connessione

    Dim RecordIndex As Long
    Dim CurrentRecord As Collections.SortedList

    Dim dbtype As TypeDb
    Dim ip As String
    Dim database As String
    Dim username As String
    Dim password As String
    Dim odbcdriver As String
    ''' <summary>
    ''' Column count of the last query run by ExecuteSql or Execute; ExecuteMul and the metadata
    ''' methods leave it unchanged.
    ''' </summary>
    Dim fieldscount As Integer

    ''' <summary>
    ''' Sets only the type, so the other attributes must be assigned through the properties and
    ''' Connect called explicitly.
    ''' </summary>
    Public Sub New(ByVal tp As TypeDb)
        dbtype = tp
    End Sub
    ''' <summary>
    ''' Connects at once, but no database name or ODBC driver can be passed here, so those parts of
    ''' the connection string are empty; Connect's Boolean result is discarded.
    ''' </summary>
    Public Sub New(ByVal tp As TypeDb, ByVal i As String, ByVal un As String, ByVal pswd As String)
        dbtype = tp
        ip = i
        username = un
        password = pswd
        Connect()
    End Sub

    Public Property _dbtype() As TypeDb
        Get
            Return dbtype
        End Get
        Set(ByVal value As TypeDb)
            dbtype = value
        End Set
    End Property
    Public Property _ip() As String
        Get
            Return ip
        End Get
        Set(ByVal value As String)
            ip = value
        End Set
    End Property
    Public Property _database() As String
        Get
            Return database
        End Get
        Set(ByVal value As String)
            database = value
        End Set
    End Property
    Public Property _username() As String
        Get
            Return username
        End Get
        Set(ByVal value As String)
            username = value
        End Set
    End Property
    Public Property _password() As String
        Get
            Return password
        End Get
        Set(ByVal value As String)
            password = value
        End Set
    End Property
    Public Property _odbcdriver() As String
        Get
            Return odbcdriver
        End Get
        Set(ByVal value As String)
            odbcdriver = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without a type, so it returns the Integer boxed as Object.
    ''' </summary>
    Public ReadOnly Property _fieldscount()
        Get
            Return fieldscount
        End Get
    End Property

    ''' <summary>
    ''' Builds a provider-specific connection string from the stored attributes and opens it; on any
    ''' exception it raises OnError and returns False.
    ''' </summary>
    Public Function Connect() As Boolean

        Try

            Select Case dbtype
                Case TypeDb.MYSQL

                    ' For example, database "db1", ip "host1", user "u" and password "p" give
                    ' "Database=db1; Data Source=host1;User Id=u; Password=p".
                    Dim strMysqlConn As String = "Database=" & [database] & "; Data Source=" & [ip] & ";User Id=" & [username] & "; Password=" & [password]
                    ' A new MySqlConnection replaces any earlier one on each call rather than
                    ' reopening the old object.
                    DbConnMysql = New MySqlConnection(strMysqlConn)
                    DbConnMysql.Open()

                Case TypeDb.POSTGRESQL

                    Dim auth As String = "uid=" & username & "; pwd=" & password
                    auth += ";driver=" & odbcdriver & "; server=" & ip

                    auth += ";database=" & database & ";dsn=wat10"

                    auth += ",,connection=adConnectAsync"
                    DbConnPostgreSql.ConnectionString = auth
                    ' Open gives up after 5 seconds.
                    DbConnPostgreSql.ConnectionTimeout = 5
                    ' Server-side cursor location; recordsets opened by Execute on this connection
                    ' are walked forward with MoveNext by EndOfData and ExecuteSql.
                    DbConnPostgreSql.CursorLocation = ADODB.CursorLocationEnum.adUseServer
                    DbConnPostgreSql.Open()
                Case TypeDb.ACCESS
                    ' For Access, the database attribute holds the file path used as Data Source,
                    ' and ip and username are not used.
                    Dim auth As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & database & "; Jet OLEDB:Database Password=" & password
                    DbConnAccess.Open(auth)
            End Select
            Return True
        Catch ex As Exception
            RaiseEvent OnError("Connect:" & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' For MySQL this requires DbConnMysql to exist already, which only Connect or ExecuteSql
    ''' create.
    ''' </summary>
    Public Function Disconnect()
        'chiudiamo la connessione
        Select Case dbtype
            Case TypeDb.MYSQL
                DbConnMysql.Close()
            Case TypeDb.POSTGRESQL
                DbConnPostgreSql.Close()
            Case TypeDb.ACCESS
                DbConnAccess.Close()
        End Select
    End Function

    ''' <summary>
    ''' Only MySQL has a liveness check here; the other types always report False.
    ''' </summary>
    Public Function Ping() As Boolean
        If dbtype = TypeDb.MYSQL Then
            Return DbConnMysql.Ping
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs a query and copies the rows into memory as a list of rows, so no cursor is left for
    ''' EndOfData; on error it raises OnError and returns whatever rows were gathered before the
    ''' failure, possibly none.
    ''' </summary>
    Public Function ExecuteSql(ByVal sql As String) As ArrayList

        Dim result As New ArrayList

        Try
            Select Case dbtype
                Case TypeDb.MYSQL

                    ' Reopens a closed MySQL connection from the stored attributes before running
                    ' the command; the State check itself needs DbConnMysql to have been created.
                    If DbConnMysql.State = Data.ConnectionState.Closed Then

                        Dim strMysqlConn As String = "Database=" & [database] & "; Data Source=" & [ip] & ";User Id=" & [username] & "; Password=" & [password]
                        DbConnMysql = New MySqlConnection(strMysqlConn)
                        DbConnMysql.Open()

                    End If

                    Dim mysqlCommand As New MySqlCommand(sql, DbConnMysql)
                    DataReaderMysql = mysqlCommand.ExecuteReader()
                    Dim i As Integer = 0
                    While DataReaderMysql.Read
                        ' Each row is an ArrayList of raw values in column order, with database
                        ' nulls kept as DBNull.
                        Dim record As ArrayList = New ArrayList
                        For k As Integer = 0 To DataReaderMysql.FieldCount - 1

                            record.Add(DataReaderMysql.GetValue(k))

                        Next
                        result.Add(record)
                        i += 1
                    End While
                    If Not DataReaderMysql Is Nothing Then
                        fieldscount = DataReaderMysql.FieldCount
                    Else
                        fieldscount = 0
                    End If
                    DataReaderMysql.Close()
                    Return result

                Case TypeDb.POSTGRESQL

                    DataReaderPostGreSql = DbConnPostgreSql.Execute(sql)

                    While Not DataReaderPostGreSql.EOF

                        Dim fieldValue As ArrayList = New ArrayList

                        For k As Integer = 0 To DataReaderPostGreSql.Fields.Count - 1

                            fieldValue.Add(DataReaderPostGreSql.Fields(k).Value)

                        Next

                        result.Add(fieldValue)
                        DataReaderPostGreSql.MoveNext()
                    End While
                    If Not DataReaderPostGreSql Is Nothing Then
                        fieldscount = DataReaderPostGreSql.Fields.Count
                        FirstRead = True
                    Else
                        fieldscount = 0
                    End If
                    DataReaderPostGreSql.Close()

                    Return result
                Case TypeDb.ACCESS


                    ' Transaction statements are skipped for Access and give an empty result; the
                    ' match is exact, so "COMMIT" or "commit;" still reach Jet.
                    If sql = "start transaction" Then Return result
                    If sql = "rollback" Then Return result
                    If sql = "commit" Then Return result

                    Dim rs As ADODB.Recordset = DbConnAccess.Execute(sql)

                    ' Rows are read only when the first six characters are SELECT in any case; a
                    ' statement shorter than six characters makes Substring throw, which the
                    ' handler reports.
                    If UCase(sql.Substring(0, 6)) = "SELECT" Then

                        Dim j As Integer = 0
                        While Not rs.EOF
                            ' Access rows are String arrays, unlike the ArrayList rows of the
                            ' other types. A VB bound is the upper index, so with 3 columns the
                            ' array spans indexes 0 to 3 and the last slot stays Nothing.
                            Dim record(rs.Fields.Count) As String
                            For i As Short = 0 To rs.Fields.Count - 1

                                ' DBNull becomes an empty string, and other values are converted
                                ' to String by the assignment.
                                If rs.Fields(i).Value Is System.DBNull.Value Then
                                    record(i) = ""
                                Else
                                    record(i) = rs.Fields(i).Value
                                End If

                            Next
                            result.Add(record)
                            rs.MoveNext()
                            j += 1
                        End While

                        rs.Close()

                    End If

                    Return result
            End Select
        Catch ex As Exception
            RaiseEvent OnError("ExecuteSql:" & sql & " ERR:" & ex.Message)
            Return result
        End Try
    End Function

    ''' <summary>
    ''' Starts a query and leaves its reader or recordset in the shared field for EndOfData,
    ''' ReadData and GetFieldName. It returns True on success, and False on error or for the skipped
    ''' Access transaction statements.
    ''' </summary>
    Public Function Execute(ByVal sql As String) As Boolean

        Try
            Select Case dbtype
                Case TypeDb.MYSQL

                    ' Unlike ExecuteSql, this neither reopens a closed MySQL connection nor closes
                    ' the previous reader. MySql.Data allows one open reader per connection, so
                    ' the previous one must be closed through CloseReader or by being read
                    ' through.
                    Dim mysqlCommand As New MySqlCommand(sql, DbConnMysql)
                    DataReaderMysql = mysqlCommand.ExecuteReader()
                    If Not DataReaderMysql Is Nothing Then
                        fieldscount = DataReaderMysql.FieldCount
                    Else
                        fieldscount = 0
                    End If

                Case TypeDb.POSTGRESQL

                    DataReaderPostGreSql = DbConnPostgreSql.Execute(sql)
                    If Not DataReaderPostGreSql Is Nothing Then
                        fieldscount = DataReaderPostGreSql.Fields.Count
                        ' Marks that the recordset already sits on its first row, so the first
                        ' EndOfData call does not skip it.
                        FirstRead = True
                    Else
                        fieldscount = 0
                    End If

                Case TypeDb.ACCESS

                    If sql = "start transaction" Then Return False
                    If sql = "rollback" Then Return False
                    If sql = "commit" Then Return False

                    DataReaderAccess = DbConnAccess.Execute(sql)

                    If Not DataReaderAccess Is Nothing Then
                        fieldscount = DataReaderAccess.Fields.Count
                        FirstRead = True
                    Else
                        fieldscount = 0
                    End If

            End Select
            Return True
        Catch ex As Exception
            RaiseEvent OnError("Execute:" & sql & " ERR:" & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only the MySQL reader is closed here; ADODB recordsets are left as they are.
    ''' </summary>
    Public Sub CloseReader()
        Select Case dbtype
            Case TypeDb.MYSQL
                If Not DataReaderMysql Is Nothing Then DataReaderMysql.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Returns the new reader or recordset wrapped in a fresh DbData the caller can hold, or
    ''' Nothing after raising OnError.
    ''' </summary>
    Public Function ExecuteMul(ByVal sql As String) As DbData
        Try

            Dim dbd As DbData = New DbData

            Select Case dbtype
                Case TypeDb.MYSQL

                    dbd._DataReaderPostGreSql = Nothing

                    Dim mysqlCommand As New MySqlCommand(sql, DbConnMysql)
                    If Not dbd._DataReaderMysql Is Nothing Then
                        If dbd._DataReaderMysql.IsClosed = False Then
                            dbd._DataReaderMysql.Close()
                        End If
                    End If

                    ' The shared reader is closed first because the MySQL connection takes one
                    ' open reader at a time. The new reader goes only into dbd, so EndOfData and
                    ' ReadData do not see it.
                    If Not DataReaderMysql Is Nothing Then
                        If DataReaderMysql.IsClosed = False Then
                            DataReaderMysql.Close()
                        End If
                    End If

                    Dim dr As MySqlDataReader = mysqlCommand.ExecuteReader()

                    dbd._DataReaderMysql = dr

                ' For PostgreSQL and Access the recordset goes to the shared field and into the
                ' returned DbData.
                Case TypeDb.POSTGRESQL

                    dbd._DataReaderMysql = Nothing
                    DataReaderPostGreSql = DbConnPostgreSql.Execute(sql)
                    dbd._DataReaderPostGreSql = DataReaderPostGreSql
                    FirstRead = True

                Case TypeDb.ACCESS

                    dbd._DataReaderAccess = Nothing
                    ' For transaction statements the Access branch returns dbd with no recordset.
                    If sql = "start transaction" Then Exit Select
                    If sql = "rollback" Then Exit Select
                    If sql = "commit" Then Exit Select

                    DataReaderAccess = DbConnAccess.Execute(sql)
                    dbd._DataReaderAccess = DataReaderAccess
                    FirstRead = True

            End Select

            Return dbd
        Catch ex As Exception
            RaiseEvent OnError("ExecuteMul:" & sql & " ERR:" & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Advances the current cursor and reports whether it has passed the last row, so call it
    ''' before each row, as in While Not EndOfData(). For example, a two-row result gives False,
    ''' False and then True over three calls for both MySQL and ADODB.
    ''' </summary>
    Public Function EndOfData() As Boolean

        Select Case dbtype
            Case TypeDb.MYSQL

                If Not DataReaderMysql Is Nothing Then

                    If Not DataReaderMysql.Read Then
                        Return True
                    Else
                        Return False
                    End If

                Else

                    ' No reader yet counts as end of data.
                    Return True

                End If

            Case TypeDb.POSTGRESQL

                ' On the first call after a query, FirstRead keeps the recordset on row one; later
                ' calls move forward before testing EOF.
                If FirstRead Then FirstRead = False Else DataReaderPostGreSql.MoveNext()
                Return DataReaderPostGreSql.EOF

            Case TypeDb.ACCESS

                If FirstRead Then FirstRead = False Else DataReaderAccess.MoveNext()
                Return DataReaderAccess.EOF

        End Select

    End Function

    ''' <summary>
    ''' Reads column i of the current row and returns it as Object. MySQL errors are swallowed and
    ''' give Nothing, while ADODB errors raise OnError and also give Nothing.
    ''' </summary>
    Public Function ReadData(ByVal i As Integer)
        Try
            Select Case dbtype
                Case TypeDb.MYSQL

                    Dim ris As Object
                    Try
                        ris = DataReaderMysql.Item(i)
                    Catch ex As Exception
                    End Try
                    Return ris

                Case TypeDb.POSTGRESQL

                    Return DataReaderPostGreSql.Fields.Item(i).Value
                Case TypeDb.ACCESS
                    Return DataReaderAccess.Fields.Item(i).Value
            End Select
        Catch ex As Exception
            RaiseEvent OnError("ReadData:" & ex.Message)
        End Try
    End Function
    Private Structure FieldValue
        Dim name As String
        Dim value As String
    End Structure

    ''' <summary>
    ''' Same as the index overload, but the column is looked up by its name in the current row.
    ''' </summary>
    Public Function ReadData(ByVal name As String)
        Try
            Select Case dbtype
                Case TypeDb.MYSQL

                    Dim ris As Object
                    Try
                        ris = DataReaderMysql.Item(name)
                    Catch ex As Exception
                    End Try
                    Return ris
                Case TypeDb.POSTGRESQL
                    Return DataReaderPostGreSql.Fields.Item(name).Value
                Case TypeDb.ACCESS
                    Return DataReaderAccess.Fields.Item(name).Value
            End Select
        Catch ex As Exception
            RaiseEvent OnError("ReadData:" & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns the database names sorted with ArrayList's default comparer; Access returns Nothing
    ''' rather than an empty list.
    ''' </summary>
    Public Function GetDbNames() As ArrayList

        Dim result As New ArrayList

        Select Case dbtype
            Case TypeDb.MYSQL

                Dim mysqlCommand As New MySqlCommand("show databases", DbConnMysql)
                ' Overwrites the shared MySQL reader, so a cursor opened by Execute must be
                ' finished before this call.
                DataReaderMysql = mysqlCommand.ExecuteReader()

                While DataReaderMysql.Read
                    result.Add(DataReaderMysql.Item(0))
                End While

                DataReaderMysql.Close()

            Case TypeDb.POSTGRESQL

                Dim res As ADODB.Recordset = DbConnPostgreSql.Execute("SELECT datname FROM pg_database")
                While Not res.EOF
                    result.Add(res.Fields.Item("datname").Value)
                    res.MoveNext()
                End While

            Case TypeDb.ACCESS
                Return Nothing
        End Select

        result.Sort()

        Return result

    End Function

    ''' <summary>
    ''' Returns the table names sorted, or Nothing for Access.
    ''' </summary>
    Public Function GetTableNames() As ArrayList

        Dim result As New ArrayList


        Select Case dbtype
            Case TypeDb.MYSQL

                Dim mysqlCommand As New MySqlCommand("show tables", DbConnMysql)
                DataReaderMysql = mysqlCommand.ExecuteReader()

                While DataReaderMysql.Read
                    result.Add(DataReaderMysql.Item(0))
                End While

                DataReaderMysql.Close()

            Case TypeDb.POSTGRESQL

                ' Only base tables of the public schema are listed, so views and other schemas are
                ' left out.
                Dim res As ADODB.Recordset = DbConnPostgreSql.Execute("select * from information_schema.tables where table_schema='public' and table_type='BASE TABLE'")
                While Not res.EOF
                    result.Add(res.Fields.Item("table_name").Value)
                    res.MoveNext()
                End While
            Case TypeDb.ACCESS
                Return Nothing
        End Select


        result.Sort()

        Return result

    End Function

    ''' <summary>
    ''' Returns the name of column i in the cursor left by Execute, or an empty string after raising
    ''' OnError.
    ''' </summary>
    Public Function GetFieldName(ByVal i As Integer) As String
        Try
            Select Case dbtype
                Case TypeDb.MYSQL
                    Return DataReaderMysql.GetName(i)
                Case TypeDb.POSTGRESQL
                    Return DataReaderPostGreSql.Fields.Item(i).Name
                Case TypeDb.ACCESS
                    Return DataReaderAccess.Fields.Item(i).Name
            End Select
        Catch ex As Exception
            RaiseEvent OnError("GetFieldName:" & ex.Message)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Return the table structure
    ''' </summary>
    Public Function GetTableStructure(ByVal table As String) As Table.TableStructure
        ' For MySQL, DESC and SHOW KEYS fill full column and index details, while PostgreSQL and
        ' Access get only column names and a few mapped types. The table name is joined into the
        ' SQL text as given, and any error raises OnError and returns Nothing.
        Try
            Dim result As New Table.TableStructure(table)
            Dim i As Integer = 0
            Select Case dbtype
                Case TypeDb.MYSQL

                    ' DESC returns Field, Type, Null, Key, Default and Extra in that order, and
                    ' these are copied by position into the Field.
                    Dim mysqlCommand As New MySqlCommand("desc " & table, DbConnMysql)
                    DataReaderMysql = mysqlCommand.ExecuteReader()

                    Dim field As Table.Field

                    While DataReaderMysql.Read()
                        field = New Table.Field(i)
                        field._field = DataReaderMysql.Item(0)
                        field._type = DataReaderMysql.Item(1)
                        field._null = DataReaderMysql.Item(2)
                        field._key = DataReaderMysql.Item(3)
                        field._def = DataReaderMysql.Item(4)
                        field._extra = DataReaderMysql.Item(5)
                        result.Add(field, True)
                        i += 1
                    End While

                    DataReaderMysql.Close()

                    'conosciamo le chiavi
                    Dim mysqlcommand2 As New MySqlCommand("show keys from " & table, DbConnMysql)
                    ' SHOW KEYS puts the table name at position 0, so positions 1 to 6 hold
                    ' Non_unique, Key_name, Seq_in_index, Column_name, Collation and Cardinality.
                    DataReaderMysql = mysqlcommand2.ExecuteReader()

                    Dim id As Integer = 0
                    While DataReaderMysql.Read
                        Dim key As New Table.Key
                        ' id counts index rows, not indexes, so a two-column index adds two Key
                        ' entries.
                        key._id = id
                        key._non_unique = DataReaderMysql.Item(1)
                        key._name = DataReaderMysql.Item(2)
                        key._seq_in_index = DataReaderMysql.Item(3)
                        key._column = DataReaderMysql.Item(4)
                        key._collation = DataReaderMysql.Item(5)
                        key._cardinality = DataReaderMysql.Item(6)
                        result._keys.Add(key)
                        id += 1
                    End While
                    DataReaderMysql.Close()


                Case TypeDb.POSTGRESQL, TypeDb.ACCESS


                    Dim conn As ADODB.Connection

                    If dbtype = TypeDb.POSTGRESQL Then conn = DbConnPostgreSql Else conn = DbConnAccess

                    ' Only the result columns are used here, to read names and types; no row data
                    ' is read, and Jet has no LIMIT.
                    Dim rs As ADODB.Recordset = conn.Execute("select * from " & table & " where 1=0")

                    For i0 As Integer = 0 To rs.Fields.Count - 1

                        Dim field As New Table.Field(i0)
                        ' i starts at 0 and grows with i0, so _id equals the column position.
                        field._id = i

                        field._field = rs.Fields(i0).Name

                        ' Only three ADO types are mapped. Any other type, for example adInteger,
                        ' leaves _type unset, while adSmallInt maps to "int".
                        Select Case rs.Fields(i0).Type

                            Case ADODB.DataTypeEnum.adVarChar 'se  varchar
                                field._type = "varchar"

                            Case ADODB.DataTypeEnum.adDBTimeStamp 'se  datetime
                                field._type = "datetime"

                            Case ADODB.DataTypeEnum.adSmallInt 'se  int
                                field._type = "int"

                        End Select


                        result.Add(field, False)
                        i += 1
                    Next

            End Select
            Return result
        Catch ex As Exception
            RaiseEvent OnError("GetTableStructure:" & ex.Message)
            Return Nothing
        End Try
    End Function

End Class
End Namespace
