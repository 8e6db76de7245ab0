Imports DbAccess
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Imports VB = Microsoft.VisualBasic

Partial Public Class Edificio

    ''' <summary>
    ''' Writes every field as its own CRLF-terminated line in a fixed order, so that order is the
    ''' file layout. Adding, removing or moving any write shifts every later line for anything that
    ''' reads the file by position. Returns True only after the checksum is written and the file is
    ''' closed.
    ''' </summary>
    Public Function EsportaOld(ByVal nomefile As String) As Boolean
        ' Declared outside the Try so the Catch can still reach it. If the constructor itself
        ' throws, f stays Nothing, and the Catch checks for that before calling Close.
        Dim f As FileZenrotia.File = Nothing
        Try
            f = New FileZenrotia.File
            ' The file is opened before anything is written. Everything up to the checksum goes
            ' through this one File object in the order of the calls below.
            f.OpenWrite(nomefile)

            ' _id is the first line of the file. The header that starts here has a fixed size: 7
            ' building lines, 17 administrative lines, 2 year-range lines, 7 intended-use lines, 2
            ' structure lines and 10 context lines. That is 45 lines before the first count line.
            f.Write(_id.ToString + vbCrLf)

            ' One value per line holds only if text fields contain no line breaks. A value with an
            ' embedded CRLF spans extra lines and misaligns everything after it. Where a String
            ' field is Nothing, + concatenation treats it as empty, so an empty line is written
            ' and the line count still holds.
            f.Write(_descrizione + vbCrLf)
            ' Regione, provincia and comune are written as text, one line each, in that order. A
            ' reader tells them apart only by position, so they must not be swapped.
            f.Write(_regione + vbCrLf)
            f.Write(_provincia + vbCrLf)
            f.Write(_comune + vbCrLf)
            f.Write(_dataemissione + vbCrLf)
            ' CStr of a Boolean gives "True" or "False". This line is the only sign in the file of
            ' whether the 68 sunspace lines further down are present, so it must stay tied to the
            ' If before that block.
            f.Write(CStr(_serrasolare) + vbCrLf)
            ' Seventeen lines come from the administrative record: Id first, then sixteen text
            ' fields in alphabetical order of their names. The order is set only by these writes,
            ' so a new field has to go in at an agreed position, not just at the end.
            f.Write(_datiamministrativi.Id.ToString + vbCrLf)
            f.Write(_datiamministrativi.Certificatore + vbCrLf)
            f.Write(_datiamministrativi.Costruttore + vbCrLf)
            f.Write(_datiamministrativi.Direttore_lavori + vbCrLf)
            f.Write(_datiamministrativi.Foglio + vbCrLf)
            f.Write(_datiamministrativi.Indirizzo + vbCrLf)
            f.Write(_datiamministrativi.Intestatario + vbCrLf)
            f.Write(_datiamministrativi.Note + vbCrLf)
            f.Write(_datiamministrativi.Num_albo + vbCrLf)
            f.Write(_datiamministrativi.Oggetto_intervento + vbCrLf)
            f.Write(_datiamministrativi.Parcella + vbCrLf)
            f.Write(_datiamministrativi.Progettista + vbCrLf)
            f.Write(_datiamministrativi.Protocollo_anno + vbCrLf)
            f.Write(_datiamministrativi.Protocollo_istat + vbCrLf)
            f.Write(_datiamministrativi.Protocollo_progr + vbCrLf)
            f.Write(_datiamministrativi.Subalterno + vbCrLf)
            f.Write(_datiamministrativi.Tipologia_intervento + vbCrLf)
            ' The year range is flattened into two lines, its Id and then its description. The
            ' file therefore holds a full copy of the record, not just a reference to it.
            f.Write(_rangeanni.Id.ToString + vbCrLf)
            f.Write(_rangeanni.Descrizione + vbCrLf)
            ' The intended-use record takes seven lines: Id, two numeric values, Codice,
            ' Descrizione and then two more numeric values. The text and numeric lines are
            ' interleaved in that order.
            f.Write(_destinazione_uso.Id.ToString + vbCrLf)
            ' ToString on numeric values uses the current thread culture. The decimal separator in
            ' the file therefore follows the machine's regional settings, and parsing has to use
            ' the same culture to get the same numbers back.
            f.Write(_destinazione_uso.Affollamento_ns.ToString + vbCrLf)
            f.Write(_destinazione_uso.Apporti_interni.ToString + vbCrLf)
            f.Write(_destinazione_uso.Codice + vbCrLf)
            f.Write(_destinazione_uso.Descrizione + vbCrLf)
            f.Write(_destinazione_uso.Occupazione_foc.ToString + vbCrLf)
            f.Write(_destinazione_uso.Portata_aria_vop.ToString + vbCrLf)
            ' The structure and context records each start with their Id, followed by their
            ' description. Context then adds its eight direction values, for ten lines in total.
            f.Write(_struttura.Id.ToString + vbCrLf)
            f.Write(_struttura.Descrizione + vbCrLf)
            f.Write(_contesto.Id.ToString + vbCrLf)
            f.Write(_contesto.Descrizione + vbCrLf)
            ' The eight directions are written as E, N, NE, NO, O, S, SE, SO, which is not a
            ' clockwise order. A reader must use this same order.
            f.Write(_contesto.E.ToString + vbCrLf)
            f.Write(_contesto.N.ToString + vbCrLf)
            f.Write(_contesto.NE.ToString + vbCrLf)
            f.Write(_contesto.NO.ToString + vbCrLf)
            f.Write(_contesto.O.ToString + vbCrLf)
            f.Write(_contesto.S.ToString + vbCrLf)
            f.Write(_contesto.SE.ToString + vbCrLf)
            f.Write(_contesto.SO.ToString + vbCrLf)
            ' i, g, h and j are separate counters, each used by only one list loop. The r, opaco,
            ' t and r1 variables each hold the current element of their own list.
            Dim i As Integer
            Dim r As Ristrutturazione
            ' Each list is written as its count followed by that many fixed-size entries, with no
            ' terminator after them. With a count of 0 the loop runs For 0 To -1, so nothing runs
            ' and only the "0" line is written. Each renovation here takes 2 lines.
            f.Write(_ristrutturazioni.Totale.ToString + vbCrLf)
            ' A VB For loop evaluates its upper bound once, when the loop starts. With Totale = 2
            ' it runs for i = 0 and 1 and writes 1 + 2 × 2 = 5 lines, including the count.
            For i = 0 To _ristrutturazioni.Totale - 1
                ' TrovaIndice is called with zero-based positions 0 to Totale - 1.
                r = _ristrutturazioni.TrovaIndice(i)
                ' Each renovation is just its Id and then its Descrizione. Nothing else from the
                ' Ristrutturazione object goes into the file.
                f.Write(r.Id.ToString + vbCrLf)
                f.Write(r.Descrizione + vbCrLf)
            Next

            Dim g As Integer
            Dim opaco As Involucro_opaco
            ' Each opaque element takes 35 lines. For example, 3 elements produce 1 + 3 × 35 = 106
            ' lines, including the count line.
            f.Write(_involucri_opachi.Totale.ToString + vbCrLf)
            For g = 0 To _involucri_opachi.Totale - 1
                opaco = _involucri_opachi.TrovaIndice(g)
                ' Ten scalar lines open each opaque element: Id, a, Assorbimento, Codice,
                ' Descrizione, Esposizione, Fer, Fo, Ft and Ht. The twelve monthly values come
                ' next.
                f.Write(opaco.Id.ToString + vbCrLf)
                f.Write(opaco.a.ToString + vbCrLf)
                f.Write(opaco.Assorbimento.ToString + vbCrLf)
                ' Codice goes through CStr instead of ToString. Both format with the current
                ' culture, so it adds to the line in the same way as the neighbouring values.
                f.Write(CStr(opaco.Codice) + vbCrLf)
                f.Write(opaco.Descrizione + vbCrLf)
                f.Write(opaco.Esposizione + vbCrLf)
                f.Write(opaco.Fer.ToString + vbCrLf)
                f.Write(opaco.Fo.ToString + vbCrLf)
                f.Write(opaco.Ft.ToString + vbCrLf)
                f.Write(opaco.Ht.ToString + vbCrLf)
                ' Twelve monthly values follow, from Psol_Gen through Psol_Dic, in that order.
                f.Write(opaco.Psol_Gen.ToString + vbCrLf)
                f.Write(opaco.Psol_Feb.ToString + vbCrLf)
                f.Write(opaco.Psol_Mar.ToString + vbCrLf)
                f.Write(opaco.Psol_Apr.ToString + vbCrLf)
                f.Write(opaco.Psol_Mag.ToString + vbCrLf)
                f.Write(opaco.Psol_Giu.ToString + vbCrLf)
                f.Write(opaco.Psol_Lug.ToString + vbCrLf)
                f.Write(opaco.Psol_Ago.ToString + vbCrLf)
                f.Write(opaco.Psol_Set.ToString + vbCrLf)
                f.Write(opaco.Psol_Ott.ToString + vbCrLf)
                f.Write(opaco.Psol_Nov.ToString + vbCrLf)
                f.Write(opaco.Psol_Dic.ToString + vbCrLf)
                ' Superficie and U close the element's own values: 10 + 12 + 2 = 24 lines. The
                ' remaining 11 of the 35 come from four nested records.
                f.Write(opaco.Superficie.ToString + vbCrLf)
                f.Write(opaco.U.ToString + vbCrLf)
                ' The nested records are written in the order AmbienteCircostante (3 lines),
                ' Tipologia (3), TipoComponente (2) and DescrizioneParete (3). Each starts with
                ' its Id, which gives 11 lines.
                f.Write(opaco.AmbienteCircostante.Id.ToString + vbCrLf)
                f.Write(opaco.AmbienteCircostante.Descrizione + vbCrLf)
                f.Write(opaco.AmbienteCircostante.Ft.ToString + vbCrLf)
                f.Write(opaco.Tipologia.Id.ToString + vbCrLf)
                f.Write(opaco.Tipologia.Descrizione + vbCrLf)
                ' Tramittanza is used as the property stands. It is the last of the three
                ' Tipologia lines, after Id and Descrizione.
                f.Write(opaco.Tipologia.Tramittanza.ToString + vbCrLf)
                f.Write(opaco.TipoComponente.Id.ToString + vbCrLf)
                f.Write(opaco.TipoComponente.Descrizione + vbCrLf)
                f.Write(opaco.DescrizioneParete.Id.ToString + vbCrLf)
                f.Write(opaco.DescrizioneParete.Descrizione + vbCrLf)
                f.Write(opaco.DescrizioneParete.Fpt.ToString + vbCrLf)
            Next

            Dim h As Integer
            Dim t As Involucro_trasparente
            ' Each glazed element takes 62 lines, so 2 elements give 1 + 2 × 62 = 125 lines,
            ' including the count line.
            f.Write(_involucri_trasparenti.Totale.ToString + vbCrLf)
            For h = 0 To _involucri_trasparenti.Totale - 1
                t = _involucri_trasparenti.TrovaIndice(h)
                ' Sixteen scalar lines open each glazed element, from Id through PSIg. The 24
                ' monthly solar values follow them.
                f.Write(t.Id.ToString + vbCrLf)
                f.Write(t.Descrizione + vbCrLf)
                f.Write(t.Dist_orizz.ToString + vbCrLf)
                f.Write(t.Dist_vert.ToString + vbCrLf)
                f.Write(t.Esposizione + vbCrLf)
                f.Write(t.Fattore_riduzione.ToString + vbCrLf)
                f.Write(t.Ff.ToString + vbCrLf)
                f.Write(t.Fo.ToString + vbCrLf)
                f.Write(t.Ht_cassonetto.ToString + vbCrLf)
                f.Write(t.Ht_serramento.ToString + vbCrLf)
                f.Write(t.Lg.ToString + vbCrLf)
                f.Write(t.Ostruzioni.ToString + vbCrLf)
                f.Write(t.Perimetro_vetro.ToString + vbCrLf)
                f.Write(t.Prof_orizz.ToString + vbCrLf)
                f.Write(t.Prof_vert.ToString + vbCrLf)
                f.Write(t.PSIg.ToString + vbCrLf)
                ' All twelve _E values come first, then all twelve _I values. The two series are
                ' not interleaved month by month.
                f.Write(t.Psolare_Tr_gen_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_feb_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_mar_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_apr_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_mag_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_giu_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_lug_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_ago_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_set_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_ott_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_nov_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_dic_E.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_gen_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_feb_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_mar_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_apr_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_mag_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_giu_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_lug_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_ago_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_set_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_ott_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_nov_I.ToString + vbCrLf)
                f.Write(t.Psolare_Tr_dic_I.ToString + vbCrLf)
                ' After the monthly series come seven lines of frame, glass and shutter-box
                ' surfaces and transmittances, from Superficie_telaio to Uw. The nested records
                ' begin after Uw.
                f.Write(t.Superficie_telaio.ToString + vbCrLf)
                f.Write(t.Superficie_vetro.ToString + vbCrLf)
                f.Write(t.SuperficieCassonetti.ToString + vbCrLf)
                f.Write(t.U_cassonetto.ToString + vbCrLf)
                f.Write(t.Uf.ToString + vbCrLf)
                f.Write(t.Ug.ToString + vbCrLf)
                f.Write(t.Uw.ToString + vbCrLf)
                ' The nested records take 15 lines: AmbienteCircostante (3), FattoreSolare (4),
                ' Telaio (3), Tipologia (3) and TipoComponente (2). With the 16 scalar, 24 monthly
                ' and 7 surface lines, this gives the 62 lines of each element.
                f.Write(t.AmbienteCircostante.Id.ToString + vbCrLf)
                f.Write(t.AmbienteCircostante.Descrizione + vbCrLf)
                f.Write(t.AmbienteCircostante.Ft.ToString + vbCrLf)
                f.Write(t.FattoreSolare.Id.ToString + vbCrLf)
                ' Tipo_vetratura is written as text between the Id and the two numeric values of
                ' the solar-factor record. This differs from the other nested records, where a
                ' description is the second line.
                f.Write(t.FattoreSolare.Tipo_vetratura + vbCrLf)
                f.Write(t.FattoreSolare.U_vetro.ToString + vbCrLf)
                f.Write(t.FattoreSolare.Valore.ToString + vbCrLf)
                f.Write(t.Telaio.Id.ToString + vbCrLf)
                f.Write(t.Telaio.Descrizione + vbCrLf)
                f.Write(t.Telaio.U.ToString + vbCrLf)
                f.Write(t.Tipologia.Id.ToString + vbCrLf)
                f.Write(t.Tipologia.Descrizione + vbCrLf)
                f.Write(t.Tipologia.Tramittanza.ToString + vbCrLf)
                f.Write(t.TipoComponente.Id.ToString + vbCrLf)
                f.Write(t.TipoComponente.Descrizione + vbCrLf)
            Next

            Dim j As Integer
            Dim r1 As Ambiente_riscaldato
            ' Each heated room takes 13 lines.
            f.Write(_ambienti_riscaldati.Totale.ToString + vbCrLf)
            For j = 0 To _ambienti_riscaldati.Totale - 1
                r1 = _ambienti_riscaldati.TrovaIndice(j)
                ' Ten scalar lines per room, from Id through Q1w, come before the three
                ' CapacitaTermica lines. That gives the 13 lines of each room.
                f.Write(r1.Id.ToString + vbCrLf)
                f.Write(r1.SuperficieLorda.ToString + vbCrLf)
                f.Write(r1.SuperficieNetta.ToString + vbCrLf)
                f.Write(r1.VolumeLordo.ToString + vbCrLf)
                f.Write(r1.VolumeNetto.ToString + vbCrLf)
                f.Write(r1.NumeroServizi.ToString + vbCrLf)
                f.Write(r1.Ventilazione_meccanica.ToString + vbCrLf)
                f.Write(r1.Ricambi.ToString + vbCrLf)
                f.Write(r1.Ns.ToString + vbCrLf)
                f.Write(r1.Q1w.ToString + vbCrLf)
                f.Write(r1.CapacitaTermica.Id.ToString + vbCrLf)
                f.Write(r1.CapacitaTermica.Descrizione + vbCrLf)
                f.Write(r1.CapacitaTermica.Valore.ToString + vbCrLf)
            Next

            ' This block is written only when _serrasolare is True and has no count or marker of
            ' its own. Its 68 lines follow the heated rooms only when the flag near the top says
            ' True.
            If _serrasolare Then
                ' The 68 lines break down as follows: 27 scalar lines through Uw_tr_serra_ext, 24
                ' monthly lines, Superficie_serr1, Superficie_serr2 and Hts, and then four nested
                ' records of 3, 4, 3 and 4 lines.
                f.Write(_dati_serra_solare.id.ToString + vbCrLf)
                f.Write(_dati_serra_solare.U_opaco_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Sup_opaco_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Esposizione_opaco_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Gradazione_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.SupW_tot_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Perimetro_vetro_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Sf_tr_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Sg_tr_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.g_tr_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PSI_tr_risc_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Uw_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.U_opaco_serra_ext.ToString + vbCrLf)
                ' The three outer faces are written as pairs, each surface followed by its
                ' esposizione text. The order is surface 1, exposure 1, surface 2, exposure 2,
                ' surface 3, exposure 3.
                f.Write(_dati_serra_solare.Sup_serra_ext_1.ToString + vbCrLf)
                f.Write(_dati_serra_solare.esposizione_1 + vbCrLf)
                f.Write(_dati_serra_solare.Sup_serra_ext_2.ToString + vbCrLf)
                f.Write(_dati_serra_solare.esposizione_2 + vbCrLf)
                f.Write(_dati_serra_solare.Sup_serra_ext_3.ToString + vbCrLf)
                f.Write(_dati_serra_solare.esposizione_3 + vbCrLf)
                f.Write(_dati_serra_solare.gradazione_finitura_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.SupW_tot_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Perimetro_vetri_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Sf_tr_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Sg_tr_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.g_tr_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PSI_tr_serra_ext.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Uw_tr_serra_ext.ToString + vbCrLf)
                ' Twelve PsEs values come first, then twelve Pss values, each series in index
                ' order 1 to 12.
                f.Write(_dati_serra_solare.PsEs1_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs2_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs3_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs4_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs5_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs6_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs7_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs8_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs9_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs10_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs11_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.PsEs12_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss1_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss2_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss3_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss4_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss5_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss6_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss7_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss8_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss9_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss10_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss11_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Pss12_serra.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Superficie_serr1.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Superficie_serr2.ToString + vbCrLf)
                f.Write(_dati_serra_solare.Hts.ToString + vbCrLf)
                f.Write(_dati_serra_solare.telaio_risc_serra.Id.ToString + vbCrLf)
                ' Calling ToString on Descrizione means a null reference here throws. That ends
                ' the export in the Catch, where the plain + concatenation used for other
                ' descriptions would write an empty line instead.
                f.Write(_dati_serra_solare.telaio_risc_serra.Descrizione.ToString + vbCrLf)
                f.Write(_dati_serra_solare.telaio_risc_serra.U.ToString + vbCrLf)
                f.Write(_dati_serra_solare.fattore_solare_risc_serra.Id.ToString + vbCrLf)
                ' Tipo_vetratura also goes through ToString here, the same as in the matching
                ' external solar-factor lines further down. Both nested pairs follow the
                ' frame-then-solar-factor order.
                f.Write(_dati_serra_solare.fattore_solare_risc_serra.Tipo_vetratura.ToString + vbCrLf)
                f.Write(_dati_serra_solare.fattore_solare_risc_serra.U_vetro.ToString + vbCrLf)
                f.Write(_dati_serra_solare.fattore_solare_risc_serra.Valore.ToString + vbCrLf)
                f.Write(_dati_serra_solare.telaio_serra_ext.Id.ToString + vbCrLf)
                f.Write(_dati_serra_solare.telaio_serra_ext.Descrizione.ToString + vbCrLf)
                f.Write(_dati_serra_solare.telaio_serra_ext.U.ToString + vbCrLf)
                f.Write(_dati_serra_solare.fattore_solare_serra_ext.Id.ToString + vbCrLf)
                f.Write(_dati_serra_solare.fattore_solare_serra_ext.Tipo_vetratura.ToString + vbCrLf)
                f.Write(_dati_serra_solare.fattore_solare_serra_ext.U_vetro.ToString + vbCrLf)
                f.Write(_dati_serra_solare.fattore_solare_serra_ext.Valore.ToString + vbCrLf)
            End If

            ' Impianto acs
            f.Write(_impianto_acs.id.ToString + vbCrLf)
            f.Write(_impianto_acs.sc1_tipo_impianto + vbCrLf)
            f.Write(_impianto_acs.sc1_versione + vbCrLf)
            f.Write(_impianto_acs.sc1_rendimento_sistema_generazione.ToString + vbCrLf)
            f.Write(_impianto_acs.sc1t_solare_termico.ToString + vbCrLf)
            f.Write(_impianto_acs.sc1t_tipo_collettore + vbCrLf)
            f.Write(_impianto_acs.sc1t_inclinazione_orientamento + vbCrLf)
            f.Write(_impianto_acs.sc1t_superficie_captante.ToString + vbCrLf)
            f.Write(_impianto_acs.sc1t_efficienza.ToString + vbCrLf)
            f.Write(_impianto_acs.sc2_potenza_ausiliari.ToString + vbCrLf)
            f.Write(_impianto_acs.sc2_rendimento_sistema_erogazione.ToString + vbCrLf)
            f.Write(_impianto_acs.sc3_tipologia_sistema + vbCrLf)
            f.Write(_impianto_acs.sc3_tipo_distribuzione + vbCrLf)
            f.Write(_impianto_acs.sc3_potenza_ausiliari.ToString + vbCrLf)
            f.Write(_impianto_acs.sc3_rendimento_distribuzione.ToString + vbCrLf)
            ' sc4_volume_accumulo is added with + directly, without ToString. It therefore appears
            ' exactly as it converts in a string concatenation, like the other text-valued sc
            ' fields.
            f.Write(_impianto_acs.sc4_volume_accumulo + vbCrLf)
            f.Write(_impianto_acs.sc4_potenza_ausiliari.ToString + vbCrLf)
            f.Write(_impianto_acs.sc5_rete_elettrica.ToString + vbCrLf)
            f.Write(_impianto_acs.sc5fv_fotovoltaico.ToString + vbCrLf)
            f.Write(_impianto_acs.sc5fv_tipo_celle + vbCrLf)
            f.Write(_impianto_acs.sc5fv_inclinazione_orientamento + vbCrLf)
            ' sc5fv_superficie_captante is converted with CStr, whereas the solar-thermal surface
            ' a few lines up uses ToString. Either way it takes one line.
            f.Write(CStr(_impianto_acs.sc5fv_superficie_captante) + vbCrLf)
            f.Write(_impianto_acs.sc5fv_efficienza.ToString + vbCrLf)
            ' combustibile_acs is the last hot-water line. The heating block starts on the next
            ' line with no separator, so the reader's line count alone marks the boundary.
            f.Write(_impianto_acs.combustibile_acs.ToString + vbCrLf)

            ' impianto riscaldamento
            f.Write(_impianto_riscaldamento.id.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.utilizzo + vbCrLf)
            f.Write(_impianto_riscaldamento.impianto_riscaldamento.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.altezza.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.numero_piani.ToString + vbCrLf)
            ' The sc1_1 generator fields mix free text (type, year, age, chimney height,
            ' installation) with numeric powers and losses. The text ones are concatenated as they
            ' are, and the numeric ones go through ToString.
            f.Write(_impianto_riscaldamento.sc1_1_tipo_impianto + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_anno_installazione + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_età_generatore + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_tipo_generatore + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_altezza_camino + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_installazione_generatore + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_potenza_termica_nominale_focolare_generatore.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_potenza_totale_nominale_bruciatori.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_potenza_totale_nominale_pompe.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_perdite_attraverso_mantello.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_perdite_camino_bruciatore_spento.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_1_perdita_termica_nominale_camino_bruciatore_acceso.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_3_tipo_generatore.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_3_coefficiente_prestazione_medio_mensile.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_3_coefficiente_effetto_utile_temp_est_nominale.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_3_temperatura_esterna_nominale.ToString + vbCrLf)
            ' The three heat-pump source fields, air-water, ground-water and water-water, are
            ' written in this order. Each is converted with ToString, so their form depends on
            ' each field's type.
            f.Write(_impianto_riscaldamento.sc1_3_aria_acqua.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_3_terra_acqua.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_3_acqua_acqua.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_4_a_legna.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_4_a_pellets.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc1_5_rendimento_generazione_medio_mensile.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc2_1_efficienza_recuperatore_calore.ToString + vbCrLf)
            ' The nine emitter-type lines from sc3_1_radiatori_parete_esterna_isolata to
            ' sc3_1_pannelli_parete come before the emitter auxiliaries power and efficiency.
            f.Write(_impianto_riscaldamento.sc3_1_radiatori_parete_esterna_isolata.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_radiatori_parete_interna.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_ventilconvettori.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_termoconvettori.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_bocchette_sistemi_aria_calda.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_pannelli_isolati_annegati_pavimento.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_pannelli_annegati_pavimento.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_pannelli_annegati_soffitto.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_pannelli_parete.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_potenza_ausiliari.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc3_1_rendimento_terminali_erogazione.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc4_1_tipo_distribuzione + vbCrLf)
            f.Write(_impianto_riscaldamento.sc4_1_potenza_ausiliari.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc4_1_rendimento_distribuzione.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc5_1_valore_accumulo + vbCrLf)
            f.Write(_impianto_riscaldamento.sc5_1_potenza_ausiliari.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.sc6_1_sistema_regolazione + vbCrLf)
            f.Write(_impianto_riscaldamento.sc6_1_tipologia + vbCrLf)
            f.Write(_impianto_riscaldamento.sc6_1_rendimento_sistema_controllo.ToString + vbCrLf)
            ' combustibile is followed by eleven more emitter or generator lines, up to
            ' pannelli_pavimento_isolati. Those eleven close the data part of the file.
            f.Write(_impianto_riscaldamento.combustibile.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.gen_aria_calda_singolo_basamento_non_canalizzato.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.gen_aria_calda_canalizzato.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.gen_aria_calda_singolo_pensile.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.aerotermi_acqua_pensili.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.aerotermi_acqua_parete.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.generatore_aria_calda_singolo_pensile_condensazione.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.strisce_radianti_acqua_vapore.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.strisce_radianti_fuoco_dirett.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.riscaldatore_infrarossi.ToString + vbCrLf)
            f.Write(_impianto_riscaldamento.pannelli_annegati_pavimento.ToString + vbCrLf)
            ' This is the last data line before the checksum. For example, a building with one
            ' renovation, no other list entries and no sunspace gives 45 + 3 + 1 + 1 + 1 + 24 + 59
            ' = 134 data lines before it.
            f.Write(_impianto_riscaldamento.pannelli_pavimento_isolati.ToString + vbCrLf)

            'CRC finale
            f.WriteCRC()
            ' Reached only after the checksum has been written, so a True result means the file
            ' ends with it.
            f.Close()
            ' The method returns True only on this path, after every block, the checksum and Close
            ' have all run without an exception.
            Return True
        Catch ex As Exception
            ' Any failure ends the export here with False, including a nested object such as
            ' _datiamministrativi or an element's AmbienteCircostante being Nothing. The exception
            ' is discarded, so the caller gets no cause. Lines already written are not removed
            ' here.
            If f IsNot Nothing Then f.Close()
            ' The same False is returned whether opening the file failed or a later write or
            ' property access failed. The caller cannot tell these cases apart from the result
            ' alone.
            Return False
        End Try
    End Function


End Class
