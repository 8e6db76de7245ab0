Imports System.Data.Odbc
Imports MySql.Data.MySqlClient

Partial Public Class Database

    ''' <summary>
    ''' Replaces all opaque envelope rows of a building in involucro_opaco with the items of
    ''' ed.Involucri_opachi in one transaction. The old rows are deleted, one row is inserted per
    ''' item, and the change is committed only if every insert succeeds. The method returns True
    ''' after the commit, and False after a rollback, after an exception, or when the building has
    ''' no Id yet.
    ''' </summary>
    Private Function SalvaInvolucriOpachi(ByVal ed As Edificio) As Boolean
        'SALVA GLI INVOLUCRI OPACHI
        If ed.Id > 0 Then
            Try
                ' The delete and all inserts share this transaction, so a rollback at any step
                ' restores the rows that existed before the call.
                Me.ExecuteQueryNoData("start transaction")
                If Me.ExecuteQueryNoData("delete from involucro_opaco where id_edificio=" & ed.Id.ToString) Then
                    ' The loop is zero-based over Totale items. An empty collection runs no
                    ' inserts, and the commit then leaves the building with no opaque rows.
                    For i As Integer = 0 To ed.Involucri_opachi.Totale - 1
                        Dim io As Involucro_opaco = ed.Involucri_opachi.TrovaIndice(i)
                        ' strQueryinv accumulates the value list in the order of the column list
                        ' written below, starting with the building Id.
                        Dim strQueryinv As String = ""
                        strQueryinv = ed.Id.ToString
                        ' Each optional lookup object contributes its Id, or 0 when it is Nothing,
                        ' so all four id_ columns are always filled. For example, no Tipologia and
                        ' an AmbienteCircostante with Id 4 give "7,0,4" for building 7.
                        If Not io.Tipologia Is Nothing Then
                            strQueryinv &= "," & io.Tipologia.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If
                        If Not io.AmbienteCircostante Is Nothing Then
                            strQueryinv &= "," & io.AmbienteCircostante.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If
                        If Not io.TipoComponente Is Nothing Then
                            strQueryinv &= "," & io.TipoComponente.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If

                        If Not io.DescrizioneParete Is Nothing Then
                            strQueryinv &= "," & io.DescrizioneParete.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If

                        ' Text values are escaped by doubling backslashes and then single quotes.
                        ' Numeric properties are handed straight to Replace, which converts them
                        ' to strings in the current culture; a decimal comma then becomes a dot,
                        ' so 2,35 is written as 2.35. The twelve Psol values must keep the same
                        ' order as the twelve Psol columns, and Codice closes the list.
                        strQueryinv &= ",'" & Replace(Replace(io.Descrizione, "\", "\\"), "'", "''") & "'," & Replace(io.Superficie, ",", ".") & "," & Replace(io.Assorbimento, ",", ".") & "," & Replace(io.Fer, ",", ".") & ",'" & Replace(Replace(io.Esposizione, "\", "\\"), "'", "''") & "'," & Replace(io.U, ",", ".") & "," & Replace(io.Ft, ",", ".") & "," & Replace(io.a, ",", ".") & "," & Replace(io.Fo, ",", ".") & "," & Replace(io.Ht, ",", ".") & "," & Replace(io.Psol_Gen, ",", ".") & "," & Replace(io.Psol_Feb, ",", ".") & "," & Replace(io.Psol_Mar, ",", ".") & "," & Replace(io.Psol_Apr, ",", ".") & "," & Replace(io.Psol_Mag, ",", ".") & "," & Replace(io.Psol_Giu, ",", ".") & "," & Replace(io.Psol_Lug, ",", ".") & "," & Replace(io.Psol_Ago, ",", ".") & "," & Replace(io.Psol_Set, ",", ".") & "," & Replace(io.Psol_Ott, ",", ".") & "," & Replace(io.Psol_Nov, ",", ".") & "," & Replace(io.Psol_Dic, ",", ".") & "," & io.Codice.ToString
                        ' This column list fixes the order that strQueryinv must follow. Adding a
                        ' column here needs a matching value at the same position above.
                        Dim strQuery As String = "insert into involucro_opaco (id_edificio,id_tipologia,id_ambiente_circostante,id_tipo_componente,id_descrizione_parete,descrizione, superficie, assorbimento, fer, esposizione,U,Ft,a,Fo,Ht,Psol_gen,Psol_feb,Psol_mar,Psol_apr,Psol_mag,Psol_giu,Psol_lug,Psol_ago,Psol_set,Psol_ott,Psol_nov,Psol_dic,codice) values (" & strQueryinv & ")"
                        ' One failed insert rolls back the delete and the earlier inserts, and the
                        ' method stops with False.
                        If Not Me.ExecuteQueryNoData(strQuery) Then
                            Me.ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Next
                    Me.ExecuteQueryNoData("commit")
                    Return True
                Else
                    Me.ExecuteQueryNoData("rollback")
                    Return False
                End If

            Catch ex As Exception
                ' An exception rolls back the open transaction and is reported through OnError
                ' with the method name as prefix.
                Me.ExecuteQueryNoData("rollback")
                RaiseEvent OnError("SalvaInvolucriOpachi:" & ex.Message)
                Return False
            End Try
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Saves the transparent envelope rows in involucro_trasparente with the same
    ''' delete-then-insert transaction, one row per item of ed.Involucri_trasparenti. The
    ''' foreign-key order here puts AmbienteCircostante before Tipologia, matching this method's own
    ''' column list rather than the opaque one. With an Id of zero or less there is no Return, so
    ''' the result is the default False.
    ''' </summary>
    Private Function SalvaInvolucriTrasparenti(ByVal ed As Edificio) As Boolean
        'SALVA GLI INVOLUCRI TRASPARENTI
        If ed.Id > 0 Then
            Try
                Me.ExecuteQueryNoData("start transaction")
                If Me.ExecuteQueryNoData("delete from involucro_trasparente where id_edificio=" & ed.Id.ToString) Then
                    For i As Integer = 0 To ed.Involucri_trasparenti.Totale - 1
                        Dim it As Involucro_trasparente = ed.Involucri_trasparenti.TrovaIndice(i)
                        ' The five optional lookups each add their Id, or 0 when Nothing, in the
                        ' order of the id_ columns.
                        Dim strQueryinv As String = ed.Id.ToString
                        If Not it.AmbienteCircostante Is Nothing Then
                            strQueryinv &= "," & it.AmbienteCircostante.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If
                        If Not it.Tipologia Is Nothing Then
                            strQueryinv &= "," & it.Tipologia.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If
                        If Not it.TipoComponente Is Nothing Then
                            strQueryinv &= "," & it.TipoComponente.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If
                        If Not it.FattoreSolare Is Nothing Then
                            strQueryinv &= "," & it.FattoreSolare.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If

                        If Not it.Telaio Is Nothing Then
                            strQueryinv &= "," & it.Telaio.Id.ToString
                        Else
                            strQueryinv &= ",0"
                        End If
                        ' Some numeric fields are converted with ToString and others are handed
                        ' directly to Replace; either way the comma-to-dot replacement produces
                        ' the decimal dot. The Psolare_Tr values come as two sets of twelve, the
                        ' _I set first and then the _E set, as in the column list. n_serramenti is
                        ' written with ToString only.
                        strQueryinv &= ",'" & Replace(Replace(it.Descrizione, "\", "\\"), "'", "''") & "','" & Replace(Replace(it.Esposizione, "\", "\\"), "'", "''") & "','" & Replace(Replace(it.Distanziatore, "\", "\\"), "'", "''") & "'," & Replace(it.Dist_orizz.ToString, ",", ".") & "," & Replace(it.Prof_orizz.ToString, ",", ".") & "," & Replace(it.Dist_vert.ToString, ",", ".") & "," & Replace(it.Prof_vert.ToString, ",", ".") & "," & Replace(it.Fo.ToString, ",", ".") & "," & Replace(it.Ff.ToString, ",", ".") & "," & Replace(it.Lg.ToString, ",", ".") & "," & Replace(it.Ug.ToString, ",", ".") & "," & Replace(it.Uf.ToString, ",", ".") & "," & Replace(it.PSIg.ToString, ",", ".") & "," & Replace(it.SuperficieCassonetti.ToString, ",", ".") & "," & Replace(it.Ostruzioni, ",", ".") & "," & Replace(it.Fattore_riduzione, ",", ".") & "," & Replace(it.Superficie_telaio, ",", ".") & "," & Replace(it.Superficie_vetro, ",", ".") & "," & Replace(it.Perimetro_vetro, ",", ".") & "," & Replace(it.Uw, ",", ".") & "," & Replace(it.U_cassonetto, ",", ".") & "," & Replace(it.Ht_cassonetto, ",", ".") & "," & Replace(it.Ht_serramento, ",", ".") & "," & Replace(it.Psolare_Tr_gen_I, ",", ".") & "," & Replace(it.Psolare_Tr_feb_I, ",", ".") & "," & Replace(it.Psolare_Tr_mar_I, ",", ".") & "," & Replace(it.Psolare_Tr_apr_I, ",", ".") & "," & Replace(it.Psolare_Tr_mag_I, ",", ".") & "," & Replace(it.Psolare_Tr_giu_I, ",", ".") & "," & Replace(it.Psolare_Tr_lug_I, ",", ".") & "," & Replace(it.Psolare_Tr_ago_I, ",", ".") & "," & Replace(it.Psolare_Tr_set_I, ",", ".") & "," & Replace(it.Psolare_Tr_ott_I, ",", ".") & "," & Replace(it.Psolare_Tr_nov_I, ",", ".") & "," & Replace(it.Psolare_Tr_dic_I, ",", ".") & "," & Replace(it.Psolare_Tr_gen_E, ",", ".") & "," & Replace(it.Psolare_Tr_feb_E, ",", ".") & "," & Replace(it.Psolare_Tr_mar_E, ",", ".") & "," & Replace(it.Psolare_Tr_apr_E, ",", ".") & "," & Replace(it.Psolare_Tr_mag_E, ",", ".") & "," & Replace(it.Psolare_Tr_giu_E, ",", ".") & "," & Replace(it.Psolare_Tr_lug_E, ",", ".") & "," & Replace(it.Psolare_Tr_ago_E, ",", ".") & "," & Replace(it.Psolare_Tr_set_E, ",", ".") & "," & Replace(it.Psolare_Tr_ott_E, ",", ".") & "," & Replace(it.Psolare_Tr_nov_E, ",", ".") & "," & Replace(it.Psolare_Tr_dic_E, ",", ".") & "," & Replace(it.Superficie_totale, ",", ".") & "," & Replace(it.g, ",", ".") & "," & it.n_serramenti.ToString
                        Dim strQuery As String = "insert into involucro_trasparente (id_edificio,id_ambiente_circostante,id_tipologia,id_tipo_componente,id_fattore_solare,id_telaio,descrizione,esposizione,distanziatore,dist_orizz,prof_orizz,dist_vert,prof_vert,fo,ff,lg,ug,uf,psig,superficie_cassonetti,Ostruzioni,Fattore_riduzione,Superficie_telaio,Superficie_vetro,Perimetro_vetro,Uw,U_cassonetto,Ht_cassonetto,Ht_serramento,Psolare_Tr_gen_I,Psolare_Tr_feb_I,Psolare_Tr_mar_I,Psolare_Tr_apr_I,Psolare_Tr_mag_I,Psolare_Tr_giu_I,Psolare_Tr_lug_I,Psolare_Tr_ago_I,Psolare_Tr_set_I,Psolare_Tr_ott_I,Psolare_Tr_nov_I,Psolare_Tr_dic_I,Psolare_Tr_gen_E,Psolare_Tr_feb_E,Psolare_Tr_mar_E,Psolare_Tr_apr_E,Psolare_Tr_mag_E,Psolare_Tr_giu_E,Psolare_Tr_lug_E,Psolare_Tr_ago_E,Psolare_Tr_set_E,Psolare_Tr_ott_E,Psolare_Tr_nov_E,Psolare_Tr_dic_E,Superficie_totale,g,n_serramenti) values (" & strQueryinv & ")"
                        ' A failed insert undoes the whole call, including the delete.
                        If Not Me.ExecuteQueryNoData(strQuery) Then
                            Me.ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Next
                    Me.ExecuteQueryNoData("commit")
                    Return True
                Else
                    Me.ExecuteQueryNoData("rollback")
                    Return False
                End If

            Catch ex As Exception
                Me.ExecuteQueryNoData("rollback")
                RaiseEvent OnError("SalvaInvolucriTrasparenti:" & ex.Message)
                Return False
            End Try
        Else
        End If
    End Function

    ''' <summary>
    ''' Replaces the heated-space rows in ambienti_riscaldati with the items of
    ''' ed.Ambienti_riscaldati, using the same delete-then-insert transaction. Unlike the envelope
    ''' methods, CapacitaTermica is read without a Nothing check. An item without it raises an
    ''' exception, which the Catch turns into a rollback and an OnError report.
    ''' </summary>
    Private Function SalvaAmbientiRiscaldati(ByVal ed As Edificio) As Boolean
        'SALVA GLI AMBIENTI RISCALDATI
        If ed.Id > 0 Then
            Try
                Me.ExecuteQueryNoData("start transaction")
                If Me.ExecuteQueryNoData("delete from ambienti_riscaldati where id_edificio=" & ed.Id.ToString) Then
                    ' Zero-based over Totale items. An empty collection inserts nothing, and the
                    ' commit leaves the building with no heated-space rows.
                    For i As Integer = 0 To ed.Ambienti_riscaldati.Totale - 1
                        Dim a As Ambiente_riscaldato = ed.Ambienti_riscaldati.TrovaIndice(i)
                        ' One statement is built per item. Surfaces, volumes, Ricambi, Ns, Q1w and
                        ' the su values go through the comma-to-dot Replace, so 120,5 becomes
                        ' 120.5. The apartment counts and NumeroServizi are concatenated as they
                        ' are.
                        Dim strquery As String = "insert into ambienti_riscaldati (id_edificio,id_capacita_termiche, superficie_netta, superficie_lorda, volume_netto, volume_lordo,numero_servizi,ventilazione_meccanica,ricambi,Ns,Q1w,N_Appartamenti_sup200,N_Appartamenti_inf200,n_appartamenti50, n_appartamenti120,n_appartamenti200 ,n_appartamenti_over200,su50,su120,su200,su_over200) values (" & ed.Id.ToString & "," & a.CapacitaTermica.Id.ToString & "," & Replace(a.SuperficieNetta, ",", ".") & "," & Replace(a.SuperficieLorda, ",", ".") & "," & Replace(a.VolumeNetto, ",", ".") & "," & Replace(a.VolumeLordo, ",", ".") & "," & a.NumeroServizi.ToString & "," & a.Ventilazione_meccanica.ToString & "," & Replace(a.Ricambi.ToString, ",", ".") & "," & Replace(a.Ns.ToString, ",", ".") & "," & Replace(a.Q1w.ToString, ",", ".") & "," & a.N_Appartamenti_sup200 & "," & a.N_Appartamenti_inf200 & "," & a.n_appartamenti50 & "," & a.n_appartamenti120 & "," & a.n_appartamenti200 & "," & a.n_appartamenti_over200 & "," & Replace(a.su50, ",", ".") & "," & Replace(a.su120, ",", ".") & "," & Replace(a.su200, ",", ".") & "," & Replace(a.su_over200, ",", ".") & ")"
                        If Not Me.ExecuteQueryNoData(strquery) Then
                            Me.ExecuteQueryNoData("rollback")
                            Return False
                        End If

                    Next
                    ' The commit is reached only after every insert in the loop has succeeded.
                    Me.ExecuteQueryNoData("commit")
                    Return True
                Else
                    Me.ExecuteQueryNoData("rollback")
                    Return False
                End If

            Catch ex As Exception
                ' The rollback and the OnError report follow the same pattern as the other save
                ' methods.
                Me.ExecuteQueryNoData("rollback")
                RaiseEvent OnError("SalvaAmbientiRiscaldati:" & ex.Message)
                Return False
            End Try
        Else
        End If
    End Function

End Class
