' Loads the heating-system record stored for one building and turns it into an
' Impianto_riscaldamento object. CaricaImpiantoRiscaldamento, part of the partial Database class,
' builds a select on impianti_riscaldamento filtered by the building id and passes it to
' ExecuteQuery. It then copies the first returned row into the object field by field, using fixed
' column positions. Callers get Nothing both when no row matches and when anything fails. Failures
' are also reported through the class's OnError event, so a caller must handle that event to tell
' the two cases apart.
#Region "Imports"

Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports MySql.Data.Types
Imports MySql.Data.MySqlClient

#End Region

Partial Public Class Database

#Region "Metodi di utilità generale"

    'PRESENTE NEL DATABASE.VB
    Public Function CaricaImpiantoRiscaldamento(ByVal id_edificio As Integer) As Impianto_riscaldamento

        ' The query and every field assignment sit inside one Try, so any failure along the way
        ' ends in the same Nothing result instead of propagating to the caller.
        Try
            Dim lst_risultati As New ArrayList
            ' The id is appended as the Integer's text, e.g. 42 gives "...where id_edificio=42".
            ' Because of select *, the positional indexes below follow the table's column order,
            ' so adding, dropping or reordering columns shifts every mapping.
            lst_risultati = ExecuteQuery("select * from impianti_riscaldamento where id_edificio=" & id_edificio.ToString)

            ' The object is created before the row check but is handed back only when a row
            ' exists.
            Dim imp As New Impianto_riscaldamento

            ' Only the first row is read. If a building has several rows, the rest are ignored,
            ' and with no ORDER BY the database decides which row comes first.
            If lst_risultati.Count > 0 Then
                ' Column 0 goes to id, column 1 is not copied, and columns 2 through 72 map
                ' one-to-one onto the fields below in order. Each value is assigned late-bound
                ' from Object, so a value that cannot be converted to its field's type throws, and
                ' the Catch returns Nothing.
                imp.id = lst_risultati.Item(0)(0)
                imp.utilizzo = lst_risultati.Item(0)(2)
                imp.impianto_riscaldamento = lst_risultati.Item(0)(3)
                imp.altezza = lst_risultati.Item(0)(4)
                imp.numero_piani = lst_risultati.Item(0)(5)
                imp.sc1_1_tipo_impianto = lst_risultati.Item(0)(6)
                imp.sc1_1_anno_installazione = lst_risultati.Item(0)(7)
                imp.sc1_1_età_generatore = lst_risultati.Item(0)(8)
                imp.sc1_1_tipo_generatore = lst_risultati.Item(0)(9)
                imp.sc1_1_altezza_camino = lst_risultati.Item(0)(10)
                imp.sc1_1_installazione_generatore = lst_risultati.Item(0)(11)
                imp.sc1_1_potenza_termica_nominale_focolare_generatore = lst_risultati.Item(0)(12)
                imp.sc1_1_potenza_totale_nominale_bruciatori = lst_risultati.Item(0)(13)
                imp.sc1_1_potenza_totale_nominale_pompe = lst_risultati.Item(0)(14)
                imp.sc1_1_perdite_attraverso_mantello = lst_risultati.Item(0)(15)
                imp.sc1_1_perdite_camino_bruciatore_spento = lst_risultati.Item(0)(16)
                imp.sc1_1_perdita_termica_nominale_camino_bruciatore_acceso = lst_risultati.Item(0)(17)
                imp.sc1_3_tipo_generatore = lst_risultati.Item(0)(18)
                imp.sc1_3_coefficiente_prestazione_medio_mensile = lst_risultati.Item(0)(19)
                imp.sc1_3_coefficiente_effetto_utile_temp_est_nominale = lst_risultati.Item(0)(20)
                imp.sc1_3_temperatura_esterna_nominale = lst_risultati.Item(0)(21)
                imp.sc1_3_aria_acqua = lst_risultati.Item(0)(22)
                imp.sc1_3_terra_acqua = lst_risultati.Item(0)(23)
                imp.sc1_3_acqua_acqua = lst_risultati.Item(0)(24)
                imp.sc1_4_a_legna = lst_risultati.Item(0)(25)
                imp.sc1_4_a_pellets = lst_risultati.Item(0)(26)
                imp.sc1_5_rendimento_generazione_medio_mensile = lst_risultati.Item(0)(27)
                imp.sc2_1_efficienza_recuperatore_calore = lst_risultati.Item(0)(28)
                imp.sc3_1_radiatori_parete_esterna_isolata = lst_risultati.Item(0)(29)
                imp.sc3_1_radiatori_parete_interna = lst_risultati.Item(0)(30)
                imp.sc3_1_ventilconvettori = lst_risultati.Item(0)(31)
                imp.sc3_1_termoconvettori = lst_risultati.Item(0)(32)
                imp.sc3_1_bocchette_sistemi_aria_calda = lst_risultati.Item(0)(33)
                imp.sc3_1_pannelli_isolati_annegati_pavimento = lst_risultati.Item(0)(34)
                imp.sc3_1_pannelli_annegati_pavimento = lst_risultati.Item(0)(35)
                imp.sc3_1_pannelli_annegati_soffitto = lst_risultati.Item(0)(36)
                imp.sc3_1_pannelli_parete = lst_risultati.Item(0)(37)
                imp.sc3_1_potenza_ausiliari = lst_risultati.Item(0)(38)
                imp.sc3_1_rendimento_terminali_erogazione = lst_risultati.Item(0)(39)
                imp.sc4_1_tipo_distribuzione = lst_risultati.Item(0)(40)
                imp.sc4_1_potenza_ausiliari = lst_risultati.Item(0)(41)
                imp.sc4_1_rendimento_distribuzione = lst_risultati.Item(0)(42)
                imp.sc5_1_valore_accumulo = lst_risultati.Item(0)(43)
                imp.sc5_1_potenza_ausiliari = lst_risultati.Item(0)(44)
                imp.sc6_1_sistema_regolazione = lst_risultati.Item(0)(45)
                imp.sc6_1_tipologia = lst_risultati.Item(0)(46)
                imp.sc6_1_rendimento_sistema_controllo = lst_risultati.Item(0)(47)
                imp.combustibile = lst_risultati.Item(0)(48)
                imp.gen_aria_calda_singolo_basamento_non_canalizzato = lst_risultati.Item(0)(49)
                imp.gen_aria_calda_canalizzato = lst_risultati.Item(0)(50)
                imp.gen_aria_calda_singolo_pensile = lst_risultati.Item(0)(51)
                imp.aerotermi_acqua_pensili = lst_risultati.Item(0)(52)
                imp.aerotermi_acqua_parete = lst_risultati.Item(0)(53)
                imp.generatore_aria_calda_singolo_pensile_condensazione = lst_risultati.Item(0)(54)
                imp.strisce_radianti_acqua_vapore = lst_risultati.Item(0)(55)
                imp.strisce_radianti_fuoco_dirett = lst_risultati.Item(0)(56)
                imp.riscaldatore_infrarossi = lst_risultati.Item(0)(57)
                imp.pannelli_annegati_pavimento = lst_risultati.Item(0)(58)
                imp.pannelli_pavimento_isolati = lst_risultati.Item(0)(59)
                imp.recupero_ore = lst_risultati.Item(0)(60)
                imp.recupero_potenza = lst_risultati.Item(0)(61)
                imp.emissione_funzionamento = lst_risultati.Item(0)(62)
                imp.distribuzione_funzionamento = lst_risultati.Item(0)(63)
                imp.accumulo_funzionamento = lst_risultati.Item(0)(64)
                imp.peso_generatore = lst_risultati.Item(0)(65)
                imp.ubicazione_caldaia = lst_risultati.Item(0)(66)
                imp.tipo_circolazione = lst_risultati.Item(0)(67)
                imp.teta_gnav = lst_risultati.Item(0)(68)
                imp.eta_tu = lst_risultati.Item(0)(69)
                imp.teta_gntest_C = lst_risultati.Item(0)(70)
                imp.funzionamento_condensazione = lst_risultati.Item(0)(71)
                imp.potenza_biomassa = lst_risultati.Item(0)(72)
                ' The object is returned only after every one of the 72 assignments has succeeded,
                ' so a partly filled object never reaches the caller.
                Return imp
            Else
                ' When no row matches, the result is Nothing rather than an empty object, so
                ' callers must test for Nothing before reading any field.
                Return Nothing
            End If
        Catch ex As Exception
            ' The message is prefixed with the method name so OnError handlers can tell which load
            ' failed. The exception itself is not rethrown, and its stack trace is dropped.
            RaiseEvent OnError("CaricaImpiantoRiscaldamento:" & ex.Message)
            Return Nothing
        End Try

    End Function
#End Region

End Class
