' Loads the domestic hot water system record of one building from the impianti_acs table and
' copies each column, by its position, into a new Impianto_acs object. Failures are reported
' through the OnError event instead of being thrown.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports ADODB

Partial Public Class Database

#Region "Impianto termico ACS"

    ''' <summary>
    ''' Carica i dati dell'impianto acs dell'edicio (Sezione C - Tab 11, dalla 1 alla 5.3.2)
    ''' </summary>
    ''' <param name="id_edificio">identificativo edificio</param>
    ''' <returns>ogetto con i dati dell'impianto di riscaldamento ACS dell'edificio</returns>
    Public Function CaricaImpiantoAcs(ByVal id_edificio As Integer) As Impianto_acs
        Try
            Dim dati As New ArrayList
            ' The integer id is appended to the SQL text, so id 42 gives "...where
            ' id_edificio=42". Each element of the result is one row, indexed by column position.
            dati = Me.ExecuteQuery("select * from impianti_acs where id_edificio=" & id_edificio.ToString)

            Dim impianto As New Impianto_acs
            ' Only the first row is read. When no row matches, Nothing is returned, so callers
            ' must check for it.
            If dati.Count > 0 Then
                ' Mapping is purely positional: column 0 is the id and column 1 is never read.
                ' Reordering or inserting table columns would shift every field below.
                impianto.id = dati(0)(0)
                impianto.sc1_tipo_impianto = dati(0)(2)
                impianto.sc1_versione = dati(0)(3)
                impianto.sc1_rendimento_sistema_generazione = dati(0)(4)
                impianto.sc1t_solare_termico = dati(0)(5)
                impianto.sc1t_tipo_collettore = dati(0)(6)
                impianto.sc1t_inclinazione_orientamento = dati(0)(7)
                impianto.sc1t_superficie_captante = dati(0)(8)
                impianto.sc1t_efficienza = dati(0)(9)
                impianto.sc2_potenza_ausiliari = dati(0)(10)
                impianto.sc2_rendimento_sistema_erogazione = dati(0)(11)
                impianto.sc3_tipologia_sistema = dati(0)(12)
                impianto.sc3_tipo_distribuzione = dati(0)(13)
                impianto.sc3_potenza_ausiliari = dati(0)(14)
                impianto.sc3_rendimento_distribuzione = dati(0)(15)
                impianto.sc4_volume_accumulo = dati(0)(16)
                impianto.sc4_potenza_ausiliari = dati(0)(17)
                impianto.sc5_rete_elettrica = dati(0)(18)
                impianto.sc5fv_fotovoltaico = dati(0)(19)
                impianto.sc5fv_tipo_celle = dati(0)(20)
                impianto.sc5fv_inclinazione_orientamento = dati(0)(21)
                impianto.sc5fv_superficie_captante = dati(0)(22)
                impianto.sc5fv_efficienza = dati(0)(23)


                ' Columns 24 to 29 follow the section fields and use the same positional indexing.
                impianto.combustibile_acs = dati(0)(24)
                impianto.Fr_ta = dati(0)(25)
                impianto.Fr_UL = dati(0)(26)
                impianto.a2 = dati(0)(27)
                impianto.Personalizza_ST = dati(0)(28)
                impianto.Personalizza_FV = dati(0)(29)

                Return impianto
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' Any exception from the query or the assignments is reported with the method name as
            ' prefix. Its Nothing result looks the same to callers as "no row found".
            RaiseEvent OnError("CaricaImpiantoAcs:" & ex.Message)
            Return Nothing
        End Try

    End Function

#End Region

End Class
