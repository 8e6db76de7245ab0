-- privetro.mdb as SQLite: schema in the column order the loaders read, and the smallest reference data.
-- Run once by the ADODB stand-in when privetro.mdb is missing. UTF-8.
CREATE TABLE versione (version TEXT);
CREATE TABLE regioni (id INTEGER PRIMARY KEY, nome TEXT);
CREATE TABLE province (id INTEGER PRIMARY KEY, nome TEXT COLLATE NOCASE, id_regione INTEGER, zona_climatica TEXT,
  temp_m_ext DOUBLE, irradianza_m INTEGER, giorni_riscaldamento INTEGER, altezza_slm INTEGER, gradi_giorno INTEGER,
  temp_ext_prog INTEGER, latitudine DOUBLE, longitudine DOUBLE, zona_vento DOUBLE, velocita_m_vento DOUBLE,
  IrrO_Gen DOUBLE, IrrO_Feb DOUBLE, IrrO_Mar DOUBLE, IrrO_Apr DOUBLE, IrrO_Mag DOUBLE, IrrO_Giu DOUBLE,
  IrrO_Lug DOUBLE, IrrO_Ago DOUBLE, IrrO_Set DOUBLE, IrrO_Ott DOUBLE, IrrO_Nov DOUBLE, IrrO_Dic DOUBLE,
  IrrV_N_Gen DOUBLE, IrrV_N_Feb DOUBLE, IrrV_N_Mar DOUBLE, IrrV_N_Apr DOUBLE, IrrV_N_Mag DOUBLE, IrrV_N_Giu DOUBLE,
  IrrV_N_Lug DOUBLE, IrrV_N_Ago DOUBLE, IrrV_N_Set DOUBLE, IrrV_N_Ott DOUBLE, IrrV_N_Nov DOUBLE, IrrV_N_Dic DOUBLE,
  IrrV_NO_NE_Gen DOUBLE, IrrV_NO_NE_Feb DOUBLE, IrrV_NO_NE_Mar DOUBLE, IrrV_NO_NE_Apr DOUBLE, IrrV_NO_NE_Mag DOUBLE,
  IrrV_NO_NE_Giu DOUBLE, IrrV_NO_NE_Lug DOUBLE, IrrV_NO_NE_Ago DOUBLE, IrrV_NO_NE_Set DOUBLE, IrrV_NO_NE_Ott DOUBLE,
  IrrV_NO_NE_Nov DOUBLE, IrrV_NO_NE_Dic DOUBLE, IrrV_O_E_Gen DOUBLE, IrrV_O_E_Feb DOUBLE, IrrV_O_E_Mar DOUBLE,
  IrrV_O_E_Apr DOUBLE, IrrV_O_E_Mag DOUBLE, IrrV_O_E_Giu DOUBLE, IrrV_O_E_Lug DOUBLE, IrrV_O_E_Ago DOUBLE,
  IrrV_O_E_Set DOUBLE, IrrV_O_E_Ott DOUBLE, IrrV_O_E_Nov DOUBLE, IrrV_O_E_Dic DOUBLE, IrrV_SO_SE_Gen DOUBLE,
  IrrV_SO_SE_Feb DOUBLE, IrrV_SO_SE_Mar DOUBLE, IrrV_SO_SE_Apr DOUBLE, IrrV_SO_SE_Mag DOUBLE, IrrV_SO_SE_Giu DOUBLE,
  IrrV_SO_SE_Lug DOUBLE, IrrV_SO_SE_Ago DOUBLE, IrrV_SO_SE_Set DOUBLE, IrrV_SO_SE_Ott DOUBLE, IrrV_SO_SE_Nov DOUBLE,
  IrrV_SO_SE_Dic DOUBLE, IrrV_S_Gen DOUBLE, IrrV_S_Feb DOUBLE, IrrV_S_Mar DOUBLE, IrrV_S_Apr DOUBLE,
  IrrV_S_Mag DOUBLE, IrrV_S_Giu DOUBLE, IrrV_S_Lug DOUBLE, IrrV_S_Ago DOUBLE, IrrV_S_Set DOUBLE, IrrV_S_Ott DOUBLE,
  IrrV_S_Nov DOUBLE, IrrV_S_Dic DOUBLE, Z_temp_Gen DOUBLE, Z_temp_Feb DOUBLE, Z_temp_Mar DOUBLE, Z_temp_Apr DOUBLE,
  Z_temp_Mag DOUBLE, Z_temp_Giu DOUBLE, Z_temp_Lug DOUBLE, Z_temp_Ago DOUBLE, Z_temp_Set DOUBLE, Z_temp_Ott DOUBLE,
  Z_temp_Nov DOUBLE, Z_temp_Dic DOUBLE, num_riga_comuni INTEGER, gradiente_temp DOUBLE);
CREATE TABLE comuni (id INTEGER PRIMARY KEY, nome TEXT COLLATE NOCASE, id_provincia INTEGER, zona_climatica TEXT,
  gradi_giorno INTEGER, altitudine INTEGER);
CREATE TABLE contesti (id INTEGER PRIMARY KEY, descrizione TEXT, N DOUBLE, NE DOUBLE, E DOUBLE, SE DOUBLE, S DOUBLE,
  SO DOUBLE, O DOUBLE, "NO" DOUBLE);
CREATE TABLE range_anni (id INTEGER PRIMARY KEY, descrizione TEXT);
CREATE TABLE strutture (id INTEGER PRIMARY KEY, descrizione TEXT);
CREATE TABLE tipo_ristrutturazioni (id INTEGER PRIMARY KEY, descrizione TEXT);
CREATE TABLE destinazioni_uso (id INTEGER PRIMARY KEY, descrizione TEXT, codice TEXT, occupazione_foc INTEGER,
  portata_aria_vop DOUBLE, affollamento_ns DOUBLE, apporti_interni DOUBLE);
CREATE TABLE capacita_termiche (id INTEGER PRIMARY KEY, descrizione TEXT, valore DOUBLE);
CREATE TABLE ambienti_circostanti (id INTEGER PRIMARY KEY, descrizione TEXT, ft DOUBLE);
CREATE TABLE filtro_ambienti (id_ambiente_circostante INTEGER, id_tipo_componente INTEGER);
CREATE TABLE descrizione_pareti (id INTEGER PRIMARY KEY, descrizione TEXT, fpt DOUBLE);
CREATE TABLE tipo_componenti (id INTEGER PRIMARY KEY, descrizione TEXT);
CREATE TABLE tipologie (id INTEGER PRIMARY KEY, descrizione TEXT, trasmittanza DOUBLE, id_descrizione_parete INTEGER);
CREATE TABLE filtro_tipologie (id_tipologia INTEGER, id_range_anni INTEGER, id_struttura INTEGER,
  id_tipo_componenti INTEGER, id_tipo_ristrutturazione INTEGER);
CREATE TABLE telaio (id INTEGER PRIMARY KEY, descrizione TEXT, u DOUBLE);
CREATE TABLE fattori_solari (id INTEGER PRIMARY KEY, tipo_vetratura TEXT, valore DOUBLE, u_vetro DOUBLE);
CREATE TABLE aggetti_orizzontali (id INTEGER PRIMARY KEY, angolo TEXT, N DOUBLE, NE DOUBLE, E DOUBLE, SE DOUBLE,
  S DOUBLE, SO DOUBLE, O DOUBLE, "NO" DOUBLE);
CREATE TABLE aggetti_verticali (id INTEGER PRIMARY KEY, angolo TEXT, N DOUBLE, NE DOUBLE, E DOUBLE, SE DOUBLE,
  S DOUBLE, SO DOUBLE, O DOUBLE, "NO" DOUBLE);
CREATE TABLE raffrescamento (id INTEGER PRIMARY KEY, zona_climatica TEXT, gennaio INTEGER, febbraio INTEGER,
  marzo INTEGER, aprile INTEGER, maggio INTEGER, giugno INTEGER, luglio INTEGER, agosto INTEGER, settembre INTEGER,
  ottobre INTEGER, novembre INTEGER, dicembre INTEGER);
CREATE TABLE riscaldamento (id INTEGER PRIMARY KEY, zona_climatica TEXT, gennaio INTEGER, febbraio INTEGER,
  marzo INTEGER, aprile INTEGER, maggio INTEGER, giugno INTEGER, luglio INTEGER, agosto INTEGER, settembre INTEGER,
  ottobre INTEGER, novembre INTEGER, dicembre INTEGER);
CREATE TABLE Irr_Latitudine (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_Orizzontale (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_Sud_10 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_Sud_30 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_Sud_60 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_Sud_90 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_EO_10 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_EO_30 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_EO_60 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_EO_90 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_EO_lat (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_SE_SO_10 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_SE_SO_30 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_SE_SO_60 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_SE_SO_90 (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE Irr_SE_SO_lat (id INTEGER PRIMARY KEY, provincia TEXT, gennaio DOUBLE, febbraio DOUBLE, marzo DOUBLE,
  aprile DOUBLE, maggio DOUBLE, giugno DOUBLE, luglio DOUBLE, agosto DOUBLE, settembre DOUBLE, ottobre DOUBLE,
  novembre DOUBLE, dicembre DOUBLE);
CREATE TABLE edifici (id INTEGER PRIMARY KEY, descrizione TEXT, regione TEXT, provincia TEXT, comune TEXT,
  data_emissione TEXT, id_range_anni INTEGER, id_destinazione_uso INTEGER, id_struttura INTEGER, id_contesto INTEGER,
  serra_solare BOOLEAN, intervento1 INTEGER, intervento2 INTEGER, intervento3 INTEGER, intervento4 INTEGER,
  intervento5 INTEGER, intervento6 INTEGER, intervento7 INTEGER, intervento8 INTEGER);
CREATE TABLE impianti_acs (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER, sc1_tipo_impianto TEXT,
  sc1_versione TEXT, sc1_rendimento_sistema_generazione DOUBLE, sc1t_solare_termico INTEGER,
  sc1t_tipo_collettore TEXT, sc1t_inclinazione_orientamento TEXT, sc1t_superficie_captante DOUBLE,
  sc1t_efficienza DOUBLE, sc2_potenza_ausiliari DOUBLE, sc2_rendimento_sistema_erogazione DOUBLE,
  sc3_tipologia_sistema TEXT, sc3_tipo_distribuzione TEXT, sc3_potenza_ausiliari DOUBLE,
  sc3_rendimento_distribuzione DOUBLE, sc4_volume_accumulo TEXT, sc4_potenza_ausiliari DOUBLE,
  sc5_rete_elettrica INTEGER, sc5fv_fotovoltaico INTEGER, sc5fv_tipo_celle TEXT,
  sc5fv_inclinazione_orientamento TEXT, sc5fv_superficie_captante DOUBLE, sc5fv_efficienza DOUBLE,
  combustibile_acs INTEGER, Fr_ta DOUBLE, Fr_UL DOUBLE, a2 DOUBLE, personalizza_ST BOOLEAN, personalizza_FV BOOLEAN);
CREATE TABLE impianti_riscaldamento (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER, utilizzo TEXT,
  impianto_riscaldamento INTEGER, altezza DOUBLE, numero_piani INTEGER, sc1_1_tipo_impianto TEXT,
  sc1_1_anno_installazione TEXT, sc1_1_età_generatore TEXT, sc1_1_tipo_generatore TEXT, sc1_1_altezza_camino TEXT,
  sc1_1_installazione_generatore TEXT, sc1_1_potenza_termica_nominale_focolare_generatore DOUBLE,
  sc1_1_potenza_totale_nominale_bruciatori DOUBLE, sc1_1_potenza_totale_nominale_pompe DOUBLE,
  sc1_1_perdite_attraverso_mantello DOUBLE, sc1_1_perdite_camino_bruciatore_spento DOUBLE,
  sc1_1_perdita_termica_nominale_camino_bruciatore_acceso DOUBLE, sc1_3_tipo_generatore INTEGER,
  sc1_3_coefficiente_prestazione_medio_mensile DOUBLE, sc1_3_coefficiente_effetto_utile_temp_est_nominale DOUBLE,
  sc1_3_temperatura_esterna_nominale DOUBLE, sc1_3_aria_acqua INTEGER, sc1_3_terra_acqua INTEGER,
  sc1_3_acqua_acqua INTEGER, sc1_4_a_legna INTEGER, sc1_4_a_pellets INTEGER,
  sc1_5_rendimento_generazione_medio_mensile DOUBLE, sc2_1_efficienza_recuperatore_calore DOUBLE,
  sc3_1_radiatori_parete_esterna_isolata INTEGER, sc3_1_radiatori_parete_interna INTEGER,
  sc3_1_ventilconvettori INTEGER, sc3_1_termoconvettori INTEGER, sc3_1_bocchette_sistemi_aria_calda INTEGER,
  sc3_1_pannelli_isolati_annegati_pavimento INTEGER, sc3_1_pannelli_annegati_pavimento INTEGER,
  sc3_1_pannelli_annegati_soffitto INTEGER, sc3_1_pannelli_parete INTEGER, sc3_1_potenza_ausiliari DOUBLE,
  sc3_1_rendimento_terminali_erogazione DOUBLE, sc4_1_tipo_distribuzione TEXT, sc4_1_potenza_ausiliari DOUBLE,
  sc4_1_rendimento_distribuzione DOUBLE, sc5_1_valore_accumulo TEXT, sc5_1_potenza_ausiliari DOUBLE,
  sc6_1_sistema_regolazione TEXT, sc6_1_tipologia TEXT, sc6_1_rendimento_sistema_controllo DOUBLE,
  combustibile INTEGER, gen_aria_calda_singolo_basamento_non_canalizzato INTEGER, gen_aria_calda_canalizzato INTEGER,
  gen_aria_calda_singolo_pensile INTEGER, aerotermi_acqua_pensili INTEGER, aerotermi_acqua_parete INTEGER,
  generatore_aria_calda_singolo_pensile_condensazione INTEGER, strisce_radianti_acqua_vapore INTEGER,
  strisce_radianti_fuoco_dirett INTEGER, riscaldatore_infrarossi INTEGER, pannelli_annegati_pavimento INTEGER,
  pannelli_pavimento_isolati INTEGER, recupero_ore DOUBLE, recupero_potenza DOUBLE, emissione_funzionamento INTEGER,
  distribuzione_funzionamento INTEGER, accumulo_funzionamento INTEGER, peso_generatore INTEGER,
  ubicazione_caldaia INTEGER, tipo_circolazione INTEGER, teta_gnav DOUBLE, eta_tu DOUBLE, teta_gntest_C DOUBLE,
  funzionamneto_condensazione BOOLEAN, potenza_biomassa DOUBLE);
CREATE TABLE Relazione_tecnica (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER, "1a" TEXT, id_comune TEXT,
  "1c" TEXT, "1d" TEXT, "1e" TEXT, "1ebis" TEXT, "1g" TEXT, "1h" TEXT, "1i" TEXT, "1j" TEXT, "1k" BOOLEAN,
  "2a" BOOLEAN, "2b" BOOLEAN, "2c" BOOLEAN, id_province TEXT, "4b" TEXT, "4c" TEXT, id_ambienti_riscaldati TEXT,
  "4e" TEXT, "4f" TEXT, "5_1_aa" TEXT, "5_1_ab" TEXT, "5_1_ac" TEXT, "5_1_ad" TEXT, "5_1_ae" TEXT, "5_1_af" TEXT,
  "5_1_ag" TEXT, "5_1_ah" TEXT, "5_1_ai" TEXT, "5_1_ba" TEXT, "5_1_bb" TEXT, "5_1_bc" TEXT, "5_1_bd" TEXT,
  "5_1_be" TEXT, "5_1_bf" TEXT, "5_1_bg" TEXT, "5_1_bh" TEXT, "5_1_bi" TEXT, "5_1_ca" BOOLEAN, "5_1_cb" BOOLEAN,
  "5_1_cc" TEXT, "5_1_cd" TEXT, "5_1_ce" TEXT, "5_1_cf" TEXT, "5_1_cg" TEXT, "5_1_ch" TEXT, "5_1_ci" TEXT,
  "5_1_da" TEXT, "5_1_db" TEXT, "5_1_ea" TEXT, "5_1_eb" TEXT, "5_1_ec" TEXT, "5_1_fa" TEXT, "5_1_ga" TEXT,
  "5_1_ha" TEXT, "5_1_hb" TEXT, "5_1_hc" TEXT, "5_1_ia" TEXT, "5_1_ib" TEXT, "5_1_ic" TEXT, "5_1_id" TEXT,
  "5_1_ie" TEXT, "5_1_ja" TEXT, "5_1_ka" TEXT, "5_2_a" TEXT, "5_2_b" TEXT, "5_2_c" TEXT, "5_3_a" TEXT, "6_aa" TEXT,
  "6_ab" TEXT, "6_ac" TEXT, "6_ad" TEXT, "6_ae" TEXT, "6_af" TEXT, id_impianti_riscaldamento TEXT, "6_ba" TEXT,
  "6_be" TEXT, "6_ca" TEXT, "6_cb" TEXT, "6_cc" TEXT, "6_cd" TEXT, "6_ce" TEXT, "6_da" TEXT, "6_ea" TEXT,
  "6_eb" TEXT, "6_ec" TEXT, "6_fa" TEXT, "6_ga" TEXT, "7a" TEXT, "8a" TEXT, "9a" TEXT, "9b" TEXT, "9c" TEXT,
  "9d" TEXT, "9e" TEXT, "9f" TEXT, "9g" TEXT, "10a" TEXT, "10b" TEXT, "10c" TEXT, "10d" TEXT, "10e" TEXT);
CREATE TABLE Verifica_igrometrica (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER, cod TEXT,
  descrizione TEXT, Verifica_igrometrica TEXT, massa_superficiale TEXT, verifica TEXT);
CREATE TABLE Verifica_trasmittanza (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER, cod TEXT,
  descrizione TEXT, trasmittanza TEXT, trasmittanza_limite TEXT, verifica TEXT);
CREATE TABLE AllegatoE (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER, "1a" BOOLEAN, "1aa" TEXT,
  "1ab" TEXT, "1ac" TEXT, "1ad" TEXT, "1ae" TEXT, "1af" TEXT, "1ag" BOOLEAN, "1ah" BOOLEAN, "1ai" BOOLEAN,
  "1b" BOOLEAN, "1ba" TEXT, "1bb" TEXT, "1bc" TEXT, "1c" TEXT, "1d" BOOLEAN, "1e" BOOLEAN, "2a" TEXT, "2b" TEXT,
  "2c" TEXT, "2d" TEXT, "2e" TEXT, "2f" TEXT, "2g" TEXT, "3a" BOOLEAN, "3b" BOOLEAN, "3c" BOOLEAN, "3d" BOOLEAN,
  "3e" TEXT, "3f" TEXT, "3g" TEXT, "3h" BOOLEAN, "3i" BOOLEAN, "3j" BOOLEAN, "3k" BOOLEAN, "3l" BOOLEAN, "3m" TEXT,
  "3n" TEXT, "3o" TEXT, "3p" BOOLEAN, "3q" BOOLEAN, "3r" BOOLEAN, "3s" BOOLEAN, "3t" BOOLEAN, "3u" BOOLEAN,
  "3v" BOOLEAN, "3w" BOOLEAN, "3x" BOOLEAN, "3y" BOOLEAN, "3z" BOOLEAN, "3aa" BOOLEAN, "3ab" TEXT, "3ac" TEXT,
  "3ad" BOOLEAN, "3ae" TEXT, "3af" TEXT, "3ag" TEXT, "3ah" TEXT, "3ai" TEXT, "3aj" BOOLEAN, "3ak" BOOLEAN,
  "3al" BOOLEAN, "3am" TEXT, "3an" TEXT, "3ao" TEXT, "3ap" TEXT, "3aq" BOOLEAN, "3ar" BOOLEAN, "3as" BOOLEAN,
  "3at" BOOLEAN, "3au" BOOLEAN, "3av" BOOLEAN, "3aw" BOOLEAN, "3ax" BOOLEAN, "3ay" BOOLEAN, "3az" TEXT, "3ba" TEXT,
  "3bb" BOOLEAN, "3bc" TEXT, "3bd" BOOLEAN, "3be" BOOLEAN, "3bf" TEXT, "3bg" BOOLEAN, "4a" TEXT, "5a" TEXT,
  "6a" TEXT, "7a" TEXT, "8a" TEXT, "8b" TEXT, "3vbis" TEXT, "3zbis" TEXT, "3albis" TEXT, "3awbis" TEXT,
  "3aybis" BOOLEAN, "3aytris" BOOLEAN, "3babis" TEXT, "3batris" TEXT);
CREATE TABLE dati_amministrativi (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER, protocollo_istat TEXT,
  protocollo_progr TEXT, protocollo_anno TEXT, intestatario TEXT, indirizzo TEXT, foglio TEXT, parcella TEXT,
  subalterno TEXT, progettista TEXT, direttore_lavori TEXT, costruttore TEXT, certificatore TEXT, num_albo TEXT,
  oggetto_intervento TEXT, tipologia_intervento TEXT, note_ TEXT, appunti TEXT, appunti2 TEXT, appunti3 TEXT,
  anno TEXT);
CREATE TABLE involucro_opaco (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER,
  id_ambiente_circostante INTEGER, id_tipologia INTEGER, id_tipo_componente INTEGER, id_descrizione_parete INTEGER,
  descrizione TEXT, superficie DOUBLE, assorbimento DOUBLE, fer DOUBLE, esposizione TEXT, U DOUBLE, Ft DOUBLE,
  a DOUBLE, Fo DOUBLE, Ht DOUBLE, Psol_gen DOUBLE, Psol_feb DOUBLE, Psol_mar DOUBLE, Psol_apr DOUBLE,
  Psol_mag DOUBLE, Psol_giu DOUBLE, Psol_lug DOUBLE, Psol_ago DOUBLE, Psol_set DOUBLE, Psol_ott DOUBLE,
  Psol_nov DOUBLE, Psol_dic DOUBLE, codice INTEGER);
CREATE TABLE ambienti_riscaldati (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER,
  id_capacita_termiche INTEGER, superficie_netta DOUBLE, superficie_lorda DOUBLE, volume_netto DOUBLE,
  volume_lordo DOUBLE, numero_servizi DOUBLE, ventilazione_meccanica BOOLEAN, ricambi DOUBLE, Ns DOUBLE, Q1w DOUBLE,
  N_Appartamenti_sup200 INTEGER, N_Appartamenti_inf200 INTEGER, n_appartamenti50 INTEGER, n_appartamenti120 INTEGER,
  n_appartamenti200 INTEGER, n_appartamenti_over200 INTEGER, su50 DOUBLE, su120 DOUBLE, su200 DOUBLE,
  su_over200 DOUBLE);
CREATE TABLE involucro_trasparente (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER,
  id_ambiente_circostante INTEGER, id_tipologia INTEGER, id_tipo_componente INTEGER, id_fattore_solare INTEGER,
  id_telaio INTEGER, descrizione TEXT, esposizione TEXT, distanziatore TEXT, dist_orizz DOUBLE, prof_orizz DOUBLE,
  dist_vert DOUBLE, prof_vert DOUBLE, fo DOUBLE, ff DOUBLE, lg DOUBLE, ug DOUBLE, uf DOUBLE, psig DOUBLE,
  superficie_cassonetti DOUBLE, Ostruzioni DOUBLE, Fattore_riduzione DOUBLE, Superficie_telaio DOUBLE,
  Superficie_vetro DOUBLE, Perimetro_vetro DOUBLE, Uw DOUBLE, U_cassonetto DOUBLE, Ht_cassonetto DOUBLE,
  Ht_serramento DOUBLE, Psolare_Tr_gen_I DOUBLE, Psolare_Tr_feb_I DOUBLE, Psolare_Tr_mar_I DOUBLE,
  Psolare_Tr_apr_I DOUBLE, Psolare_Tr_mag_I DOUBLE, Psolare_Tr_giu_I DOUBLE, Psolare_Tr_lug_I DOUBLE,
  Psolare_Tr_ago_I DOUBLE, Psolare_Tr_set_I DOUBLE, Psolare_Tr_ott_I DOUBLE, Psolare_Tr_nov_I DOUBLE,
  Psolare_Tr_dic_I DOUBLE, Psolare_Tr_gen_E DOUBLE, Psolare_Tr_feb_E DOUBLE, Psolare_Tr_mar_E DOUBLE,
  Psolare_Tr_apr_E DOUBLE, Psolare_Tr_mag_E DOUBLE, Psolare_Tr_giu_E DOUBLE, Psolare_Tr_lug_E DOUBLE,
  Psolare_Tr_ago_E DOUBLE, Psolare_Tr_set_E DOUBLE, Psolare_Tr_ott_E DOUBLE, Psolare_Tr_nov_E DOUBLE,
  Psolare_Tr_dic_E DOUBLE, Superficie_totale DOUBLE, g DOUBLE, n_serramenti INTEGER);
CREATE TABLE dati_serra_solare (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER,
  id_telaio_risc_serra INTEGER, id_fattore_solare_risc_serra INTEGER, id_telaio_serra_ext INTEGER,
  id_fattore_solare_serra_ext INTEGER, U_opaco_risc_serra DOUBLE, Sup_opaco_risc_serra DOUBLE,
  Esposizione_opaco_risc_serra TEXT, Gradazione_risc_serra TEXT, SupW_tot_risc_serra DOUBLE,
  Perimetro_vetro_risc_serra DOUBLE, Sf_tr_risc_serra DOUBLE, Sg_tr_risc_serra DOUBLE, g_tr_risc_serra DOUBLE,
  PSI_tr_risc_serra DOUBLE, Uw_serra_ext DOUBLE, U_opaco_serra_ext DOUBLE, Sup_serra_ext_1 DOUBLE,
  esposizione_1 TEXT, Sup_serra_ext_2 DOUBLE, esposizione_2 TEXT, Sup_serra_ext_3 DOUBLE, esposizione_3 TEXT,
  gradazione_finitura_serra_ext DOUBLE, SupW_tot_serra_ext DOUBLE, Perimetro_vetri_serra_ext DOUBLE,
  Sf_tr_serra_ext DOUBLE, Sg_tr_serra_ext DOUBLE, g_tr_serra_ext DOUBLE, PSI_tr_serra_ext DOUBLE,
  Uw_tr_serra_ext DOUBLE, PsEs1_serra DOUBLE, PsEs2_serra DOUBLE, PsEs3_serra DOUBLE, PsEs4_serra DOUBLE,
  PsEs5_serra DOUBLE, PsEs6_serra DOUBLE, PsEs7_serra DOUBLE, PsEs8_serra DOUBLE, PsEs9_serra DOUBLE,
  PsEs10_serra DOUBLE, PsEs11_serra DOUBLE, PsEs12_serra DOUBLE, Pss1_serra DOUBLE, Pss2_serra DOUBLE,
  Pss3_serra DOUBLE, Pss4_serra DOUBLE, Pss5_serra DOUBLE, Pss6_serra DOUBLE, Pss7_serra DOUBLE, Pss8_serra DOUBLE,
  Pss9_serra DOUBLE, Pss10_serra DOUBLE, Pss11_serra DOUBLE, Pss12_serra DOUBLE, Superficie_serr1 DOUBLE,
  Superficie_serr2 DOUBLE, Hts DOUBLE, Uf_1 DOUBLE, Ug_1 DOUBLE, Uf_2 DOUBLE, Ug_2 DOUBLE, Sup_balcone DOUBLE,
  Exp_balcone TEXT, Superficie_totale1 DOUBLE, Superficie_totale2 DOUBLE, U_opaco_risc_serra2 DOUBLE,
  Gradazione_risc_serra2 TEXT, Volume_serra DOUBLE, Superficie_orizz_serra_ext DOUBLE, U_orizz_serra_ext DOUBLE,
  Alfa_orizz_serra_ext DOUBLE);
CREATE TABLE ristrutturazioni (id INTEGER PRIMARY KEY AUTOINCREMENT, id_edificio INTEGER,
  id_tipo_ristrutturazione INTEGER);
INSERT INTO versione VALUES ('010806');
INSERT INTO regioni VALUES (1,'Lombardia');
-- Climate: DPR 412/93 zone, degree days, altitude; monthly mean temperatures (Milano UNI 10349, Bergamo fitted to
-- its degree days); daily irradiation MJ/m2 split by month (isotropic sky), scaled to the yearly kWh/m2 of Module2.vb
INSERT INTO province VALUES
(1,'Milano',1,'E',13.7,131,183,122,2404,-5,45.47,9.18,1,1,3.33,5.8,9.98,14.16,17.59,19.77,20.91,17.02,12.64,7.6,3.99,
2.95,1.45,2.29,3.65,5.28,7.34,8.8,8.68,6.29,4.28,2.71,1.67,1.28,1.53,2.65,4.78,7.28,9.54,10.99,11.39,8.84,6.1,3.38,1.8,
1.33,2.67,4.62,7.65,10.36,12.39,13.73,14.73,12.36,9.65,6.11,3.23,2.4,3.9,6.11,8.83,10.33,11.03,11.52,12.58,11.73,10.6,
7.93,4.66,3.73,4.12,6.13,7.99,8.12,7.98,8.05,8.72,8.78,9.04,7.82,4.88,4.01,1.7,4.2,9.2,14,17.9,22.5,25.1,24.1,20.4,14,
7.9,3.1,2,0.0056),
(2,'Bergamo',1,'E',12.6,113,183,249,2533,-5,45.7,9.67,1,1,2.87,5,8.6,12.21,15.15,17.04,18.02,14.66,10.89,6.55,3.44,
2.54,1.35,2.14,3.43,4.92,6.7,7.93,7.89,5.85,4.05,2.57,1.55,1.19,1.4,2.4,4.26,6.41,8.34,9.57,9.94,7.77,5.42,3.06,1.64,
1.22,2.08,3.61,6.06,8.24,9.92,11,11.8,9.86,7.66,4.82,2.52,1.88,3.25,5.21,7.75,9.26,10.08,10.62,11.54,10.61,9.38,6.85,
3.91,3.1,3.95,6.07,8.2,8.65,8.78,9,9.7,9.49,9.41,7.84,4.74,3.82,1.4,3.4,8.3,12.6,16.7,20.9,23.4,22.5,18.9,13.1,7.3,2.6,
2,0.0056);
INSERT INTO comuni VALUES (1,'Milano',1,'E',2404,122),(2,'Bovisio-Masciago',1,'E',2449,190),
(3,'Bergamo',2,'E',2533,249),(4,'Treviglio',2,'E',2237,125);
-- F_sc per orientation N..NO: UNI/TS 11300-1 horizon factors (Oct-Nov, 46 N) for a horizon at 30, 20, 10, 0 degrees
INSERT INTO contesti VALUES (1,'Centro storico',0.52,0.48,0.44,0.4,0.37,0.4,0.44,0.48),
(2,'Centro città',0.67,0.64,0.6,0.68,0.75,0.68,0.6,0.64),(3,'Periferia',0.83,0.8,0.78,0.84,0.9,0.84,0.78,0.8),
(4,'Campagna',1,1,1,1,1,1,1,1);
INSERT INTO range_anni VALUES (1,'Prima del 1930'),(2,'1930 - 1945'),(3,'1946 - 1960'),(4,'1961 - 1976'),
(5,'1977 - 1992'),(6,'1993 - 2006'),(7,'Dopo il 2007');
INSERT INTO strutture VALUES (1,'Muratura portante'),(2,'Struttura mista C.A. +  muratura'),(3,'Cemento armato');
INSERT INTO tipo_ristrutturazioni VALUES (1,'Nessuna ristrutturazione'),(2,'Isolamento termico pareti perimetrali'),
(3,'Isolamento termico copertura'),(4,'Isolamento termico pareti vano scale'),
(5,'Isolamento termico solaio su cantina'),(6,'Isolamento termico solaio sottotetto'),
(7,'Isolamento termico solaio su terra'),(8,'Sostituzione infissi');
INSERT INTO destinazioni_uso VALUES (1,'Edifici residenziali','E.1(1)',24,39.6,0.04,5.294),
(2,'Collegi, luoghi di ricovero, case di pena, caserme, conventi','E.1(1)',24,39.6,0.1,6),
(3,'Alberghi, pensioni con servizi per ogni camera con bagno','E.1(3)',24,39.6,0.05,6),
(4,'Alberghi, pensioni con doccia ogni camera','E.1(3)',24,39.6,0.05,6),
(5,'Alberghi, pensioni con servizi comuni','E.1(3)',24,39.6,0.05,6),
(6,'Ospedali, cliniche, case di cura e assimilabili con servizi comuni','E.3',24,39.6,0.08,8),
(7,'Ospedali, cliniche, case di cura e assimilabili con servizi in ogni stanza','E.3',24,39.6,0.08,8),
(8,'Edifici adibiti ad attività ricreative, associative e di culto','E.4',12,19.8,1.5,8),
(9,'Edifici adibiti ad attività industriali, commerciali e assimilabili','E.8',10,23.4,0.25,8),
(10,'Edifici adibiti ad attività sportive','E.6',12,59.4,0.2,5),
(11,'Edifici adibiti ad attività scolastiche','E.7',8,25.2,0.45,4),
(12,'Edifici per uffici e assimilabili','E.2',10,39.6,0.06,6);
-- Wh/(m3 K) of gross volume: EN ISO 13790 classes 80/110/165/260/370 kJ/(m2 K) over a 3 m storey
INSERT INTO capacita_termiche VALUES (1,'Molto leggera',7.4),(2,'Leggera',10.2),(3,'Media',15.3),(4,'Pesante',24.1),
(5,'Molto pesante',34.3);
INSERT INTO ambienti_circostanti VALUES (1,'Esterno',1),(2,'Terreno',0.45),
(3,'Locale non riscaldato con una parete esterna',0.4),(4,'Locale non riscaldato con due o più pareti esterne',0.5),
(5,'Locale non riscaldato con tre pareti esterne',0.8),(6,'Piano interrato o seminterrato senza finestre',0.5),
(7,'Sottotetto non ventilato',0.7),(8,'Sottotetto ventilato',0.9);
-- tipo componente -> ambienti (1,3 walls; 2,5 roofs; 4,6 floors, Module2.vb:606-620 and Form1.InvolucriOpachiChiusura.vb:122-186)
INSERT INTO filtro_ambienti VALUES (1,1),(1,2),(3,3),(4,3),(5,3),(1,4),(2,4),(7,5),(8,5),(3,6),(4,6),(5,6),(6,6);
INSERT INTO descrizione_pareti VALUES
(1,'Parete con isolamento dall''esterno (a cappotto) senza aggetti/balconi e ponti termici corretti',0.05),
(2,'Parete con isolamento dall''esterno (a cappotto) con aggetti/balconi',0.15),
(3,'Parete omogenea in mattoni pieni o in pietra (senza isolante)',0.05),
(4,'Parete a cassa vuota con mattoni forati (senza isolante)',0.1),
(5,'Parete a cassa vuota con isolamento nell''intercapedine (ponte termico corretto)',0.1),
(6,'Parete a cassa vuota con isolamento nell''intercapedine (ponte termico non corretto)',0.2),
(7,'Pannello prefabbricato in calcestruzzo con pannello isolante all''interno',0.3);
INSERT INTO tipo_componenti VALUES (1,'Parete verso esterno'),(2,'Copertura verso esterno'),
(3,'Parete verso locale non riscaldato'),(4,'Pavimento verso terreno o esterno'),
(5,'Solaio verso sottotetto non riscaldato'),(6,'Pavimento verso locale non riscaldato');
INSERT INTO telaio VALUES (1,'Legno',1.6),(2,'Metallo',5.9),(3,'PVC',1.7),(4,'Alluminio',5.5),
(5,'Alluminio-Legno',3.3),(6,'Alluminio Taglio Termico',3.1);
INSERT INTO fattori_solari VALUES (1,'Singolo',0.82,5.9),(2,'Singolo selettivo',0.66,3.2),(3,'Doppio',0.7,3.3),
(4,'Doppio con rivestimento selettivo pirolitico',0.64,2),(5,'Doppio con rivestimento selettivo catodico',0.62,2),
(6,'Triplo',0.6,1.8),(7,'Triplo con rivestimento selettivo pirolitico',0.55,1.4),
(8,'Triplo con rivestimento selettivo catodico',0.53,1.4);
INSERT INTO raffrescamento VALUES (1,'A',0,0,0,0,0,30,31,31,30,0,0,0),(2,'B',0,0,0,0,0,30,31,31,30,0,0,0),
(3,'C',0,0,0,0,0,30,31,31,30,0,0,0),(4,'D',0,0,0,0,0,30,31,31,30,0,0,0),(5,'E',0,0,0,0,0,30,31,31,30,0,0,0),
(6,'F',0,0,0,0,0,30,31,31,30,0,0,0);
-- DPR 412/93 art. 9 heating periods; F (no legal limit) 5 October - 22 April
INSERT INTO riscaldamento VALUES (1,'A',31,28,15,0,0,0,0,0,0,0,0,31),(2,'B',31,28,31,0,0,0,0,0,0,0,0,31),
(3,'C',31,28,31,0,0,0,0,0,0,0,16,31),(4,'D',31,28,31,15,0,0,0,0,0,0,30,31),(5,'E',31,28,31,15,0,0,0,0,0,17,30,31),
(6,'F',31,28,31,22,0,0,0,0,0,27,30,31);
-- kWh/m2 per month; each row adds up to the yearly figure Module2.vb gives that province and orientation
INSERT INTO Irr_Latitudine VALUES (1,'Milano',51.2,73.8,120.7,140.2,160,165.2,184.7,166.5,140.8,106.4,59.3,48.2),
(2,'Bergamo',44.7,65.9,110.5,130.7,151.3,157.3,175.4,156.2,129.9,96,52.2,41.9);
INSERT INTO Irr_Orizzontale VALUES (1,'Milano',28.6,45.1,85.9,118,151.4,164.8,180.1,146.5,105.4,65.5,33.3,25.4),
(2,'Bergamo',24.7,38.9,74.1,101.7,130.5,142,155.2,126.3,90.8,56.4,28.7,21.7);
INSERT INTO Irr_Sud_10 VALUES (1,'Milano',35.6,54.6,99.9,131.4,163.7,175.9,193.5,161.5,121,79.3,41.4,32.2),
(2,'Bergamo',30.5,47.2,87,115.1,144,154.9,170.3,141.7,105.7,68.7,35.5,27.4);
INSERT INTO Irr_Sud_30 VALUES (1,'Milano',46.9,69.2,118.4,144.8,171.4,180,200.1,174.6,140.4,100.2,54.4,43.6),
(2,'Bergamo',40.9,61.4,107.1,132.8,158.8,167.5,185.9,160.8,127.8,89.6,47.7,37.7);
INSERT INTO Irr_Sud_60 VALUES (1,'Milano',52.8,74.5,117.3,129.7,143,145.1,162.9,151.7,134.5,106.9,61.1,50.5),
(2,'Bergamo',46.3,67,108.7,123.1,138.3,141.7,158.5,145.2,125.9,97.3,54,44);
INSERT INTO Irr_Sud_90 VALUES (1,'Milano',35.5,47.7,68.8,67.7,68.7,67.1,75.1,75.6,75.3,67.3,40.7,34.5),
(2,'Bergamo',34,47.2,70.6,72.1,75.6,75,83.5,81.7,78.4,67.5,39.5,32.9);
INSERT INTO Irr_EO_10 VALUES (1,'Milano',30.7,48.3,91.9,126,161.4,175.6,192,156.3,112.6,70.2,35.7,27.2),
(2,'Bergamo',27,42.5,80.9,110.9,142.2,154.6,169.1,137.7,99.2,61.8,31.4,24);
INSERT INTO Irr_EO_30 VALUES (1,'Milano',33,51.8,97.6,132.4,168.4,182.6,200.1,164,119.4,75.3,38.4,29.4),
(2,'Bergamo',30.4,47.8,90.3,122.7,156.3,169.5,185.7,152.1,110.6,69.6,35.4,27.1);
INSERT INTO Irr_EO_60 VALUES (1,'Milano',31,48.4,90,119.9,150.2,161.9,178.4,148.1,109.9,70.8,36.2,27.8),
(2,'Bergamo',29.2,45.9,85.8,114.7,144.2,155.6,171.4,141.9,105,67.2,34.1,26.2);
INSERT INTO Irr_EO_90 VALUES (1,'Milano',23,35.9,65.9,86.3,106.7,114.4,126.8,106.4,80.4,52.6,26.9,20.7),
(2,'Bergamo',17.9,28.1,52.2,68.7,85.4,91.7,101.6,84.9,63.8,41.5,21,16.2);
INSERT INTO Irr_EO_lat VALUES (1,'Milano',32.4,50.7,94.8,127.5,160.8,173.8,191,157.6,115.9,73.9,37.8,29),
(2,'Bergamo',30.2,47.4,89.2,120.1,151.9,164.3,180.6,148.7,109.1,69.3,35.2,27);
INSERT INTO Irr_SE_SO_10 VALUES (1,'Milano',34.1,52.8,97.6,130.1,163.4,176.1,193.4,160.3,118.7,76.6,39.6,30.7),
(2,'Bergamo',29.4,45.8,85.3,114.1,143.7,155.1,170.2,140.8,103.9,66.7,34.3,26.4);
INSERT INTO Irr_SE_SO_30 VALUES (1,'Milano',42.3,63.7,112.6,142.8,172.9,183.2,203.1,173.9,135.3,92.6,49.2,38.9),
(2,'Bergamo',37.4,57.1,102.4,131.2,160,170.1,188.3,160.2,123.6,83.4,43.7,34.2);
INSERT INTO Irr_SE_SO_60 VALUES (1,'Milano',44.9,65.5,109.9,131.2,151.3,156.7,175.6,157.1,130,95,52.1,42.2),
(2,'Bergamo',40.1,59.7,102.5,124.3,145.3,151.3,169.2,149.7,122,87.4,46.9,37.5);
INSERT INTO Irr_SE_SO_90 VALUES (1,'Milano',33.6,47.5,76,86.1,95,96,108.3,101,88.3,68.3,38.8,32.1),
(2,'Bergamo',28,40.5,66.7,77.2,86.8,88.5,99.4,91.4,78.2,59,32.6,26.7);
INSERT INTO Irr_SE_SO_lat VALUES (1,'Milano',44.7,66.1,113.6,139.5,164.6,172.3,192.2,168.3,135.4,96,51.9,41.6),
(2,'Bergamo',39.7,59.8,104.6,130.1,155.1,163.1,181.6,157.8,125.4,87.5,46.4,36.8);
