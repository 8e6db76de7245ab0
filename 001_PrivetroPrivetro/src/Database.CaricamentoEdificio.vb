' Rebuilds one complete Privetro.Edificio for a building id from the database. CaricaEdificio runs
' a chain of ExecuteQuery calls and reads every row purely by column position, so each index below
' depends on the column order of the tables behind SELECT * and on the order of each select list.
' The building row is read first, and its ids drive the year-range and structure lookups. Then the
' renovations, the opaque and transparent envelope, the heated rooms and the single sunspace
' record are attached. Finally the other Carica* loaders of Database fill in the rest. An
' exception that no inner Try catches is reported through the OnError event and makes the whole
' result Nothing.
Imports ADODB

Partial Public Class Database

#Region "Carica Edificio"
    ''' <summary>
    ''' Returns Nothing in three cases: a non-positive id, no edifici row for the id, or an
    ''' exception outside the per-element guards below. Only the exception case raises OnError, so a
    ''' caller can tell the cases apart only by listening to that event.
    ''' </summary>
    Public Function CaricaEdificio(ByVal id_edificio As Integer) As Privetro.Edificio
        If id_edificio > 0 Then
            Try
                ' DBdati is reused for each query in turn. DBdati1 and DBstruttura hold the
                ' year-range and structure lookups, so that DBdati still holds the building row
                ' while those two queries are built.
                Dim DBdati As New ArrayList
                Dim DBdati1 As ArrayList
                Dim DBstruttura As ArrayList
                Dim edif As Edificio
                Dim c As Integer
                ' Columns come back in select-list order: edifici.* fills indexes 0 to 18,
                ' destinazioni_uso.* starts at 19 and contesti.* at 26. Both joins are LEFT JOINs,
                ' so the building row is returned even when a lookup has no match.
                DBdati = ExecuteQuery("SELECT edifici.*, destinazioni_uso.*, contesti.* FROM (edifici LEFT JOIN destinazioni_uso ON edifici.id_destinazione_uso = destinazioni_uso.id) LEFT JOIN contesti ON edifici.id_contesto = contesti.id where edifici.id=" & id_edificio.ToString)

                ' Only the first row is read, so any further row returned for the same id is
                ' ignored.
                If DBdati.Count > 0 Then
                    ' The constructor takes columns 0 and 1, and the remaining edifici columns are
                    ' then copied one by one in table order.
                    edif = New Privetro.Edificio(DBdati.Item(0)(0), DBdati.Item(0)(1))
                    edif.Regione = DBdati.Item(0)(2)
                    edif.Provincia = DBdati.Item(0)(3)
                    edif.Comune = DBdati.Item(0)(4)
                    edif.DataEmissione = DBdati.Item(0)(5)
                    ' Only the Id is set here. The RangeAnni object is replaced further down once
                    ' its own row is found, and Struttura at index 8 follows the same pattern.
                    edif.RangeAnni.Id = DBdati.Item(0)(6)
                    edif.DestinazioneUso.Id = DBdati.Item(0)(7)
                    edif.Struttura.Id = DBdati.Item(0)(8)
                    edif.Contesto.Id = DBdati.Item(0)(9)
                    edif.SerraSolare = DBdati.Item(0)(10)

                    ' Columns 11 to 18 go through String2Num with a second argument of 0, unlike
                    ' the columns above, which are assigned as they come.
                    edif.intervento1 = String2Num(DBdati.Item(0)(11), 0)
                    edif.intervento2 = String2Num(DBdati.Item(0)(12), 0)
                    edif.intervento3 = String2Num(DBdati.Item(0)(13), 0)
                    edif.intervento4 = String2Num(DBdati.Item(0)(14), 0)
                    edif.intervento5 = String2Num(DBdati.Item(0)(15), 0)
                    edif.intervento6 = String2Num(DBdati.Item(0)(16), 0)
                    edif.intervento7 = String2Num(DBdati.Item(0)(17), 0)
                    edif.intervento8 = String2Num(DBdati.Item(0)(18), 0)



                    c = 19 'inizializza contatore variabile c con il secondo gruppo di dati "destinazioni_uso"
                    ' When the building has no destination of use, this block is skipped and those
                    ' fields keep whatever the Edificio constructor gave them.
                    If edif.DestinazioneUso.Id > 0 Then
                        ' With c = 19, the destinazioni_uso id sits at index 19, so Descrizione is
                        ' read from 20 and Apporti_interni from 25.
                        edif.DestinazioneUso.Descrizione = DBdati.Item(0)(c + 1)
                        edif.DestinazioneUso.Codice = DBdati.Item(0)(c + 2)
                        edif.DestinazioneUso.Occupazione_foc = DBdati.Item(0)(c + 3)
                        edif.DestinazioneUso.Portata_aria_vop = DBdati.Item(0)(c + 4)
                        edif.DestinazioneUso.Affollamento_ns = DBdati.Item(0)(c + 5)
                        edif.DestinazioneUso.Apporti_interni = DBdati.Item(0)(c + 6)
                    End If

                    c = 26 'inizializza contatore variabile c con il terzo gruppo di dati "contesto"
                    If edif.Contesto.Id > 0 Then
                        ' With c = 26, the contesti id is at 26 and Descrizione at 27. The eight
                        ' orientation values N through NO take 28 to 35, read in compass order
                        ' from N clockwise to NO.
                        edif.Contesto.Descrizione = DBdati.Item(0)(c + 1)
                        edif.Contesto.N = DBdati.Item(0)(c + 2)
                        edif.Contesto.NE = DBdati.Item(0)(c + 3)
                        edif.Contesto.E = DBdati.Item(0)(c + 4)
                        edif.Contesto.SE = DBdati.Item(0)(c + 5)
                        edif.Contesto.S = DBdati.Item(0)(c + 6)
                        edif.Contesto.SO = DBdati.Item(0)(c + 7)
                        edif.Contesto.O = DBdati.Item(0)(c + 8)
                        edif.Contesto.NO = DBdati.Item(0)(c + 9)
                    End If


                    'DATI AMMINISTRATIVI
                    Dim DBDatiAmministrativi As New ArrayList

                    ' This is a separate query matched on id_edificio rather than joined. Only its
                    ' first row is read, starting at index 2, so columns 0 and 1 are never copied.
                    ' Without a row, every DatiAmministrativi field keeps its default.
                    DBDatiAmministrativi = ExecuteQuery("select * from dati_amministrativi where id_edificio=" & id_edificio.ToString)
                    If DBDatiAmministrativi.Count > 0 Then
                        edif.DatiAmministrativi.Protocollo_istat = DBDatiAmministrativi(0)(2)
                        edif.DatiAmministrativi.Protocollo_progr = DBDatiAmministrativi(0)(3)
                        edif.DatiAmministrativi.Protocollo_anno = DBDatiAmministrativi(0)(4)
                        edif.DatiAmministrativi.Intestatario = DBDatiAmministrativi(0)(5)
                        edif.DatiAmministrativi.Indirizzo = DBDatiAmministrativi(0)(6)
                        edif.DatiAmministrativi.Foglio = DBDatiAmministrativi(0)(7)
                        edif.DatiAmministrativi.Parcella = DBDatiAmministrativi(0)(8)
                        edif.DatiAmministrativi.Subalterno = DBDatiAmministrativi(0)(9)
                        edif.DatiAmministrativi.Progettista = DBDatiAmministrativi(0)(10)
                        edif.DatiAmministrativi.Direttore_lavori = DBDatiAmministrativi(0)(11)
                        edif.DatiAmministrativi.Costruttore = DBDatiAmministrativi(0)(12)
                        edif.DatiAmministrativi.Certificatore = DBDatiAmministrativi(0)(13)
                        edif.DatiAmministrativi.Num_albo = DBDatiAmministrativi(0)(14)
                        edif.DatiAmministrativi.Oggetto_intervento = DBDatiAmministrativi(0)(15)
                        edif.DatiAmministrativi.Tipologia_intervento = DBDatiAmministrativi(0)(16)
                        edif.DatiAmministrativi.Note = DBDatiAmministrativi(0)(17)
                        edif.DatiAmministrativi.Appunti = DBDatiAmministrativi(0)(18)
                        edif.DatiAmministrativi.Appunti2 = DBDatiAmministrativi(0)(19)
                        edif.DatiAmministrativi.Appunti3 = DBDatiAmministrativi(0)(20)
                        edif.DatiAmministrativi.Anno = DBDatiAmministrativi(0)(21)
                    End If

                    DBdati1 = New ArrayList
                    ' This query and the strutture query read indexes 6 and 8 of DBdati while it
                    ' still holds the building row. They must stay above the point where DBdati is
                    ' reused for the renovations, or they would read a different result set.
                    DBdati1 = ExecuteQuery("select * from range_anni where id=" & DBdati.Item(0)(6))
                    If DBdati1.Count > 0 Then
                        ' The loaded object replaces the one whose Id was set earlier. If no row
                        ' matches, the earlier object with only its Id is kept.
                        edif.RangeAnni = New Privetro.RangeAnni(DBdati1.Item(0)(0), DBdati1.Item(0)(1))
                    End If

                    DBstruttura = New ArrayList
                    DBstruttura = ExecuteQuery("select * from strutture where id=" & DBdati.Item(0)(8))
                    If DBstruttura.Count > 0 Then
                        ' Same replace-or-keep rule as RangeAnni.
                        edif.Struttura = New Privetro.Struttura(DBstruttura.Item(0)(0), DBstruttura.Item(0)(1))
                    End If

                    DBdati = New ArrayList
                    ' From here on, DBdati holds each child result in turn and the building row is
                    ' gone. Each renovation contributes its type id and a description from a LEFT
                    ' JOIN, which may be missing when the type id has no match.
                    DBdati = ExecuteQuery("select ristrutturazioni.id_tipo_ristrutturazione,tipo_ristrutturazioni.descrizione from ristrutturazioni left join tipo_ristrutturazioni on ristrutturazioni.id_tipo_ristrutturazione=tipo_ristrutturazioni.id where id_edificio=" & (id_edificio).ToString)
                    Dim ii As Integer
                    For ii = 0 To DBdati.Count - 1
                        edif.Ristrutturazioni.Aggiungi(DBdati.Item(ii)(0), DBdati.Item(ii)(1))
                    Next

                    '-----CARICAMENTO INVOLUCRO OPACO------
                    DBdati = New ArrayList
                    ' involucro_opaco.* occupies indexes 0 to 28, so the seven named lookup
                    ' columns follow at 29 to 35 in select-list order, not join order. Elements
                    ' are loaded in ascending id order.
                    DBdati = ExecuteQuery("SELECT involucro_opaco.*, ambienti_circostanti.descrizione, ambienti_circostanti.ft, tipologie.descrizione, tipologie.trasmittanza, tipo_componenti.descrizione, descrizione_pareti.descrizione, descrizione_pareti.fpt FROM (((involucro_opaco LEFT JOIN tipologie ON involucro_opaco.id_tipologia = tipologie.id) LEFT JOIN ambienti_circostanti ON involucro_opaco.id_ambiente_circostante = ambienti_circostanti.id) LEFT JOIN tipo_componenti ON involucro_opaco.id_tipo_componente = tipo_componenti.id) LEFT JOIN descrizione_pareti ON involucro_opaco.id_descrizione_parete = descrizione_pareti.id where involucro_opaco.id_edificio = " & id_edificio.ToString & " order by involucro_opaco.id")
                    For ii = 0 To DBdati.Count - 1
                        ' Each opaque element is loaded inside its own Try. A row that fails to
                        ' convert is dropped, OnError is raised and the loop moves on, so the list
                        ' can hold fewer elements than the table.
                        Try
                            ' The constructor takes the element id (column 0) and column 6.
                            ' Columns 2 to 5 are the four lookup ids read below, and column 1 is
                            ' not read.
                            Dim Io As Privetro.Involucro_opaco = New Privetro.Involucro_opaco(DBdati.Item(ii)(0), DBdati.Item(ii)(6))
                            '''''''''ambienti_circostanti
                            Io.AmbienteCircostante.Id = DBdati.Item(ii)(2)
                            Io.AmbienteCircostante.Descrizione = DBdati.Item(ii)(29)
                            Io.AmbienteCircostante.Ft = DBdati.Item(ii)(30)
                            '''''''''tipologie
                            Io.Tipologia.Id = DBdati.Item(ii)(3)
                            Io.Tipologia.Descrizione = DBdati.Item(ii)(31)
                            ' A zero id means no tipologie row is expected to match, so the
                            ' transmittance is set to 0 instead of being taken from the joined
                            ' column. Fpt below follows the same rule.
                            If Io.Tipologia.Id = 0 Then
                                Io.Tipologia.Tramittanza = 0
                            Else
                                Io.Tipologia.Tramittanza = DBdati.Item(ii)(32)
                            End If

                            '''''''''tipo_componenti
                            Io.TipoComponente.Id = DBdati.Item(ii)(4)
                            Io.TipoComponente.Descrizione = DBdati.Item(ii)(33)
                            '''''''''descrizione_pareti
                            Io.DescrizioneParete.Id = DBdati.Item(ii)(5)
                            Io.DescrizioneParete.Descrizione = DBdati.Item(ii)(34)
                            If Io.DescrizioneParete.Id = 0 Then
                                Io.DescrizioneParete.Fpt = 0
                            Else
                                Io.DescrizioneParete.Fpt = DBdati.Item(ii)(35)
                            End If


                            '''''''''involucro_opaco
                            Io.Superficie = DBdati.Item(ii)(7)
                            Io.Assorbimento = DBdati.Item(ii)(8)
                            Io.Fer = DBdati.Item(ii)(9)
                            Io.Esposizione = DBdati.Item(ii)(10)
                            Io.U = DBdati.Item(ii)(11)
                            Io.Ft = DBdati.Item(ii)(12)
                            Io.a = DBdati.Item(ii)(13)
                            Io.Fo = DBdati.Item(ii)(14)
                            Io.Ht = DBdati.Item(ii)(15)
                            ' Psol_Gen to Psol_Dic take twelve consecutive columns, 16 to 27, one
                            ' per setter.
                            Io.Psol_Gen = DBdati.Item(ii)(16)
                            Io.Psol_Feb = DBdati.Item(ii)(17)
                            Io.Psol_Mar = DBdati.Item(ii)(18)
                            Io.Psol_Apr = DBdati.Item(ii)(19)
                            Io.Psol_Mag = DBdati.Item(ii)(20)
                            Io.Psol_Giu = DBdati.Item(ii)(21)
                            Io.Psol_Lug = DBdati.Item(ii)(22)
                            Io.Psol_Ago = DBdati.Item(ii)(23)
                            Io.Psol_Set = DBdati.Item(ii)(24)
                            Io.Psol_Ott = DBdati.Item(ii)(25)
                            Io.Psol_Nov = DBdati.Item(ii)(26)
                            Io.Psol_Dic = DBdati.Item(ii)(27)
                            Io.Codice = DBdati.Item(ii)(28)
                            ' The element is added only after every assignment above has
                            ' succeeded, so a partly read element is never added.
                            edif.Involucri_opachi.Aggiungi(Io)
                        Catch d As Exception
                            ' The error is reported but swallowed, so the outer catch is not
                            ' reached and the building still loads.
                            RaiseEvent OnError("CaricaEdificio:" & d.Message)
                        End Try
                    Next

                    '-----CARICAMENTO AMBIENTI RISCALDATI------
                    DBdati = New ArrayList()
                    ' ambienti_riscaldati.* fills indexes 0 to 21, and the two capacita_termiche
                    ' columns land at 22 and 23. Unlike the opaque loop, this loop has no per-row
                    ' Try, so a failure in any unguarded assignment reaches the outer catch and
                    ' the whole load returns Nothing.
                    DBdati = ExecuteQuery("SELECT ambienti_riscaldati.*, capacita_termiche.descrizione,capacita_termiche.valore FROM ambienti_riscaldati LEFT JOIN capacita_termiche ON ambienti_riscaldati.id_capacita_termiche = capacita_termiche.id where ambienti_riscaldati.id_edificio = " & id_edificio.ToString & " order by ambienti_riscaldati.id")
                    For ii = 0 To DBdati.Count - 1
                        ' conta is reset to 0 for every row and never changes, so conta + n is
                        ' simply column n.
                        Dim conta As Integer = 0
                        ' Only the id goes to the constructor. Column 1 is skipped, and column 2
                        ' is the capacity lookup id.
                        Dim r As Privetro.Ambiente_riscaldato = New Privetro.Ambiente_riscaldato(DBdati.Item(ii)(conta))
                        r.CapacitaTermica.Id = DBdati.Item(ii)(conta + 2)
                        r.CapacitaTermica.Descrizione = DBdati.Item(ii)(conta + 22)
                        ' With no capacity id, the value is forced to 0 rather than read from the
                        ' unmatched join column.
                        If r.CapacitaTermica.Id = 0 Then
                            r.CapacitaTermica.Valore = 0
                        Else
                            r.CapacitaTermica.Valore = DBdati.Item(ii)(conta + 23)
                        End If

                        r.SuperficieNetta = DBdati.Item(ii)(conta + 3)
                        r.SuperficieLorda = DBdati.Item(ii)(conta + 4)
                        r.VolumeNetto = DBdati.Item(ii)(conta + 5)
                        r.VolumeLordo = DBdati.Item(ii)(conta + 6)
                        r.NumeroServizi = DBdati.Item(ii)(conta + 7)
                        r.Ventilazione_meccanica = DBdati.Item(ii)(conta + 8)
                        r.Ricambi = DBdati.Item(ii)(conta + 9)
                        r.Ns = DBdati.Item(ii)(conta + 10)
                        r.Q1w = DBdati.Item(ii)(conta + 11)
                        r.N_Appartamenti_sup200 = DBdati.Item(ii)(conta + 12)
                        r.N_Appartamenti_inf200 = DBdati.Item(ii)(conta + 13)
                        ' Columns 14 to 21 each get their own Try. If the column is absent from
                        ' the row or its value cannot be assigned, only that field becomes 0 and
                        ' the rest of the room still loads.
                        Try
                            r.n_appartamenti50 = DBdati.Item(ii)(conta + 14)
                        Catch ex As Exception
                            r.n_appartamenti50 = 0
                        End Try
                        Try
                            r.n_appartamenti120 = DBdati.Item(ii)(conta + 15)
                        Catch ex As Exception
                            r.n_appartamenti120 = 0
                        End Try
                        Try
                            r.n_appartamenti200 = DBdati.Item(ii)(conta + 16)
                        Catch ex As Exception
                            r.n_appartamenti200 = 0
                        End Try
                        Try
                            r.n_appartamenti_over200 = DBdati.Item(ii)(conta + 17)
                        Catch ex As Exception
                            r.n_appartamenti_over200 = 0
                        End Try
                        Try
                            r.su50 = DBdati.Item(ii)(conta + 18)
                        Catch ex As Exception
                            r.su50 = 0
                        End Try
                        Try
                            r.su120 = DBdati.Item(ii)(conta + 19)
                        Catch ex As Exception
                            r.su120 = 0
                        End Try
                        Try
                            r.su200 = DBdati.Item(ii)(conta + 20)
                        Catch ex As Exception
                            r.su200 = 0
                        End Try
                        Try
                            r.su_over200 = DBdati.Item(ii)(conta + 21)
                        Catch ex As Exception
                            r.su_over200 = 0
                        End Try
                        ' A room reaches the list only fully filled; any earlier unguarded failure
                        ' aborts the whole method instead.
                        edif.Ambienti_riscaldati.Aggiungi(r)
                    Next

                    '-----CARICAMENTO INVOLUCRO TRASPARENTE------
                    DBdati = New ArrayList()
                    ' The select list places involucro_trasparente.* at 0 to 56, followed by
                    ' ambienti_circostanti, tipologie, tipo_componenti, fattori_solari and telaio
                    ' in that order, with the lookup columns used below at 58 to 72. Adding a
                    ' column to any of these tables shifts every index after it.
                    DBdati = ExecuteQuery("SELECT involucro_trasparente.*, ambienti_circostanti.*, tipologie.*, tipo_componenti.*, fattori_solari.*, telaio.* FROM ((((involucro_trasparente LEFT JOIN ambienti_circostanti ON involucro_trasparente.id_ambiente_circostante = ambienti_circostanti.id) LEFT JOIN tipologie ON involucro_trasparente.id_tipologia = tipologie.id) LEFT JOIN fattori_solari ON involucro_trasparente.id_fattore_solare = fattori_solari.id) LEFT JOIN telaio ON involucro_trasparente.id_telaio = telaio.ID) LEFT JOIN tipo_componenti ON involucro_trasparente.id_tipo_componente = tipo_componenti.id where involucro_trasparente.id_edificio = " & id_edificio.ToString & " order by involucro_trasparente.id")
                    For ii = 0 To DBdati.Count - 1
                        Dim Iot As Privetro.Involucro_trasparente
                        ' The constructor receives the element id and column 9, which is also
                        ' copied into Distanziatore below.
                        Iot = New Privetro.Involucro_trasparente(DBdati.Item(ii)(0), DBdati.Item(ii)(9))
                        Iot.AmbienteCircostante.Id = DBdati.Item(ii)(2)
                        Iot.AmbienteCircostante.Descrizione = DBdati.Item(ii)(58)
                        ' As elsewhere, a zero lookup id forces the numeric values to 0, while
                        ' descriptions are still copied from the join.
                        If Iot.AmbienteCircostante.Id = 0 Then
                            Iot.AmbienteCircostante.Ft = 0
                        Else
                            Iot.AmbienteCircostante.Ft = DBdati.Item(ii)(59)
                        End If

                        '''''''''tipologie
                        Iot.Tipologia.Id = DBdati.Item(ii)(3)
                        Iot.Tipologia.Descrizione = DBdati.Item(ii)(61)
                        If Iot.Tipologia.Id = 0 Then
                            Iot.Tipologia.Tramittanza = 0
                        Else
                            Iot.Tipologia.Tramittanza = DBdati.Item(ii)(62)
                        End If

                        '''''''''tipo_componenti
                        Iot.TipoComponente.Id = DBdati.Item(ii)(4)
                        Iot.TipoComponente.Descrizione = DBdati.Item(ii)(65)

                        '''''''''fattori_solari
                        Iot.FattoreSolare.Id = DBdati.Item(ii)(5)
                        Iot.FattoreSolare.Tipo_vetratura = DBdati.Item(ii)(67)
                        If Iot.FattoreSolare.Id = 0 Then
                            Iot.FattoreSolare.Valore = 0
                            Iot.FattoreSolare.U_vetro = 0
                        Else
                            Iot.FattoreSolare.Valore = DBdati.Item(ii)(68)
                            Iot.FattoreSolare.U_vetro = DBdati.Item(ii)(69)
                        End If

                        '''''''''telaio
                        Iot.Telaio.Id = DBdati.Item(ii)(6)
                        Iot.Telaio.Descrizione = DBdati.Item(ii)(71)
                        Iot.Telaio.U = DBdati.Item(ii)(72)

                        Iot.Descrizione = DBdati.Item(ii)(7)
                        Iot.Esposizione = DBdati.Item(ii)(8)
                        Iot.Distanziatore = DBdati.Item(ii)(9)
                        Iot.Dist_orizz = DBdati.Item(ii)(10)
                        Iot.Prof_orizz = DBdati.Item(ii)(11)
                        Iot.Dist_vert = DBdati.Item(ii)(12)
                        Iot.Prof_vert = DBdati.Item(ii)(13)
                        Iot.Fo = DBdati.Item(ii)(14)
                        Iot.Ff = DBdati.Item(ii)(15)
                        Iot.Lg = DBdati.Item(ii)(16)
                        Iot.Ug = DBdati.Item(ii)(17)
                        Iot.Uf = DBdati.Item(ii)(18)
                        Iot.PSIg = DBdati.Item(ii)(19)
                        Iot.SuperficieCassonetti = DBdati.Item(ii)(20)
                        Iot.Ostruzioni = DBdati.Item(ii)(21)
                        Iot.Fattore_riduzione = DBdati.Item(ii)(22)
                        Iot.Superficie_telaio = DBdati.Item(ii)(23)
                        Iot.Superficie_vetro = DBdati.Item(ii)(24)
                        Iot.Perimetro_vetro = DBdati.Item(ii)(25)
                        Iot.Uw = DBdati.Item(ii)(26)
                        Iot.U_cassonetto = DBdati.Item(ii)(27)
                        Iot.Ht_cassonetto = DBdati.Item(ii)(28)
                        Iot.Ht_serramento = DBdati.Item(ii)(29)
                        ' Columns 30 to 53 form two runs of twelve: the _I setters take 30 to 41
                        ' and the _E setters take 42 to 53.
                        Iot.Psolare_Tr_gen_I = DBdati.Item(ii)(30)
                        Iot.Psolare_Tr_feb_I = DBdati.Item(ii)(31)
                        Iot.Psolare_Tr_mar_I = DBdati.Item(ii)(32)
                        Iot.Psolare_Tr_apr_I = DBdati.Item(ii)(33)
                        Iot.Psolare_Tr_mag_I = DBdati.Item(ii)(34)
                        Iot.Psolare_Tr_giu_I = DBdati.Item(ii)(35)
                        Iot.Psolare_Tr_lug_I = DBdati.Item(ii)(36)
                        Iot.Psolare_Tr_ago_I = DBdati.Item(ii)(37)
                        Iot.Psolare_Tr_set_I = DBdati.Item(ii)(38)
                        Iot.Psolare_Tr_ott_I = DBdati.Item(ii)(39)
                        Iot.Psolare_Tr_nov_I = DBdati.Item(ii)(40)
                        Iot.Psolare_Tr_dic_I = DBdati.Item(ii)(41)
                        Iot.Psolare_Tr_gen_E = DBdati.Item(ii)(42)
                        Iot.Psolare_Tr_feb_E = DBdati.Item(ii)(43)
                        Iot.Psolare_Tr_mar_E = DBdati.Item(ii)(44)
                        Iot.Psolare_Tr_apr_E = DBdati.Item(ii)(45)
                        Iot.Psolare_Tr_mag_E = DBdati.Item(ii)(46)
                        Iot.Psolare_Tr_giu_E = DBdati.Item(ii)(47)
                        Iot.Psolare_Tr_lug_E = DBdati.Item(ii)(48)
                        Iot.Psolare_Tr_ago_E = DBdati.Item(ii)(49)
                        Iot.Psolare_Tr_set_E = DBdati.Item(ii)(50)
                        Iot.Psolare_Tr_ott_E = DBdati.Item(ii)(51)
                        Iot.Psolare_Tr_nov_E = DBdati.Item(ii)(52)
                        Iot.Psolare_Tr_dic_E = DBdati.Item(ii)(53)
                        Iot.Superficie_totale = DBdati.Item(ii)(54)

                        ' If column 55 is absent or cannot be assigned, g falls back to the solar
                        ' factor loaded above. n_serramenti falls back to 1 in the same way.
                        Try
                            Iot.g = DBdati.Item(ii)(55)
                        Catch ex As Exception
                            Iot.g = Iot.FattoreSolare.Valore
                        End Try
                        Try
                            Iot.n_serramenti = DBdati.Item(ii)(56)
                        Catch ex As Exception
                            Iot.n_serramenti = 1
                        End Try

                        ' There is no per-row Try here either, so an error in an unguarded field
                        ' aborts the whole load through the outer catch.
                        edif.Involucri_trasparenti.Aggiungi(Iot)
                    Next

                    '' CARICAMENTO SERRA SOLARE

                    DBdati = New ArrayList()
                    ' telaio and fattori_solari are each joined twice, the second time under the
                    ' aliases telaio_1 and fattori_solari_1. One row therefore carries both the
                    ' risc_serra lookups (ids in columns 2 and 3) and the serra_ext lookups (ids
                    ' in columns 4 and 5). dati_serra_solare.* fills 0 to 72, and the four lookup
                    ' tables follow from 73 in select-list order.
                    DBdati = ExecuteQuery("SELECT dati_serra_solare.*, telaio.*, fattori_solari.*, telaio_1.*, fattori_solari_1.* FROM (((dati_serra_solare LEFT JOIN telaio ON dati_serra_solare.id_telaio_risc_serra = telaio.ID) LEFT JOIN fattori_solari ON dati_serra_solare.id_fattore_solare_risc_serra = fattori_solari.id) LEFT JOIN telaio AS telaio_1 ON dati_serra_solare.id_telaio_serra_ext = telaio_1.ID) LEFT JOIN fattori_solari AS fattori_solari_1 ON dati_serra_solare.id_fattore_solare_serra_ext = fattori_solari_1.id where dati_serra_solare.id_edificio = " & id_edificio.ToString & " order by dati_serra_solare.id")
                    ' At most one sunspace record is used: the first row, which has the lowest id.
                    ' With no row, Dati_serra_solare is set to Nothing.
                    If DBdati.Count > 0 Then
                        Dim serra As New Dati_serra_solare
                        serra.id = DBdati.Item(0)(0)
                        ' Columns 6 to 72 are copied in table order. Column 1 is not read, and
                        ' columns 2 to 5 are the lookup ids handled after this block.
                        serra.U_opaco_risc_serra = DBdati.Item(0)(6)
                        serra.Sup_opaco_risc_serra = DBdati.Item(0)(7)
                        serra.Esposizione_opaco_risc_serra = DBdati.Item(0)(8)
                        serra.Gradazione_risc_serra = DBdati.Item(0)(9)
                        serra.SupW_tot_risc_serra = DBdati.Item(0)(10)
                        serra.Perimetro_vetro_risc_serra = DBdati.Item(0)(11)
                        serra.Sf_tr_risc_serra = DBdati.Item(0)(12)
                        serra.Sg_tr_risc_serra = DBdati.Item(0)(13)
                        serra.g_tr_risc_serra = DBdati.Item(0)(14)
                        serra.PSI_tr_risc_serra = DBdati.Item(0)(15)
                        serra.Uw_serra_ext = DBdati.Item(0)(16)
                        serra.U_opaco_serra_ext = DBdati.Item(0)(17)
                        serra.Sup_serra_ext_1 = DBdati.Item(0)(18)
                        serra.esposizione_1 = DBdati.Item(0)(19)
                        serra.Sup_serra_ext_2 = DBdati.Item(0)(20)
                        serra.esposizione_2 = DBdati.Item(0)(21)
                        serra.Sup_serra_ext_3 = DBdati.Item(0)(22)
                        serra.esposizione_3 = DBdati.Item(0)(23)
                        serra.gradazione_finitura_serra_ext = DBdati.Item(0)(24)
                        serra.SupW_tot_serra_ext = DBdati.Item(0)(25)
                        serra.Perimetro_vetri_serra_ext = DBdati.Item(0)(26)
                        serra.Sf_tr_serra_ext = DBdati.Item(0)(27)
                        serra.Sg_tr_serra_ext = DBdati.Item(0)(28)
                        serra.g_tr_serra_ext = DBdati.Item(0)(29)
                        serra.PSI_tr_serra_ext = DBdati.Item(0)(30)
                        serra.Uw_tr_serra_ext = DBdati.Item(0)(31)
                        ' PsEs1 to PsEs12 take columns 32 to 43, and Pss1 to Pss12 take 44 to 55,
                        ' one column per setter.
                        serra.PsEs1_serra = DBdati.Item(0)(32)
                        serra.PsEs2_serra = DBdati.Item(0)(33)
                        serra.PsEs3_serra = DBdati.Item(0)(34)
                        serra.PsEs4_serra = DBdati.Item(0)(35)
                        serra.PsEs5_serra = DBdati.Item(0)(36)
                        serra.PsEs6_serra = DBdati.Item(0)(37)
                        serra.PsEs7_serra = DBdati.Item(0)(38)
                        serra.PsEs8_serra = DBdati.Item(0)(39)
                        serra.PsEs9_serra = DBdati.Item(0)(40)
                        serra.PsEs10_serra = DBdati.Item(0)(41)
                        serra.PsEs11_serra = DBdati.Item(0)(42)
                        serra.PsEs12_serra = DBdati.Item(0)(43)
                        serra.Pss1_serra = DBdati.Item(0)(44)
                        serra.Pss2_serra = DBdati.Item(0)(45)
                        serra.Pss3_serra = DBdati.Item(0)(46)
                        serra.Pss4_serra = DBdati.Item(0)(47)
                        serra.Pss5_serra = DBdati.Item(0)(48)
                        serra.Pss6_serra = DBdati.Item(0)(49)
                        serra.Pss7_serra = DBdati.Item(0)(50)
                        serra.Pss8_serra = DBdati.Item(0)(51)
                        serra.Pss9_serra = DBdati.Item(0)(52)
                        serra.Pss10_serra = DBdati.Item(0)(53)
                        serra.Pss11_serra = DBdati.Item(0)(54)
                        serra.Pss12_serra = DBdati.Item(0)(55)
                        serra.Superficie_serr1 = DBdati.Item(0)(56)
                        serra.Superficie_serr2 = DBdati.Item(0)(57)
                        serra.Hts = DBdati.Item(0)(58)
                        serra.Uf1 = DBdati.Item(0)(59)
                        serra.Ug1 = DBdati.Item(0)(60)
                        serra.Uf2 = DBdati.Item(0)(61)
                        serra.Ug2 = DBdati.Item(0)(62)
                        serra.SupBalcone = DBdati.Item(0)(63)
                        serra.ExpBalcone = DBdati.Item(0)(64)
                        serra.Superficie_totale1 = DBdati.Item(0)(65)
                        serra.Superficie_totale2 = DBdati.Item(0)(66)
                        serra.U_opaco_risc_serra2 = DBdati.Item(0)(67)
                        serra.Gradazione_risc_serra2 = DBdati.Item(0)(68)
                        serra.Volume_serra = DBdati.Item(0)(69)
                        serra.Superficie_orizz_serra_ext = DBdati.Item(0)(70)
                        serra.U_orizz_serra_ext = DBdati.Item(0)(71)
                        serra.Alfa_orizz_serra_ext = DBdati.Item(0)(72)

                        ' Each of the four lookups has its own offset: telaio at 74 and 75,
                        ' fattori_solari at 77 to 79, telaio_1 at 81 and 82, and fattori_solari_1
                        ' at 84 to 86. A zero id again forces the numeric values to 0.
                        serra.telaio_risc_serra.Id = DBdati.Item(0)(2)
                        serra.telaio_risc_serra.Descrizione = DBdati.Item(0)(74)
                        If serra.telaio_risc_serra.Id = 0 Then
                            serra.telaio_risc_serra.U = 0
                        Else
                            serra.telaio_risc_serra.U = DBdati.Item(0)(75)
                        End If

                        serra.fattore_solare_risc_serra.Id = DBdati.Item(0)(3)
                        serra.fattore_solare_risc_serra.Tipo_vetratura = DBdati.Item(0)(77)
                        If serra.fattore_solare_risc_serra.Id = 0 Then
                            serra.fattore_solare_risc_serra.Valore = 0
                            serra.fattore_solare_risc_serra.U_vetro = 0
                        Else
                            serra.fattore_solare_risc_serra.Valore = DBdati.Item(0)(78)
                            serra.fattore_solare_risc_serra.U_vetro = DBdati.Item(0)(79)
                        End If

                        serra.telaio_serra_ext.Id = DBdati.Item(0)(4)
                        serra.telaio_serra_ext.Descrizione = DBdati.Item(0)(81)
                        If serra.telaio_serra_ext.Id = 0 Then
                            serra.telaio_serra_ext.U = 0
                        Else
                            serra.telaio_serra_ext.U = DBdati.Item(0)(82)
                        End If

                        serra.fattore_solare_serra_ext.Id = DBdati.Item(0)(5)
                        serra.fattore_solare_serra_ext.Tipo_vetratura = DBdati.Item(0)(84)
                        If serra.fattore_solare_serra_ext.Id = 0 Then
                            serra.fattore_solare_serra_ext.Valore = 0
                            serra.fattore_solare_serra_ext.U_vetro = 0
                        Else
                            serra.fattore_solare_serra_ext.Valore = DBdati.Item(0)(85)
                            serra.fattore_solare_serra_ext.U_vetro = DBdati.Item(0)(86)
                        End If

                        ' The sunspace is attached only once all its fields are filled.
                        edif.Dati_serra_solare = serra
                    Else
                        edif.Dati_serra_solare = Nothing
                    End If

                    'Impianto Acs
                    edif.ImpiantoAcs = CaricaImpiantoAcs(id_edificio)


                    'Impianto Riscaldamento
                    edif.ImpiantoRiscaldamento = CaricaImpiantoRiscaldamento(id_edificio)

                    'Relazione tecnica
                    edif.Relazione_tecnica = CaricaRelazioneTecnica(id_edificio)

                    'allegato e
                    edif.Allegato_E = CaricaAllegatoE(id_edificio)

                    'Verifiche igrometriche
                    CaricaVerificheIgrometriche(edif)

                    'Verifiche trasmittanze
                    CaricaVerificheTrasmittanze(edif)

                    ' The building is returned only after every loader above has run. An exception
                    ' from any of them is caught below and discards the whole object.
                    Return edif
                Else
                    ' No edifici row was found for the id, so Nothing is returned without raising
                    ' OnError.
                    Return Nothing
                End If
            Catch x As Exception
                ' The message is prefixed with the method name before being raised through
                ' OnError, and Nothing is returned, so partial data is never handed back.
                RaiseEvent OnError("CaricaEdificio:" & x.Message)
                Return Nothing
            End Try
        Else
            ' Ids of 0 or below skip the database entirely.
            Return Nothing
        End If

    End Function
#End Region

End Class
