Imports System.IO
Partial Public Class Database

#Region "Salvataggio edificio"
    ''' <summary>
    ''' Backslashes are doubled and single quotes are doubled, so text can sit between single quotes
    ''' in the SQL. For example, l'ala\b becomes l''ala\\b.
    ''' </summary>
    Private Function EscapeSqlText(ByVal s As String) As String
        Return Replace(Replace(s, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Replaces the building's single greenhouse row inside a transaction: the old row is deleted,
    ''' then the current Dati_serra_solare is inserted. Either step reporting failure rolls back
    ''' both, so the old row survives.
    ''' </summary>
    Private Function SalvaDatiSerraSolare(ByVal ed As Edificio) As Boolean
        ' Exit Function returns the Boolean default, False, and nothing is written or opened.
        If ed.Id <= 0 Then Exit Function

        Try
            ExecuteQueryNoData("start transaction")
            ' Deleting first leaves at most one dati_serra_solare row per building, whether or not
            ' a new one is inserted below.
            If ExecuteQueryNoData("delete from dati_serra_solare where id_edificio=" & ed.Id.ToString) Then
                Dim d As Dati_serra_solare = ed.Dati_serra_solare
                If d IsNot Nothing Then
                    ' CStr formats with the current culture, so a comma decimal separator is
                    ' turned into a dot for SQL, for example 1,25 becomes 1.25. The column list
                    ' and the values list are matched by position, so a field added to one must be
                    ' added at the same place in the other. A Nothing telaio or fattore_solare
                    ' reference throws here and ends in the Catch rollback.
                    If ExecuteQueryNoData("insert into dati_serra_solare (id_edificio,id_telaio_risc_serra,id_fattore_solare_risc_serra,id_telaio_serra_ext,id_fattore_solare_serra_ext,U_opaco_risc_serra,Sup_opaco_risc_serra,Esposizione_opaco_risc_serra,Gradazione_risc_serra,SupW_tot_risc_serra,Perimetro_vetro_risc_serra,Sf_tr_risc_serra,Sg_tr_risc_serra,g_tr_risc_serra,PSI_tr_risc_serra,Uw_serra_ext,U_opaco_serra_ext,Sup_serra_ext_1,esposizione_1,Sup_serra_ext_2,esposizione_2,Sup_serra_ext_3,esposizione_3,gradazione_finitura_serra_ext,SupW_tot_serra_ext,Perimetro_vetri_serra_ext,Sf_tr_serra_ext,Sg_tr_serra_ext,g_tr_serra_ext,PSI_tr_serra_ext,Uw_tr_serra_ext,PsEs1_serra,PsEs2_serra,PsEs3_serra,PsEs4_serra,PsEs5_serra,PsEs6_serra,PsEs7_serra,PsEs8_serra,PsEs9_serra,PsEs10_serra,PsEs11_serra,PsEs12_serra,Pss1_serra,Pss2_serra,Pss3_serra,Pss4_serra,Pss5_serra,Pss6_serra,Pss7_serra,Pss8_serra,Pss9_serra,Pss10_serra,Pss11_serra,Pss12_serra,Superficie_serr1,Superficie_serr2,Hts,Uf_1,Ug_1,Uf_2,Ug_2,Sup_balcone,Exp_balcone,Superficie_totale1,Superficie_totale2,U_opaco_risc_serra2,Gradazione_risc_serra2,Volume_serra,Superficie_orizz_serra_ext,U_orizz_serra_ext,Alfa_orizz_serra_ext) values (" & ed.Id.ToString & "," & d.telaio_risc_serra.Id.ToString & "," & d.fattore_solare_risc_serra.Id.ToString & "," & d.telaio_serra_ext.Id.ToString & "," & d.fattore_solare_serra_ext.Id.ToString & "," & Replace(CStr(d.U_opaco_risc_serra), ",", ".") & "," & Replace(CStr(d.Sup_opaco_risc_serra), ",", ".") & ",'" & EscapeSqlText(d.Esposizione_opaco_risc_serra) & "','" & EscapeSqlText(d.Gradazione_risc_serra) & "'," & Replace(CStr(d.SupW_tot_risc_serra), ",", ".") & "," & Replace(CStr(d.Perimetro_vetro_risc_serra), ",", ".") & "," & Replace(CStr(d.Sf_tr_risc_serra), ",", ".") & "," & Replace(CStr(d.Sg_tr_risc_serra), ",", ".") & "," & Replace(CStr(d.g_tr_risc_serra), ",", ".") & "," & Replace(CStr(d.PSI_tr_risc_serra), ",", ".") & "," & Replace(CStr(d.Uw_serra_ext), ",", ".") & "," & Replace(CStr(d.U_opaco_serra_ext), ",", ".") & "," & Replace(CStr(d.Sup_serra_ext_1), ",", ".") & ",'" & EscapeSqlText(d.esposizione_1) & "'," & Replace(CStr(d.Sup_serra_ext_2), ",", ".") & ",'" & EscapeSqlText(d.esposizione_2) & "'," & Replace(CStr(d.Sup_serra_ext_3), ",", ".") & ",'" & EscapeSqlText(d.esposizione_3) & "'," & Replace(d.gradazione_finitura_serra_ext, ",", ".") & "," & Replace(CStr(d.SupW_tot_serra_ext), ",", ".") & "," & Replace(CStr(d.Perimetro_vetri_serra_ext), ",", ".") & "," & Replace(CStr(d.Sf_tr_serra_ext), ",", ".") & "," & Replace(CStr(d.Sg_tr_serra_ext), ",", ".") & "," & Replace(CStr(d.g_tr_serra_ext), ",", ".") & "," & Replace(CStr(d.PSI_tr_serra_ext), ",", ".") & "," & Replace(CStr(d.Uw_tr_serra_ext), ",", ".") & "," & Replace(CStr(d.PsEs1_serra), ",", ".") & "," & Replace(CStr(d.PsEs2_serra), ",", ".") & "," & Replace(CStr(d.PsEs3_serra), ",", ".") & "," & Replace(CStr(d.PsEs4_serra), ",", ".") & "," & Replace(CStr(d.PsEs5_serra), ",", ".") & "," & Replace(CStr(d.PsEs6_serra), ",", ".") & "," & Replace(CStr(d.PsEs7_serra), ",", ".") & "," & Replace(CStr(d.PsEs8_serra), ",", ".") & "," & Replace(CStr(d.PsEs9_serra), ",", ".") & "," & Replace(CStr(d.PsEs10_serra), ",", ".") & "," & Replace(CStr(d.PsEs11_serra), ",", ".") & "," & Replace(CStr(d.PsEs12_serra), ",", ".") & "," & Replace(CStr(d.Pss1_serra), ",", ".") & "," & Replace(CStr(d.Pss2_serra), ",", ".") & "," & Replace(CStr(d.Pss3_serra), ",", ".") & "," & Replace(CStr(d.Pss4_serra), ",", ".") & "," & Replace(CStr(d.Pss5_serra), ",", ".") & "," & Replace(CStr(d.Pss6_serra), ",", ".") & "," & Replace(CStr(d.Pss7_serra), ",", ".") & "," & Replace(CStr(d.Pss8_serra), ",", ".") & "," & Replace(CStr(d.Pss9_serra), ",", ".") & "," & Replace(CStr(d.Pss10_serra), ",", ".") & "," & Replace(CStr(d.Pss11_serra), ",", ".") & "," & Replace(CStr(d.Pss12_serra), ",", ".") & "," & Replace(CStr(d.Superficie_serr1), ",", ".") & "," & Replace(CStr(d.Superficie_serr2), ",", ".") & "," & Replace(CStr(d.Hts), ",", ".") & "," & Replace(CStr(d.Uf1), ",", ".") & "," & Replace(CStr(d.Ug1), ",", ".") & "," & Replace(CStr(d.Uf2), ",", ".") & "," & Replace(CStr(d.Ug2), ",", ".") & "," & Replace(CStr(d.SupBalcone), ",", ".") & ",'" & EscapeSqlText(d.ExpBalcone) & "'," & Replace(CStr(d.Superficie_totale1), ",", ".") & "," & Replace(CStr(d.Superficie_totale2), ",", ".") & "," & Replace(CStr(d.U_opaco_risc_serra2), ",", ".") & ",'" & EscapeSqlText(d.Gradazione_risc_serra2) & "'," & Replace(CStr(d.Volume_serra), ",", ".") & "," & Replace(CStr(d.Superficie_orizz_serra_ext), ",", ".") & "," & Replace(CStr(d.U_orizz_serra_ext), ",", ".") & "," & Replace(CStr(d.Alfa_orizz_serra_ext), ",", ".") & ")") Then
                        ExecuteQueryNoData("commit")
                        Return True
                    Else
                        ExecuteQueryNoData("rollback")
                        Return False
                    End If
                Else
                    ' With no greenhouse data, committing keeps only the delete, so the building
                    ' ends with no dati_serra_solare row.
                    ExecuteQueryNoData("commit")
                    Return True
                End If
            Else
                ExecuteQueryNoData("rollback")
                Return False
            End If
        Catch ex As Exception
            ' Rolls back whatever the transaction has done so far. The error is reported through
            ' OnError, prefixed with the method name, instead of being thrown to the caller.
            ExecuteQueryNoData("rollback")
            RaiseEvent OnError("SalvaDatiSerraSolare:" & ex.Message)
            Return False
        End Try

    End Function
#End Region

#Region "importa esporta edifici"
    ''' <summary>
    ''' Writes one file per building in eds into the folder path and returns how many exports
    ''' succeeded. The folder gets a trailing backslash if it lacks one, so dati becomes
    ''' dati\edificio_7.cnd for the building with id 7.
    ''' </summary>
    Public Function EsportaEdifici(ByVal eds As Edifici, ByVal path As String) As Integer
        Dim i As Integer
        Dim cont As Integer = 0
        Dim ed As Edificio
        Dim id As Integer
        Dim st As String
        For i = 0 To eds.Totale - 1
            id = eds.TrovaIndice(i).Id
            ' The building is reloaded by id, so the file holds what is stored in the database,
            ' not unsaved changes made to the objects in eds.
            ed = CaricaEdificio(id)
            st = path
            If Right(path, 1) <> "\" Then st = st & "\"
            If ed.Esporta(st & "edificio_" & id.ToString & ".cnd", "") Then
                cont += 1
            End If
        Next
        Return cont
    End Function
    ''' <summary>
    ''' Returns 0 when the folder does not exist. Otherwise it returns the number of .cnd files that
    ''' imported successfully.
    ''' </summary>
    Public Function ImportaEdifici(ByVal eds As Edifici, ByVal path As String) As Integer
        Dim i As Integer
        Dim cont As Integer = 0
        If IO.Directory.Exists(path) Then
            Dim st As String = path
            If Right(path, 1) <> "\" Then st = st & "\"
            Dim files() As String
            ' Each building is named from its position in this array. Directory.GetFiles does not
            ' promise any order, so the edificio_n names follow whatever order it returns. A
            ' three-letter pattern such as *.cnd also matches longer extensions that begin with
            ' cnd.
            files = IO.Directory.GetFiles(st, "*.cnd")
            Dim ed As Edificio
            ' For an empty folder, UBound is -1, so the loop body never runs and 0 is returned.
            For i = 0 To UBound(files)
                ' The building is added to eds before the import is tried, and it is numbered from
                ' 1 whatever ids the files carry.
                ed = eds.Aggiungi("edificio_" & (i + 1).ToString)
                If ed.Importa(files(i), False) Then
                    cont += 1
                    ' The result of SalvaEdificio is not checked, so a file counts as imported
                    ' even if the save fails. SalvaEdificio writes nothing unless Importa leaves
                    ' ed with a positive Id.
                    SalvaEdificio(ed)
                End If
            Next
            Return cont
        Else
            Return 0
        End If
    End Function
#End Region

End Class
