' Loads lookup tables from the database into typed in-memory collections. Each Carica method sends
' one SQL string to ExecuteQuery and walks the returned ArrayList row by row. It reads each row's
' cells by column position, builds or adds one item per row and returns a new collection. None of
' these methods uses the result of another. The two that take an optional id treat 0 as "no
' filter" and load the whole table.
Imports System.Data.OleDb
Imports System.Data.Common
Imports Privetro.Privetro.Fisica
Imports ADODB
Imports MySql.Data.MySqlClient

Partial Public Class Database



#Region "Metodi Pubblici"

    Public Function CaricaContesti() As Contesti
        Dim contesti As Contesti
        Dim ris As Contesto
        Dim al_contesti As New System.Collections.ArrayList
        Dim i As Integer

        ' Cells are read by position, so with "select *" the table's column order is the contract:
        ' 0 is the id, 1 the description, 2 to 9 the eight direction values. Reordering or
        ' inserting a column shifts every value.
        al_contesti = ExecuteQuery("select * from contesti")

        contesti = New Contesti
        For i = 0 To al_contesti.Count - 1
            ' CType on a DBNull.Value cell throws InvalidCastException, so a null in any of these
            ' columns aborts the whole load.
            ris = New Contesto(CType(al_contesti(i)(0), Integer), CType(al_contesti(i)(1), String))


            ' The eight directions are read clockwise from column 2 (N) to column 9 (NO), so
            ' column 5 is SE and column 8 is O.
            ris.N = CType(al_contesti(i)(2), Single)
            ris.NE = CType(al_contesti(i)(3), Single)
            ris.E = CType(al_contesti(i)(4), Single)
            ris.SE = CType(al_contesti(i)(5), Single)
            ris.S = CType(al_contesti(i)(6), Single)
            ris.SO = CType(al_contesti(i)(7), Single)
            ris.O = CType(al_contesti(i)(8), Single)
            ris.NO = CType(al_contesti(i)(9), Single)

            contesti.Aggiungi(ris)
        Next

        Return contesti
    End Function

    Public Function CaricaAmbientiCircostanti(Optional ByVal id_tipo_componente As Integer = 0) As Ambienti_circostanti
        Dim ambienti_circostanti As Ambienti_circostanti
        Dim ris As Ambiente_circostante
        Dim al_ambienti_circostanti As New System.Collections.ArrayList
        Dim i As Integer
        Dim query As String

        ' An id of 0 is the default and means every surroundings row. Any other id narrows the
        ' result to rows linked to that component type through filtro_ambienti.
        If id_tipo_componente = 0 Then
            query = "select * from ambienti_circostanti"
        Else
            ' The WHERE clause tests a column of the joined table, so rows without a matching
            ' filtro_ambienti entry drop out. GROUP BY collapses repeated filter rows for the same
            ' pair into one. For example, two identical filter rows for id 3 and type 5 still
            ' yield a single item.
            query = "SELECT ambienti_circostanti.id, ambienti_circostanti.descrizione, ambienti_circostanti.ft, filtro_ambienti.id_tipo_componente" & _
                           " FROM ambienti_circostanti" & _
                           " LEFT JOIN filtro_ambienti ON ambienti_circostanti.id = filtro_ambienti.id_ambiente_circostante" & _
                              " WHERE filtro_ambienti.id_tipo_componente=" & id_tipo_componente.ToString & _
                              " GROUP BY ambienti_circostanti.id, ambienti_circostanti.descrizione, ambienti_circostanti.ft, filtro_ambienti.id_tipo_componente;"
        End If

        al_ambienti_circostanti = ExecuteQuery(query)

        ambienti_circostanti = New Ambienti_circostanti
        For i = 0 To al_ambienti_circostanti.Count - 1
            ris = New Ambiente_circostante(CType(al_ambienti_circostanti(i)(0), Integer), CType(al_ambienti_circostanti(i)(1), String))


            ' Column 2 is ft in both branches: it is the third selected column in the filtered
            ' query and the third table column in "select *".
            ris.Ft = CType(al_ambienti_circostanti(i)(2), Single)

            ambienti_circostanti.Aggiungi(ris)
        Next

        Return ambienti_circostanti
    End Function

    Public Function CaricaDescrizioniPareti() As Descrizioni_pareti
        Dim query As String
        Dim descrizioni_pareti As Descrizioni_pareti
        Dim ris As Descrizione_parete
        Dim al_descrizioni_pareti As New System.Collections.ArrayList
        Dim i As Integer

        query = "SELECT * FROM descrizione_pareti"

        al_descrizioni_pareti = ExecuteQuery(query)

        descrizioni_pareti = New Descrizioni_pareti
        For i = 0 To al_descrizioni_pareti.Count - 1
            ris = New Descrizione_parete(CType(al_descrizioni_pareti(i)(0), Integer), CType(al_descrizioni_pareti(i)(1), String))


            ' fpt comes from the third column of descrizione_pareti. Only columns 0 to 2 are read.
            ris.fpt = CType(al_descrizioni_pareti(i)(2), Single)

            descrizioni_pareti.Aggiungi(ris)
        Next

        Return descrizioni_pareti
    End Function

    Public Function CaricaRaffrescamenti() As Raffrescamenti
        Dim raffrescamenti As Raffrescamenti
        Dim ris As Raffrescamento_Riscaldamento
        Dim al_raffrescamenti As New System.Collections.ArrayList
        Dim i As Integer

        al_raffrescamenti = ExecuteQuery("select * from raffrescamento")

        raffrescamenti = New Raffrescamenti
        For i = 0 To al_raffrescamenti.Count - 1
            ' Column 0 is never read. The item is keyed by the text in column 1, and its fields
            ' are filled after Aggiungi has returned it, not before it is added as in
            ' CaricaContesti.
            ris = raffrescamenti.Aggiungi(CType(al_raffrescamenti(i)(1), String))

            ' zona_climatica gets the same column 1 text that was passed to Aggiungi.
            ris.zona_climatica = CType(al_raffrescamenti(i)(1), String)

            ' Twelve month values sit in columns 2 to 13 in calendar order, so December is column
            ' 13. A table with fewer than 14 columns fails at the first missing index.
            ris.Gennaio = CType(al_raffrescamenti(i)(2), Integer)
            ris.Febbraio = CType(al_raffrescamenti(i)(3), Integer)
            ris.Marzo = CType(al_raffrescamenti(i)(4), Integer)
            ris.Aprile = CType(al_raffrescamenti(i)(5), Integer)
            ris.Maggio = CType(al_raffrescamenti(i)(6), Integer)
            ris.Giugno = CType(al_raffrescamenti(i)(7), Integer)
            ris.Luglio = CType(al_raffrescamenti(i)(8), Integer)
            ris.Agosto = CType(al_raffrescamenti(i)(9), Integer)
            ris.Settembre = CType(al_raffrescamenti(i)(10), Integer)
            ris.Ottobre = CType(al_raffrescamenti(i)(11), Integer)
            ris.Novembre = CType(al_raffrescamenti(i)(12), Integer)
            ris.Dicembre = CType(al_raffrescamenti(i)(13), Integer)
        Next

        Return raffrescamenti
    End Function

    Public Function CaricaRiscaldamenti() As Riscaldamenti
        Dim riscaldamenti As Riscaldamenti
        Dim ris As Raffrescamento_Riscaldamento
        Dim al_riscaldamenti As New System.Collections.ArrayList
        Dim i As Integer

        al_riscaldamenti = ExecuteQuery("select * from riscaldamento")

        riscaldamenti = New Riscaldamenti
        For i = 0 To al_riscaldamenti.Count - 1
            ' Same layout and steps as CaricaRaffrescamenti, but the rows come from the
            ' riscaldamento table and go into a Riscaldamenti collection.
            ris = riscaldamenti.Aggiungi(CType(al_riscaldamenti(i)(1), String))

            ris.zona_climatica = CType(al_riscaldamenti(i)(1), String)

            ris.Gennaio = CType(al_riscaldamenti(i)(2), Integer)
            ris.Febbraio = CType(al_riscaldamenti(i)(3), Integer)
            ris.Marzo = CType(al_riscaldamenti(i)(4), Integer)
            ris.Aprile = CType(al_riscaldamenti(i)(5), Integer)
            ris.Maggio = CType(al_riscaldamenti(i)(6), Integer)
            ris.Giugno = CType(al_riscaldamenti(i)(7), Integer)
            ris.Luglio = CType(al_riscaldamenti(i)(8), Integer)
            ris.Agosto = CType(al_riscaldamenti(i)(9), Integer)
            ris.Settembre = CType(al_riscaldamenti(i)(10), Integer)
            ris.Ottobre = CType(al_riscaldamenti(i)(11), Integer)
            ris.Novembre = CType(al_riscaldamenti(i)(12), Integer)
            ris.Dicembre = CType(al_riscaldamenti(i)(13), Integer)
        Next

        Return riscaldamenti
    End Function

    Public Function CaricaRistrutturazioni() As Ristrutturazioni
        Dim ristrutturazioni As Ristrutturazioni
        Dim al_ristrutturazioni As New System.Collections.ArrayList
        Dim i As Integer

        al_ristrutturazioni = ExecuteQuery("select * from tipo_ristrutturazioni")

        ristrutturazioni = New Ristrutturazioni
        For i = 0 To al_ristrutturazioni.Count - 1
            ' Each row gives only an id (column 0) and a description (column 1). Any further
            ' columns are ignored.
            ristrutturazioni.Aggiungi(CType(al_ristrutturazioni(i)(0), Integer), CType(al_ristrutturazioni(i)(1), String))
        Next

        Return ristrutturazioni
    End Function

    Public Function CaricaTelai() As Telai
        Dim telai As Telai
        Dim ris As Telaio
        Dim al_telai As New System.Collections.ArrayList
        Dim i As Integer

        al_telai = ExecuteQuery("select * from telaio")

        telai = New Telai
        For i = 0 To al_telai.Count - 1
            ' Aggiungi returns the new frame item, and its U value is then set from column 2.
            ris = telai.Aggiungi(CType(al_telai(i)(0), Integer), CType(al_telai(i)(1), String))


            ris.U = CType(al_telai(i)(2), Single)
        Next

        Return telai
    End Function

    Public Function CaricaStrutture(Optional ByVal id_rangeanni As Integer = 0) As Strutture
        Dim strutture As Strutture
        Dim al_strutture As New System.Collections.ArrayList
        Dim i As Integer

        ' 0, the default, loads every structure. Any other value keeps only the structures listed
        ' in filtro_tipologie for that range id.
        If id_rangeanni = 0 Then
            al_strutture = ExecuteQuery("select * from strutture")
        Else
            ' Only id and descrizione are selected, matching the two columns the loop reads. GROUP
            ' BY returns each structure once even if several filter rows link it to the same
            ' range.
            al_strutture = ExecuteQuery("select strutture.id,strutture.descrizione from strutture" & _
                                        " left join filtro_tipologie" & _
                                        " on strutture.id=filtro_tipologie.id_struttura" & _
                                        " where id_range_anni=" & id_rangeanni.ToString & _
                                        " group by strutture.id,strutture.descrizione")
        End If

        strutture = New Strutture
        For i = 0 To al_strutture.Count - 1
            strutture.Aggiungi(CType(al_strutture(i)(0), Integer), CType(al_strutture(i)(1), String))
        Next

        Return strutture
    End Function


    Public Function CaricaDestinazioniUso() As DestinazioniUso
        Dim destinazioni_uso As DestinazioniUso
        Dim ris As DestinazioneUso
        Dim al_Destinazioni_uso As New System.Collections.ArrayList
        Dim i As Integer

        al_Destinazioni_uso = ExecuteQuery("select * from destinazioni_uso")

        destinazioni_uso = New DestinazioniUso
        For i = 0 To al_Destinazioni_uso.Count - 1
            ' The item is created with id and description, then five more columns fill it in
            ' order. Codice is column 2 and Apporti_interni column 6.
            ris = destinazioni_uso.Aggiungi(CType(al_Destinazioni_uso(i)(0), Integer), CType(al_Destinazioni_uso(i)(1), String))

            ris.Codice = CType(al_Destinazioni_uso(i)(2), String)
            ' Occupazione_foc is converted to Integer and the next three values to Single. A
            ' fractional value stored in column 3 is rounded by CType rather than kept.
            ris.Occupazione_foc = CType(al_Destinazioni_uso(i)(3), Integer)
            ris.Portata_aria_vop = CType(al_Destinazioni_uso(i)(4), Single)
            ris.Affollamento_ns = CType(al_Destinazioni_uso(i)(5), Single)
            ris.Apporti_interni = CType(al_Destinazioni_uso(i)(6), Single)
        Next

        Return destinazioni_uso
    End Function

    Public Function CaricaFattoriSolari() As Fattori_solari
        Dim fattori_solari As Fattori_solari
        Dim al_fattori_solari As New System.Collections.ArrayList
        Dim i As Integer

        al_fattori_solari = ExecuteQuery("select * from fattori_solari")

        fattori_solari = New Fattori_solari
        For i = 0 To al_fattori_solari.Count - 1
            ' As with ristrutturazioni, only the id and the description are taken from each row.
            fattori_solari.Aggiungi(CType(al_fattori_solari(i)(0), Integer), CType(al_fattori_solari(i)(1), String))
        Next

        Return fattori_solari
    End Function
#End Region
End Class
