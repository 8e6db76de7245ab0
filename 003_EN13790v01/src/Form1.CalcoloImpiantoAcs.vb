' Computes the hot water system's delivered thermal energy per unit of floor area from the monthly
' collected energy and its stage losses, optionally subtracts what solar thermal collectors
' supply, and stores the inputs on the selected building. Button49_Click reads the form, adds the
' losses and auxiliary electricity of each stage in turn (the TextBox137 factor, distribution,
' storage, generation), then computes twelve monthly collector efficiencies and outputs. Results
' go into form-wide values such as Energia_termica_fornita_ACS and Quota_parte_non_rinn_ACS.
' Salva_impianto_ACS then persists the inputs through db.SalvaEdificio. The ComboBox27 handler
' sets the radio buttons for the same service choice that Button49_Click branches on.
Imports VB = Microsoft.VisualBasic
Imports Zenrotia
Imports excel = Microsoft.Office.Interop.Excel
Imports excel2 = Microsoft.Office.Interop.Excel
Imports System.Math
Imports Microsoft.Office.Interop.Excel
Imports Privetro.DBinterface
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collector coefficients read from TextBox173, TextBox175 and TextBox177 only when CheckBox52
    ''' is checked; each monthly efficiency formula uses all three.
    ''' </summary>
    Dim Fr_tau_alpha As Double
    Dim Fr_UL As Double
    Dim a2 As Double
    ''' <summary>
    ''' Monthly temperatures that are subtracted from the inlet water temperature to give the
    ''' collector temperature difference; one that was never assigned stays 0, so the difference
    ''' equals the inlet temperature itself.
    ''' </summary>
    Dim temp_comune_Gen As Double
    Dim temp_comune_Feb As Double
    Dim temp_comune_Mar As Double
    Dim temp_comune_Apr As Double
    Dim temp_comune_Mag As Double
    Dim temp_comune_Giu As Double
    Dim temp_comune_Lug As Double
    Dim temp_comune_Ago As Double
    Dim temp_comune_Set As Double
    Dim temp_comune_Ott As Double
    Dim temp_comune_Nov As Double
    Dim temp_comune_Dic As Double
    ''' <summary>
    ''' Storage loss rate chosen from the ComboBox60 volume band; N29 turns it into energy over the
    ''' period, e.g. 60 over 30 days gives 60*24*30/1000 = 43.2.
    ''' </summary>
    Dim Accumulo_ACS As Double
    ''' <summary>
    ''' Monthly collector efficiencies, each rounded to one decimal; efficienza1 pairs with
    ''' irradiation index 0, efficienza12 with index 11.
    ''' </summary>
    Dim efficienza1 As Double
    Dim efficienza2 As Double
    Dim efficienza3 As Double
    Dim efficienza4 As Double
    Dim efficienza5 As Double
    Dim efficienza6 As Double
    Dim efficienza7 As Double
    Dim efficienza8 As Double
    Dim efficienza9 As Double
    Dim efficienza10 As Double
    Dim efficienza11 As Double
    Dim efficienza12 As Double
    ''' <summary>
    ''' Number of days in the period; each hourly figure (auxiliary powers, storage loss) is
    ''' multiplied by 24 and by this count.
    ''' </summary>
    Dim giorni_totali As Integer

    ''' <summary>
    ''' Any failure inside Try, such as non-numeric text in a box or a zero divisor that CInt later
    ''' meets as infinity or NaN, ends in the same generic message with nothing saved.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Try

            ' Empty boxes become "0" so the implicit string-to-number conversions below do not
            ' throw on blank input.
            If TextBox135.Text = "" Then
                TextBox135.Text = 0
            End If
            If TextBox149.Text = "" Then
                TextBox149.Text = 0
            End If
            If TextBox150.Text = "" Then
                TextBox150.Text = 0
            End If
            If TextBox151.Text = "" Then
                TextBox151.Text = 0
            End If
            If TextBox440.Text = "" Then
                TextBox440.Text = 0
            End If
            If TextBox86.Text = "" Then
                TextBox86.Text = 0
            End If
            If TextBox87.Text = "" Then
                TextBox87.Text = 0
            End If
            Dim B29, C29, D29, G28, G29, H29, J29, L29, M29, O15, Energia_raccolta_mensile As Double
            ' Every result is later divided by Superficie_Totale, so outputs are per unit of area;
            ' a zero area gives an infinite or NaN value that makes CInt throw.
            Energia_raccolta_mensile = QW * Superficie_Totale
            ' With solar thermal enabled, both collector combo boxes must have a value.
            If CheckBox52.CheckState = CheckState.Checked Then
                If ComboBox22.Text = "" Or ComboBox30.Text = "" Or TextBox440.Text = "" Or TextBox87.Text = "" Then
                    MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                    Exit Sub
                End If
            End If
            ' TextBox171 is compared as a number; with a positive value the distribution
            ' efficiency in TextBox150 becomes a divisor in D29, so zero is rejected.
            If TextBox171.Text > 0 Then
                If TextBox150.Text = 0 Then
                    MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                    Exit Sub
                End If
            End If
            Dim V29 As Double
            V29 = TextBox137.Text
            ' Loss from the TextBox137 efficiency: energy 1000 and V29 0.8 give 1000*(1/0.8-1) =
            ' 250.
            L29 = Energia_raccolta_mensile * (1 / V29 - 1)
            Dim H27 As Double
            ' Auxiliary energy from a power over the whole period: 10 over 30 days gives 10*24*30
            ' = 7200.
            H27 = TextBox135.Text * 24 * giorni_totali
            ' G29, F29 and G28 are the recovered fractions of each stage's auxiliary energy: all
            ' of it for the first and storage stages, 85% for distribution.
            G29 = 1
            O15 = TextBox150.Text
            If TextBox171.Text > 0 Then
                ' Distribution loss applies to what enters that stage, net of recovered
                ' auxiliaries: efficiency 0.9 on 1000+250-7200 gives about -661.1, because nothing
                ' clamps this term.
                D29 = (1 / O15 - 1) * (Energia_raccolta_mensile + L29 - G29 * H27)
            Else
                D29 = 0
            End If
            Dim I27 As Double
            I27 = TextBox149.Text * 24 * giorni_totali
            Dim F29 As Double
            F29 = 0.85
            ' Any other text, including empty, gives 0 and so no storage loss.
            If ComboBox60.Text = "da 10 fino a 50 litri" Then
                Accumulo_ACS = 30
            ElseIf ComboBox60.Text = "da 50 a 200 litri" Then
                Accumulo_ACS = 60
            ElseIf ComboBox60.Text = "da 200 a 1500 litri" Then
                Accumulo_ACS = 120
            ElseIf ComboBox60.Text = "da 1500 a 10000 litri" Then
                Accumulo_ACS = 500
            ElseIf ComboBox60.Text = "oltre 10000 litri" Then
                Accumulo_ACS = 900
            Else
                Accumulo_ACS = 0
            End If
            Dim N29 As Double
            N29 = Accumulo_ACS * 24 * giorni_totali / 1000
            If TextBox151.Text = "" Then
                TextBox151.Text = 0
            End If
            Dim J27 As Double
            J27 = TextBox151.Text * 24 * giorni_totali
            G28 = 1



            ' Only "Riscaldamento" adds the generation stage; other values leave
            ' Energia_termica_fornita_ACS and TextBox435 as they were.
            If ComboBox27.Text = "Riscaldamento" Then
                If TextBox171.Text > 0 Then
                    If TextBox86.Text = 0 Then
                        MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                        Exit Sub
                    End If
                    ' Q15 and J29 at zero make the generation stage add no auxiliary energy or
                    ' recovery.
                    Dim Q15 As Double
                    Q15 = 0
                    J29 = 0
                    ' O15 is reused, now holding the generation efficiency instead of the
                    ' distribution one.
                    O15 = TextBox86.Text
                    M29 = Energia_raccolta_mensile + L29 - G29 * H27 + D29 - F29 * I27 + N29 - G28 * J27
                    ' Clamped so a negative net input cannot produce a negative generation loss in
                    ' C29.
                    If M29 < 0 Then
                        M29 = 0
                    End If
                    C29 = (1 / O15 - 1) * M29
                    ' For the electric storage boiler the whole chain is divided by Rsen;
                    ' otherwise only the auxiliary electricity is converted by Rsen.
                    If ComboBox56.Text = "Bollitore elettrico ad accumulo" Then

                        ' CInt(x*10)/10 rounds to one decimal with CInt's half-to-even rule: 12.25
                        ' becomes CInt(122.5) = 122, so 12.2.
                        Energia_termica_fornita_ACS = CInt(((Energia_raccolta_mensile + (L29 - G29 * H27) + (D29 - F29 * I27) + (N29 - G28 * J27) + (C29 - J29 * Q15)) / Rsen + (H27 + I27 + J27 + Q15) / Rsen) / Superficie_Totale * 10) / 10

                    Else
                        Energia_termica_fornita_ACS = CInt((Energia_raccolta_mensile + (L29 - G29 * H27) + (D29 - F29 * I27) + (N29 - G28 * J27) + (C29 - J29 * Q15) + (H27 + I27 + J27 + Q15) / Rsen) / Superficie_Totale * 10) / 10
                    End If
                Else
                    Energia_termica_fornita_ACS = 0
                End If
                If Energia_termica_fornita_ACS = 0 Then
                    TextBox435.Text = "-"
                Else
                    ' Ratio of collected to delivered energy per area, to two decimals; "-" is
                    ' shown when delivered energy is 0 to avoid dividing by it.
                    TextBox435.Text = CInt(Energia_raccolta_mensile / Superficie_Totale / Energia_termica_fornita_ACS * 100) / 100
                End If
            ElseIf ComboBox27.Text = "Riscaldamento + ACS" Then
                If TextBox171.Text > 0 Then
                    Energia_termica_fornita_ACS = CInt((Energia_raccolta_mensile + (L29 - G29 * H27) + (D29 - F29 * I27) + (N29 - G28 * J27) + (H27 + I27 + J27) / Rsen) / Superficie_Totale * 10) / 10
                    TextBox435.Text = "-"
                Else
                    Energia_termica_fornita_ACS = 0
                    TextBox435.Text = "-"
                End If

            End If
            ' Reset so a run without collectors leaves no earlier solar output.
            Energia_termica_fornita_pannelli_solari = 0
            If CheckBox52.CheckState = CheckState.Checked Then

                Fr_tau_alpha = TextBox173.Text
                Fr_UL = TextBox175.Text
                a2 = TextBox177.Text
                ' Efficiency = Fr_tau_alpha - Fr_UL*dT/800 - a2*dT²/800, with 800 as a fixed
                ' irradiance; 0.8, 4, 0.01 and dT 40 give 0.8-0.2-0.02 = 0.58, stored as 0.6.
                ' January, February and October to December use Temperatura_acqua_entrante, March
                ' to September Temperatura_acqua_entrante2.
                efficienza1 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante - temp_comune_Gen) / 800 - a2 * (Temperatura_acqua_entrante - temp_comune_Gen) ^ 2 / 800) * 10) / 10
                efficienza2 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante - temp_comune_Feb) / 800 - a2 * (Temperatura_acqua_entrante - temp_comune_Feb) ^ 2 / 800) * 10) / 10
                efficienza3 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante2 - temp_comune_Mar) / 800 - a2 * (Temperatura_acqua_entrante2 - temp_comune_Mar) ^ 2 / 800) * 10) / 10
                efficienza4 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante2 - temp_comune_Apr) / 800 - a2 * (Temperatura_acqua_entrante2 - temp_comune_Apr) ^ 2 / 800) * 10) / 10
                efficienza5 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante2 - temp_comune_Mag) / 800 - a2 * (Temperatura_acqua_entrante2 - temp_comune_Mag) ^ 2 / 800) * 10) / 10
                efficienza6 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante2 - temp_comune_Giu) / 800 - a2 * (Temperatura_acqua_entrante2 - temp_comune_Giu) ^ 2 / 800) * 10) / 10
                efficienza7 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante2 - temp_comune_Lug) / 800 - a2 * (Temperatura_acqua_entrante2 - temp_comune_Lug) ^ 2 / 800) * 10) / 10
                efficienza8 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante2 - temp_comune_Ago) / 800 - a2 * (Temperatura_acqua_entrante2 - temp_comune_Ago) ^ 2 / 800) * 10) / 10
                efficienza9 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante2 - temp_comune_Set) / 800 - a2 * (Temperatura_acqua_entrante2 - temp_comune_Set) ^ 2 / 800) * 10) / 10
                efficienza10 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante - temp_comune_Ott) / 800 - a2 * (Temperatura_acqua_entrante - temp_comune_Ott) ^ 2 / 800) * 10) / 10
                efficienza11 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante - temp_comune_Nov) / 800 - a2 * (Temperatura_acqua_entrante - temp_comune_Nov) ^ 2 / 800) * 10) / 10
                efficienza12 = CInt((Fr_tau_alpha - Fr_UL * (Temperatura_acqua_entrante - temp_comune_Dic) / 800 - a2 * (Temperatura_acqua_entrante - temp_comune_Dic) ^ 2 / 800) * 10) / 10
                ' Called before valori_irraggiamento is read, which this method then reads at
                ' indices 0 to 11.
                CalcolaIrraggiamentoST()
                Dim energia1, energia2, energia3, energia4, energia5, energia6, energia7, energia8, energia9, energia10, energia11, energia12 As Double
                ' Monthly output per unit of floor area: irradiation times collector area
                ' (TextBox440) times efficiency, over Superficie_Totale, to one decimal.
                energia1 = (CInt(valori_irraggiamento(0) * TextBox440.Text * efficienza1 / Superficie_Totale * 10) / 10)
                energia2 = (CInt(valori_irraggiamento(1) * TextBox440.Text * efficienza2 / Superficie_Totale * 10) / 10)
                energia3 = (CInt(valori_irraggiamento(2) * TextBox440.Text * efficienza3 / Superficie_Totale * 10) / 10)
                energia4 = (CInt(valori_irraggiamento(3) * TextBox440.Text * efficienza4 / Superficie_Totale * 10) / 10)
                energia5 = (CInt(valori_irraggiamento(4) * TextBox440.Text * efficienza5 / Superficie_Totale * 10) / 10)
                energia6 = (CInt(valori_irraggiamento(5) * TextBox440.Text * efficienza6 / Superficie_Totale * 10) / 10)
                energia7 = (CInt(valori_irraggiamento(6) * TextBox440.Text * efficienza7 / Superficie_Totale * 10) / 10)
                energia8 = (CInt(valori_irraggiamento(7) * TextBox440.Text * efficienza8 / Superficie_Totale * 10) / 10)
                energia9 = (CInt(valori_irraggiamento(8) * TextBox440.Text * efficienza9 / Superficie_Totale * 10) / 10)
                energia10 = (CInt(valori_irraggiamento(9) * TextBox440.Text * efficienza10 / Superficie_Totale * 10) / 10)
                energia11 = (CInt(valori_irraggiamento(10) * TextBox440.Text * efficienza11 / Superficie_Totale * 10) / 10)
                energia12 = (CInt(valori_irraggiamento(11) * TextBox440.Text * efficienza12 / Superficie_Totale * 10) / 10)
                Energia_termica_fornita_pannelli_solari = CInt((energia1 + energia2 + energia3 + energia4 + energia5 + energia6 + energia7 + energia8 + energia9 + energia10 + energia11 + energia12) * 10) / 10
                ' When collectors exceed demand, the non-renewable share is clamped to 0 and the
                ' solar figure is capped at the delivered energy.
                Quota_parte_non_rinn_ACS = Energia_termica_fornita_ACS - Energia_termica_fornita_pannelli_solari
                If Quota_parte_non_rinn_ACS < 0 Then
                    Quota_parte_non_rinn_ACS = 0
                    Energia_termica_fornita_pannelli_solari = CInt(Energia_termica_fornita_ACS * 10) / 10
                End If
            Else
                ' Without collectors all delivered energy counts as non-renewable.
                Quota_parte_non_rinn_ACS = Energia_termica_fornita_ACS
            End If

            ' Saving runs only after every value was computed; the panel and button changes after
            ' it move the form to its next step.
            Salva_impianto_ACS()
            Panel55.Visible = False
            Panel134.Visible = True
            Button30.Enabled = False
            Button156.Enabled = True
            Button32.Enabled = False
            TextBox392.Visible = False
            TextBox463.Visible = False
            TextBox464.Visible = True

        Catch
            MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Copies the hot water inputs from the form onto edificio_selezionato.ImpiantoAcs and saves
    ''' the building; implicit conversions of box text can throw to the caller.
    ''' </summary>
    Private Sub Salva_impianto_ACS()

        edificio_selezionato.ImpiantoAcs.sc2_potenza_ausiliari = TextBox135.Text
        ' A combo box with no selection is given an empty-string selected item before its value is
        ' copied.
        If ComboBox59.SelectedItem Is Nothing Then ComboBox59.SelectedItem = ""
        If ComboBox54.SelectedItem Is Nothing Then ComboBox54.SelectedItem = ""
        edificio_selezionato.ImpiantoAcs.sc3_tipologia_sistema = ComboBox59.SelectedItem
        edificio_selezionato.ImpiantoAcs.sc3_tipo_distribuzione = ComboBox54.SelectedItem
        edificio_selezionato.ImpiantoAcs.sc3_potenza_ausiliari = TextBox149.Text
        edificio_selezionato.ImpiantoAcs.sc3_rendimento_distribuzione = TextBox150.Text
        If ComboBox60.SelectedItem Is Nothing Then ComboBox60.SelectedItem = ""
        edificio_selezionato.ImpiantoAcs.sc4_volume_accumulo = ComboBox60.SelectedItem
        edificio_selezionato.ImpiantoAcs.sc4_potenza_ausiliari = TextBox151.Text
        If ComboBox56.SelectedItem Is Nothing Then ComboBox56.SelectedItem = ""
        If ComboBox52.SelectedItem Is Nothing Then ComboBox52.SelectedItem = ""
        edificio_selezionato.ImpiantoAcs.sc1_tipo_impianto = ComboBox56.SelectedItem
        edificio_selezionato.ImpiantoAcs.sc1_versione = ComboBox52.SelectedItem
        edificio_selezionato.ImpiantoAcs.sc1_rendimento_sistema_generazione = TextBox86.Text

        ' The solar thermal choice is stored as 1 or 0, not as a Boolean.
        If CheckBox52.CheckState = CheckState.Checked Then
            edificio_selezionato.ImpiantoAcs.sc1t_solare_termico = 1
        Else
            edificio_selezionato.ImpiantoAcs.sc1t_solare_termico = 0
        End If
        If ComboBox30.SelectedItem Is Nothing Then ComboBox30.SelectedItem = ""
        If ComboBox22.SelectedItem Is Nothing Then ComboBox22.SelectedItem = ""
        edificio_selezionato.ImpiantoAcs.sc1t_tipo_collettore = ComboBox30.SelectedItem
        edificio_selezionato.ImpiantoAcs.sc1t_inclinazione_orientamento = ComboBox22.SelectedItem
        edificio_selezionato.ImpiantoAcs.sc1t_superficie_captante = TextBox440.Text
        edificio_selezionato.ImpiantoAcs.Fr_ta = TextBox173.Text
        edificio_selezionato.ImpiantoAcs.Fr_UL = TextBox175.Text
        edificio_selezionato.ImpiantoAcs.a2 = TextBox177.Text
        ' The building is saved once, after every field has been copied.
        db.SalvaEdificio(edificio_selezionato)


    End Sub


    ''' <summary>
    ''' "Riscaldamento" enables both radio buttons and checks RadioButton47; the combined service
    ''' disables and clears both; any other text changes nothing.
    ''' </summary>
    Private Sub ComboBox27_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox27.SelectedIndexChanged
        If ComboBox27.Text = "Riscaldamento" Then
            RadioButton47.Enabled = True
            RadioButton28.Enabled = True
            RadioButton47.Checked = True
        ElseIf ComboBox27.Text = "Riscaldamento + ACS" Then
            RadioButton47.Enabled = False
            RadioButton28.Enabled = False
            RadioButton47.Checked = False
            RadioButton28.Checked = False
        End If
    End Sub
End Class
