' Saves the technical-report sections of an Edificio into MySQL tables, rebuilding each section's
' rows with SQL text built by concatenation. Each save method runs the same sequence: start a
' transaction, delete every row keyed by the building's id, insert the current in-memory data,
' then commit, or roll back as soon as a statement reports failure. Text values pass through
' SqlText and are wrapped in single quotes, while numeric values are appended without quotes. Each
' method returns True only on the path that issues the commit, and reports exceptions through the
' OnError event with the method name as a prefix.
Imports System
Imports ADODB
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class Database

    ''' <summary>
    ''' Prepares a string to sit between single quotes in a MySQL statement. Each backslash is
    ''' doubled because MySQL treats it as an escape character inside string literals by default,
    ''' and each single quote is doubled so it cannot close the literal early. For example O'Neil\x
    ''' becomes O''Neil\\x.
    ''' </summary>
    Private Shared Function SqlText(ByVal valore As String) As String
        ' Nothing becomes an empty string, so an unset field still produces a properly closed
        ' quoted literal in the statement instead of a null reference error.
        If valore Is Nothing Then Return ""
        Return valore.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Replaces the single Relazione_tecnica row of the building and returns True only when both
    ''' the delete and the insert succeed and the commit is issued. The insert writes the building
    ''' id followed by the report fields in exactly the order of the column list. Adding or moving a
    ''' column means editing both lists together, otherwise values land in the wrong columns or the
    ''' count mismatch makes the statement fail.
    ''' </summary>
    Private Function SalvaRelazioneTecnica(ByVal ed As Edificio) As Boolean
        ' A non-positive Id is rejected before any SQL runs, because every statement below keys
        ' rows on id_edificio; Id = 0 returns False and leaves the table untouched.
        If ed.Id > 0 Then
            Try

                ' A missing report is replaced by a fresh RelazioneTecnica and stored back on the
                ' building, so the method writes a row of default values instead of failing on a
                ' null reference during the concatenation.
                If ed.Relazione_tecnica Is Nothing Then ed.Relazione_tecnica = New RelazioneTecnica
                Dim rt As RelazioneTecnica = ed.Relazione_tecnica
                ' The transaction groups the delete and the insert so that the rollback below can
                ' restore the previous row when the insert fails.
                ExecuteQueryNoData("start transaction")
                ' Deleting first means the insert acts as a full replacement, so each save
                ' overwrites the building's report instead of adding a second row.
                If Me.ExecuteQueryNoData("delete from Relazione_tecnica where id_edificio=" & ed.Id.ToString) = True Then
                    ' Text fields are quoted and escaped, while _1k, _2a, _2b, _2c, _5_1_ca and
                    ' _5_1_cb are appended through ToString without quotes, so their string form
                    ' must be a valid SQL number literal. For example an Id of 12 and a _1a of
                    ' D'Amico start the value list as (12,'D''Amico',...
                    If Me.ExecuteQueryNoData("insert into Relazione_tecnica (id_edificio,1a,id_comune,1c,1d,1e,1ebis,1g,1h,1i,1j,1k,2a,2b,2c,id_province,4b,4c,id_ambienti_riscaldati,4e,4f,5_1_aa,5_1_ab,5_1_ac,5_1_ad,5_1_ae,5_1_af,5_1_ag,5_1_ah,5_1_ai,5_1_ba,5_1_bb,5_1_bc,5_1_bd,5_1_be,5_1_bf,5_1_bg,5_1_bh,5_1_bi,5_1_ca,5_1_cb,5_1_cc,5_1_cd,5_1_ce,5_1_cf,5_1_cg,5_1_ch,5_1_ci,5_1_da,5_1_db,5_1_ea,5_1_eb,5_1_ec,5_1_fa,5_1_ga,5_1_ha,5_1_hb,5_1_hc,5_1_ia,5_1_ib,5_1_ic,5_1_id,5_1_ie,5_1_ja,5_1_ka,5_2_a,5_2_b,5_2_c,5_3_a,6_aa,6_ab,6_ac,6_ad,6_ae,6_af,id_impianti_riscaldamento,6_ba,6_be,6_ca,6_cb,6_cc,6_cd,6_ce,6_da,6_ea,6_eb,6_ec,6_fa,6_ga,7a,8a,9a,9b,9c,9d,9e,9f,9g,10a,10b,10c,10d,10e) values (" _
                            & ed.Id.ToString() _
                            & ",'" & SqlText(ed.Relazione_tecnica._1a) _
                            & "','" & SqlText(ed.Relazione_tecnica._id_comune) _
                            & "','" & SqlText(ed.Relazione_tecnica._1c) _
                            & "','" & SqlText(ed.Relazione_tecnica._1d) _
                            & "','" & SqlText(ed.Relazione_tecnica._1e) _
                            & "','" & SqlText(ed.Relazione_tecnica._1ebis) _
                            & "','" & SqlText(ed.Relazione_tecnica._1g) _
                            & "','" & SqlText(ed.Relazione_tecnica._1h) _
                            & "','" & SqlText(ed.Relazione_tecnica._1i) _
                            & "','" & SqlText(ed.Relazione_tecnica._1j) _
                            & "'," & ed.Relazione_tecnica._1k.ToString _
                            & "," & ed.Relazione_tecnica._2a.ToString _
                            & "," & ed.Relazione_tecnica._2b.ToString _
                            & "," & ed.Relazione_tecnica._2c.ToString _
                            & ",'" & SqlText(ed.Relazione_tecnica._id_province) _
                            & "','" & SqlText(ed.Relazione_tecnica._4b) _
                            & "','" & SqlText(ed.Relazione_tecnica._4c) _
                            & "','" & SqlText(ed.Relazione_tecnica._id_ambienti_riscaldati) _
                            & "','" & SqlText(ed.Relazione_tecnica._4e) _
                            & "','" & SqlText(ed.Relazione_tecnica._4f) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_aa) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ab) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ac) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ad) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ae) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_af) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ag) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ah) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ai) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ba) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_bb) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_bc) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_bd) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_be) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_bf) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_bg) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_bh) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_bi) _
                            & "'," & ed.Relazione_tecnica._5_1_ca.ToString() _
                            & "," & ed.Relazione_tecnica._5_1_cb.ToString() _
                            & ",'" & SqlText(ed.Relazione_tecnica._5_1_cc) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_cd) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ce) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_cf) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_cg) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ch) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ci) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_da) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_db) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ea) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_eb) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ec) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_fa) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ga) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ha) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_hb) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_hc) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ia) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ib) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ic) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_id) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ie) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ja) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_1_ka) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_2_a) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_2_b) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_2_c) _
                            & "','" & SqlText(ed.Relazione_tecnica._5_3_a) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_aa) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ab) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ac) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ad) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ae) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_af) _
                            & "','" & SqlText(ed.Relazione_tecnica._id_impianti_riscaldamento) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ba) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_be) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ca) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_cb) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_cc) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_cd) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ce) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_da) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ea) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_eb) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ec) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_fa) _
                            & "','" & SqlText(ed.Relazione_tecnica._6_ga) _
                            & "','" & SqlText(ed.Relazione_tecnica._7a) _
                            & "','" & SqlText(ed.Relazione_tecnica._8a) _
                            & "','" & SqlText(ed.Relazione_tecnica._9a) _
                            & "','" & SqlText(ed.Relazione_tecnica._9b) _
                            & "','" & SqlText(ed.Relazione_tecnica._9c) _
                            & "','" & SqlText(ed.Relazione_tecnica._9d) _
                            & "','" & SqlText(ed.Relazione_tecnica._9e) _
                            & "','" & SqlText(ed.Relazione_tecnica._9f) _
                            & "','" & SqlText(ed.Relazione_tecnica._9g) _
                            & "','" & SqlText(ed.Relazione_tecnica._10a) _
                            & "','" & SqlText(ed.Relazione_tecnica._10b) _
                            & "','" & SqlText(ed.Relazione_tecnica._10c) _
                            & "','" & SqlText(ed.Relazione_tecnica._10d) _
                            & "','" & SqlText(ed.Relazione_tecnica._10e) & "')") Then
                        ' The commit comes only after the insert succeeded, so the delete and the
                        ' insert become visible together.
                        ExecuteQueryNoData("commit")
                        Return True
                    Else
                        ' A failed insert undoes the delete, so the building keeps its previous
                        ' report row rather than ending up with none.
                        ExecuteQueryNoData("rollback")
                        Return False
                    End If
                Else
                    ' When the delete fails nothing has been inserted yet; the rollback still
                    ' closes the transaction opened above.
                    ExecuteQueryNoData("rollback")
                    Return False
                End If
            Catch ex As Exception
                ' Exceptions from the concatenation or the database layer become an OnError event
                ' prefixed with the method name plus a False result, giving callers a single
                ' failure signal.
                RaiseEvent OnError("SalvaRelazioneTecnica:" & ex.Message)
                Return False
            End Try
        Else
            ' This is the same False as a database failure, so the return value alone does not
            ' tell a missing id apart from a failed save.
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rewrites all hygrometric check rows of the building inside one transaction: the existing
    ''' rows are deleted, then one row is inserted per entry of Verifiche_Igrometriche. All five
    ''' values, massa_superficiale included, are written as quoted text.
    ''' </summary>
    Private Function SalvaVerificheIgrometriche(ByVal ed As Edificio) As Boolean
        If ed.Id > 0 Then
            Try
                ExecuteQueryNoData("start transaction")
                If Me.ExecuteQueryNoData("delete from Verifica_igrometrica where id_edificio=" & ed.Id.ToString) = True Then
                    ' Indices run from 0 to Totale - 1. With Totale = 0 the loop body never runs
                    ' and the commit leaves the building with no rows, which is how an emptied
                    ' list is saved. With Totale = 3, three rows are inserted, each with the same
                    ' id_edificio.
                    For i As Integer = 0 To ed.Verifiche_Igrometriche.Totale - 1
                        ' Entries are read by position through TrovaIndice, so the rows are
                        ' inserted in the collection's index order.
                        Dim f As Verifica_igrometrica = ed.Verifiche_Igrometriche.TrovaIndice(i)
                        ' Only the failure branch does any work; a successful insert simply moves
                        ' on to the next index.
                        If Me.ExecuteQueryNoData("insert into Verifica_igrometrica (id_edificio,cod,descrizione,Verifica_igrometrica,massa_superficiale,verifica) values (" & ed.Id.ToString() & _
                                ",'" & SqlText(f.cod) & _
                                "','" & SqlText(f.descrizione) & _
                                "','" & SqlText(f.verifica_igrometrica) & _
                                "','" & SqlText(f.massa_superficiale) & _
                                "','" & SqlText(f.verifica) & _
                                "')") = True Then
                        Else
                            ' The first failing insert rolls back the delete and every insert made
                            ' earlier in the loop, so the table never keeps a half-written list.
                            ' For example, a failure on the second of three entries leaves the
                            ' original rows intact.
                            ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Next
                    ' This is reached only when every insert in the loop succeeded.
                    ExecuteQueryNoData("commit")
                    Return True
                Else
                    ' When the delete fails nothing has been inserted yet; the rollback still
                    ' closes the transaction.
                    ExecuteQueryNoData("rollback")
                    Return False
                End If
            Catch ex As Exception
                ' The exception message is forwarded through OnError with the method name prefix,
                ' and the save is reported as failed.
                RaiseEvent OnError("SalvaVerificheIgrometriche:" & ex.Message)
                Return False
            End Try
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Uses the same delete-and-reinsert transaction as SalvaVerificheIgrometriche, applied to
    ''' Verifica_trasmittanza. The trasmittanza and trasmittanza_limite values also pass through
    ''' SqlText and are stored as quoted text, like the code, description and verdict.
    ''' </summary>
    Private Function SalvaVerificheTrasmittanze(ByVal ed As Edificio) As Boolean
        If ed.Id > 0 Then
            Try
                ExecuteQueryNoData("start transaction")
                If Me.ExecuteQueryNoData("delete from Verifica_trasmittanza where id_edificio=" & ed.Id.ToString) = True Then
                    ' With an empty Verifiche_Trasmittanze (Totale = 0) no insert runs, and the
                    ' commit leaves the building with no transmittance rows.
                    For i As Integer = 0 To ed.Verifiche_Trasmittanze.Totale - 1
                        Dim f As Verifica_trasmittanza = ed.Verifiche_Trasmittanze.TrovaIndice(i)
                        If Me.ExecuteQueryNoData("insert into Verifica_trasmittanza (id_edificio,cod,descrizione,trasmittanza,trasmittanza_limite,verifica) values (" & ed.Id.ToString() & _
                                ",'" & SqlText(f.cod) & _
                                "','" & SqlText(f.descrizione) & _
                                "','" & SqlText(f.trasmittanza) & _
                                "','" & SqlText(f.trasmittanza_limite) & _
                                "','" & SqlText(f.verifica) & _
                                "')") = True Then
                        Else
                            ' Any failed insert rolls back the whole rewrite, including the
                            ' delete, so the earlier rows stay as they were.
                            ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Next
                    ' The commit is reached only after all inserts succeeded.
                    ExecuteQueryNoData("commit")
                    Return True
                Else
                    ' A failed delete ends the transaction without changes.
                    ExecuteQueryNoData("rollback")
                    Return False
                End If
            Catch ex As Exception
                ' The exception message is forwarded through OnError with the method name prefix,
                ' and the save is reported as failed.
                RaiseEvent OnError("SalvaVerificheTrasmittanze:" & ex.Message)
                Return False
            End Try
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Replaces the single AllegatoE row of the building using the same transaction pattern as
    ''' SalvaRelazioneTecnica. The value list mixes quoted, escaped text with unquoted numbers in
    ''' the exact order of the column list. The bis and tris columns sit after 8b rather than next
    ''' to their base columns, so the two lists must be kept aligned when a field is added or moved.
    ''' </summary>
    Private Function SalvaAllegatoE(ByVal ed As Edificio) As Boolean
        ' A non-positive Id returns False before any statement runs.
        If ed.Id > 0 Then
            Try
                ' A missing AllegatoE is created with default values and attached to the building,
                ' so a row is still written and the concatenation meets no null object.
                If ed.Allegato_E Is Nothing Then ed.Allegato_E = New AllegatoE
                Dim a As AllegatoE = ed.Allegato_E
                ExecuteQueryNoData("start transaction")
                ' Deleting the old row first makes the insert a full replacement of the building's
                ' AllegatoE data.
                If Me.ExecuteQueryNoData("delete from AllegatoE where id_edificio=" & ed.Id.ToString) = True Then
                    ' _1a, _1ag, _1ah, _1ai, _1b, _1d and _1e are concatenated without ToString,
                    ' relying on the & operator's conversion to string. They end up unquoted,
                    ' exactly like the fields that call ToString. For example an Id of 12, a _1a
                    ' of 3 and a _1aa of x start the value list as (12,3,'x',...
                    If Me.ExecuteQueryNoData("insert into AllegatoE (id_edificio,1a,1aa,1ab,1ac,1ad,1ae,1af,1ag,1ah,1ai,1b,1ba,1bb,1bc,1c,1d,1e,2a,2b,2c,2d,2e,2f,2g,3a,3b,3c,3d,3e,3f,3g,3h,3i,3j,3k,3l,3m,3n,3o,3p,3q,3r,3s,3t,3u,3v,3w,3x,3y,3z,3aa,3ab,3ac,3ad,3ae,3af,3ag,3ah,3ai,3aj,3ak,3al,3am,3an,3ao,3ap,3aq,3ar,3as,3at,3au,3av,3aw,3ax,3ay,3az,3ba,3bb,3bc,3bd,3be,3bf,3bg,4a,5a,6a,7a,8a,8b,3vbis,3zbis,3albis,3awbis,3aybis,3aytris,3babis,3batris) values (" _
                            & ed.Id.ToString() _
                            & "," & ed.Allegato_E._1a _
                            & ",'" & SqlText(ed.Allegato_E._1aa) _
                            & "','" & SqlText(ed.Allegato_E._1ab) _
                            & "','" & SqlText(ed.Allegato_E._1ac) _
                            & "','" & SqlText(ed.Allegato_E._1ad) _
                            & "','" & SqlText(ed.Allegato_E._1ae) _
                            & "','" & SqlText(ed.Allegato_E._1af) _
                            & "'," & ed.Allegato_E._1ag _
                            & "," & ed.Allegato_E._1ah _
                            & "," & ed.Allegato_E._1ai _
                            & "," & ed.Allegato_E._1b _
                            & ",'" & SqlText(ed.Allegato_E._1ba) _
                            & "','" & SqlText(ed.Allegato_E._1bb) _
                            & "','" & SqlText(ed.Allegato_E._1bc) _
                            & "','" & SqlText(ed.Allegato_E._1c) _
                            & "'," & ed.Allegato_E._1d _
                            & "," & ed.Allegato_E._1e _
                            & ",'" & SqlText(ed.Allegato_E._2a) _
                            & "','" & SqlText(ed.Allegato_E._2b) _
                            & "','" & SqlText(ed.Allegato_E._2c) _
                            & "','" & SqlText(ed.Allegato_E._2d) _
                            & "','" & SqlText(ed.Allegato_E._2e) _
                            & "','" & SqlText(ed.Allegato_E._2f) _
                            & "','" & SqlText(ed.Allegato_E._2g) _
                            & "'," & ed.Allegato_E._3a.ToString() _
                            & "," & ed.Allegato_E._3b.ToString() _
                            & "," & ed.Allegato_E._3c.ToString() _
                            & "," & ed.Allegato_E._3d.ToString() _
                            & ",'" & SqlText(ed.Allegato_E._3e) _
                            & "','" & SqlText(ed.Allegato_E._3f) _
                            & "','" & SqlText(ed.Allegato_E._3g) _
                            & "'," & ed.Allegato_E._3h.ToString _
                            & "," & ed.Allegato_E._3i.ToString _
                             & "," & ed.Allegato_E._3j.ToString _
                            & "," & ed.Allegato_E._3k.ToString _
                            & "," & ed.Allegato_E._3l.ToString _
                            & ",'" & SqlText(ed.Allegato_E._3m) _
                            & "','" & SqlText(ed.Allegato_E._3n) _
                            & "','" & SqlText(ed.Allegato_E._3o) _
                            & "'," & ed.Allegato_E._3p.ToString _
                            & "," & ed.Allegato_E._3q.ToString _
                             & "," & ed.Allegato_E._3r.ToString _
                            & "," & ed.Allegato_E._3s.ToString _
                            & "," & ed.Allegato_E._3t.ToString _
                            & "," & ed.Allegato_E._3u.ToString _
                            & "," & ed.Allegato_E._3v.ToString _
                             & "," & ed.Allegato_E._3w.ToString _
                            & "," & ed.Allegato_E._3x.ToString _
                            & "," & ed.Allegato_E._3y.ToString _
                            & "," & ed.Allegato_E._3z.ToString _
                            & "," & ed.Allegato_E._3aa.ToString _
                            & ",'" & SqlText(ed.Allegato_E._3ab) _
                            & "','" & SqlText(ed.Allegato_E._3ac) _
                            & "'," & ed.Allegato_E._3ad.ToString _
                            & ",'" & SqlText(ed.Allegato_E._3ae) _
                            & "','" & SqlText(ed.Allegato_E._3af) _
                            & "','" & SqlText(ed.Allegato_E._3ag) _
                            & "','" & SqlText(ed.Allegato_E._3ah) _
                            & "','" & SqlText(ed.Allegato_E._3ai) _
                            & "'," & ed.Allegato_E._3aj.ToString _
                            & "," & ed.Allegato_E._3ak.ToString _
                             & "," & ed.Allegato_E._3al.ToString _
                            & ",'" & SqlText(ed.Allegato_E._3am) _
                            & "','" & SqlText(ed.Allegato_E._3an) _
                            & "','" & SqlText(ed.Allegato_E._3ao) _
                            & "','" & SqlText(ed.Allegato_E._3ap) _
                            & "'," & ed.Allegato_E._3aq.ToString _
                             & "," & ed.Allegato_E._3ar.ToString _
                             & "," & ed.Allegato_E._3as.ToString _
                              & "," & ed.Allegato_E._3at.ToString _
                               & "," & ed.Allegato_E._3au.ToString _
                             & "," & ed.Allegato_E._3av.ToString _
                              & "," & ed.Allegato_E._3aw.ToString _
                               & "," & ed.Allegato_E._3ax.ToString _
                             & "," & ed.Allegato_E._3ay.ToString _
                             & ",'" & SqlText(ed.Allegato_E._3az) _
                            & "','" & SqlText(ed.Allegato_E._3ba) _
                            & "'," & ed.Allegato_E._3bb.ToString _
                            & ",'" & SqlText(ed.Allegato_E._3bc) _
                            & "'," & ed.Allegato_E._3bd.ToString _
                            & "," & ed.Allegato_E._3be.ToString _
                            & ",'" & SqlText(ed.Allegato_E._3bf) _
                            & "'," & ed.Allegato_E._3bg.ToString _
                            & ",'" & SqlText(ed.Allegato_E._4a) _
                            & "','" & SqlText(ed.Allegato_E._5a) _
                            & "','" & SqlText(ed.Allegato_E._6a) _
                            & "','" & SqlText(ed.Allegato_E._7a) _
                            & "','" & SqlText(ed.Allegato_E._8a) _
                            & "','" & SqlText(ed.Allegato_E._8b) _
                            & "','" & SqlText(ed.Allegato_E._3vbis) _
                            & "','" & SqlText(ed.Allegato_E._3zbis) _
                            & "','" & SqlText(ed.Allegato_E._3albis) _
                            & "','" & SqlText(ed.Allegato_E._3awbis) _
                            & "'," & ed.Allegato_E._3aybis.ToString _
                            & "," & ed.Allegato_E._3aytris.ToString _
                            & ",'" & SqlText(ed.Allegato_E._3babis) _
                            & "','" & SqlText(ed.Allegato_E._3batris) & "')") Then

                        ' The commit comes only after a successful insert, so the old row is never
                        ' removed without its replacement.
                        ExecuteQueryNoData("commit")
                        Return True
                    Else
                        ' A failed insert rolls back the delete, keeping the previous AllegatoE
                        ' row.
                        ExecuteQueryNoData("rollback")
                        Return False
                    End If
                Else
                    ' A failed delete ends the transaction with no changes made.
                    ExecuteQueryNoData("rollback")
                    Return False
                End If
            Catch ex As Exception
                ' The exception message is forwarded through OnError with the method name prefix,
                ' and the save is reported as failed.
                RaiseEvent OnError("SalvaAllegatoE:" & ex.Message)
                Return False
            End Try
        Else
            ' This is the same False as a database failure, so callers see no separate signal for
            ' an unsaved building.
            Return False
        End If
    End Function

End Class
