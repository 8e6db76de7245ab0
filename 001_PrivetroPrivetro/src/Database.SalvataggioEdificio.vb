' Loads lookup tables (horizontal and vertical overhangs, component types, typologies, thermal
' capacities and sixteen irradiation tables) into collection objects, and saves a building with
' its sub-data. Every loader calls ExecuteQuery and reads each returned row by column position, so
' it depends on the column order of its table. SalvaEdificio writes the edifici row, then calls
' the Salva* methods in a fixed order, then reloads the building through CaricaEdificio into the
' caller's ByRef variable. Text values are passed through TestoSql before being concatenated into
' SQL strings.
Imports System.Data.OleDb
Imports ADODB
Imports DbAccess.DBObject
Imports Privetro.Privetro.Database
Imports System.Data.SqlClient
Imports System.BitConverter
Imports FileZenrotia
Imports MySql.Data.MySqlClient

Partial Public Class Database

#Region "Caricamento dati tabelle varie"

    ''' <summary>
    ''' Reads every row of aggetti_orizzontali: column 0 is the id, column 1 the angle, and columns
    ''' 2 to 9 the eight directions in the order N, NE, E, SE, S, SO, O, NO. An empty table yields
    ''' an empty Aggetti.
    ''' </summary>
    Public Function CaricaAggettiOrizzontali() As Aggetti
        Dim dati_tmp As New ArrayList
        dati_tmp = Me.ExecuteQuery("select * from aggetti_orizzontali")
        CaricaAggettiOrizzontali = New Aggetti
        Dim t As Integer
        For t = 0 To dati_tmp.Count - 1
            Dim a As New Aggetto
            a.Id = dati_tmp(t)(0)
            a.Angolo = dati_tmp(t)(1)
            a.N = dati_tmp(t)(2)
            a.NE = dati_tmp(t)(3)
            a.E = dati_tmp(t)(4)
            a.SE = dati_tmp(t)(5)
            a.S = dati_tmp(t)(6)
            a.SO = dati_tmp(t)(7)
            a.O = dati_tmp(t)(8)
            a.NO = dati_tmp(t)(9)
            CaricaAggettiOrizzontali.Aggiungi(a)
        Next
    End Function

    ''' <summary>
    ''' Same column layout and mapping as CaricaAggettiOrizzontali, read from aggetti_verticali.
    ''' </summary>
    Public Function CaricaAggettiVerticali() As Aggetti
        Dim dati_tmp As New ArrayList
        dati_tmp = Me.ExecuteQuery("select * from aggetti_verticali")
        CaricaAggettiVerticali = New Aggetti
        Dim t As Integer
        For t = 0 To dati_tmp.Count - 1
            Dim a As New Aggetto
            a.Id = dati_tmp(t)(0)
            a.Angolo = dati_tmp(t)(1)
            a.N = dati_tmp(t)(2)
            a.NE = dati_tmp(t)(3)
            a.E = dati_tmp(t)(4)
            a.SE = dati_tmp(t)(5)
            a.S = dati_tmp(t)(6)
            a.SO = dati_tmp(t)(7)
            a.O = dati_tmp(t)(8)
            a.NO = dati_tmp(t)(9)
            CaricaAggettiVerticali.Aggiungi(a)
        Next
    End Function

    ''' <summary>
    ''' Each row's first two columns are passed to Aggiungi as they are.
    ''' </summary>
    Public Function CaricaTipoComponenti() As Tipo_Componenti
        Dim dati_tmp As New ArrayList
        dati_tmp = Me.ExecuteQuery("select * from tipo_componenti")
        Dim i As Integer
        CaricaTipoComponenti = New Tipo_Componenti
        For i = 0 To dati_tmp.Count - 1
            CaricaTipoComponenti.Aggiungi(dati_tmp(i)(0), dati_tmp(i)(1))
        Next
    End Function

    ''' <summary>
    ''' Builds an optional WHERE clause on filtro_tipologie. A zero argument means no filter on that
    ''' field, so calling with no arguments returns every typology. The first active condition opens
    ''' the WHERE and later ones are joined with AND. For example, id_rangeanni=3 and
    ''' id_tipocomponente=2 give " WHERE (filtro_tipologie.id_range_anni=3) AND
    ''' (filtro_tipologie.id_tipo_componenti=2)".
    ''' </summary>
    Public Function CaricaTipologie(Optional ByVal id_rangeanni As Integer = 0, Optional ByVal id_struttura As Integer = 0, Optional ByVal id_tipocomponente As Integer = 0, Optional ByVal id_ristrutturazioni As ArrayList = Nothing) As Tipologie
        Dim dati_tmp As New ArrayList
        Dim t As Integer
        Dim filtro As String = ""
        If id_rangeanni > 0 Then filtro = " WHERE (filtro_tipologie.id_range_anni=" & id_rangeanni.ToString & ")"
        If id_struttura > 0 Then
            If filtro = "" Then
                filtro = " WHERE (filtro_tipologie.id_struttura=" & id_struttura.ToString & ")"
            Else
                filtro = filtro & " AND (filtro_tipologie.id_struttura=" & id_struttura.ToString & ")"
            End If
        End If
        If id_tipocomponente > 0 Then
            If filtro = "" Then
                filtro = " WHERE (filtro_tipologie.id_tipo_componenti=" & id_tipocomponente.ToString & ")"
            Else
                filtro = filtro & " AND (filtro_tipologie.id_tipo_componenti=" & id_tipocomponente.ToString & ")"
            End If
        End If
        ' A Nothing or empty list adds no restructuring condition.
        If Not id_ristrutturazioni Is Nothing Then

            If id_ristrutturazioni.Count > 0 Then
                If filtro = "" Then
                    filtro = " WHERE ("
                Else
                    filtro = filtro & " AND ("
                End If
                ' All ids are grouped in one parenthesised OR block. The first pass also adds
                ' id_tipo_ristrutturazione=1, so type 1 rows match whenever a list is given. A
                ' list {4,7} adds "( (…=1) OR (…=4) OR (…=7) )".
                For t = 0 To id_ristrutturazioni.Count - 1
                    If t = 0 Then
                        filtro = filtro & " (filtro_tipologie.id_tipo_ristrutturazione=1) OR (filtro_tipologie.id_tipo_ristrutturazione=" & id_ristrutturazioni(t).ToString & ")"
                    Else
                        filtro = filtro & " OR (filtro_tipologie.id_tipo_ristrutturazione=" & id_ristrutturazioni(t).ToString & ")"
                    End If
                Next
                filtro = filtro & " )"
            End If
        End If
        ' The left join gives one row per matching filter row, and the GROUP BY folds them so each
        ' typology appears once. When a filter is active, typologies with no filtro_tipologie row
        ' have NULL filter columns and do not match.
        dati_tmp = Me.ExecuteQuery("select tipologie.id,tipologie.descrizione,tipologie.trasmittanza,tipologie.id_descrizione_parete from tipologie left join filtro_tipologie on tipologie.id=filtro_tipologie.id_tipologia " & filtro & " group by tipologie.id,tipologie.descrizione,tipologie.trasmittanza,tipologie.id_descrizione_parete")

        CaricaTipologie = New Tipologie
        Dim x As Tipologia
        For t = 0 To dati_tmp.Count - 1
            ' Aggiungi returns the new Tipologia, which is then given its transmittance and wall
            ' description id from columns 2 and 3.
            x = CaricaTipologie.Aggiungi(dati_tmp(t)(0), dati_tmp(t)(1))
            x.Tramittanza = dati_tmp(t)(2)
            x.Id_Descrizione_Parete = dati_tmp(t)(3)
        Next

    End Function

    ''' <summary>
    ''' Columns 0 and 1 go to Aggiungi, and column 2 becomes Valore of the returned item.
    ''' </summary>
    Public Function CaricaCapacitaTermiche() As CapacitaTermiche
        Dim dati_tmp As New ArrayList
        dati_tmp = Me.ExecuteQuery("select * from capacita_termiche")
        CaricaCapacitaTermiche = New CapacitaTermiche
        Dim t As Integer
        Dim a As CapacitaTermica
        For t = 0 To dati_tmp.Count - 1
            a = CaricaCapacitaTermiche.Aggiungi(dati_tmp(t)(0), dati_tmp(t)(1))
            a.Valore = dati_tmp(t)(2)
        Next


    End Function
    ''' <summary>
    ''' Each of the 16 passes picks both a member collection of the new Irraggiamenti and its table
    ''' name, then adds that table's rows to the collection through dati.Aggiungi.
    ''' </summary>
    Public Function CaricaIrraggiamenti() As Irraggiamenti
        Dim dati_tmp As New ArrayList
        Dim dati As DatiIrraggiamenti
        CaricaIrraggiamenti = New Irraggiamenti
        Dim t1 As Integer
        Dim nome_tab As String
        For t1 = 1 To 16
            Select Case t1
                Case 1
                    dati = CaricaIrraggiamenti.Irr_Latitudine
                    nome_tab = "Irr_Latitudine"
                Case 2
                    dati = CaricaIrraggiamenti.Irr_Orizzontale
                    nome_tab = "Irr_Orizzontale"
                Case 3
                    dati = CaricaIrraggiamenti.Irr_Sud_10
                    nome_tab = "Irr_Sud_10"
                Case 4
                    dati = CaricaIrraggiamenti.Irr_Sud_30
                    nome_tab = "Irr_Sud_30"
                Case 5
                    dati = CaricaIrraggiamenti.Irr_Sud_60
                    nome_tab = "Irr_Sud_60"
                Case 6
                    dati = CaricaIrraggiamenti.Irr_Sud_90
                    nome_tab = "Irr_Sud_90"
                Case 7
                    dati = CaricaIrraggiamenti.Irr_EO_10
                    nome_tab = "Irr_EO_10"
                Case 8
                    dati = CaricaIrraggiamenti.Irr_EO_30
                    nome_tab = "Irr_EO_30"
                Case 9
                    dati = CaricaIrraggiamenti.Irr_EO_60
                    nome_tab = "Irr_EO_60"
                Case 10
                    dati = CaricaIrraggiamenti.Irr_EO_90
                    nome_tab = "Irr_EO_90"
                Case 11
                    dati = CaricaIrraggiamenti.Irr_EO_lat
                    nome_tab = "Irr_EO_lat"
                Case 12
                    dati = CaricaIrraggiamenti.Irr_SE_SO_10
                    nome_tab = "Irr_SE_SO_10"
                Case 13
                    dati = CaricaIrraggiamenti.Irr_SE_SO_30
                    nome_tab = "Irr_SE_SO_30"
                Case 14
                    dati = CaricaIrraggiamenti.Irr_SE_SO_60
                    nome_tab = "Irr_SE_SO_60"
                Case 15
                    dati = CaricaIrraggiamenti.Irr_SE_SO_90
                    nome_tab = "Irr_SE_SO_90"
                Case 16
                    dati = CaricaIrraggiamenti.Irr_SE_SO_lat
                    nome_tab = "Irr_SE_SO_lat"
            End Select
            ' The table name comes only from the fixed Select Case list above.
            dati_tmp = Me.ExecuteQuery("select * from " & nome_tab)

            Dim t As Integer
            For t = 0 To dati_tmp.Count - 1
                Dim a As New DatiIrraggiamento
                ' Column 0 is the id, column 1 the key passed to Aggiungi, and columns 2 to 13 the
                ' monthly values from January to December.
                a.id = dati_tmp(t)(0)
                a.gennaio = dati_tmp(t)(2)
                a.febbraio = dati_tmp(t)(3)
                a.marzo = dati_tmp(t)(4)
                a.aprile = dati_tmp(t)(5)
                a.maggio = dati_tmp(t)(6)
                a.giugno = dati_tmp(t)(7)
                a.luglio = dati_tmp(t)(8)
                a.agosto = dati_tmp(t)(9)
                a.settembre = dati_tmp(t)(10)
                a.ottobre = dati_tmp(t)(11)
                a.novembre = dati_tmp(t)(12)
                a.dicembre = dati_tmp(t)(13)
                dati.Aggiungi(dati_tmp(t)(1), a)
            Next
        Next

    End Function


#End Region
#Region "Salvataggio edifici"
    ''' <summary>
    ''' Doubles backslashes and single quotes so the value can sit inside a quoted SQL literal; for
    ''' example l'ala\b becomes l''ala\\b. Nothing is returned unchanged.
    ''' </summary>
    Private Function TestoSql(ByVal testo As String) As String
        If testo Is Nothing Then Return testo
        Return testo.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Needs Id &gt; 0; otherwise it returns False without querying. True means the edifici row was
    ''' written and the building was reloaded. The Boolean results of the Salva* calls that follow
    ''' are not consulted.
    ''' </summary>
    Public Function SalvaEdificio(ByRef ed As Edificio) As Boolean

        If ed.Id > 0 Then
            Dim copia_dati_raffr As KWh_Raffrescamento
            Dim copia_dati_risc As KWh_Riscaldamento
            Dim copia_dati_cert As Certificazione
            Try

                Dim dati_ed As New ArrayList

                ' Whether a row with this id exists decides between update and insert.
                dati_ed = Me.ExecuteQuery("select id from edifici where id=" & ed.Id.ToString)
                If dati_ed.Count > 0 Then
                    With ed
                        'update
                        Me.ExecuteQuery("update edifici set descrizione='" & TestoSql(ed.Descrizione) & "',regione='" & TestoSql(ed.Regione) & "', provincia='" & TestoSql(ed.Provincia) & "', comune='" & TestoSql(ed.Comune) & "', data_emissione='" & TestoSql(ed.DataEmissione) & "', id_range_anni=" & ed.RangeAnni.Id.ToString & ",id_struttura=" & ed.Struttura.Id.ToString & ",id_destinazione_uso=" & ed.DestinazioneUso.Id.ToString & ",id_contesto=" & ed.Contesto.Id.ToString & ",serra_solare=" & ed.SerraSolare.ToString & ",intervento1=" & ed.intervento1.ToString & ",intervento2=" & ed.intervento2.ToString & ",intervento3=" & ed.intervento3.ToString & ",intervento4=" & ed.intervento4.ToString & ",intervento5=" & ed.intervento5.ToString & ",intervento6=" & ed.intervento6.ToString & ",intervento7=" & ed.intervento7.ToString & ",intervento8=" & ed.intervento8.ToString & " where id=" & ed.Id.ToString)
                    End With

                Else
                    With ed
                        'insert
                        Me.ExecuteQuery("insert into edifici values(" & ed.Id.ToString & ",'" & TestoSql(ed.Descrizione) & "','" & TestoSql(ed.Regione) & "','" & TestoSql(ed.Provincia) & "','" & TestoSql(ed.Comune) & "','" & TestoSql(ed.DataEmissione) & "'," & ed.RangeAnni.Id.ToString & "," & ed.DestinazioneUso.Id.ToString & "," & ed.Struttura.Id.ToString & "," & ed.Contesto.Id.ToString & "," & ed.SerraSolare.ToString & "," & ed.intervento1.ToString & "," & ed.intervento2.ToString & "," & ed.intervento3.ToString & "," & ed.intervento4.ToString & "," & ed.intervento5.ToString & "," & ed.intervento6.ToString & "," & ed.intervento7.ToString & "," & ed.intervento8.ToString & ")")

                    End With

                End If

            Catch ex As Exception
                ' Any exception while writing edifici raises OnError and returns False before any
                ' sub-data is saved.
                RaiseEvent OnError("SalvaEdificio:" & ex.Message)
                Return False
            End Try

            ' Runs only after the edifici row exists, and in this fixed order.
            SalvaDatiAmministrativi(ed)
            SalvaRistrutturazioni(ed)
            SalvaInvolucriOpachi(ed)
            SalvaInvolucriTrasparenti(ed)
            SalvaAmbientiRiscaldati(ed)
            SalvaDatiSerraSolare(ed)
            SalvaImpiantoAcs(ed)
            SalvaImpiantoRiscaldamento(ed)
            SalvaRelazioneTecnica(ed)
            SalvaVerificheIgrometriche(ed)
            SalvaVerificheTrasmittanze(ed)
            SalvaAllegatoE(ed)

            ' CaricaEdificio builds a new object, so the heating, cooling and certificate data are copied
            ' first and put back afterwards. Without the copies, the reloaded building would hold
            ' whatever CaricaEdificio sets for them instead of the in-memory values.
            copia_dati_risc = ed.Dati_riscaldamento.Duplica
            copia_dati_raffr = ed.Dati_raffrescamento.Duplica
            copia_dati_cert = ed.Dati_certificazione

            ' Because ed is ByRef, the caller's variable now points to the freshly loaded object.
            ed = CaricaEdificio(ed.Id)
            ed.Dati_riscaldamento = copia_dati_risc
            ed.Dati_raffrescamento = copia_dati_raffr
            ed.Dati_certificazione = copia_dati_cert
            Return True
        Else

            Return False
        End If
    End Function
    ''' <summary>
    ''' Replaces the building's administrative row with delete followed by insert inside one
    ''' transaction. It commits only if both statements report success; otherwise, or on an
    ''' exception, it rolls back, and an exception also raises OnError. With Id &lt;= 0 nothing runs
    ''' and the function's default False is returned.
    ''' </summary>
    Private Function SalvaDatiAmministrativi(ByVal ed As Edificio) As Boolean
        If ed.Id > 0 Then
            Try
                ' Keeps the delete and the insert together, so a failed insert does not leave the
                ' building without its old row once the rollback runs.
                Me.ExecuteQueryNoData("start transaction")

                If Me.ExecuteQueryNoData("delete from dati_amministrativi where id_edificio=" & ed.Id.ToString) Then

                    ' The column list is explicit and the id is unquoted. Each of the 20 text
                    ' fields goes through TestoSql inside single quotes.
                    If Me.ExecuteQueryNoData("insert into dati_amministrativi (id_edificio,protocollo_istat,protocollo_progr,protocollo_anno,intestatario,indirizzo,foglio,parcella,subalterno,progettista,direttore_lavori,costruttore,certificatore,num_albo,oggetto_intervento,tipologia_intervento,note_,appunti,appunti2,appunti3,anno) values (" & ed.Id.ToString & ",'" & TestoSql(ed.DatiAmministrativi.Protocollo_istat) & "','" & TestoSql(ed.DatiAmministrativi.Protocollo_progr) & "','" & TestoSql(ed.DatiAmministrativi.Protocollo_anno) & "','" & TestoSql(ed.DatiAmministrativi.Intestatario) & "','" & TestoSql(ed.DatiAmministrativi.Indirizzo) & "','" & TestoSql(ed.DatiAmministrativi.Foglio) & "','" & TestoSql(ed.DatiAmministrativi.Parcella) & "','" & TestoSql(ed.DatiAmministrativi.Subalterno) & "','" & TestoSql(ed.DatiAmministrativi.Progettista) & "','" & TestoSql(ed.DatiAmministrativi.Direttore_lavori) & "','" & TestoSql(ed.DatiAmministrativi.Costruttore) & "','" & TestoSql(ed.DatiAmministrativi.Certificatore) & "','" & TestoSql(ed.DatiAmministrativi.Num_albo) & "','" & TestoSql(ed.DatiAmministrativi.Oggetto_intervento) & "','" & TestoSql(ed.DatiAmministrativi.Tipologia_intervento) & "','" & TestoSql(ed.DatiAmministrativi.Note) & "','" & TestoSql(ed.DatiAmministrativi.Appunti) & "','" & TestoSql(ed.DatiAmministrativi.Appunti2) & "','" & TestoSql(ed.DatiAmministrativi.Appunti3) & "','" & TestoSql(ed.DatiAmministrativi.Anno) & "')") Then
                        Me.ExecuteQueryNoData("commit")
                        Return True
                    Else
                        Me.ExecuteQueryNoData("rollback")
                        Return False
                    End If
                Else
                    Me.ExecuteQueryNoData("rollback")
                    Return False
                End If
            Catch ex As Exception
                Me.ExecuteQueryNoData("rollback")
                RaiseEvent OnError("SalvaDatiAmministrativi:" & ex.Message)
                Return False
            End Try
        Else

        End If
    End Function

#End Region


End Class
