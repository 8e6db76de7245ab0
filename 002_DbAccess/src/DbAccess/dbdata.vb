' Presents rows from one of three sources through the same calls: a MySQL data reader, or an ADODB
' recordset for PostgreSQL or Access. The caller assigns a source through its property, which also
' sets the field count. Then it loops on EndOfData, which moves to the next row, and reads that
' row with ReadData and GetFieldName. When both recordsets are assigned, the PostgreSQL one is
' used. Errors in the read methods are raised through OnError instead of being thrown, and the
' method then returns Nothing.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient

Imports System
Imports DbAccess.DbAccess.Connection

Namespace DbAccess
    Public Class DbData
        Public Event OnError(ByVal msg As String)
        Private DataReaderMysql As MySqlDataReader
        Private DataReaderPostGreSql As ADODB.Recordset
        Private DataReaderAccess As ADODB.Recordset
        ''' <summary>
        ''' The first EndOfData call on a recordset skips MoveNext, because an opened recordset
        ''' already sits on its first row. Nothing in the class sets this back to True, so an
        ''' instance makes only one pass over a recordset.
        ''' </summary>
        Private FirstRead As Boolean = True
        Private FieldsCount As Integer
        Private Values As ArrayList
        Property _FieldsCount() As Integer
            Get
                Return FieldsCount
            End Get
            Set(ByVal Value As Integer)
                FieldsCount = Value
            End Set
        End Property
        ReadOnly Property _Values() As ArrayList
            Get
                Return Values
            End Get
        End Property

        ''' <summary>
        ''' Each source setter also sets FieldsCount from the new reader, or to 0 when given
        ''' Nothing.
        ''' </summary>
        Property _DataReaderMysql() As MySqlDataReader
            Get
                Return DataReaderMysql
            End Get
            Set(ByVal Value As MySqlDataReader)
                DataReaderMysql = Value
                If Not DataReaderMysql Is Nothing Then
                    FieldsCount = DataReaderMysql.FieldCount
                Else
                    FieldsCount = 0
                End If
            End Set
        End Property
        WriteOnly Property _DataReaderPostGreSql() As ADODB.Recordset
            Set(ByVal Value As ADODB.Recordset)
                DataReaderPostGreSql = Value
                If Not DataReaderPostGreSql Is Nothing Then
                    FieldsCount = DataReaderPostGreSql.Fields.Count
                Else
                    FieldsCount = 0
                End If
            End Set
        End Property
        Property _DataReaderAccess() As ADODB.Recordset
            Get
                Return DataReaderAccess
            End Get
            Set(ByVal Value As ADODB.Recordset)
                DataReaderAccess = Value
                If Not DataReaderAccess Is Nothing Then
                    FieldsCount = DataReaderAccess.Fields.Count
                Else
                    FieldsCount = 0
                End If
            End Set
        End Property
        ''' <summary>
        ''' The PostgreSQL recordset is returned whenever it is set; otherwise the Access one is
        ''' returned, which may be Nothing.
        ''' </summary>
        Private Function CurrentRecordset() As ADODB.Recordset
            If DataReaderPostGreSql Is Nothing Then Return DataReaderAccess
            Return DataReaderPostGreSql
        End Function

        ''' <summary>
        ''' Call this once per row, before reading it, as in Do While Not EndOfData(). For MySQL
        ''' each call runs Read and so consumes a row. For a recordset, every call after the first
        ''' runs MoveNext and then checks EOF.
        ''' </summary>
        Function EndOfData() As Boolean
            If DataReaderMysql Is Nothing Then
                If FirstRead Then
                    FirstRead = False
                Else
                    CurrentRecordset().MoveNext()
                End If
                Return CurrentRecordset().EOF
            Else
                If Not DataReaderMysql.Read Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Function

        ''' <summary>
        ''' The result is untyped Object. A recordset field comes back as its raw Value, DBNull
        ''' included. For MySQL, a null, a DBNull or a failed lookup all come back as False.
        ''' </summary>
        Function ReadData(ByVal i As Integer)
             Try
                ' With no MySQL reader, the assigned recordset is read.
                If DataReaderMysql Is Nothing Then
                    Return CurrentRecordset().Fields(i).Value
                Else
                    Dim res
                    ' An exception from the MySQL indexer, such as a bad index, is swallowed here
                    ' and leaves res as Nothing. ReadData then returns False and raises no
                    ' OnError.
                    Try
                        res = DataReaderMysql(i)
                    Catch ex As Exception
                    End Try
                    If res Is Nothing OrElse res Is System.DBNull.Value Then
                        Return False
                    Else
                        Return res
                    End If
                End If
            Catch ex As Exception
                RaiseEvent OnError("ReadData:" & ex.Message)
            End Try

        End Function

        Function ReadData(ByVal name As String)
              Try
                If DataReaderMysql Is Nothing Then
                    Return CurrentRecordset().Fields(name).Value
                Else
                    Dim res
                    Try
                         res = DataReaderMysql(name)
                    Catch ex As Exception
                    End Try
                    If res Is Nothing OrElse res Is System.DBNull.Value Then
                        Return False
                    Else
                        Return res
                    End If
                End If
            Catch ex As Exception
                RaiseEvent OnError("ReadData:" & ex.Message)
            End Try
        End Function

        ''' <summary>
        ''' Gives the column name at position i from the active source. If the lookup fails, OnError
        ''' is raised and Nothing is returned.
        ''' </summary>
        Function GetFieldName(ByVal i As Integer) As String
            Try
                If DataReaderMysql Is Nothing Then
                    Return CurrentRecordset().Fields(i).Name
                Else
                    Return DataReaderMysql.GetName(i)
                End If
            Catch ex As Exception
                RaiseEvent OnError("GetFieldName:" & ex.Message)
            End Try

        End Function
    End Class
End Namespace
