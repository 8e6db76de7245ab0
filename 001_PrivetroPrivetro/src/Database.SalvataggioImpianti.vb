Imports System.xml
Imports DbAccess.DbAccess


Partial Public Class Database

#Region " Event "

#End Region

#Region "Salvataggio dati nella tabella degli Impianti"
    ''' <summary>
    ''' Replaces every renovation row of a building with the current contents of ed.Ristrutturazioni
    ''' inside one transaction. The old rows are deleted, one row is inserted per item, and the
    ''' change is committed only if every statement succeeds. The method returns True after the
    ''' commit and False after any rollback. The building must already have a database Id, because
    ''' that Id is written as id_edificio in each row.
    ''' </summary>
    Private Function SalvaRistrutturazioni(ByVal ed As Edificio) As Boolean
        ' An Id of zero or less means the building has no row yet. Nothing is written, and since
        ' this path has no Return, the function yields the Boolean default False.
        If (ed.Id > 0) Then
            Try
                ' SALVATAGGIO ESTENSIONE
                ExecuteQueryNoData("start transaction")
                ' Deleting first and then inserting the full list keeps the table equal to the
                ' in-memory list. Items removed in memory disappear from the table, and duplicates
                ' in the list become duplicate rows. The delete runs inside the transaction, so a
                ' later rollback restores the old rows.
                If ExecuteQueryNoData("delete from ristrutturazioni where id_edificio=" & ed.Id.ToString()) Then
                    ' DA QUI SALVO TUTTO IN BLOCCO
                    Dim i As Integer
                    Dim r As Ristrutturazione
                    ' Totale is used as a count with zero-based indexes. With Totale = 0 the range
                    ' 0 To -1 runs no iterations, so the commit leaves the building with no
                    ' renovation rows.
                    For i = 0 To ed.Ristrutturazioni.Totale - 1
                        r = ed.Ristrutturazioni.TrovaIndice(i)
                        ' Only the Id of each Ristrutturazione is stored. For building 7 and
                        ' renovation Id 3 the statement ends with "values (7,3)".
                        If Not ExecuteQueryNoData("insert into ristrutturazioni (id_edificio,id_tipo_ristrutturazione) values (" & ed.Id.ToString & "," & r.Id.ToString & ")") Then
                            ' One failed insert undoes the delete and every earlier insert of this
                            ' call, so the table never keeps a partial list.
                            ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Next

                    ExecuteQueryNoData("commit")
                    Return True
                Else
                    ExecuteQueryNoData("rollback")
                    Return False
                End If
            Catch ex As Exception
                ' Any exception, including one raised while building a statement, rolls back the
                ' open transaction. It is then reported through OnError with the method name as
                ' prefix, and False is returned instead of rethrowing.
                ExecuteQueryNoData("rollback")
                RaiseEvent OnError("SalvaRistrutturazioni:" & ex.Message)
                Return False
            End Try
        Else
            ' ATTENZIONE POSSO SALVARE UN EDIFICIO SOLO SE E' STATO SALVATO
        End If
    End Function

    ''' <summary>
    ''' Saves the single hot-water system record of a building by deleting its impianti_acs row and
    ''' inserting one new row in the same transaction. Text fields pass through esc and decimal
    ''' fields through a comma-to-dot Replace, so the whole statement is one literal string. The
    ''' column list and the value list must stay in the same order, and a field added to one must be
    ''' added to the other.
    ''' </summary>
    Private Function SalvaImpiantoAcs(ByVal ed As Edificio) As Boolean
        If (ed.Id > 0) Then
            Dim sql As String
            ' esc doubles backslashes and then single quotes, so text can sit between single
            ' quotes in the statement. For example, l'ala\nord becomes l''ala\\nord.
            Dim esc As Func(Of String, String) = Function(s As String) Replace(Replace(s, "\", "\\"), "'", "''")
            Try
                ' A building with no hot-water object gets a new default Impianto_acs assigned to
                ' it. The caller's Edificio is therefore changed, and a row of default values is
                ' still written.
                If ed.ImpiantoAcs Is Nothing Then ed.ImpiantoAcs = New Impianto_acs()
                With ed.ImpiantoAcs
                    ' SALVATAGGIO ESTENSIONE
                    ExecuteQueryNoData("start transaction")
                    ' The delete before the insert keeps at most one row per building, however
                    ' many times the method runs.
                    If ExecuteQueryNoData("delete from impianti_acs where id_edificio=" & ed.Id.ToString) Then
                        ' DA QUI SALVO TUTTO IN BLOCCO
                        sql = "insert into impianti_acs (id_edificio,sc1_tipo_impianto, sc1_versione, sc1_rendimento_sistema_generazione, sc1t_solare_termico, sc1t_tipo_collettore, sc1t_inclinazione_orientamento, sc1t_superficie_captante, sc1t_efficienza, sc2_potenza_ausiliari, sc2_rendimento_sistema_erogazione, sc3_tipologia_sistema, sc3_tipo_distribuzione, sc3_potenza_ausiliari, sc3_rendimento_distribuzione, sc4_volume_accumulo, sc4_potenza_ausiliari, sc5_rete_elettrica, sc5fv_fotovoltaico, sc5fv_tipo_celle, sc5fv_inclinazione_orientamento, sc5fv_superficie_captante, sc5fv_efficienza, combustibile_acs,Fr_ta,Fr_UL,a2,personalizza_ST,personalizza_FV)"
                        ' CStr formats numbers with the current culture, which may use a comma as
                        ' decimal separator. Replace turns that comma into the dot the SQL text
                        ' needs, so 0,85 is written as 0.85. Fields such as sc1t_solare_termico,
                        ' sc5_rete_elettrica and combustibile_acs are concatenated without quotes
                        ' or Replace, so their string form goes into the statement as it stands.
                        sql &= " values (" & ed.Id.ToString & ",'" & esc(.sc1_tipo_impianto) & "','" & esc(.sc1_versione) & "'," & Replace(CStr(.sc1_rendimento_sistema_generazione), ",", ".") & "," & .sc1t_solare_termico & ",'" & esc(.sc1t_tipo_collettore) & "','" & esc(.sc1t_inclinazione_orientamento) & "'," & Replace(CStr(.sc1t_superficie_captante), ",", ".") & "," & Replace(CStr(.sc1t_efficienza), ",", ".") & "," & Replace(CStr(.sc2_potenza_ausiliari), ",", ".") & "," & Replace(CStr(.sc2_rendimento_sistema_erogazione), ",", ".") & ",'" & esc(.sc3_tipologia_sistema) & "','" & esc(.sc3_tipo_distribuzione) & "'," & Replace(CStr(.sc3_potenza_ausiliari), ",", ".") & "," & Replace(CStr(.sc3_rendimento_distribuzione), ",", ".") & ",'" & esc(.sc4_volume_accumulo) & "'," & Replace(CStr(.sc4_potenza_ausiliari), ",", ".") & "," & .sc5_rete_elettrica & "," & .sc5fv_fotovoltaico & ",'" & esc(.sc5fv_tipo_celle) & "','" & esc(.sc5fv_inclinazione_orientamento) & "'," & Replace(CStr(.sc5fv_superficie_captante), ",", ".") & "," & Replace(CStr(.sc5fv_efficienza), ",", ".") & "," & .combustibile_acs
                        ' This is the tail of the value list, in the same order as the last five
                        ' columns; it closes the parenthesis opened after "values".
                        sql &= "," & Replace(CStr(.Fr_ta), ",", ".") & "," & Replace(CStr(.Fr_UL), ",", ".") & "," & Replace(CStr(.a2), ",", ".") & "," & .Personalizza_ST & "," & .Personalizza_FV & ")"
                        ' The single insert decides the outcome. If it succeeds, the transaction
                        ' is committed and True is returned. If it fails, the rollback also undoes
                        ' the delete, so the previous row survives a failed save.
                        If ExecuteQueryNoData(sql) Then
                            ExecuteQueryNoData("commit")
                            Return True
                        Else
                            ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Else
                        ExecuteQueryNoData("rollback")
                        Return False
                    End If
                End With
            Catch ex As Exception
                ExecuteQueryNoData("rollback")
                RaiseEvent OnError("SalvaImpiantoAcs:" & ex.Message)
                Return False
            End Try
        Else
            ' An unsaved building (Id of zero or less) returns False without touching the
            ' database.
            Return False
            ' ATTENZIONE POSSO SALVARE UN EDIFICIO SOLO SE E' STATO SALVATO
        End If
    End Function

    ''' <summary>
    ''' Saves the heating system of a building with the same delete-then-insert transaction as
    ''' SalvaImpiantoAcs, writing one wide impianti_riscaldamento row. A missing
    ''' ImpiantoRiscaldamento is first replaced on the building by a new default instance, so a row
    ''' is always written for a saved building. The result is True only after the commit.
    ''' </summary>
    Private Function SalvaImpiantoRiscaldamento(ByVal ed As Edificio) As Boolean
        If (ed.Id > 0) Then
            Dim sql As String
            ' esc is the same quoting helper as in SalvaImpiantoAcs: backslashes are doubled
            ' first, then single quotes.
            Dim esc As Func(Of String, String) = Function(s As String) Replace(Replace(s, "\", "\\"), "'", "''")
            Try
                If ed.ImpiantoRiscaldamento Is Nothing Then ed.ImpiantoRiscaldamento = New Impianto_riscaldamento()
                With ed.ImpiantoRiscaldamento
                    ' SALVATAGGIO ESTENSIONE
                    ExecuteQueryNoData("start transaction")
                    If ExecuteQueryNoData("delete from impianti_riscaldamento where id_edificio=" & ed.Id.ToString) Then
                        ' DA QUI SALVO TUTTO IN BLOCCO
                        sql = "insert into impianti_riscaldamento (id_edificio,utilizzo,impianto_riscaldamento,altezza,numero_piani,sc1_1_tipo_impianto,sc1_1_anno_installazione,sc1_1_età_generatore,sc1_1_tipo_generatore,sc1_1_altezza_camino,sc1_1_installazione_generatore,sc1_1_potenza_termica_nominale_focolare_generatore,sc1_1_potenza_totale_nominale_bruciatori,sc1_1_potenza_totale_nominale_pompe,sc1_1_perdite_attraverso_mantello,sc1_1_perdite_camino_bruciatore_spento,sc1_1_perdita_termica_nominale_camino_bruciatore_acceso,sc1_3_tipo_generatore,sc1_3_coefficiente_prestazione_medio_mensile,sc1_3_coefficiente_effetto_utile_temp_est_nominale,sc1_3_temperatura_esterna_nominale,sc1_3_aria_acqua,sc1_3_terra_acqua,sc1_3_acqua_acqua,sc1_4_a_legna,sc1_4_a_pellets,sc1_5_rendimento_generazione_medio_mensile,sc2_1_efficienza_recuperatore_calore,sc3_1_radiatori_parete_esterna_isolata,sc3_1_radiatori_parete_interna,sc3_1_ventilconvettori,sc3_1_termoconvettori,sc3_1_bocchette_sistemi_aria_calda,sc3_1_pannelli_isolati_annegati_pavimento,sc3_1_pannelli_annegati_pavimento,sc3_1_pannelli_annegati_soffitto,sc3_1_pannelli_parete,sc3_1_potenza_ausiliari,sc3_1_rendimento_terminali_erogazione,sc4_1_tipo_distribuzione,sc4_1_potenza_ausiliari,sc4_1_rendimento_distribuzione,sc5_1_valore_accumulo,sc5_1_potenza_ausiliari,sc6_1_sistema_regolazione,sc6_1_tipologia,sc6_1_rendimento_sistema_controllo,combustibile,gen_aria_calda_singolo_basamento_non_canalizzato,gen_aria_calda_canalizzato ,gen_aria_calda_singolo_pensile,aerotermi_acqua_pensili,aerotermi_acqua_parete,generatore_aria_calda_singolo_pensile_condensazione,strisce_radianti_acqua_vapore,strisce_radianti_fuoco_dirett,riscaldatore_infrarossi,pannelli_annegati_pavimento,pannelli_pavimento_isolati,recupero_ore,recupero_potenza,emissione_funzionamento,distribuzione_funzionamento,accumulo_funzionamento,peso_generatore,ubicazione_caldaia,tipo_circolazione,teta_gnav,eta_tu,teta_gntest_C,funzionamneto_condensazione,potenza_biomassa)"
                        ' Values must follow the column order of the statement above. Strings are
                        ' wrapped in quotes and passed through esc. Decimal fields go through CStr
                        ' and a comma-to-dot Replace, so 12,5 under a comma-decimal culture is
                        ' written as 12.5. numero_piani is written with ToString alone.
                        sql &= " values (" & ed.Id.ToString & ",'" & esc(.utilizzo) & "'," & Replace(CStr(.impianto_riscaldamento), ",", ".") & "," & Replace(CStr(.altezza), ",", ".") & "," & .numero_piani.ToString & ",'" & esc(.sc1_1_tipo_impianto) & "','" & esc(.sc1_1_anno_installazione) & "','" & esc(.sc1_1_età_generatore) & "','" & esc(.sc1_1_tipo_generatore) & "','" & esc(.sc1_1_altezza_camino) & "','" & esc(.sc1_1_installazione_generatore) & "'," & Replace(CStr(.sc1_1_potenza_termica_nominale_focolare_generatore), ",", ".") & "," & Replace(CStr(.sc1_1_potenza_totale_nominale_bruciatori), ",", ".") & "," & Replace(CStr(.sc1_1_potenza_totale_nominale_pompe), ",", ".") & "," & Replace(CStr(.sc1_1_perdite_attraverso_mantello), ",", ".") & "," & Replace(CStr(.sc1_1_perdite_camino_bruciatore_spento), ",", ".") & "," & Replace(CStr(.sc1_1_perdita_termica_nominale_camino_bruciatore_acceso), ",", ".") & "," & Replace(CStr(.sc1_3_tipo_generatore), ",", ".") & "," & Replace(CStr(.sc1_3_coefficiente_prestazione_medio_mensile), ",", ".") & "," & Replace(CStr(.sc1_3_coefficiente_effetto_utile_temp_est_nominale), ",", ".") & "," & Replace(CStr(.sc1_3_temperatura_esterna_nominale), ",", ".") & "," & Replace(CStr(.sc1_3_aria_acqua), ",", ".") & "," & Replace(CStr(.sc1_3_terra_acqua), ",", ".") & "," & Replace(CStr(.sc1_3_acqua_acqua), ",", ".") & "," & Replace(CStr(.sc1_4_a_legna), ",", ".") & "," & Replace(CStr(.sc1_4_a_pellets), ",", ".") & "," & Replace(CStr(.sc1_5_rendimento_generazione_medio_mensile), ",", ".") & "," & Replace(CStr(.sc2_1_efficienza_recuperatore_calore), ",", ".") & "," & Replace(CStr(.sc3_1_radiatori_parete_esterna_isolata), ",", ".") & "," & Replace(CStr(.sc3_1_radiatori_parete_interna), ",", ".") & "," & Replace(CStr(.sc3_1_ventilconvettori), ",", ".") & "," & Replace(CStr(.sc3_1_termoconvettori), ",", ".") & "," & Replace(CStr(.sc3_1_bocchette_sistemi_aria_calda), ",", ".") & "," & Replace(CStr(.sc3_1_pannelli_isolati_annegati_pavimento), ",", ".") & "," & Replace(CStr(.sc3_1_pannelli_annegati_pavimento), ",", ".") & "," & Replace(CStr(.sc3_1_pannelli_annegati_soffitto), ",", ".") & "," & Replace(CStr(.sc3_1_pannelli_parete), ",", ".") & "," & Replace(CStr(.sc3_1_potenza_ausiliari), ",", ".") & "," & Replace(CStr(.sc3_1_rendimento_terminali_erogazione), ",", ".") & ",'" & esc(.sc4_1_tipo_distribuzione) & "'," & Replace(CStr(.sc4_1_potenza_ausiliari), ",", ".") & "," & Replace(CStr(.sc4_1_rendimento_distribuzione), ",", ".") & ",'" & esc(.sc5_1_valore_accumulo) & "'," & Replace(CStr(.sc5_1_potenza_ausiliari), ",", ".") & ",'" & esc(.sc6_1_sistema_regolazione) & "','" & esc(.sc6_1_tipologia) & "'," & Replace(CStr(.sc6_1_rendimento_sistema_controllo), ",", ".") & "," & Replace(CStr(.combustibile), ",", ".")
                        ' Fields written with plain CStr and no Replace, such as
                        ' gen_aria_calda_canalizzato or peso_generatore, go into the statement
                        ' exactly as formatted. The others still pass through the comma-to-dot
                        ' Replace. The last value closes the parenthesis.
                        sql &= "," & CStr(.gen_aria_calda_singolo_basamento_non_canalizzato) & "," & CStr(.gen_aria_calda_canalizzato) & "," & CStr(.gen_aria_calda_singolo_pensile) & "," & CStr(.aerotermi_acqua_pensili) & "," & CStr(.aerotermi_acqua_parete) & "," & CStr(.generatore_aria_calda_singolo_pensile_condensazione) & "," & CStr(.strisce_radianti_acqua_vapore) & "," & CStr(.strisce_radianti_fuoco_dirett) & "," & CStr(.riscaldatore_infrarossi) & "," & CStr(.pannelli_annegati_pavimento) & "," & CStr(.pannelli_pavimento_isolati) & "," & Replace(CStr(.recupero_ore), ",", ".") & "," & Replace(CStr(.recupero_potenza), ",", ".") & "," & CStr(.emissione_funzionamento) & "," & CStr(.distribuzione_funzionamento) & "," & CStr(.accumulo_funzionamento) & "," & CStr(.peso_generatore) & "," & CStr(.ubicazione_caldaia) & "," & CStr(.tipo_circolazione) & "," & Replace(CStr(.teta_gnav), ",", ".") & "," & Replace(CStr(.eta_tu), ",", ".") & "," & Replace(CStr(.teta_gntest_C), ",", ".") & "," & CStr(.funzionamento_condensazione) & "," & Replace(CStr(.potenza_biomassa), ",", ".") & ")"
                        ' The same commit-or-rollback decision as in SalvaImpiantoAcs: a failed
                        ' insert also undoes the delete.
                        If ExecuteQueryNoData(sql) Then
                            ExecuteQueryNoData("commit")
                            Return True
                        Else
                            ExecuteQueryNoData("rollback")
                            Return False
                        End If
                    Else
                        ExecuteQueryNoData("rollback")
                        Return False
                    End If
                End With
            Catch ex As Exception
                ' Rolls back whatever part of the transaction has run and reports the message
                ' through OnError instead of propagating the exception.
                ExecuteQueryNoData("rollback")
                RaiseEvent OnError("SalvaImpiantoRiscaldamento:" & ex.Message)
                Return False
            End Try
        Else
            Return False
            ' ATTENZIONE POSSO SALVARE UN EDIFICIO SOLO SE E' STATO SALVATO
        End If
    End Function

#End Region

End Class
