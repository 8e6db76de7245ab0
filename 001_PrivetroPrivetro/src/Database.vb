' Wraps one database connection (MySQL through Connetti, or an Access file through ConnettiAccess)
' and uses it to serve lookup lists, single field values, Access compaction and a text report
' generator; it also validates XML files. Every query goes through _dbconn, so one of the two
' connect functions must run first. ExecuteQuery and ExecuteQueryNoData turn exceptions into
' OnError events, and HandleError forwards the connection's own errors unless noerror asks it to
' swallow one. The Lista properties cache their results in fields that the constructor resets to
' Nothing, while the Carica functions query again on every call. CreaRelazione copies a template
' file and fills ~table.field~ markers through Ottieni_campo.
Imports System.Xml
Imports System.Xml.Schema
Imports System.Math
Imports System.IO
Imports DbAccess.DbAccess
Imports FileZenrotia.FileZenrotia
Imports System.Security.Cryptography

Partial Public Class Database

    ''' <summary>
    ''' Carries a text message from ExecuteQuery, ExecuteQueryNoData, HandleError and
    ''' CompattaDbAccess.
    ''' </summary>
    Public Event OnError As OnErrorEventHandler

    ''' <summary>
    ''' Declared WithEvents so that HandleError receives its OnError. It stays Nothing until
    ''' Connetti or ConnettiAccess creates it, and each of them replaces any earlier connection.
    ''' </summary>
    Private WithEvents _dbconn As Connection
    Private _ip As String
    Private _password As String

#Region "Variabili di sistema"
    ''' <summary>
    ''' Set by ConnettiAccess from the versione table, or "000000" when that table returns no rows.
    ''' </summary>
    Private versione As String
    ''' <summary>
    ''' One-shot flag: while True, HandleError drops the next connection error and clears the flag.
    ''' </summary>
    Private noerror As Boolean = False

#End Region
#Region "Variabili per le liste"
    ''' <summary>
    ''' The constructor sets these list fields back to Nothing, and each Lista property loads its
    ''' field on first read.
    ''' </summary>
    Private _listaedifici As New ElencoDati
    Private _listaregioni As New Regioni
    Private _listaprovince As New Province
    Private _listacomuni As New Comuni
    ''' <summary>
    ''' These record which idregione or idprovincia the cached province or comune list was loaded
    ''' for.
    ''' </summary>
    Private _idlistaprovince As Integer
    Private _idlistacomuni As Integer
    Private _listacontesti As New Contesti
    Private _listarangesanni As New RangesAnni

#End Region

    Private next_IdEdificio As Integer
    Private next_IdInvOp As Integer
    Private next_IdInvTrasp As Integer
    Private next_IdAmbRisc As Integer
    Private ds As DataSet

    Public Sub New()
        ' Clearing the list fields here makes each Lista property run its query the first time it
        ' is read.
        ds = New DataSet("privetro")
        'inizializzo le variabili
        _listaedifici = Nothing
        _listaregioni = Nothing
        _listaprovince = Nothing
        _listacomuni = Nothing
        _listacontesti = Nothing
        _listarangesanni = Nothing
    End Sub

    ''' <summary>
    ''' Returns def for an empty or non-numeric string, otherwise CInt. For example, "12" gives 12,
    ''' "abc" gives 0 by default, and "12.6" rounds to 13. A numeric string beyond the Integer range
    ''' makes CInt throw OverflowException.
    ''' </summary>
    Private Function String2Num(ByVal str As String, Optional ByVal def As Integer = 0) As Integer
        If str = "" Then
            Return def
        End If
        If IsNumeric(str) Then
            Return CInt(str)
        Else
            Return def
        End If
    End Function

    ''' <summary>
    ''' Reads column 0 of the current row from a select built with bracket-quoted names and the
    ''' where clause inserted as given. A Boolean field becomes "a" for True and "c" for False, and
    ''' any other value is converted to String. Any exception, such as a DBNull value, returns
    ''' "&lt;ERROR&gt;", which CreaRelazione checks for.
    ''' </summary>
    Public Function Ottieni_campo(ByVal tabella As String, ByVal campo As String, ByVal whereclause As String) As String
        Try
            Dim scampo As String = QuotaNome(campo)
            Dim stabella As String = QuotaNome(tabella)
            Dim d As DbAccess.DbAccess.DbData = _dbconn.ExecuteMul("select " & scampo & " from " & stabella & " where " & whereclause)
            Dim ris As String

            ' DirectCast throws if the reader is not an ADODB recordset, and the Catch turns that
            ' into "<ERROR>".
            If DirectCast(d._DataReaderAccess, ADODB._Recordset).Fields(0).Type = ADODB.DataTypeEnum.adBoolean Then
                If DirectCast(d._DataReaderAccess, ADODB._Recordset).Fields(0).Value = True Then
                    ris = "a"
                Else
                    ris = "c"
                End If
            Else
                ris = DirectCast(d._DataReaderAccess, ADODB._Recordset).Fields(0).Value
            End If
            Return ris
        Catch ex As Exception
            Return "<ERROR>"
        End Try

    End Function

    ''' <summary>
    ''' Removes one surrounding bracket pair, doubles each inner "]" and brackets the result. For
    ''' example, "a]b" becomes "[a]]b]" and "[x]" stays "[x]".
    ''' </summary>
    Private Function QuotaNome(ByVal nome As String) As String
        Dim s As String = nome
        If s.Length >= 2 AndAlso s.StartsWith("[") AndAlso s.EndsWith("]") Then
            s = s.Substring(1, s.Length - 2)
        End If
        Return "[" & s.Replace("]", "]]") & "]"
    End Function

    Public Function ValidateFileXML(ByVal xmlname As String, ByVal xsdname As String, ByRef sMsg As String) As Boolean
        'Creiamo l' XmlSchemaCollection.
        Dim sc As XmlSchemaCollection

        ' A blank or space-only name for either file fails before any file is opened.
        If Trim(xmlname) = "" Or Trim(xsdname) = "" Then
            sMsg = "Parametri non corretti"
            Return False
        End If

        ' Only an XSD file whose Base64 MD5 equals this fixed value is accepted. The hash is taken
        ' before the Try, so a missing XSD file makes File.OpenRead throw out of this function.
        If CalcolaMD5Hash(xsdname) <> "pmj71aS88rY1B2E0CJ7Z5w==" Then
            sMsg = "File XML Schema (XSD) non valido"
            Return False
        End If
        'Creiamo l' XmlTextReader con il file dati.
        Dim sourceFile As New XmlTextReader(xmlname)
        sc = New XmlSchemaCollection

        'Creiamo l' XmlValidatingReader..
        Dim vPurchaseOrder As New XmlValidatingReader(sourceFile)
        ' With no resolver, external resources referenced by the document are not fetched.
        vPurchaseOrder.XmlResolver = Nothing
        Try
            'Agggiungiamo lo schema alla  XmlSchemaCollection
            sc.Add(Nothing, xsdname)

            'leggiamo il file XML
            vPurchaseOrder.ValidationType = ValidationType.Schema
            'Ok, ora possiamo iniziare. 
            'Se il controllo e corretto, non succede nulla altrimenti viene 
            'lanciata un eccezione
            vPurchaseOrder.Schemas.Add(sc)
            'loop throop dati. 
            While (vPurchaseOrder.Read())

            End While

            ' Reaching here means Read went through the whole document without a validation
            ' exception. The first schema error raises an exception, and its Message and Source
            ' are returned in sMsg.
            sMsg = "Validazione corretta"
            sourceFile.Close()
            Return True
        Catch vError As Exception
            'In caso di errore, notifichiamolo.
            ' scriviamo il messaggio.
            sMsg = vError.Message & ":" & vError.Source
            sourceFile.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Hashes the entire file and returns the 16-byte digest as a 24-character Base64 string.
    ''' </summary>
    Public Function CalcolaMD5Hash(ByVal filename As String) As String
        Dim sHash As String = ""
        Dim sourceFile As FileStream = File.OpenRead(filename)
        Dim md5Provider As MD5 = MD5.Create
        Dim byteHash As Byte() = md5Provider.ComputeHash(sourceFile)
        sourceFile.Close()

        sHash = Convert.ToBase64String(byteHash)

        Return sHash
    End Function

    ''' <summary>
    ''' Reads the file as an element fragment with no schema collection attached. Only XmlException
    ''' is caught and reported through msg. Other exceptions, such as a missing file, propagate
    ''' after the Finally block, and msg is left unset.
    ''' </summary>
    Public Function CheckFileXml(ByVal filename As String, ByRef msg As String) As Boolean
        ' Be sure to import the System.IO and System.Xml.Schema namespaces

        Dim fs As FileStream = Nothing
        Dim reader As XmlValidatingReader
        Dim ris As Boolean
        Dim myCache As XmlSchemaCollection
        Dim smsg As String
        Dim xmlex As XmlException
        myCache = New XmlSchemaCollection

        ' A FileStream object is used to read the file.
        Try

            fs = New _
            FileStream(filename, FileMode.Open)
            ' Create a validating reader around the file stream.
            reader = New XmlValidatingReader(fs, XmlNodeType.Element, Nothing)
            reader.XmlResolver = Nothing

            ' Read and validate the XML content.
            While (reader.Read())
            End While
            smsg = "Success validation"
            ris = True
        Catch ex As XmlException
            ' Handle validation errors.
            xmlex = ex
            smsg = xmlex.Message
            ris = False
        Finally
            ' fs is Nothing when the FileStream constructor itself failed.
            If fs IsNot Nothing Then fs.Close()
        End Try
        msg = smsg
        Return ris
    End Function

    'crea un file di relazione tenendo conto di una struttura
    Public Function CreaRelazione(ByVal ed As Edificio, ByVal filesorgente As String, ByVal filedestinazione As String) As Boolean
        ' Returns False and creates no output when the source is missing. Otherwise it copies the
        ' source line by line into the destination, replacing each ~table.field~ marker with the
        ' field read for this Edificio. For example, "Nome: ~edifici.descrizione~" with ed.Id = 5
        ' reads descrizione from edifici where id=5.
        Dim fi As New FileInfo(filesorgente)
        If fi.Exists = False Then
            Return False
        End If

        Dim fin As Integer = FreeFile()
        FileOpen(fin, filesorgente, OpenMode.Input, OpenAccess.Read)

        ' FreeFile is called after fin is opened; called earlier, it would hand out the same
        ' number twice.
        Dim fout As Integer = FreeFile()
        ' Output mode truncates or creates the destination file.
        FileOpen(fout, filedestinazione, OpenMode.Output, OpenAccess.Write)
        Do While EOF(fin) = False
            Dim sRiga As String = LineInput(fin)
            Dim posx1 As Integer
            Dim posx3 As Integer
            Dim linea As Object
            Dim iniziox As Integer = 1

            ' Scanning resumes one past each opening tilde. Text between tildes that contains no
            ' dot is left unchanged, and its closing tilde can then open the next pair.
            Do While iniziox <= sRiga.Length
                'cerco tilda
                posx1 = InStr(iniziox, sRiga, "~")
                If posx1 > 0 Then
                    'cerco una seconda tilda
                    posx3 = InStr(posx1 + 1, sRiga, "~")
                    If posx3 > 0 Then
                        ' sc keeps both tildes so that Replace can remove the whole marker, while
                        ' s holds only the inner text, e.g. "edifici.descrizione".
                        Dim sc As String = sRiga.Substring(posx1 - 1, posx3 - posx1 + 1)
                        Dim s As String = sc.Substring(1, sc.Length - 2)

                        'trovato una sequenza valida da sostituire
                        'sostituisco la stringa
                        Dim poe As Integer
                        Dim campo As String
                        Dim tabella As String
                        Dim whereclause As String
                        ' Splits at the first dot only, so "a.b.c" gives table "a" and field
                        ' "b.c", which QuotaNome quotes as [b.c].
                        poe = InStr(s, ".")
                        If poe > 0 Then
                            tabella = Left(s, poe - 1)
                            campo = Mid(s, poe + 1)

                            ' Towns and provinces are matched by the building's names, with quotes
                            ' doubled (Sant'Anna becomes 'Sant''Anna'). Every other table is
                            ' matched by id_edificio.
                            Select Case tabella
                                Case "edifici"
                                    whereclause = "id=" & ed.Id.ToString
                                Case "comuni"
                                    whereclause = "nome='" & Replace(ed.Comune, "'", "''") & "'"
                                Case "province"
                                    whereclause = "nome='" & Replace(ed.Provincia, "'", "''") & "'"
                                Case "ambienti_riscaldati"
                                    whereclause = "id_edificio=" & ed.Id.ToString
                                Case Else
                                    whereclause = "id_edificio=" & ed.Id.ToString
                            End Select

                            Dim risp As String = Ottieni_campo(tabella, campo, whereclause)
                            ' On failure the marker is left in the line as written.
                            If risp = "<ERROR>" Then
                                linea = 1
                            Else
                                ' Replace substitutes every copy of this marker in the line at
                                ' once.
                                sRiga = Replace(sRiga, sc, risp)
                            End If
                        End If
                    Else
                        Exit Do
                    End If
                    iniziox = posx1 + 1

                Else
                    Exit Do
                End If

            Loop
            PrintLine(fout, sRiga)
        Loop

        FileClose(fin)
        FileClose(fout)
        Return True
    End Function

    ''' <summary>
    ''' Disconnects, compacts privetro.mdb into privetro_compattato.mdb, puts the copy in place of the
    ''' original and reconnects. Any exception raises OnError and returns False, which can leave
    ''' the connection closed.
    ''' </summary>
    Public Function CompattaDbAccess(ByVal path As String) As Boolean
        Try
            Dim motore As New JRO.JetEngine
            ' JRO's CompactDatabase fails if the destination file already exists, so a leftover
            ' copy is removed first.
            If File.Exists(IO.Path.Combine(path, "privetro_compattato.mdb")) Then
                Kill(IO.Path.Combine(path, "privetro_compattato.mdb"))
            End If

            ' The connection is closed so that Jet can open the file exclusively for compaction.
            _dbconn.Disconnect()
            motore.CompactDatabase("Data Source=" & path & "\privetro.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>", "Data Source=" & path & "\privetro_compattato.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
            ' The original is deleted only after compaction succeeded. If Rename then throws, the
            ' data exists only as privetro_compattato.mdb.
            Kill(path & "\privetro.mdb")
            Rename(IO.Path.Combine(path, "privetro_compattato.mdb"), IO.Path.Combine(path, "privetro.mdb"))
            motore = Nothing
            ' Reconnects with the settings already stored in _dbconn, and the result of Connect is
            ' the return value.
            Return _dbconn.Connect
        Catch ex As Exception
            RaiseEvent OnError("CompattaDbAccess:" & ex.Message)
            Return False
        End Try
    End Function

#Region "Connect"

    ''' <summary>
    ''' Targets the MySQL database "privetro". Assigning the WithEvents field moves the HandleError
    ''' wiring to the new connection.
    ''' </summary>
    Public Function Connetti(ByVal ip As String, ByVal username As String, ByVal password As String) As Boolean
        _dbconn = New Connection(Connection.TypeDb.MYSQL)
        _dbconn._database = "privetro"
        _dbconn._ip = ip
        _dbconn._username = username
        _dbconn._password = password
        Return _dbconn.Connect
    End Function

    ''' <summary>
    ''' Opens privetro.mdb with the given password. After a successful connect, it reads the program
    ''' version into versione.
    ''' </summary>
    Public Function ConnettiAccess(ByVal dbname As String, Optional ByVal password As String = "") As Boolean
        _dbconn = New Connection(Connection.TypeDb.Access)
        _dbconn._database = "privetro.mdb"
        _dbconn._password = password
        'gestione errori
        Dim b As Boolean = _dbconn.Connect
        If b = True Then
            'se connessione corretta richiedo versione del programma
            noerror = True
            Dim a2 As ArrayList = _dbconn.ExecuteSql("select version from versione")
            noerror = False
            If a2.Count > 0 Then
                ' Takes the first column of the first row.
                versione = a2(0)(0)
            Else
                versione = "000000"
            End If

        End If
        Return b
    End Function

#End Region
#Region "exec"
    ''' <summary>
    ''' Returns rows that callers index as al(i)(column). On an exception it raises OnError and
    ''' returns the empty list created above, so the callers' loops add nothing.
    ''' </summary>
    Private Function ExecuteQuery(ByVal sql As String) As ArrayList
        Dim al As New ArrayList
        Try
            al = _dbconn.ExecuteSql(sql)
            Return al
        Catch ex As Exception
            RaiseEvent OnError("PRIVETRO.DLL:" & ex.Message)
            Return al
        End Try
    End Function

    ''' <summary>
    ''' Returns the result of Execute and closes the reader after it. Any exception is reported
    ''' through OnError and gives False.
    ''' </summary>
    Private Function ExecuteQueryNoData(ByVal sql As String) As Boolean

        Try
            Dim b As Boolean = _dbconn.Execute(sql)
            _dbconn.CloseReader()
            Return b
        Catch ex As Exception
            RaiseEvent OnError("PRIVETRO.DLL:" & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Forwards connection errors to this class's OnError unless noerror requests a single
    ''' suppression.
    ''' </summary>
    Private Sub HandleError(ByVal msg As String) Handles _dbconn.OnError
        If noerror = True Then
            'se voluto non visualizzo l'errore
            noerror = False
            Exit Sub
        End If
        RaiseEvent OnError(msg)
    End Sub
#End Region

#Region "Liste"
    ''' <summary>
    ''' Loads id and descrizione once. The field is reset only in the constructor, so a list that
    ''' came back empty from a failed query stays cached for the life of the object.
    ''' </summary>
    Public ReadOnly Property ListaEdifici() As ElencoDati
        Get
            If _listaedifici Is Nothing Then
                Dim al As New ArrayList
                al = ExecuteQuery("select id,descrizione from edifici")
                _listaedifici = New ElencoDati
                _listaedifici.Svuota()
                For i As Integer = 0 To al.Count - 1
                    _listaedifici.Aggiungi(al(i)(0), al(i)(1))
                Next
            End If
            Return _listaedifici
        End Get
    End Property

    ''' <summary>
    ''' Same lazy loading as ListaEdifici, from regioni.
    ''' </summary>
    Public ReadOnly Property ListaRegioni() As Regioni
        Get
            If _listaregioni Is Nothing Then
                Dim al As New ArrayList
                al = ExecuteQuery("select id,nome from regioni")
                _listaregioni = New Regioni
                _listaregioni.Svuota()
                For i As Integer = 0 To al.Count - 1
                    Dim r As New Regione(al(i)(0), al(i)(1))
                    _listaregioni.Aggiungi(r)
                Next
            End If
            Return _listaregioni
        End Get
    End Property

    ''' <summary>
    ''' Once loaded, the list is returned on later reads for the same idregione without a new
    ''' query. CaricaProvince queries on every call.
    ''' </summary>
    Default Public ReadOnly Property ListaProvince(ByVal idregione As Integer) As Province
        Get
            ' The list is reloaded when the region id changes. For example, reading (3) and then
            ' (3) again queries once, and reading (4) next replaces the cache.
            If _listaprovince Is Nothing OrElse _idlistaprovince <> idregione Then
                _idlistaprovince = idregione
                Dim al As New ArrayList
                al = ExecuteQuery("select id,nome from province where id_regione=" & idregione.ToString)
                _listaprovince = New Province
                _listaprovince.Svuota()
                For i As Integer = 0 To al.Count - 1
                    Dim r As New Provincia(al(i)(0), al(i)(1))
                    _listaprovince.Aggiungi(r)
                Next
            End If
            Return _listaprovince
        End Get
    End Property

    ''' <summary>
    ''' Same caching as ListaProvince, for the same idprovincia. CaricaComuni queries on every
    ''' call.
    ''' </summary>
    Public ReadOnly Property ListaComuni(ByVal idprovincia As Integer) As Comuni
        Get
            ' The list is reloaded whenever idprovincia differs from the one cached.
            If _listacomuni Is Nothing OrElse _idlistacomuni <> idprovincia Then
                _idlistacomuni = idprovincia
                Dim al As New ArrayList
                al = ExecuteQuery("select id,nome from comuni where id_provincia=" & idprovincia.ToString)
                _listacomuni = New Comuni
                _listacomuni.Svuota()
                For i As Integer = 0 To al.Count - 1
                    Dim r As New Comune(al(i)(0), al(i)(1))
                    _listacomuni.Aggiungi(r)
                Next
            End If
            Return _listacomuni
        End Get
    End Property

    ''' <summary>
    ''' With "select *", the first two columns by position are passed to Aggiungi, so the column
    ''' order of the table matters.
    ''' </summary>
    Public ReadOnly Property ListaContesti() As Contesti
        Get
            If _listacontesti Is Nothing Then
                Dim al As New ArrayList
                al = ExecuteQuery("select * from contesti")
                _listacontesti = New Contesti
                _listacontesti.Svuota()
                For i As Integer = 0 To al.Count - 1
                    Dim r As Contesto = _listacontesti.Aggiungi(al(i)(0), al(i)(1))
                Next
            End If
            Return _listacontesti
        End Get
    End Property

    ''' <summary>
    ''' Same lazy, positional loading as ListaContesti, from range_anni.
    ''' </summary>
    Public ReadOnly Property ListaRangesAnni() As RangesAnni
        Get
            If _listarangesanni Is Nothing Then
                Dim al As New ArrayList
                al = ExecuteQuery("select * from range_anni")
                _listarangesanni = New RangesAnni
                _listarangesanni.Svuota()
                For i As Integer = 0 To al.Count - 1
                    Dim r As RangeAnni = _listarangesanni.Aggiungi(al(i)(0), al(i)(1))
                Next
            End If
            Return _listarangesanni
        End Get
    End Property
#End Region


    ''' <summary>
    ''' Builds a new Edifici from the first two columns of every row on each call, with no caching.
    ''' </summary>
    Function CaricaEdifici() As Edifici
        Dim al As New ArrayList
        al = ExecuteQuery("select * from edifici")
        Dim ris As New Edifici
        For i As Integer = 0 To al.Count - 1
            ris.Aggiungi(al(i)(0), al(i)(1))
        Next
        Return ris
    End Function

    ''' <summary>
    ''' Uncached counterpart of ListaRegioni, reading columns by position.
    ''' </summary>
    Function CaricaRegioni() As Regioni
        Dim al As New ArrayList
        al = ExecuteQuery("select * from regioni")
        Dim ris As New Regioni
        For i As Integer = 0 To al.Count - 1
            ris.Aggiungi(al(i)(0), al(i)(1))
        Next
        Return ris
    End Function

    ''' <summary>
    ''' Queries on every call and returns a fresh collection.
    ''' </summary>
    Function CaricaProvince(ByVal id_regione As Integer) As Province
        Dim al As New ArrayList
        al = ExecuteQuery("select id,nome from province where id_regione=" & id_regione.ToString)
        Dim ris As New Province
        For i As Integer = 0 To al.Count - 1
            ris.Aggiungi(al(i)(0), al(i)(1))
        Next
        Return ris
    End Function

    ''' <summary>
    ''' Queries on every call and returns a fresh collection.
    ''' </summary>
    Function CaricaComuni(ByVal id_provincia As Integer) As Comuni
        Dim al As New ArrayList
        al = ExecuteQuery("select id,nome from comuni where id_provincia=" & id_provincia.ToString)
        Dim ris As New Comuni
        For i As Integer = 0 To al.Count - 1
            ris.Aggiungi(al(i)(0), al(i)(1))
        Next
        Return ris
    End Function
End Class
