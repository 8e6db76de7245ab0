' Copies the heating-system section of the form into edificio_selezionato.ImpiantoRiscaldamento
' and then writes the whole building through db.SalvaEdificio. Values come from three kinds of
' source: radio-button groups that become integer codes, combo boxes and text boxes read directly,
' and Form1 fields with the _CALDAIA suffix that hold the boiler data. Every assignment lands on
' the same in-memory object before the single save at the end. Any conversion failure part-way
' through stops the save, but the fields assigned before it stay changed in memory.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports DbAccess
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Salva Impianto di Riscaldamento"

    ''' <summary>
    ''' Runs top to bottom with no validation of its own, so every numeric text box read with CDbl
    ''' below must already hold a number in the current culture's format. Otherwise an
    ''' InvalidCastException ends the routine before db.SalvaEdificio is reached.
    ''' </summary>
    Private Sub Salva_impianto_Riscaldamento()
        'SALVA IMPIANTO DI RISCALDAMENTO
        If ComboBox27.SelectedItem Is Nothing Then
            ' When nothing is chosen, SelectedItem is assigned an empty string before it is
            ' copied. The same pattern is repeated for every combo box read further down.
            ComboBox27.SelectedItem = ""
        End If
        edificio_selezionato.ImpiantoRiscaldamento.utilizzo = ComboBox27.SelectedItem

        ' The five buttons map to codes 1 to 5 in order. If none is checked,
        ' impianto_riscaldamento keeps whatever value it already had instead of being cleared.
        If RadioButton24.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 1
        ElseIf RadioButton45.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 2
        ElseIf RadioButton9.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 3
        ElseIf RadioButton25.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 4
        ElseIf RadioButton26.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.impianto_riscaldamento = 5
        End If

        ' CDbl parses with the current culture, so "0,8" and "0.8" are read differently depending
        ' on regional settings. Empty text throws.
        edificio_selezionato.ImpiantoRiscaldamento.sc2_1_efficienza_recuperatore_calore = CDbl(TextBox18.Text)
        ' Both recovery values are assigned from Text without CDbl, so any conversion is left to
        ' the declared type of the target fields.
        edificio_selezionato.ImpiantoRiscaldamento.recupero_ore = TextBox180.Text
        edificio_selezionato.ImpiantoRiscaldamento.recupero_potenza = TextBox181.Text

        'emissione funzionamento
        If RadioButton72.Checked = True Then
            ' Code 1 means continuous and 2 intermittent. With neither button checked, the
            ' previous emissione_funzionamento value is kept.
            edificio_selezionato.ImpiantoRiscaldamento.emissione_funzionamento = 1 'continuo
        ElseIf RadioButton73.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.emissione_funzionamento = 2 'intermittente
        End If

        'scheda 3.1
        If RadioButton13.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_esterna_isolata = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_esterna_isolata = 0
        ' Unlike the grouped codes above, each emitter flag here is written separately as 1 or 0
        ' on every save. So all of them are refreshed, and more than one could be 1 if the buttons
        ' sit in different containers.
        If RadioButton55.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_interna = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_radiatori_parete_interna = 0
        If RadioButton12.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_ventilconvettori = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_ventilconvettori = 0
        If RadioButton35.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_termoconvettori = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_termoconvettori = 0
        If RadioButton56.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_bocchette_sistemi_aria_calda = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_bocchette_sistemi_aria_calda = 0
        If RadioButton57.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_isolati_annegati_pavimento = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_isolati_annegati_pavimento = 0
        If RadioButton11.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_pavimento = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_pavimento = 0
        If RadioButton58.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_soffitto = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_annegati_soffitto = 0
        If RadioButton59.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_parete = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc3_1_pannelli_parete = 0
        ' The single-line Else If tests the same Boolean that just failed, so it always succeeds
        ' and behaves like a plain Else. The flag is therefore always written as 0 or 1, as on the
        ' lines above.
        If RadioButton67.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_basamento_non_canalizzato = 1 Else If RadioButton67.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_basamento_non_canalizzato = 0
        If RadioButton64.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_canalizzato = 1 Else If RadioButton64.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_canalizzato = 0
        If RadioButton66.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_pensile = 1 Else If RadioButton66.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.gen_aria_calda_singolo_pensile = 0
        If RadioButton68.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_pensili = 1 Else If RadioButton68.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_pensili = 0
        If RadioButton63.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_parete = 1 Else If RadioButton63.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.aerotermi_acqua_parete = 0
        If RadioButton62.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.generatore_aria_calda_singolo_pensile_condensazione = 1 Else If RadioButton62.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.generatore_aria_calda_singolo_pensile_condensazione = 0
        If RadioButton65.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_acqua_vapore = 1 Else If RadioButton65.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_acqua_vapore = 0
        If RadioButton61.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_fuoco_dirett = 1 Else If RadioButton61.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.strisce_radianti_fuoco_dirett = 0
        If RadioButton60.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.riscaldatore_infrarossi = 1 Else If RadioButton60.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.riscaldatore_infrarossi = 0
        If RadioButton69.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.pannelli_annegati_pavimento = 1 Else If RadioButton69.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.pannelli_annegati_pavimento = 0
        If RadioButton70.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.pannelli_pavimento_isolati = 1 Else If RadioButton70.Checked = False Then edificio_selezionato.ImpiantoRiscaldamento.pannelli_pavimento_isolati = 0
        ' The auxiliary power and terminal efficiency of sheet 3.1 must both parse as numbers, or
        ' the routine stops here with the emitter flags already updated.
        edificio_selezionato.ImpiantoRiscaldamento.sc3_1_potenza_ausiliari = CDbl(TextBox16.Text)
        edificio_selezionato.ImpiantoRiscaldamento.sc3_1_rendimento_terminali_erogazione = CDbl(TextBox13.Text)

        If ComboBox32.SelectedItem Is Nothing Then
            ComboBox32.SelectedItem = ""
        End If
        If ComboBox24.SelectedItem Is Nothing Then
            ComboBox24.SelectedItem = ""
        End If
        ' The control-system description and type are stored as the selected items themselves, not
        ' as indexes.
        edificio_selezionato.ImpiantoRiscaldamento.sc6_1_sistema_regolazione = ComboBox32.SelectedItem
        edificio_selezionato.ImpiantoRiscaldamento.sc6_1_tipologia = ComboBox24.SelectedItem
        edificio_selezionato.ImpiantoRiscaldamento.sc6_1_rendimento_sistema_controllo = CDbl(TextBox14.Text)

        'distribuzione funzionamento
        If RadioButton74.Checked = True Then
            ' Same 1/2 pattern as emission. With neither button checked,
            ' distribuzione_funzionamento is left unchanged.
            edificio_selezionato.ImpiantoRiscaldamento.distribuzione_funzionamento = 1
        ElseIf RadioButton75.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.distribuzione_funzionamento = 2
        End If

        If ComboBox45.SelectedItem Is Nothing Then
            ComboBox45.SelectedItem = ""
        End If
        If ComboBox31.SelectedItem Is Nothing Then
            ComboBox31.SelectedItem = ""
        End If
        If ComboBox47.SelectedItem Is Nothing Then
            ComboBox47.SelectedItem = ""
        End If
        ' The plant type and installation year belong to sheet 1.1 but are read here together with
        ' the distribution type of sheet 4.1. All three are copied as selected items without
        ' conversion.
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_tipo_impianto = ComboBox45.SelectedItem
        edificio_selezionato.ImpiantoRiscaldamento.sc4_1_tipo_distribuzione = ComboBox31.SelectedItem
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_anno_installazione = ComboBox47.SelectedItem
        edificio_selezionato.ImpiantoRiscaldamento.sc4_1_potenza_ausiliari = CDbl(TextBox17.Text)
        edificio_selezionato.ImpiantoRiscaldamento.sc4_1_rendimento_distribuzione = CDbl(TextBox15.Text)

        'accumulo funzionamento
        If RadioButton76.Checked = True Then
            ' Storage operation uses codes 1 and 2. An unchecked pair leaves the old
            ' accumulo_funzionamento in place.
            edificio_selezionato.ImpiantoRiscaldamento.accumulo_funzionamento = 1
        ElseIf RadioButton77.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.accumulo_funzionamento = 2
        End If

        If ComboBox48.SelectedItem Is Nothing Then
            ComboBox48.SelectedItem = ""
        End If
        ' The storage value is taken as the combo's selected item rather than parsed. The storage
        ' auxiliary power on the next line is parsed with CDbl.
        edificio_selezionato.ImpiantoRiscaldamento.sc5_1_valore_accumulo = ComboBox48.SelectedItem
        edificio_selezionato.ImpiantoRiscaldamento.sc5_1_potenza_ausiliari = CDbl(TextBox19.Text)

        ' These four combo boxes get the empty-string treatment, but none of them is read later in
        ' this routine.
        If ComboBox29.SelectedItem Is Nothing Then
            ComboBox29.SelectedItem = ""
        End If
        If ComboBox28.SelectedItem Is Nothing Then
            ComboBox28.SelectedItem = ""
        End If
        If ComboBox38.SelectedItem Is Nothing Then
            ComboBox38.SelectedItem = ""
        End If
        If ComboBox49.SelectedItem Is Nothing Then
            ComboBox49.SelectedItem = ""
        End If
        ' From here to the end of the boiler block, values come from Form1 fields rather than
        ' controls. The saved data therefore reflects whatever those fields hold when the save
        ' runs, not what is currently displayed.
        edificio_selezionato.ImpiantoRiscaldamento.tipo_circolazione = Circolazione_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.peso_generatore = Peso_gen_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.ubicazione_caldaia = Ubicazione_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.teta_gnav = teta_gnav_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.eta_tu = Rendimento_tu_CALDAIA
        ' The test temperature is stored as an index, not in degrees. For example,
        ' teta_gntest_C_CALDAIA = 40 stores 1 and 35 stores 0. Any other value leaves
        ' teta_gntest_C as it was.
        If teta_gntest_C_CALDAIA = 35 Then edificio_selezionato.ImpiantoRiscaldamento.teta_gntest_C = 0
        If teta_gntest_C_CALDAIA = 40 Then edificio_selezionato.ImpiantoRiscaldamento.teta_gntest_C = 1
        edificio_selezionato.ImpiantoRiscaldamento.funzionamento_condensazione = Personalizza_C_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_tipo_generatore = Tipo_gen_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_installazione_generatore = Installazione_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_altezza_camino = Altezza_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_età_generatore = Età_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_potenza_termica_nominale_focolare_generatore = Potenza_Focolare_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_potenza_totale_nominale_bruciatori = Potenza_bruciatore_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_potenza_totale_nominale_pompe = Potenza_pompe_CALDAIA
        ' These three loss values (chimney with burner on, casing, chimney with burner off) are
        ' copied unchanged from the boiler fields.
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_perdita_termica_nominale_camino_bruciatore_acceso = P1chon_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_perdite_attraverso_mantello = P1gnenv_CALDAIA
        edificio_selezionato.ImpiantoRiscaldamento.sc1_1_perdite_camino_bruciatore_spento = P1choff_CALDAIA

        'scheda 1.3 - Pompa di calore
        If RadioButton17.Checked = True Then
            ' Button 17 gives 1 and button 16 gives 0. With neither checked, sc1_3_tipo_generatore
            ' keeps its previous value.
            edificio_selezionato.ImpiantoRiscaldamento.sc1_3_tipo_generatore = 1
        ElseIf RadioButton16.Checked = True Then
            edificio_selezionato.ImpiantoRiscaldamento.sc1_3_tipo_generatore = 0
        End If

        ' The three heat-pump source flags are set independently, each to 1 or 0, so every one is
        ' overwritten on each save.
        If RadioButton53.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc1_3_aria_acqua = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc1_3_aria_acqua = 0
        If RadioButton52.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc1_3_terra_acqua = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc1_3_terra_acqua = 0
        If RadioButton54.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc1_3_acqua_acqua = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc1_3_acqua_acqua = 0
        ' The three heat-pump figures (monthly average COP, efficiency at the nominal outdoor
        ' temperature, and that temperature) all go through CDbl. Text boxes for an unused heat
        ' pump must therefore still hold valid numbers.
        edificio_selezionato.ImpiantoRiscaldamento.sc1_3_coefficiente_prestazione_medio_mensile = CDbl(TextBox25.Text)
        edificio_selezionato.ImpiantoRiscaldamento.sc1_3_coefficiente_effetto_utile_temp_est_nominale = CDbl(TextBox29.Text)
        edificio_selezionato.ImpiantoRiscaldamento.sc1_3_temperatura_esterna_nominale = CDbl(TextBox30.Text)


        'scheda 1.4 - Generatori di calore a biomassa
        If RadioButton22.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_legna = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_legna = 0
        ' The wood and pellet flags are separate 1/0 values written from their own buttons, like
        ' the heat-pump source flags.
        If RadioButton21.Checked = True Then edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_pellets = 1 Else edificio_selezionato.ImpiantoRiscaldamento.sc1_4_a_pellets = 0


        ' Reached only if every CDbl above succeeded. It persists the entire edificio_selezionato,
        ' not just the heating section, so any pending changes elsewhere in the building are saved
        ' too.
        db.SalvaEdificio(edificio_selezionato)
    End Sub

#End Region

End Class
