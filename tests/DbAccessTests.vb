Imports Xunit
Imports DbAccess.DbAccess

Public Class DbAccessTests

    ''' <summary>
    ''' Returns the environment variable when it holds text and the default otherwise, so a variable
    ''' that is set but empty also falls back to the default.
    ''' </summary>
    Private Shared Function Env(ByVal nome As String, ByVal predefinito As String) As String
        Dim v As String = Environment.GetEnvironmentVariable(nome)
        Return If(String.IsNullOrEmpty(v), predefinito, v)
    End Function

    ' The MYSQL and POSTGRESQL branches reach the servers .ci/run starts on loopback.
    Private Shared Function Server(ByVal tipo As Connection.TypeDb) As Connection
        ' The same host, database, user and password serve both server types, so one set of
        ' EN13790_DB_* variables configures both test servers.
        Dim c As New Connection(tipo)
        c._ip = Env("EN13790_DB_HOST", "127.0.0.1")
        c._database = Env("EN13790_DB_NAME", "en13790")
        c._username = Env("EN13790_DB_USER", "en13790")
        c._password = Env("EN13790_DB_PASSWORD", "en13790")
        ' The ODBC driver name is set whatever tipo is, for MYSQL as well as POSTGRESQL.
        c._odbcdriver = "PostgreSQL Unicode"
        ' Asserting on Connect makes an unreachable server fail the test here, at setup, not at
        ' its first query.
        Assert.True(c.Connect())
        Return c
    End Function

    ' The ACCESS branch opens a .mdb that the stand-in makes from the .sql beside it.
    Private Shared Function Access(ByVal nome As String, ByVal errori As List(Of String)) As Connection
        ' CreateDirectory returns the existing folder when there is one, and each test passes its
        ' own name, so the two ACCESS tests never share a database file.
        Dim dir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), nome)).FullName
        ' File.Delete does nothing when the file is missing; removing the .mdb makes Connect build
        ' it again from prova.sql, so the rows with ids 1 and 2 from an earlier run are gone.
        IO.File.Delete(IO.Path.Combine(dir, "prova.mdb"))
        ' The column "1a" is quoted in the script because its name starts with a digit.
        IO.File.WriteAllText(IO.Path.Combine(dir, "prova.sql"),
            "CREATE TABLE prova (id INTEGER PRIMARY KEY, nome TEXT, valore DOUBLE, attivo BOOLEAN, ""1a"" TEXT);")
        Dim c As New Connection(Connection.TypeDb.ACCESS)
        ' Every OnError message is added to errori, so a test can assert that no error or exactly
        ' one error occurred.
        AddHandler c.OnError, Sub(msg) errori.Add(msg)
        c._database = IO.Path.Combine(dir, "prova.mdb")
        c._password = "x"
        Assert.True(c.Connect())
        Return c
    End Function

    <Fact>
    Public Sub AccessScriveELeggeSulFileCreatoDalloScript()
        Dim errori As New List(Of String)
        Dim c As Connection = Access("dbaccess_access", errori)
        ' With no column list, the values follow the declared order: id, nome, valore, attivo, 1a.
        c.ExecuteSql("insert into prova values (1,'uno',0.5,False,NULL)")
        c.ExecuteSql("insert into prova (id,nome,valore,attivo,1a) values (2,'due',1.5,True,'x')")
        Dim righe As ArrayList = c.ExecuteSql("select * from prova")
        ' ExecuteSql returns each ACCESS row as a String array with one more slot than the table
        ' has columns, and that last slot is Nothing. A NULL column comes back as "". CStr(0.5)
        ' follows the current culture's decimal separator.
        Assert.Equal(New String() {"1", "uno", CStr(0.5), "False", "", Nothing}, CType(righe(0), String()))
        Assert.Equal(New String() {"2", "due", CStr(1.5), "True", "x", Nothing}, CType(righe(1), String()))

        ' Disconnect followed by Connect on the same object must work again.
        c.Disconnect()
        Assert.True(c.Connect())
        Assert.True(c.Execute("select nome from prova"))
        Dim nomi As New List(Of Object)
        ' After Execute, EndOfData and ReadData read the connection's own cursor row by row.
        While Not c.EndOfData()
            nomi.Add(c.ReadData("nome"))
        End While
        Assert.Equal(New Object() {"uno", "due"}, nomi)
        ' ExecuteMul's recordset is read by the same loop, from its first row.
        c.ExecuteMul("select nome from prova order by id")
        nomi.Clear()
        While Not c.EndOfData()
            nomi.Add(c.ReadData("nome"))
        End While
        Assert.Equal(New Object() {"uno", "due"}, nomi)
        ' A delete that matches no row still returns True.
        Assert.True(c.Execute("delete from prova where id=5"))

        ' As Database.Ottieni_campo reads it.
        Dim d As DbData = c.ExecuteMul("select attivo from prova where id=2")
        ' The recordset behind DbData keeps the field's native type, so attivo reads as adBoolean
        ' with the value True and not as text.
        Assert.Equal(ADODB.DataTypeEnum.adBoolean, DirectCast(d._DataReaderAccess, ADODB._Recordset).Fields(0).Type)
        Assert.Equal(True, DirectCast(d._DataReaderAccess, ADODB._Recordset).Fields(0).Value)
        ' All the calls above must finish without raising OnError.
        Assert.Empty(errori)
    End Sub

    <Fact>
    Public Sub IstruzioneErrataSollevaOnError()
        Dim errori As New List(Of String)
        Dim c As Connection = Access("dbaccess_errore", errori)
        ' A statement that fails returns False and does not throw.
        Assert.False(c.Execute("select * from mancante"))
        Assert.Single(errori)
        ' The message is "Execute:", then the statement, then " ERR:", then the error text.
        Assert.StartsWith("Execute:select * from mancante ERR:", errori(0))
    End Sub

    <Fact>
    Public Sub MySqlEseguePercorreEdElenca()
        Dim c As Connection = Server(Connection.TypeDb.MYSQL)
        c.ExecuteSql("drop table if exists prova_mysql")
        c.ExecuteSql("create table prova_mysql (id int primary key, nome varchar(20))")
        c.ExecuteSql("insert into prova_mysql values (1,'uno'),(2,'due')")
        Dim righe As ArrayList = c.ExecuteSql("select id,nome from prova_mysql order by id")
        ' On MySQL the row's ToArray keeps the column types, so id is the integer 1 and not the
        ' string "1" as on ACCESS.
        Assert.Equal(New Object() {1, "uno"}, righe(0).ToArray())
        Assert.Equal(2, righe.Count)

        Assert.True(c.Execute("select nome from prova_mysql order by id"))
        Dim nomi As New List(Of Object)
        While Not c.EndOfData()
            nomi.Add(c.ReadData(0))
        End While
        ' The reader is closed before the same connection runs its next command.
        c.CloseReader()
        Assert.Equal(New Object() {"uno", "due"}, nomi)

        Assert.True(c.GetDbNames().Contains(Env("EN13790_DB_NAME", "en13790")))
        Assert.True(c.GetTableNames().Contains("prova_mysql"))

        ' ExecuteMul returns a DbData that has its own EndOfData and ReadData, separate from the
        ' connection's reader.
        Dim d As DbData = c.ExecuteMul("select nome from prova_mysql order by id")
        nomi.Clear()
        While Not d.EndOfData()
            nomi.Add(d.ReadData("nome"))
        End While
        Assert.Equal(New Object() {"uno", "due"}, nomi)
    End Sub

    <Fact>
    Public Sub MySqlStrutturaDiTabellaDiventaCreateTable()
        Dim c As Connection = Server(Connection.TypeDb.MYSQL)
        c.ExecuteSql("drop table if exists prova_struttura")
        c.ExecuteSql("create table prova_struttura (id int primary key, nome varchar(20) default 'x', creato datetime, key idx_nome (nome, creato))")
        ' GetTableStructure reads the table's definition back from the server, and GetSql rebuilds
        ' it as a create table statement for MYSQL.
        Dim sql As String = c.GetTableStructure("prova_struttura").GetSql(Connection.TypeDb.MYSQL)
        ' int(11) is the column type as the server reports it, not the int given in the create
        ' statement.
        Assert.StartsWith("create table prova_struttura(" & vbCrLf & "id int(11) ", sql)
        ' The expected text has two spaces before DEFAULT and " ," where a column has no default.
        Assert.Contains("nome varchar(20)  DEFAULT 'x'," & vbCrLf & "creato datetime ," & vbCrLf, sql)
        ' The primary key comes before each index, the index lists its columns in order, and the
        ' statement ends with "type=InnoDb;".
        Assert.EndsWith("primary key(id)," & vbCrLf & "index idx_nome(nome,creato)" & vbCrLf & ") type=InnoDb;", sql)
    End Sub

    <Fact>
    Public Sub PostgreSqlEseguePercorreEdElenca()
        Dim c As Connection = Server(Connection.TypeDb.POSTGRESQL)
        c.ExecuteSql("drop table if exists prova_pg")
        c.ExecuteSql("create table prova_pg (id integer primary key, nome varchar(20), attivo boolean)")
        c.ExecuteSql("insert into prova_pg values (1,'uno',true),(2,'due',null)")
        Dim righe As ArrayList = c.ExecuteSql("select id,nome,attivo from prova_pg order by id")
        Assert.Equal(New Object() {1, "uno", True}, righe(0).ToArray())
        ' A NULL boolean arrives as DBNull.Value.
        Assert.Equal(New Object() {2, "due", DBNull.Value}, righe(1).ToArray())

        Assert.True(c.Execute("select nome from prova_pg order by id"))
        Dim nomi As New List(Of Object)
        While Not c.EndOfData()
            nomi.Add(c.ReadData("nome"))
        End While
        Assert.Equal(New Object() {"uno", "due"}, nomi)

        Dim d As DbData = c.ExecuteMul("select nome from prova_pg order by id")
        nomi.Clear()
        While Not d.EndOfData()
            nomi.Add(d.ReadData(0))
        End While
        Assert.Equal(New Object() {"uno", "due"}, nomi)

        ' After ExecuteMul the connection's own EndOfData and ReadData also walk that result.
        c.ExecuteMul("select nome from prova_pg order by id")
        nomi.Clear()
        While Not c.EndOfData()
            nomi.Add(c.ReadData(0))
        End While
        Assert.Equal(New Object() {"uno", "due"}, nomi)

        Assert.True(c.GetDbNames().Contains(Env("EN13790_DB_NAME", "en13790")))
        Assert.True(c.GetTableNames().Contains("prova_pg"))
    End Sub

End Class
