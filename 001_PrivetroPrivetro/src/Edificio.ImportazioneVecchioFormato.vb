' Loads a building from the old flat format into this object's fields and collections. The format
' is an ArrayList in which each entry carries one value at its index 0. A single cursor, cont,
' walks the list in a fixed order: header slots, then four counted groups (renovations, opaque
' envelopes, transparent envelopes and heated rooms), then an optional solar greenhouse block and
' two system blocks. Each position after the header depends on counts read earlier, so no read can
' be moved without shifting every later value. The result is True when every read succeeds and
' False on any exception.
Partial Public Class Edificio

    ''' <summary>
    ''' Slots 0 and 7 are never read. With every count at zero and no greenhouse block, the last
    ''' slot read is 131, so the list needs at least 132 entries. The greenhouse block adds 68
    ''' slots. Each opaque record adds 35, each transparent record 62, each room 13 and each
    ''' renovation 2.
    ''' </summary>
    Private Function ImportaOld(ByVal data As ArrayList) As Boolean
        Try

            ' o is only the loop counter, and all four loops reuse it. Positions are tracked by
            ' cont alone.
            Dim o As Int32
            Dim numRistrutturazioni, numOpachi, numTrasparenti, numAmbienti As Int32
            Dim NuovoInvolucro As Involucro_opaco
            Dim NuovoInvolucroT As Involucro_trasparente
            Dim AmbRisc As Ambiente_riscaldato

            ' Each value is read as data(i)(0), a late-bound index into the entry, so every entry
            ' must itself be indexable. Slots 1 to 6 map one-to-one onto the header fields.
            _descrizione = data(1)(0)
            _regione = data(2)(0)
            _provincia = data(3)(0)
            _comune = data(4)(0)
            _dataemissione = data(5)(0)
            ' The value stored here is tested later to decide whether the greenhouse block is
            ' present. It therefore also controls where the hot water and heating blocks start.
            _serrasolare = data(6)(0)

            ' Slot 7 is skipped, and the administrative data fills slots 8 to 23 in this order.
            _datiamministrativi.Certificatore = data(8)(0)
            _datiamministrativi.Costruttore = data(9)(0)
            _datiamministrativi.Direttore_lavori = data(10)(0)
            _datiamministrativi.Foglio = data(11)(0)
            _datiamministrativi.Indirizzo = data(12)(0)
            _datiamministrativi.Intestatario = data(13)(0)
            _datiamministrativi.Note = data(14)(0)
            _datiamministrativi.Num_albo = data(15)(0)
            _datiamministrativi.Oggetto_intervento = data(16)(0)
            _datiamministrativi.Parcella = data(17)(0)
            _datiamministrativi.Progettista = data(18)(0)
            _datiamministrativi.Protocollo_anno = data(19)(0)
            _datiamministrativi.Protocollo_istat = data(20)(0)
            _datiamministrativi.Protocollo_progr = data(21)(0)
            _datiamministrativi.Subalterno = data(22)(0)
            _datiamministrativi.Tipologia_intervento = data(23)(0)

            ' From here on, positions are written as offsets from cont rather than as fixed
            ' numbers. This starts with the year range at 24 and 25.
            Dim cont As Integer = 24
            _rangeanni.Id = data(cont)(0)
            _rangeanni.Descrizione = data(cont + 1)(0)
            _destinazione_uso.Id = data(cont + 2)(0)
            ' Replace turns every dot in the stored text into a comma before the value is
            ' assigned. Decimal values therefore reach the properties in comma-decimal form.
            _destinazione_uso.Affollamento_ns = Replace(CStr(data(cont + 3)(0)), ".", ",")
            _destinazione_uso.Apporti_interni = Replace(CStr(data(cont + 4)(0)), ".", ",")
            _destinazione_uso.Codice = data(cont + 5)(0)
            ' This description also goes through Replace, so any dot in the text becomes a comma
            ' as well.
            _destinazione_uso.Descrizione = Replace(CStr(data(cont + 6)(0)), ".", ",")
            _destinazione_uso.Occupazione_foc = Replace(CStr(data(cont + 7)(0)), ".", ",")
            _destinazione_uso.Portata_aria_vop = Replace(CStr(data(cont + 8)(0)), ".", ",")
            _struttura.Id = data(cont + 9)(0)
            _struttura.Descrizione = data(cont + 10)(0)
            ' Adding 10 leaves cont at 34, the slot of the structure description just read. The
            ' context block therefore starts at cont + 1, which is 35.
            cont += 10

            ' The context occupies slots 35 to 44: an id, a description, and eight values for the
            ' compass directions, each converted to comma decimals.
            _contesto.Id = data(cont + 1)(0)
            _contesto.Descrizione = data(cont + 2)(0)
            _contesto.E = Replace(CStr(data(cont + 3)(0)), ".", ",")
            _contesto.N = Replace(CStr(data(cont + 4)(0)), ".", ",")
            _contesto.NE = Replace(CStr(data(cont + 5)(0)), ".", ",")
            _contesto.NO = Replace(CStr(data(cont + 6)(0)), ".", ",")
            _contesto.O = Replace(CStr(data(cont + 7)(0)), ".", ",")
            _contesto.S = Replace(CStr(data(cont + 8)(0)), ".", ",")
            _contesto.SE = Replace(CStr(data(cont + 9)(0)), ".", ",")
            _contesto.SO = Replace(CStr(data(cont + 10)(0)), ".", ",")

            ' Adding 11 moves cont from 34 to 45, the slot holding the number of renovations.
            cont += 11

            ' CInt throws on text that is not numeric. The handler then turns that into a False
            ' result.
            numRistrutturazioni = CInt(data(cont)(0))
            ' The collection is reset before any Aggiungi call, so the records read below are the
            ' only ones added by this import.
            _ristrutturazioni.Svuota()
            ' Each renovation takes two consecutive slots: an integer, then a text. With a count
            ' of 2 at slot 45, the pairs are 46/47 and 48/49, and cont ends at 49. With a count of
            ' 0 the loop body never runs and cont stays at 45.
            For o = 0 To numRistrutturazioni - 1
                _ristrutturazioni.Aggiungi(CInt(data(cont + 1)(0)), CStr(data(cont + 2)(0)))
                cont += 2
            Next
            ' Stepping one past the last pair lands on the opaque count. That is slot 50 in the
            ' two-renovation example, or 46 when there are none.
            cont += 1

            numOpachi = CInt(data(cont)(0))
            _involucri_opachi.Svuota()
            ' Each opaque record spans 35 slots, cont + 1 to cont + 35, and the first of them is
            ' never read. For example, with the count at slot 50, the first record covers 51 to 85
            ' and its reads start at 52. The second record covers 86 to 120.
            For o = 0 To numOpachi - 1
                ' A new instance is created for each record, so each object passed to Aggiungi is
                ' a separate one.
                NuovoInvolucro = New Involucro_opaco

                NuovoInvolucro.a = Replace(CStr(data(2 + cont)(0)), ".", ",")
                NuovoInvolucro.Assorbimento = Replace(CStr(data(3 + cont)(0)), ".", ",")
                NuovoInvolucro.Codice = data(4 + cont)(0)
                NuovoInvolucro.Descrizione = data(5 + cont)(0)
                NuovoInvolucro.Esposizione = data(6 + cont)(0)
                NuovoInvolucro.Fer = Replace(CStr(data(7 + cont)(0)), ".", ",")
                NuovoInvolucro.Fo = Replace(CStr(data(8 + cont)(0)), ".", ",")
                NuovoInvolucro.Ft = Replace(CStr(data(9 + cont)(0)), ".", ",")
                NuovoInvolucro.Ht = Replace(CStr(data(10 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Gen = Replace(CStr(data(11 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Feb = Replace(CStr(data(12 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Mar = Replace(CStr(data(13 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Apr = Replace(CStr(data(14 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Mag = Replace(CStr(data(15 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Giu = Replace(CStr(data(16 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Lug = Replace(CStr(data(17 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Ago = Replace(CStr(data(18 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Set = Replace(CStr(data(19 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Ott = Replace(CStr(data(20 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Nov = Replace(CStr(data(21 + cont)(0)), ".", ",")
                NuovoInvolucro.Psol_Dic = Replace(CStr(data(22 + cont)(0)), ".", ",")
                NuovoInvolucro.Superficie = Replace(CStr(data(23 + cont)(0)), ".", ",")
                NuovoInvolucro.U = Replace(CStr(data(24 + cont)(0)), ".", ",")
                ' The nested members are written through directly, so a fresh Involucro_opaco must
                ' already hold these objects. If one is missing, the exception handler makes the
                ' import return False.
                NuovoInvolucro.AmbienteCircostante.Id = data(25 + cont)(0)
                NuovoInvolucro.AmbienteCircostante.Descrizione = data(26 + cont)(0)
                NuovoInvolucro.AmbienteCircostante.Ft = Replace(CStr(data(27 + cont)(0)), ".", ",")
                NuovoInvolucro.Tipologia.Id = data(28 + cont)(0)
                NuovoInvolucro.Tipologia.Descrizione = data(29 + cont)(0)
                NuovoInvolucro.Tipologia.Tramittanza = Replace(CStr(data(30 + cont)(0)), ".", ",")
                NuovoInvolucro.TipoComponente.Id = data(31 + cont)(0)
                NuovoInvolucro.TipoComponente.Descrizione = data(32 + cont)(0)
                NuovoInvolucro.DescrizioneParete.Id = data(33 + cont)(0)
                NuovoInvolucro.DescrizioneParete.Descrizione = data(34 + cont)(0)
                NuovoInvolucro.DescrizioneParete.Fpt = Replace(CStr(data(35 + cont)(0)), ".", ",")

                ' Adding 35 leaves cont on the record's last slot. The next record's unread first
                ' slot is then cont + 1 again.
                cont += 35
                _involucri_opachi.Aggiungi(NuovoInvolucro)
            Next
            ' This step moves from the last opaque slot, or from the count itself when there are
            ' none, to the transparent count.
            cont += 1

            numTrasparenti = CInt(data(cont)(0))
            _involucri_trasparenti.Svuota()
            ' Each transparent record spans 62 slots. cont + 1 is skipped and cont + 2 to cont +
            ' 62 are read. The decrement below keeps these reads contiguous even though the
            ' written offsets reach 63.
            For o = 0 To numTrasparenti - 1
                NuovoInvolucroT = New Involucro_trasparente

                NuovoInvolucroT.Descrizione = data(2 + cont)(0)
                NuovoInvolucroT.Dist_orizz = Replace(CStr(data(3 + cont)(0)), ".", ",")
                NuovoInvolucroT.Dist_vert = Replace(CStr(data(4 + cont)(0)), ".", ",")
                NuovoInvolucroT.Esposizione = data(5 + cont)(0)
                NuovoInvolucroT.Fattore_riduzione = Replace(CStr(data(6 + cont)(0)), ".", ",")
                NuovoInvolucroT.Ff = Replace(CStr(data(7 + cont)(0)), ".", ",")
                NuovoInvolucroT.Fo = Replace(CStr(data(8 + cont)(0)), ".", ",")
                NuovoInvolucroT.Ht_cassonetto = Replace(CStr(data(9 + cont)(0)), ".", ",")
                NuovoInvolucroT.Ht_serramento = Replace(CStr(data(10 + cont)(0)), ".", ",")
                NuovoInvolucroT.Lg = Replace(CStr(data(11 + cont)(0)), ".", ",")
                NuovoInvolucroT.Ostruzioni = Replace(CStr(data(12 + cont)(0)), ".", ",")
                NuovoInvolucroT.Perimetro_vetro = Replace(CStr(data(13 + cont)(0)), ".", ",")
                NuovoInvolucroT.Prof_orizz = Replace(CStr(data(14 + cont)(0)), ".", ",")
                NuovoInvolucroT.Prof_vert = Replace(CStr(data(15 + cont)(0)), ".", ",")
                NuovoInvolucroT.PSIg = Replace(CStr(data(16 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_gen_E = Replace(CStr(data(17 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_feb_E = Replace(CStr(data(18 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_mar_E = Replace(CStr(data(19 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_apr_E = Replace(CStr(data(20 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_mag_E = Replace(CStr(data(21 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_giu_E = Replace(CStr(data(22 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_lug_E = Replace(CStr(data(23 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_ago_E = Replace(CStr(data(24 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_set_E = Replace(CStr(data(25 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_ott_E = Replace(CStr(data(26 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_nov_E = Replace(CStr(data(27 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_dic_E = Replace(CStr(data(28 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_gen_I = Replace(CStr(data(29 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_feb_I = Replace(CStr(data(30 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_mar_I = Replace(CStr(data(31 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_apr_I = Replace(CStr(data(32 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_mag_I = Replace(CStr(data(33 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_giu_I = Replace(CStr(data(34 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_lug_I = Replace(CStr(data(35 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_ago_I = Replace(CStr(data(36 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_set_I = Replace(CStr(data(37 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_ott_I = Replace(CStr(data(38 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_nov_I = Replace(CStr(data(39 + cont)(0)), ".", ",")
                NuovoInvolucroT.Psolare_Tr_dic_I = Replace(CStr(data(40 + cont)(0)), ".", ",")

                ' After the decrement, offsets 42 to 63 address what were cont + 41 to cont + 62.
                ' The frame and glass values therefore follow the last monthly value at cont + 40
                ' with no gap.
                cont -= 1

                NuovoInvolucroT.Superficie_telaio = Replace(CStr(data(42 + cont)(0)), ".", ",")
                NuovoInvolucroT.Superficie_vetro = Replace(CStr(data(43 + cont)(0)), ".", ",")
                NuovoInvolucroT.SuperficieCassonetti = Replace(CStr(data(44 + cont)(0)), ".", ",")
                NuovoInvolucroT.U_cassonetto = Replace(CStr(data(45 + cont)(0)), ".", ",")
                NuovoInvolucroT.Uf = Replace(CStr(data(46 + cont)(0)), ".", ",")
                NuovoInvolucroT.Ug = Replace(CStr(data(47 + cont)(0)), ".", ",")
                NuovoInvolucroT.Uw = Replace(CStr(data(48 + cont)(0)), ".", ",")
                NuovoInvolucroT.AmbienteCircostante.Id = data(49 + cont)(0)
                NuovoInvolucroT.AmbienteCircostante.Descrizione = data(50 + cont)(0)
                NuovoInvolucroT.AmbienteCircostante.Ft = Replace(CStr(data(51 + cont)(0)), ".", ",")
                NuovoInvolucroT.FattoreSolare.Id = data(52 + cont)(0)
                NuovoInvolucroT.FattoreSolare.Tipo_vetratura = data(53 + cont)(0)
                NuovoInvolucroT.FattoreSolare.U_vetro = Replace(CStr(data(54 + cont)(0)), ".", ",")
                NuovoInvolucroT.FattoreSolare.Valore = Replace(CStr(data(55 + cont)(0)), ".", ",")
                NuovoInvolucroT.Telaio.Id = data(56 + cont)(0)
                NuovoInvolucroT.Telaio.Descrizione = data(57 + cont)(0)
                NuovoInvolucroT.Telaio.U = Replace(CStr(data(58 + cont)(0)), ".", ",")
                NuovoInvolucroT.Tipologia.Id = data(59 + cont)(0)
                NuovoInvolucroT.Tipologia.Descrizione = data(60 + cont)(0)
                NuovoInvolucroT.Tipologia.Tramittanza = Replace(CStr(data(61 + cont)(0)), ".", ",")


                NuovoInvolucroT.TipoComponente.Id = data(62 + cont)(0)
                NuovoInvolucroT.TipoComponente.Descrizione = data(63 + cont)(0)

                ' Adding 63 to the decremented cursor is a net advance of 62. For example, with
                ' the count at slot 120, the first record reads 122 to 182 and cont ends at 182.
                cont += 63
                _involucri_trasparenti.Aggiungi(NuovoInvolucroT)

            Next
            ' One step past the last transparent slot lands on the number of heated rooms.
            cont += 1

            numAmbienti = CInt(data(cont)(0))
            _ambienti_riscaldati.Svuota()
            ' Each room spans 13 slots. The first slot is skipped and cont + 2 to cont + 13 are
            ' read, following the same pattern as the envelope groups.
            For o = 0 To numAmbienti - 1
                AmbRisc = New Ambiente_riscaldato

                AmbRisc.SuperficieLorda = Replace(CStr(data(2 + cont)(0)), ".", ",")
                AmbRisc.SuperficieNetta = Replace(CStr(data(3 + cont)(0)), ".", ",")
                AmbRisc.VolumeLordo = Replace(CStr(data(4 + cont)(0)), ".", ",")
                AmbRisc.VolumeNetto = Replace(CStr(data(5 + cont)(0)), ".", ",")
                ' These two values are assigned without the dot-to-comma Replace, unlike the
                ' neighbouring measures.
                AmbRisc.NumeroServizi = data(6 + cont)(0)
                AmbRisc.Ventilazione_meccanica = data(7 + cont)(0)
                AmbRisc.Ricambi = Replace(CStr(data(8 + cont)(0)), ".", ",")
                AmbRisc.Ns = Replace(CStr(data(9 + cont)(0)), ".", ",")
                AmbRisc.Q1w = Replace(CStr(data(10 + cont)(0)), ".", ",")
                AmbRisc.CapacitaTermica.Id = data(11 + cont)(0)
                AmbRisc.CapacitaTermica.Descrizione = data(12 + cont)(0)
                AmbRisc.CapacitaTermica.Valore = Replace(CStr(data(13 + cont)(0)), ".", ",")

                ' Adding 13 leaves cont on the room's last slot. After the loop, that is the final
                ' slot of the last room, or the count when there are none.
                cont += 13

                _ambienti_riscaldati.Aggiungi(AmbRisc)
            Next
            ' When the flag from slot 6 is set, a block of 68 slots follows directly after the
            ' rooms. When it is not set, nothing is read here and the hot water block begins right
            ' away.
            If _serrasolare Then
                ' Unlike the counted groups, this block has no skipped lead slot. Its first value
                ' is read at cont, one past the last room slot.
                cont += 1
                ' A new greenhouse object is made only when the flag is set. Otherwise the
                ' existing _dati_serra_solare is left as it was.
                _dati_serra_solare = New Dati_serra_solare
                _dati_serra_solare.id = data(cont)(0)
                _dati_serra_solare.U_opaco_risc_serra = Replace(CStr(data(cont + 1)(0)), ".", ",")
                _dati_serra_solare.Sup_opaco_risc_serra = Replace(CStr(data(cont + 2)(0)), ".", ",")
                _dati_serra_solare.Esposizione_opaco_risc_serra = data(cont + 3)(0)
                _dati_serra_solare.Gradazione_risc_serra = data(cont + 4)(0)
                _dati_serra_solare.SupW_tot_risc_serra = Replace(CStr(data(cont + 5)(0)), ".", ",")
                _dati_serra_solare.Perimetro_vetro_risc_serra = Replace(CStr(data(cont + 6)(0)), ".", ",")
                _dati_serra_solare.Sf_tr_risc_serra = Replace(CStr(data(cont + 7)(0)), ".", ",")
                _dati_serra_solare.Sg_tr_risc_serra = Replace(CStr(data(cont + 8)(0)), ".", ",")
                _dati_serra_solare.g_tr_risc_serra = Replace(CStr(data(cont + 9)(0)), ".", ",")
                _dati_serra_solare.PSI_tr_risc_serra = Replace(CStr(data(cont + 10)(0)), ".", ",")
                _dati_serra_solare.Uw_serra_ext = Replace(CStr(data(cont + 11)(0)), ".", ",")
                _dati_serra_solare.U_opaco_serra_ext = Replace(CStr(data(cont + 12)(0)), ".", ",")
                _dati_serra_solare.Sup_serra_ext_1 = Replace(CStr(data(cont + 13)(0)), ".", ",")
                _dati_serra_solare.esposizione_1 = data(cont + 14)(0)
                _dati_serra_solare.Sup_serra_ext_2 = Replace(CStr(data(cont + 15)(0)), ".", ",")
                _dati_serra_solare.esposizione_2 = data(cont + 16)(0)
                _dati_serra_solare.Sup_serra_ext_3 = Replace(CStr(data(cont + 17)(0)), ".", ",")
                _dati_serra_solare.esposizione_3 = data(cont + 18)(0)
                _dati_serra_solare.gradazione_finitura_serra_ext = data(cont + 19)(0)
                _dati_serra_solare.SupW_tot_serra_ext = Replace(CStr(data(cont + 20)(0)), ".", ",")
                _dati_serra_solare.Perimetro_vetri_serra_ext = Replace(CStr(data(cont + 21)(0)), ".", ",")
                _dati_serra_solare.Sf_tr_serra_ext = Replace(CStr(data(cont + 22)(0)), ".", ",")
                _dati_serra_solare.Sg_tr_serra_ext = Replace(CStr(data(cont + 23)(0)), ".", ",")
                _dati_serra_solare.g_tr_serra_ext = Replace(CStr(data(cont + 24)(0)), ".", ",")
                _dati_serra_solare.PSI_tr_serra_ext = Replace(CStr(data(cont + 25)(0)), ".", ",")
                _dati_serra_solare.Uw_tr_serra_ext = Replace(CStr(data(cont + 26)(0)), ".", ",")
                _dati_serra_solare.PsEs1_serra = Replace(CStr(data(cont + 27)(0)), ".", ",")
                _dati_serra_solare.PsEs2_serra = Replace(CStr(data(cont + 28)(0)), ".", ",")
                _dati_serra_solare.PsEs3_serra = Replace(CStr(data(cont + 29)(0)), ".", ",")
                _dati_serra_solare.PsEs4_serra = Replace(CStr(data(cont + 30)(0)), ".", ",")
                _dati_serra_solare.PsEs5_serra = Replace(CStr(data(cont + 31)(0)), ".", ",")
                _dati_serra_solare.PsEs6_serra = Replace(CStr(data(cont + 32)(0)), ".", ",")
                _dati_serra_solare.PsEs7_serra = Replace(CStr(data(cont + 33)(0)), ".", ",")
                _dati_serra_solare.PsEs8_serra = Replace(CStr(data(cont + 34)(0)), ".", ",")
                _dati_serra_solare.PsEs9_serra = Replace(CStr(data(cont + 35)(0)), ".", ",")
                _dati_serra_solare.PsEs10_serra = Replace(CStr(data(cont + 36)(0)), ".", ",")
                _dati_serra_solare.PsEs11_serra = Replace(CStr(data(cont + 37)(0)), ".", ",")
                _dati_serra_solare.PsEs12_serra = Replace(CStr(data(cont + 38)(0)), ".", ",")
                _dati_serra_solare.Pss1_serra = Replace(CStr(data(cont + 39)(0)), ".", ",")
                _dati_serra_solare.Pss2_serra = Replace(CStr(data(cont + 40)(0)), ".", ",")
                _dati_serra_solare.Pss3_serra = Replace(CStr(data(cont + 41)(0)), ".", ",")
                _dati_serra_solare.Pss4_serra = Replace(CStr(data(cont + 42)(0)), ".", ",")
                _dati_serra_solare.Pss5_serra = Replace(CStr(data(cont + 43)(0)), ".", ",")
                _dati_serra_solare.Pss6_serra = Replace(CStr(data(cont + 44)(0)), ".", ",")
                _dati_serra_solare.Pss7_serra = Replace(CStr(data(cont + 45)(0)), ".", ",")
                _dati_serra_solare.Pss8_serra = Replace(CStr(data(cont + 46)(0)), ".", ",")
                _dati_serra_solare.Pss9_serra = Replace(CStr(data(cont + 47)(0)), ".", ",")
                _dati_serra_solare.Pss10_serra = Replace(CStr(data(cont + 48)(0)), ".", ",")
                _dati_serra_solare.Pss11_serra = Replace(CStr(data(cont + 49)(0)), ".", ",")
                _dati_serra_solare.Pss12_serra = Replace(CStr(data(cont + 50)(0)), ".", ",")
                _dati_serra_solare.Superficie_serr1 = Replace(CStr(data(cont + 51)(0)), ".", ",")
                _dati_serra_solare.Superficie_serr2 = Replace(CStr(data(cont + 52)(0)), ".", ",")
                _dati_serra_solare.Hts = Replace(CStr(data(cont + 53)(0)), ".", ",")

                ' Subtracting 14 makes offsets 68 to 81 address what were cont + 54 to cont + 67.
                ' The frame and solar factor values therefore follow Hts at cont + 53 with no gap.
                cont -= 14

                ' The nested frame and solar factor objects are written through directly, so the
                ' new Dati_serra_solare must already hold them.
                _dati_serra_solare.telaio_risc_serra.Id = data(cont + 68)(0)
                _dati_serra_solare.telaio_risc_serra.Descrizione = data(cont + 69)(0)
                _dati_serra_solare.telaio_risc_serra.U = Replace(CStr(data(cont + 70)(0)), ".", ",")
                _dati_serra_solare.fattore_solare_risc_serra.Id = data(cont + 71)(0)
                _dati_serra_solare.fattore_solare_risc_serra.Tipo_vetratura = data(cont + 72)(0)
                _dati_serra_solare.fattore_solare_risc_serra.U_vetro = Replace(CStr(data(cont + 73)(0)), ".", ",")
                _dati_serra_solare.fattore_solare_risc_serra.Valore = Replace(CStr(data(cont + 74)(0)), ".", ",")
                _dati_serra_solare.telaio_serra_ext.Id = data(cont + 75)(0)
                _dati_serra_solare.telaio_serra_ext.Descrizione = data(cont + 76)(0)
                _dati_serra_solare.telaio_serra_ext.U = Replace(CStr(data(cont + 77)(0)), ".", ",")
                _dati_serra_solare.fattore_solare_serra_ext.Id = data(cont + 78)(0)
                _dati_serra_solare.fattore_solare_serra_ext.Tipo_vetratura = data(cont + 79)(0)
                _dati_serra_solare.fattore_solare_serra_ext.U_vetro = Replace(CStr(data(cont + 80)(0)), ".", ",")
                _dati_serra_solare.fattore_solare_serra_ext.Valore = Replace(CStr(data(cont + 81)(0)), ".", ",")

                ' Adding 82 to the lowered cursor is a net advance of 68. For example, with the
                ' block starting at 300, the reads end at 367, cont drops to 286 and then rises to
                ' 368, where the hot water block starts.
                cont += 82
            Else
                ' With no greenhouse block, this single step moves from the last room slot to the
                ' first hot water slot. That is the same place the block above would have
                ' occupied.
                cont += 1
            End If

            ' The hot water block is 24 consecutive slots, cont to cont + 23, with no skipped lead
            ' slot.
            _impianto_acs.id = data(cont)(0)
            _impianto_acs.sc1_tipo_impianto = data(cont + 1)(0)
            _impianto_acs.sc1_versione = data(cont + 2)(0)
            _impianto_acs.sc1_rendimento_sistema_generazione = Replace(CStr(data(cont + 3)(0)), ".", ",")
            _impianto_acs.sc1t_solare_termico = Replace(CStr(data(cont + 4)(0)), ".", ",")
            _impianto_acs.sc1t_tipo_collettore = data(cont + 5)(0)
            _impianto_acs.sc1t_inclinazione_orientamento = data(cont + 6)(0)
            _impianto_acs.sc1t_superficie_captante = Replace(CStr(data(cont + 7)(0)), ".", ",")
            _impianto_acs.sc1t_efficienza = Replace(CStr(data(cont + 8)(0)), ".", ",")
            _impianto_acs.sc2_potenza_ausiliari = Replace(CStr(data(cont + 9)(0)), ".", ",")
            _impianto_acs.sc2_rendimento_sistema_erogazione = Replace(CStr(data(cont + 10)(0)), ".", ",")
            _impianto_acs.sc3_tipologia_sistema = data(cont + 11)(0)
            _impianto_acs.sc3_tipo_distribuzione = data(cont + 12)(0)
            _impianto_acs.sc3_potenza_ausiliari = Replace(CStr(data(cont + 13)(0)), ".", ",")
            _impianto_acs.sc3_rendimento_distribuzione = Replace(CStr(data(cont + 14)(0)), ".", ",")
            ' The storage volume is copied without Replace, so any dot in it stays a dot.
            _impianto_acs.sc4_volume_accumulo = data(cont + 15)(0)
            _impianto_acs.sc4_potenza_ausiliari = Replace(CStr(data(cont + 16)(0)), ".", ",")
            _impianto_acs.sc5_rete_elettrica = Replace(CStr(data(cont + 17)(0)), ".", ",")
            _impianto_acs.sc5fv_fotovoltaico = Replace(CStr(data(cont + 18)(0)), ".", ",")
            _impianto_acs.sc5fv_tipo_celle = data(cont + 19)(0)
            _impianto_acs.sc5fv_inclinazione_orientamento = data(cont + 20)(0)
            _impianto_acs.sc5fv_superficie_captante = Replace(CStr(data(cont + 21)(0)), ".", ",")
            _impianto_acs.sc5fv_efficienza = Replace(CStr(data(cont + 22)(0)), ".", ",")
            _impianto_acs.combustibile_acs = Replace(CStr(data(cont + 23)(0)), ".", ",")

            ' Adding 24 moves cont to the first heating slot, directly after combustibile_acs.
            cont += 24

            ' The heating block is the last one and spans 59 slots, cont to cont + 58. cont is not
            ' advanced afterwards, so any entries beyond cont + 58 are ignored.
            _impianto_riscaldamento.id = data(cont)(0)
            _impianto_riscaldamento.utilizzo = data(cont + 1)(0)
            _impianto_riscaldamento.impianto_riscaldamento = Replace(CStr(data(cont + 2)(0)), ".", ",")
            _impianto_riscaldamento.altezza = Replace(CStr(data(cont + 3)(0)), ".", ",")
            _impianto_riscaldamento.numero_piani = data(cont + 4)(0)
            _impianto_riscaldamento.sc1_1_tipo_impianto = data(cont + 5)(0)
            _impianto_riscaldamento.sc1_1_anno_installazione = data(cont + 6)(0)
            _impianto_riscaldamento.sc1_1_età_generatore = data(cont + 7)(0)
            _impianto_riscaldamento.sc1_1_tipo_generatore = data(cont + 8)(0)
            _impianto_riscaldamento.sc1_1_altezza_camino = data(cont + 9)(0)
            _impianto_riscaldamento.sc1_1_installazione_generatore = data(cont + 10)(0)
            _impianto_riscaldamento.sc1_1_potenza_termica_nominale_focolare_generatore = Replace(CStr(data(cont + 11)(0)), ".", ",")
            _impianto_riscaldamento.sc1_1_potenza_totale_nominale_bruciatori = Replace(CStr(data(cont + 12)(0)), ".", ",")
            _impianto_riscaldamento.sc1_1_potenza_totale_nominale_pompe = Replace(CStr(data(cont + 13)(0)), ".", ",")
            _impianto_riscaldamento.sc1_1_perdite_attraverso_mantello = Replace(CStr(data(cont + 14)(0)), ".", ",")
            _impianto_riscaldamento.sc1_1_perdite_camino_bruciatore_spento = Replace(CStr(data(cont + 15)(0)), ".", ",")
            _impianto_riscaldamento.sc1_1_perdita_termica_nominale_camino_bruciatore_acceso = Replace(CStr(data(cont + 16)(0)), ".", ",")
            ' This generator type goes through Replace, while the generator type at cont + 8 is
            ' copied as is.
            _impianto_riscaldamento.sc1_3_tipo_generatore = Replace(CStr(data(cont + 17)(0)), ".", ",")
            _impianto_riscaldamento.sc1_3_coefficiente_prestazione_medio_mensile = Replace(CStr(data(cont + 18)(0)), ".", ",")
            _impianto_riscaldamento.sc1_3_coefficiente_effetto_utile_temp_est_nominale = Replace(CStr(data(cont + 19)(0)), ".", ",")
            _impianto_riscaldamento.sc1_3_temperatura_esterna_nominale = Replace(CStr(data(cont + 20)(0)), ".", ",")
            _impianto_riscaldamento.sc1_3_aria_acqua = Replace(CStr(data(cont + 21)(0)), ".", ",")
            _impianto_riscaldamento.sc1_3_terra_acqua = Replace(CStr(data(cont + 22)(0)), ".", ",")
            _impianto_riscaldamento.sc1_3_acqua_acqua = Replace(CStr(data(cont + 23)(0)), ".", ",")
            _impianto_riscaldamento.sc1_4_a_legna = Replace(CStr(data(cont + 24)(0)), ".", ",")
            _impianto_riscaldamento.sc1_4_a_pellets = Replace(CStr(data(cont + 25)(0)), ".", ",")
            _impianto_riscaldamento.sc1_5_rendimento_generazione_medio_mensile = Replace(CStr(data(cont + 26)(0)), ".", ",")
            _impianto_riscaldamento.sc2_1_efficienza_recuperatore_calore = Replace(CStr(data(cont + 27)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_radiatori_parete_esterna_isolata = Replace(CStr(data(cont + 28)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_radiatori_parete_interna = Replace(CStr(data(cont + 29)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_ventilconvettori = Replace(CStr(data(cont + 30)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_termoconvettori = Replace(CStr(data(cont + 31)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_bocchette_sistemi_aria_calda = Replace(CStr(data(cont + 32)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_pannelli_isolati_annegati_pavimento = Replace(CStr(data(cont + 33)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_pannelli_annegati_pavimento = Replace(CStr(data(cont + 34)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_pannelli_annegati_soffitto = Replace(CStr(data(cont + 35)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_pannelli_parete = Replace(CStr(data(cont + 36)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_potenza_ausiliari = Replace(CStr(data(cont + 37)(0)), ".", ",")
            _impianto_riscaldamento.sc3_1_rendimento_terminali_erogazione = Replace(CStr(data(cont + 38)(0)), ".", ",")
            ' The distribution type, storage value, regulation system and type are copied without
            ' Replace. The rendimento and potenza values around them are converted.
            _impianto_riscaldamento.sc4_1_tipo_distribuzione = data(cont + 39)(0)
            _impianto_riscaldamento.sc4_1_potenza_ausiliari = Replace(CStr(data(cont + 40)(0)), ".", ",")
            _impianto_riscaldamento.sc4_1_rendimento_distribuzione = Replace(CStr(data(cont + 41)(0)), ".", ",")
            _impianto_riscaldamento.sc5_1_valore_accumulo = data(cont + 42)(0)
            _impianto_riscaldamento.sc5_1_potenza_ausiliari = Replace(CStr(data(cont + 43)(0)), ".", ",")
            _impianto_riscaldamento.sc6_1_sistema_regolazione = data(cont + 44)(0)
            _impianto_riscaldamento.sc6_1_tipologia = data(cont + 45)(0)
            _impianto_riscaldamento.sc6_1_rendimento_sistema_controllo = Replace(CStr(data(cont + 46)(0)), ".", ",")
            _impianto_riscaldamento.combustibile = Replace(CStr(data(cont + 47)(0)), ".", ",")
            _impianto_riscaldamento.gen_aria_calda_singolo_basamento_non_canalizzato = Replace(CStr(data(cont + 48)(0)), ".", ",")
            _impianto_riscaldamento.gen_aria_calda_canalizzato = Replace(CStr(data(cont + 49)(0)), ".", ",")
            _impianto_riscaldamento.gen_aria_calda_singolo_pensile = Replace(CStr(data(cont + 50)(0)), ".", ",")
            _impianto_riscaldamento.aerotermi_acqua_pensili = Replace(CStr(data(cont + 51)(0)), ".", ",")
            _impianto_riscaldamento.aerotermi_acqua_parete = Replace(CStr(data(cont + 52)(0)), ".", ",")
            _impianto_riscaldamento.generatore_aria_calda_singolo_pensile_condensazione = Replace(CStr(data(cont + 53)(0)), ".", ",")
            _impianto_riscaldamento.strisce_radianti_acqua_vapore = Replace(CStr(data(cont + 54)(0)), ".", ",")
            _impianto_riscaldamento.strisce_radianti_fuoco_dirett = Replace(CStr(data(cont + 55)(0)), ".", ",")
            _impianto_riscaldamento.riscaldatore_infrarossi = Replace(CStr(data(cont + 56)(0)), ".", ",")
            _impianto_riscaldamento.pannelli_annegati_pavimento = Replace(CStr(data(cont + 57)(0)), ".", ",")
            _impianto_riscaldamento.pannelli_pavimento_isolati = Replace(CStr(data(cont + 58)(0)), ".", ",")

            ' Reaching this line means every slot above was read and assigned without an
            ' exception.
            Return True

        Catch ex As Exception
            ' Any exception ends the import here, whether from an index past the end, a failed
            ' CInt or a failed assignment. The exception itself is discarded. Fields and
            ' collections written before the failure keep their new, partly filled contents, and
            ' the caller only sees False.
            Return False
        End Try

    End Function

End Class
