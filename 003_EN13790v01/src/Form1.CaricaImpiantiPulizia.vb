' Fills the form's heating and domestic hot water controls from the plant data of
' edificio_selezionato, and resets those controls and many others on the form to defaults.
' Carica_impianto_riscaldamento reads ImpiantoRiscaldamento, turning integer codes into checked
' radio buttons and copying values into combo and text boxes. It also copies the boiler parameters
' into form-level *_CALDAIA fields, which are not shown in controls here. Carica_impianto_ACS does
' the same for ImpiantoAcs. Both load methods leave a control untouched when a stored code has no
' matching branch, so it keeps its earlier state, such as the defaults PulisciControlli sets.
' edificio_selezionato and its two plant objects must be set before either load method runs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every heating field of edificio_selezionato.ImpiantoRiscaldamento into the heating
    ''' tab controls and into the *_CALDAIA boiler fields, then maps the fuel code to a radio button
    ''' and, for some codes, to Combustibile_CALDAIA.
    ''' </summary>
    Private Sub Carica_impianto_riscaldamento()
        ComboBox27.SelectedItem = edificio_selezionato.ImpiantoRiscaldamento.utilizzo

        ' Plant type codes 1 to 5 each check one radio button. Any other value, such as 0, checks
        ' none here and leaves the previous choice in place; after PulisciControlli that is
        ' RadioButton24, the button for code 1.
        If edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 1 Then
            RadioButton24.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 2 Then
            RadioButton45.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 3 Then
            RadioButton9.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 4 Then
            RadioButton25.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 5 Then
            RadioButton26.Checked = True
        End If
        TextBox18.Text = edificio_selezionato.ImpiantoRiscaldamento.sc2_1_efficienza_recuperatore_calore
        TextBox180.Text = edificio_selezionato.ImpiantoRiscaldamento.recupero_ore
        TextBox181.Text = edificio_selezionato.ImpiantoRiscaldamento.recupero_potenza

        ' Emission operating mode is coded 1 or 2. PulisciControlli pre-selects RadioButton73, the
        ' button for code 2, so a value outside 1 and 2 leaves that default showing.
        If edificio_selezionato.ImpiantoRiscaldamento.emissione_funzionamento = 1 Then
            RadioButton72.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.emissione_funzionamento = 2 Then
            RadioButton73.Checked = True
        End If
        ' Each 0/1 flag from here on drives one radio button: 1 checks it, 0 clears only that
        ' button, and any other value leaves it unchanged. If several flags are 1 and their
        ' buttons share a container, only the last one checked stays on, because checking a radio
        ' button unchecks its siblings.
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_esterna_isolata = 1 Then
            RadioButton13.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_esterna_isolata = 0 Then
            RadioButton13.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_interna = 1 Then
            RadioButton55.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_interna = 0 Then
            RadioButton55.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_ventilconvettori = 1 Then
            RadioButton12.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_ventilconvettori = 0 Then
            RadioButton12.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_termoconvettori = 1 Then
            RadioButton35.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_termoconvettori = 0 Then
            RadioButton35.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_bocchette_sistemi_aria_calda = 1 Then
            RadioButton56.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_bocchette_sistemi_aria_calda = 0 Then
            RadioButton56.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_isolati_annegati_pavimento = 1 Then
            RadioButton57.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_isolati_annegati_pavimento = 0 Then
            RadioButton57.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_pavimento = 1 Then
            RadioButton11.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_pavimento = 0 Then
            RadioButton11.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_soffitto = 1 Then
            RadioButton58.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_soffitto = 0 Then
            RadioButton58.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_parete = 1 Then
            RadioButton59.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_parete = 0 Then
            RadioButton59.Checked = False
        End If
        ' The warm-air, unit-heater, radiant-strip, infrared and floor-panel terminals use the
        ' same 1 checks, 0 clears, anything else untouched rule as the flags above.
        If edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_basamento_non_canalizzato = 1 Then
            RadioButton67.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_basamento_non_canalizzato = 0 Then
            RadioButton67.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_canalizzato = 1 Then
            RadioButton64.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_canalizzato = 0 Then
            RadioButton64.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_pensile = 1 Then
            RadioButton66.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_pensile = 0 Then
            RadioButton66.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_pensili = 1 Then
            RadioButton68.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_pensili = 0 Then
            RadioButton68.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_parete = 1 Then
            RadioButton63.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_parete = 0 Then
            RadioButton63.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.generatore_aria_calda_singolo_pensile_condensazione = 1 Then
            RadioButton62.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.generatore_aria_calda_singolo_pensile_condensazione = 0 Then
            RadioButton62.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_acqua_vapore = 1 Then
            RadioButton65.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_acqua_vapore = 0 Then
            RadioButton65.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_fuoco_dirett = 1 Then
            RadioButton61.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_fuoco_dirett = 0 Then
            RadioButton61.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.riscaldatore_infrarossi = 1 Then
            RadioButton60.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.riscaldatore_infrarossi = 0 Then
            RadioButton60.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.pannelli_annegati_pavimento = 1 Then
            RadioButton69.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.pannelli_annegati_pavimento = 0 Then
            RadioButton69.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.pannelli_pavimento_isolati = 1 Then
            RadioButton70.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.pannelli_pavimento_isolati = 0 Then
            RadioButton70.Checked = False
        End If
        ' Auxiliary power and emission efficiency go straight into text boxes; the numeric field
        ' values become their string form when assigned to Text.
        TextBox16.Text = edificio_selezionato.ImpiantoRiscaldamento.sc3_1_potenza_ausiliari
        TextBox13.Text = edificio_selezionato.ImpiantoRiscaldamento.sc3_1_rendimento_terminali_erogazione

        ' Control system and its type are selected by value. The stored value has to equal an item
        ' of the combo's list for it to be shown as selected.
        ComboBox32.SelectedItem = edificio_selezionato.ImpiantoRiscaldamento.sc6_1_sistema_regolazione
        ComboBox24.SelectedItem = edificio_selezionato.ImpiantoRiscaldamento.sc6_1_tipologia
        TextBox14.Text = edificio_selezionato.ImpiantoRiscaldamento.sc6_1_rendimento_sistema_controllo

        ' Distribution operating mode is coded 1 or 2. PulisciControlli pre-selects RadioButton75,
        ' the button for code 2.
        If edificio_selezionato.ImpiantoRiscaldamento.distribuzione_funzionamento = 1 Then
            RadioButton74.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.distribuzione_funzionamento = 2 Then
            RadioButton75.Checked = True
        End If
        ' Plant type, distribution type and installation year are matched against the items of
        ' their combos in the same way as the control system values above.
        ComboBox45.SelectedItem = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_tipo_impianto
        ComboBox31.SelectedItem = edificio_selezionato.ImpiantoRiscaldamento.sc4_1_tipo_distribuzione
        ComboBox47.SelectedItem = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_anno_installazione
        TextBox17.Text = edificio_selezionato.ImpiantoRiscaldamento.sc4_1_potenza_ausiliari
        TextBox15.Text = edificio_selezionato.ImpiantoRiscaldamento.sc4_1_rendimento_distribuzione

        ' Storage operating mode is coded 1 or 2. PulisciControlli pre-selects RadioButton77, the
        ' button for code 2.
        If edificio_selezionato.ImpiantoRiscaldamento.accumulo_funzionamento = 1 Then
            RadioButton76.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.accumulo_funzionamento = 2 Then
            RadioButton77.Checked = True
        End If
        ComboBox48.SelectedItem = edificio_selezionato.ImpiantoRiscaldamento.sc5_1_valore_accumulo
        TextBox19.Text = edificio_selezionato.ImpiantoRiscaldamento.sc5_1_potenza_ausiliari

        ' Boiler parameters are stored in form-level fields, not in controls, so they keep the
        ' loaded values until something else assigns them. PulisciControlli does not reset them.
        Circolazione_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.tipo_circolazione
        Peso_gen_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.peso_generatore
        Ubicazione_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.ubicazione_caldaia
        teta_gnav_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.teta_gnav
        Rendimento_tu_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.eta_tu
        Personalizza_C_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.funzionamento_condensazione
        ' The stored test-temperature code is translated to a temperature: 0 gives 35, 1 gives 40,
        ' and every other value also gives 40. For example, a code of 2 falls into the Else branch
        ' and yields 40.
        If edificio_selezionato.ImpiantoRiscaldamento.teta_gntest_C = 0 Then
            teta_gntest_C_CALDAIA = 35
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.teta_gntest_C = 1 Then
            teta_gntest_C_CALDAIA = 40
        Else : teta_gntest_C_CALDAIA = 40
        End If
        Tipo_gen_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_tipo_generatore
        Installazione_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_installazione_generatore
        Altezza_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_altezza_camino
        Età_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_età_generatore

        Potenza_Focolare_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_potenza_termica_nominale_focolare_generatore
        Potenza_bruciatore_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_potenza_totale_nominale_bruciatori
        Potenza_pompe_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_potenza_totale_nominale_pompe

        ' The three chimney and casing loss values are copied as stored, with no conversion.
        P1chon_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_perdita_termica_nominale_camino_bruciatore_acceso
        P1gnenv_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_perdite_attraverso_mantello
        P1choff_CALDAIA = edificio_selezionato.ImpiantoRiscaldamento.sc1_1_perdite_camino_bruciatore_spento

        ' Generator type is a two-way choice: 1 checks RadioButton17 and 0 checks RadioButton16.
        ' Any other value leaves the earlier selection, which after PulisciControlli is
        ' RadioButton17.
        If edificio_selezionato.ImpiantoRiscaldamento.sc1_3_tipo_generatore = 1 Then
            RadioButton17.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc1_3_tipo_generatore = 0 Then
            RadioButton16.Checked = True
        End If
        ' The air-to-water, ground-to-water and water-to-water source flags follow the 1 checks, 0
        ' clears rule.
        If edificio_selezionato.ImpiantoRiscaldamento.sc1_3_aria_acqua = 1 Then
            RadioButton53.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc1_3_aria_acqua = 0 Then
            RadioButton53.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc1_3_terra_acqua = 1 Then
            RadioButton52.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc1_3_terra_acqua = 0 Then
            RadioButton52.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc1_3_acqua_acqua = 1 Then
            RadioButton54.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc1_3_acqua_acqua = 0 Then
            RadioButton54.Checked = False
        End If
        ' The coefficient of performance and its rated-condition values are shown as stored.
        TextBox25.Text = edificio_selezionato.ImpiantoRiscaldamento.sc1_3_coefficiente_prestazione_medio_mensile
        TextBox29.Text = edificio_selezionato.ImpiantoRiscaldamento.sc1_3_coefficiente_effetto_utile_temp_est_nominale
        TextBox30.Text = edificio_selezionato.ImpiantoRiscaldamento.sc1_3_temperatura_esterna_nominale

        ' The wood and pellet flags use the same 1 checks, 0 clears rule; PulisciControlli
        ' pre-selects RadioButton22.
        If edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_legna = 1 Then
            RadioButton22.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_legna = 0 Then
            RadioButton22.Checked = False
        End If
        If edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_pellets = 1 Then
            RadioButton21.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_pellets = 0 Then
            RadioButton21.Checked = False
        End If
        'CARICAMENTO COMBUSTIBILE
        If edificio_selezionato.ImpiantoRiscaldamento.combustibile = 1 Then
            ' Fuel codes 1 to 9 each check one radio button. Only codes 1, 2, 4, 5 and 7 also set
            ' Combustibile_CALDAIA, to 1, 2, 3, 4 and 5 respectively; for example, code 4 gives 3.
            ' For codes 3, 6, 8, 9 or any other value, Combustibile_CALDAIA keeps whatever it held
            ' before this call.
            RadioButton37.Checked = True
            Combustibile_CALDAIA = 1
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 2 Then
            RadioButton42.Checked = True
            Combustibile_CALDAIA = 2
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 3 Then
            RadioButton14.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 4 Then
            RadioButton15.Checked = True
            Combustibile_CALDAIA = 3
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 5 Then
            RadioButton19.Checked = True
            Combustibile_CALDAIA = 4
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 6 Then
            RadioButton41.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 7 Then
            RadioButton36.Checked = True
            Combustibile_CALDAIA = 5
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 8 Then
            RadioButton38.Checked = True
        ElseIf edificio_selezionato.ImpiantoRiscaldamento.combustibile = 9 Then
            RadioButton6.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the domestic hot water plant of edificio_selezionato.ImpiantoAcs into the hot water
    ''' tab: distribution, storage, generation, solar thermal and photovoltaic fields, and the fuel
    ''' code. TextBox87, TextBox167 and TextBox169, which PulisciControlli resets on that tab, are
    ''' not filled here.
    ''' </summary>
    Private Sub Carica_impianto_ACS()
        TextBox135.Text = edificio_selezionato.ImpiantoAcs.sc2_potenza_ausiliari
        ComboBox59.SelectedItem = edificio_selezionato.ImpiantoAcs.sc3_tipologia_sistema
        ComboBox54.SelectedItem = edificio_selezionato.ImpiantoAcs.sc3_tipo_distribuzione
        TextBox149.Text = edificio_selezionato.ImpiantoAcs.sc3_potenza_ausiliari
        TextBox150.Text = edificio_selezionato.ImpiantoAcs.sc3_rendimento_distribuzione
        ComboBox60.SelectedItem = edificio_selezionato.ImpiantoAcs.sc4_volume_accumulo
        TextBox151.Text = edificio_selezionato.ImpiantoAcs.sc4_potenza_ausiliari

        ComboBox56.SelectedItem = edificio_selezionato.ImpiantoAcs.sc1_tipo_impianto
        ComboBox52.SelectedItem = edificio_selezionato.ImpiantoAcs.sc1_versione
        TextBox86.Text = edificio_selezionato.ImpiantoAcs.sc1_rendimento_sistema_generazione
        ' The solar thermal flag is written as a raw CheckState: 1 is Checked and 0 is Unchecked.
        ' Any other value leaves the box as it was.
        If edificio_selezionato.ImpiantoAcs.sc1t_solare_termico = 1 Then
            CheckBox52.CheckState = 1
        ElseIf edificio_selezionato.ImpiantoAcs.sc1t_solare_termico = 0 Then
            CheckBox52.CheckState = 0
        End If
        ComboBox30.SelectedItem = edificio_selezionato.ImpiantoAcs.sc1t_tipo_collettore
        ComboBox22.SelectedItem = edificio_selezionato.ImpiantoAcs.sc1t_inclinazione_orientamento
        TextBox440.Text = edificio_selezionato.ImpiantoAcs.sc1t_superficie_captante
        ' The collector coefficients Fr_ta, Fr_UL and a2 go into text boxes unchanged.
        TextBox173.Text = edificio_selezionato.ImpiantoAcs.Fr_ta
        TextBox175.Text = edificio_selezionato.ImpiantoAcs.Fr_UL
        TextBox177.Text = edificio_selezionato.ImpiantoAcs.a2
        ' The photovoltaic flag is mapped to CheckBox53 with the same 1/0 rule as the solar
        ' thermal flag.
        If edificio_selezionato.ImpiantoAcs.sc5fv_fotovoltaico = 1 Then
            CheckBox53.CheckState = 1
        ElseIf edificio_selezionato.ImpiantoAcs.sc5fv_fotovoltaico = 0 Then
            CheckBox53.CheckState = 0
        End If
        ComboBox36.SelectedItem = edificio_selezionato.ImpiantoAcs.sc5fv_tipo_celle
        ComboBox35.SelectedItem = edificio_selezionato.ImpiantoAcs.sc5fv_inclinazione_orientamento
        TextBox441.Text = edificio_selezionato.ImpiantoAcs.sc5fv_superficie_captante
        TextBox56.Text = edificio_selezionato.ImpiantoAcs.sc5fv_efficienza

        ' Hot water fuel codes 1 to 3 check one radio button each. Any other value leaves the
        ' current selection unchanged.
        If edificio_selezionato.ImpiantoAcs.combustibile_acs = 1 Then
            RadioButton44.Checked = True
        ElseIf edificio_selezionato.ImpiantoAcs.combustibile_acs = 2 Then
            RadioButton27.Checked = True
        ElseIf edificio_selezionato.ImpiantoAcs.combustibile_acs = 3 Then
            RadioButton29.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Resets controls across the older plant section, the heating and hot water sections and the
    ''' ventilation tab: it empties text boxes, deselects combos, unchecks lists, clears grids,
    ''' disables buttons and hides panels. Several radio buttons are set back to default choices.
    ''' The form-level *_CALDAIA fields are left as they are.
    ''' </summary>
    Private Sub PulisciControlli()
        '------------------------------------------------------------------------------
        '
        '                         VECCHIA PARTE IMPIANTO
        '
        '------------------------------------------------------------------------------
        TextBox107.Text = ""
        ' SelectedIndex = -1 clears the selection without removing any items from the list.
        ComboBox3.SelectedIndex = -1
        ComboBox34.SelectedIndex = -1
        ComboBox46.SelectedIndex = -1
        ComboBox39.SelectedIndex = -1

        TextBox48.Text = ""
        TextBox98.Text = ""
        TextBox113.Text = ""
        TextBox490.Text = ""
        TextBox487.Text = ""
        TextBox134.Text = ""
        TextBox120.Text = ""
        TextBox115.Text = ""
        TextBox166.Text = ""
        TextBox163.Text = ""
        TextBox162.Text = ""
        TextBox161.Text = ""
        TextBox491.Text = ""
        TextBox492.Text = ""
        TextBox179.Text = ""

        Dim i4 As Integer
        ' Item indexes are zero-based, so the loop runs from 1 to Count and passes i4 - 1. An
        ' empty list skips the loop entirely.
        For i4 = 1 To CheckedListBox1.Items.Count
            CheckedListBox1.SetItemChecked(i4 - 1, False)
        Next i4

        ComboBox53.SelectedIndex = -1
        ' TextBox6 is reset to "0" instead of an empty string, unlike the text boxes around it.
        TextBox6.Text = "0"
        ' Setting a NumericUpDown Value outside its Minimum to Maximum range throws
        ' ArgumentOutOfRangeException, so 1 here, and 0 for the controls below, must stay inside
        ' each control's range.
        NumericUpDown1.Value = 1
        ComboBox11.SelectedIndex = -1
        ComboBox14.SelectedIndex = -1
        TextBox1.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""

        NumericUpDown9.Value = 0
        NumericUpDown10.Value = 0

        NumericUpDown46.Value = 0
        NumericUpDown45.Value = 0
        NumericUpDown47.Value = 0
        NumericUpDown48.Value = 0

        ' Assigning the integer 0 to Text shows "0" through implicit conversion.
        TextBox184.Text = 0
        TextBox185.Text = 0
        TextBox187.Text = 0
        TextBox188.Text = 0

        ComboBox51.SelectedIndex = -1

        ' CheckBox2 is re-enabled as well as unchecked, so the reset works even if it was disabled
        ' earlier.
        CheckBox2.Enabled = True
        CheckBox2.CheckState = 0

        '1LINEA:
        TextBox170.Text = ""
        '2LINEA:
        TextBox171.Text = ""
        '3LINEA:
        TextBox172.Text = ""

        ' Hides two labels.
        Label783.Visible = False
        Label784.Visible = False

        ' Clear empties every cell of the grid, fixed rows included. IntestaInvolucriOpachi then
        ' runs on the emptied grid, so the two calls have to stay in this order; the same holds
        ' for AxMSFlexGrid1 and IntestaInvolucriTrasparenti below.
        AxMSFlexGrid17.Clear()
        IntestaInvolucriOpachi()

        AxMSFlexGrid1.Clear()
        IntestaInvolucriTrasparenti()
        CheckBox1.CheckState = 0

        'BUTTONS
        Button18.Enabled = False
        ' The action buttons are disabled and the panels hidden until later code turns them on
        ' again.
        Button19.Enabled = False
        Button20.Enabled = False
        Button17.Enabled = False
        Button2.Enabled = False
        Button7.Enabled = False

        'PANNELS
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel21.Visible = False
        Panel28.Visible = False

        Button39.Enabled = False
        Button42.Enabled = False
        Button157.Enabled = False

        Panel130.Visible = False
        Panel35.Visible = False
        Panel32.Visible = False


        '------------------------------------------------------------------------------
        '
        '                         NUOVA PARTE IMPIANTO
        '
        '------------------------------------------------------------------------------
        TextBox394.Text = ""
        TextBox435.Text = ""

        ' Default heating choices: RadioButton24 is plant code 1, RadioButton73, 75 and 77 are
        ' mode code 2 for emission, distribution and storage, RadioButton13 and 67 are the first
        ' terminal options, RadioButton53 and 17 are the first heat-pump options, and
        ' RadioButton22 is the first biomass option. These are the buttons
        ' Carica_impianto_riscaldamento leaves in place when a stored code has no matching branch.
        RadioButton24.Checked = True

        ' SelectedIndex = 0 picks the first item and throws ArgumentOutOfRangeException if
        ' ComboBox27 has no items, unlike the -1 resets used elsewhere.
        ComboBox27.SelectedIndex = 0
        TextBox18.Text = 0
        TextBox180.Text = 0
        TextBox181.Text = 0

        RadioButton73.Checked = True
        RadioButton75.Checked = True
        RadioButton77.Checked = True

        RadioButton13.Checked = True
        RadioButton67.Checked = True

        TextBox16.Text = 0
        ' Efficiency boxes are emptied while the power boxes get 0.
        TextBox13.Text = ""
        TextBox14.Text = ""

        ComboBox32.SelectedIndex = -1
        ComboBox24.SelectedIndex = -1

        ComboBox45.SelectedIndex = -1
        ComboBox31.SelectedIndex = -1
        ' ComboBox31 is re-enabled as well as deselected; ComboBox52 gets the same treatment
        ' below.
        ComboBox31.Enabled = True
        ComboBox47.SelectedIndex = -1
        TextBox17.Text = 0
        TextBox15.Text = ""
        TextBox19.Text = 0
        ComboBox48.SelectedIndex = -1

        RadioButton53.Checked = True
        RadioButton17.Checked = True
        TextBox25.Text = 0
        TextBox29.Text = 0
        TextBox30.Text = 0
        ComboBox29.SelectedIndex = -1
        ComboBox28.SelectedIndex = -1
        ComboBox38.SelectedIndex = -1
        ComboBox49.SelectedIndex = -1

        TextBox433.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
        TextBox34.Text = ""
        TextBox31.Text = ""
        TextBox20.Text = ""

        RadioButton22.Checked = True

        ' Writes 0 into rows 1 to 6 and columns 1 to 12 of AxMSFlexGrid2, so the grid needs at
        ' least 7 rows and 13 columns. Row 0 and column 0 are not touched.
        For i_riepilogo = 1 To 6
            For j_riepilogo = 1 To 12
                AxMSFlexGrid2.TextMatrix(i_riepilogo, j_riepilogo) = 0
            Next
        Next
        '--------------------------------------------------------------------------------------
        '                        edificio_selezionato.IMPIANTO ACS
        '--------------------------------------------------------------------------------------

        TextBox135.Text = ""
        ' The hot water reset covers the same controls that Carica_impianto_ACS fills.
        ComboBox59.SelectedIndex = -1
        ComboBox54.SelectedIndex = -1
        TextBox149.Text = ""
        TextBox150.Text = ""
        ComboBox60.SelectedIndex = -1
        TextBox151.Text = ""

        ComboBox56.SelectedIndex = -1
        ComboBox52.SelectedIndex = -1
        ComboBox52.Enabled = True
        TextBox86.Text = ""
        CheckBox52.CheckState = 0
        ComboBox30.SelectedIndex = -1
        ComboBox22.SelectedIndex = -1
        TextBox440.Text = ""

        ' TextBox87 and TextBox167 are reset to 0 here, but Carica_impianto_ACS does not fill
        ' them.
        TextBox87.Text = 0
        TextBox167.Text = 0

        CheckBox53.CheckState = 0
        ComboBox36.SelectedIndex = -1
        ComboBox35.SelectedIndex = -1
        TextBox441.Text = ""
        TextBox56.Text = 0
        TextBox169.Text = 0

        ' Disables the hot water tab buttons and hides its panels.
        Button36.Enabled = False
        Button37.Enabled = False
        Button51.Enabled = False


        Panel56.Visible = False
        Panel61.Visible = False
        Panel77.Visible = False

        'pulizia controlli SCHEDA VENTILAZIONE
        TextBox395.Text = ""
        ' Ventilation tab: most boxes are emptied, but TextBox447 and TextBox450 default to 1
        ' while the boxes beside them default to 0.
        TextBox398.Text = ""
        TextBox402.Text = ""
        TextBox396.Text = ""
        TextBox400.Text = ""
        TextBox403.Text = ""
        TextBox447.Text = 1
        TextBox448.Text = 0
        TextBox439.Text = 0
        TextBox397.Text = ""
        TextBox401.Text = ""
        TextBox404.Text = ""
        TextBox450.Text = 1
        TextBox451.Text = 0
        TextBox449.Text = 0

        ' RadioButton22 is selected again here; it was already checked at the biomass reset above.
        RadioButton22.Checked = True

        'pulizia impianto CALDAIA
        RadioButton37.Checked = True
    End Sub

End Class
