' Copies every value entered in the form's sunspace fields into the Dati_serra_solare record of
' edificio_selezionato, then asks db.SalvaEdificio to persist the whole building. The record is
' created first if the building has none. Combo boxes with no selection are then defaulted, so
' each stored Id matches the description read from the same box. The form's absorption
' coefficients and the PsEs, Pss and Hts values are stored as they stand when the method runs, so
' whatever computes them must run before it.
Imports System.Drawing.Printing
Imports Privetro.Privetro

Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Absorption coefficients that salva_serra writes into the Gradazione and Alfa fields without
    ''' recalculating them. They hold whatever was last assigned, or 0 if nothing has been assigned.
    ''' </summary>
    Dim coeff_AssE, coeff_AssE_orizz, coeff_AssI, coeff_AssI2 As Double

    ''' <summary>
    ''' Input controls read by salva_serra. The control number does not follow field order: for
    ''' example, TextBox16 feeds Sg_tr_risc_serra while TextBox15 feeds Sf_tr_risc_serra. Check the
    ''' assignments before moving a control.
    ''' </summary>
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Writes the first group of fields (suffix _risc_serra, 1 or 2), then the second group (suffix
    ''' _serra_ext or 2), then the precomputed series. It ends with the database save. Text box
    ''' contents are assigned straight to the record, with no parsing or range check here.
    ''' </summary>
    Private Sub salva_serra()
        ' Creating the record on demand means the first save of a building works without any
        ' earlier setup. Later saves overwrite the same instance.
        If edificio_selezionato.Dati_serra_solare Is Nothing Then
            edificio_selezionato.Dati_serra_solare = New Dati_serra_solare
        End If
        ' This guard runs before the exposure is read, so the record never receives Nothing from
        ' this box.
        If ComboBox4.SelectedItem Is Nothing Then
            ComboBox4.SelectedItem = ""
        End If
        edificio_selezionato.Dati_serra_solare.Volume_serra = TextBox29.Text
        edificio_selezionato.Dati_serra_solare.U_opaco_risc_serra = TextBox7.Text
        edificio_selezionato.Dati_serra_solare.Sup_opaco_risc_serra = TextBox4.Text
        edificio_selezionato.Dati_serra_solare.Esposizione_opaco_risc_serra = ComboBox4.SelectedItem
        ' Both Gradazione values come from the form fields rather than from a control, so they are
        ' only as current as the code that last set coeff_AssI and coeff_AssI2.
        edificio_selezionato.Dati_serra_solare.Gradazione_risc_serra = coeff_AssI
        edificio_selezionato.Dati_serra_solare.U_opaco_risc_serra2 = TextBox26.Text
        edificio_selezionato.Dati_serra_solare.SupBalcone = TextBox25.Text
        edificio_selezionato.Dati_serra_solare.Gradazione_risc_serra2 = coeff_AssI2
        ' When the user picked nothing, the first list entry is selected. The stored Id then
        ' becomes 0 instead of -1, and the description is that entry's text. This needs the list
        ' to contain at least one entry.
        If ComboBox2.SelectedIndex = -1 Then
            ComboBox2.SelectedIndex = 0
        End If
        If ComboBox5.SelectedIndex = -1 Then
            ComboBox5.SelectedIndex = 0
        End If
        If ComboBox2.SelectedItem Is Nothing Then
            ComboBox2.SelectedItem = ""
        End If
        If ComboBox5.SelectedItem Is Nothing Then
            ComboBox5.SelectedItem = ""
        End If
        ' Id and description are read from the same box after the index was forced, so they always
        ' refer to the same entry. For example, with no choice made in ComboBox2, Id is 0 and
        ' Descrizione is entry 0.
        edificio_selezionato.Dati_serra_solare.telaio_risc_serra.Id = ComboBox2.SelectedIndex
        edificio_selezionato.Dati_serra_solare.telaio_risc_serra.Descrizione = ComboBox2.SelectedItem
        edificio_selezionato.Dati_serra_solare.Uf1 = TextBox12.Text
        edificio_selezionato.Dati_serra_solare.fattore_solare_risc_serra.Id = ComboBox5.SelectedIndex
        edificio_selezionato.Dati_serra_solare.fattore_solare_risc_serra.Tipo_vetratura = ComboBox5.SelectedItem
        edificio_selezionato.Dati_serra_solare.Ug1 = TextBox3.Text
        edificio_selezionato.Dati_serra_solare.Sg_tr_risc_serra = TextBox16.Text
        edificio_selezionato.Dati_serra_solare.Sf_tr_risc_serra = TextBox15.Text
        edificio_selezionato.Dati_serra_solare.Superficie_totale1 = TextBox10.Text
        edificio_selezionato.Dati_serra_solare.PSI_tr_risc_serra = TextBox18.Text
        edificio_selezionato.Dati_serra_solare.g_tr_risc_serra = TextBox17.Text
        edificio_selezionato.Dati_serra_solare.Uw_serra_ext = TextBox23.Text
        edificio_selezionato.Dati_serra_solare.Perimetro_vetro_risc_serra = TextBox14.Text
        ' The three exposure boxes are guarded together, just before the three surface and
        ' exposure pairs are stored.
        If ComboBox7.SelectedItem Is Nothing Then
            ComboBox7.SelectedItem = ""
        End If
        If ComboBox8.SelectedItem Is Nothing Then
            ComboBox8.SelectedItem = ""
        End If
        If ComboBox9.SelectedItem Is Nothing Then
            ComboBox9.SelectedItem = ""
        End If
        edificio_selezionato.Dati_serra_solare.U_opaco_serra_ext = TextBox5.Text
        edificio_selezionato.Dati_serra_solare.Sup_serra_ext_1 = TextBox6.Text
        edificio_selezionato.Dati_serra_solare.esposizione_1 = ComboBox7.SelectedItem
        edificio_selezionato.Dati_serra_solare.Sup_serra_ext_2 = TextBox1.Text
        edificio_selezionato.Dati_serra_solare.esposizione_2 = ComboBox8.SelectedItem
        edificio_selezionato.Dati_serra_solare.Sup_serra_ext_3 = TextBox11.Text
        edificio_selezionato.Dati_serra_solare.esposizione_3 = ComboBox9.SelectedItem
        ' As with the first group, the two absorption values are taken from form fields, not from
        ' controls.
        edificio_selezionato.Dati_serra_solare.gradazione_finitura_serra_ext = coeff_AssE
        edificio_selezionato.Dati_serra_solare.U_orizz_serra_ext = TextBox27.Text
        edificio_selezionato.Dati_serra_solare.Superficie_orizz_serra_ext = TextBox28.Text
        edificio_selezionato.Dati_serra_solare.Alfa_orizz_serra_ext = coeff_AssE_orizz
        If ComboBox1.SelectedItem Is Nothing Then
            ComboBox1.SelectedItem = ""
        End If
        If ComboBox1.SelectedIndex = -1 Then
            ComboBox1.SelectedIndex = 0
        End If
        If ComboBox3.SelectedIndex = -1 Then
            ComboBox3.SelectedIndex = 0
        End If
        edificio_selezionato.Dati_serra_solare.telaio_serra_ext.Id = ComboBox1.SelectedIndex
        edificio_selezionato.Dati_serra_solare.telaio_serra_ext.Descrizione = ComboBox1.SelectedItem
        edificio_selezionato.Dati_serra_solare.Uf2 = TextBox8.Text
        ' The Id is read after ComboBox3's index was forced to a valid entry. The SelectedItem
        ' guard below only has to cover the description that follows.
        edificio_selezionato.Dati_serra_solare.fattore_solare_serra_ext.Id = ComboBox3.SelectedIndex
        If ComboBox3.SelectedItem Is Nothing Then
            ComboBox3.SelectedItem = ""
        End If
        edificio_selezionato.Dati_serra_solare.fattore_solare_serra_ext.Tipo_vetratura = ComboBox3.SelectedItem
        edificio_selezionato.Dati_serra_solare.Ug2 = TextBox2.Text
        edificio_selezionato.Dati_serra_solare.Sg_tr_serra_ext = TextBox21.Text
        edificio_selezionato.Dati_serra_solare.Sf_tr_serra_ext = TextBox22.Text
        edificio_selezionato.Dati_serra_solare.Superficie_totale2 = TextBox13.Text
        edificio_selezionato.Dati_serra_solare.PSI_tr_serra_ext = TextBox19.Text
        edificio_selezionato.Dati_serra_solare.g_tr_serra_ext = TextBox20.Text
        edificio_selezionato.Dati_serra_solare.Uw_tr_serra_ext = TextBox24.Text
        edificio_selezionato.Dati_serra_solare.Perimetro_vetri_serra_ext = TextBox9.Text
        ' Twelve PsEs values, then twelve Pss values and Hts, are copied from the form's
        ' same-named members. No calculation happens here, so any change to the inputs above is
        ' not reflected in them unless they were recomputed before this call.
        edificio_selezionato.Dati_serra_solare.PsEs1_serra = PsEs1_serra
        edificio_selezionato.Dati_serra_solare.PsEs2_serra = PsEs2_serra
        edificio_selezionato.Dati_serra_solare.PsEs3_serra = PsEs3_serra
        edificio_selezionato.Dati_serra_solare.PsEs4_serra = PsEs4_serra
        edificio_selezionato.Dati_serra_solare.PsEs5_serra = PsEs5_serra
        edificio_selezionato.Dati_serra_solare.PsEs6_serra = PsEs6_serra
        edificio_selezionato.Dati_serra_solare.PsEs7_serra = PsEs7_serra
        edificio_selezionato.Dati_serra_solare.PsEs8_serra = PsEs8_serra
        edificio_selezionato.Dati_serra_solare.PsEs9_serra = PsEs9_serra
        edificio_selezionato.Dati_serra_solare.PsEs10_serra = PsEs10_serra
        edificio_selezionato.Dati_serra_solare.PsEs11_serra = PsEs11_serra
        edificio_selezionato.Dati_serra_solare.PsEs12_serra = PsEs12_serra

        edificio_selezionato.Dati_serra_solare.Pss1_serra = Pss1_serra
        edificio_selezionato.Dati_serra_solare.Pss2_serra = Pss2_serra
        edificio_selezionato.Dati_serra_solare.Pss3_serra = Pss3_serra
        edificio_selezionato.Dati_serra_solare.Pss4_serra = Pss4_serra
        edificio_selezionato.Dati_serra_solare.Pss5_serra = Pss5_serra
        edificio_selezionato.Dati_serra_solare.Pss6_serra = Pss6_serra
        edificio_selezionato.Dati_serra_solare.Pss7_serra = Pss7_serra
        edificio_selezionato.Dati_serra_solare.Pss8_serra = Pss8_serra
        edificio_selezionato.Dati_serra_solare.Pss9_serra = Pss9_serra
        edificio_selezionato.Dati_serra_solare.Pss10_serra = Pss10_serra
        edificio_selezionato.Dati_serra_solare.Pss11_serra = Pss11_serra
        edificio_selezionato.Dati_serra_solare.Pss12_serra = Pss12_serra
        edificio_selezionato.Dati_serra_solare.Hts = Hts_serra

        ' A failed save only warns the user: the values stay
        ' assigned to the in-memory building, and the caller is not told of the failure.
        If db.SalvaEdificio(edificio_selezionato) = False Then MsgBox("Dati serra solare NON salvati", MsgBoxStyle.Critical, "PRIVETRO")


    End Sub

End Class
