' Loads the hygrometric and transmittance check rows stored for one building and appends each as a
' new object to the matching collection on that building. Both functions query by the building id,
' copy columns by position, and return True. Errors are not thrown: they raise OnError with the
' function name prefixed and return False.
Imports Privetro.Variables
Imports Privetro.Privetro.Sistema_radiante.Zona

Imports System.Data.OleDb
Imports ADODB

Partial Public Class Database

    '---------------------------------------------------------------------------------
    Public Function CaricaVerificheIgrometriche(ByVal ed As Edificio) As Boolean

        Try

            Dim ListT As ArrayList
            Dim i As Integer

            Dim VI As Verifica_igrometrica


            ListT = New ArrayList
            ' Columns are read by position from select *, so the table's column order must match
            ' the indices below; column 1 is never read.
            ListT = ExecuteQuery("select * from Verifica_igrometrica where id_edificio=" & ed.Id.ToString)
            For i = 0 To ListT.Count - 1

                VI = New Verifica_igrometrica
                VI.id = ListT.Item(i)(0)
                VI.cod = ListT(i)(2)
                VI.descrizione = ListT(i)(3)
                VI.verifica_igrometrica = ListT(i)(4)
                VI.massa_superficiale = ListT(i)(5)
                VI.verifica = ListT(i)(6)
                ed.Verifiche_Igrometriche.Aggiungi(VI)

            Next

            Return True

        Catch ex As Exception
            ' Objects appended before the failing row are not removed here, so a False result can
            ' leave the collection partly filled.
            RaiseEvent OnError("CaricaVerificheIgrometriche:" & ex.Message)
            Return False
        End Try

    End Function

    '---------------------------------------------------------------------------------
    Public Function CaricaVerificheTrasmittanze(ByVal ed As Edificio) As Boolean

        Try

            Dim ListT As ArrayList
            Dim i As Integer

            Dim VI As Verifica_trasmittanza


            ListT = New ArrayList
            ' Same positional mapping as the hygrometric loader, with columns 4 and 5 holding
            ' transmittance and its limit.
            ListT = ExecuteQuery("select * from Verifica_trasmittanza where id_edificio=" & ed.Id.ToString)
            For i = 0 To ListT.Count - 1

                VI = New Verifica_trasmittanza
                VI.id = ListT.Item(i)(0)
                VI.cod = ListT(i)(2)
                VI.descrizione = ListT(i)(3)
                VI.trasmittanza = ListT(i)(4)
                VI.trasmittanza_limite = ListT(i)(5)
                VI.verifica = ListT(i)(6)
                ed.Verifiche_Trasmittanze.Aggiungi(VI)

            Next

            Return True

        Catch ex As Exception
            RaiseEvent OnError("CaricaVerificheTrasmittanze:" & ex.Message)
            Return False
        End Try

    End Function

End Class
