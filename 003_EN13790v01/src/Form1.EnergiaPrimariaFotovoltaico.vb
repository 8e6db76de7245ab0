' Handles the button that finishes the heating primary-energy step. It derives a monthly generator
' demand from the selected generation case, then adds the auxiliary electricity and divides by
' Superficie_Totale to get monthly and yearly EPh, and writes the rounded results into the output
' text boxes. When the photovoltaic check box is ticked, it estimates a monthly PV yield and
' subtracts it month by month to get the non-renewable electric share. It then replaces EPh with
' that share and rewrites the same boxes. Finally it copies the PV inputs into
' edificio_selezionato.ImpiantoAcs, saves the building through db and reveals the controls for the
' next step. The method reads and writes many form-level fields shared with the rest of Form1, so
' those fields must already hold the results of earlier calculation steps when the button is
' pressed.
Imports MySql.Data.MySqlClient
Imports Privetro
Imports VB = Microsoft.VisualBasic


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every failure inside the Try ends in the same message box. This covers non-numeric text in a
    ''' box, a failing member access or a CInt of an infinite or NaN value. Fields already assigned
    ''' before the failure keep their new values.
    ''' </summary>
    Private Sub Button168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button168.Click
        ' gp and sp are overwritten for each month, while uap keeps January's PV yield; the other
        ' months get their own uap_2 to uap_12.
        Dim gp, sp, uap As Double

        Try
            ' Empty boxes become "0" so the string-to-Double conversions further down don't fail
            ' on them. As a result, the empty test below can only stop the run because of the two
            ' combo boxes.
            If TextBox441.Text = "" Then TextBox441.Text = 0
            If TextBox56.Text = "" Then TextBox56.Text = 0

            'controlli input covers e solar collector 
            If CheckBox53.CheckState = CheckState.Checked Then
                'pannelli fotovoltaici
                If ComboBox36.Text = "" Or ComboBox35.Text = "" Or TextBox441.Text = "" Or TextBox56.Text = "" Then
                    ' This test is only reached when the PV check box is ticked. Without PV the
                    ' combo boxes may stay empty and are later stored as empty selections.
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
            End If

            ' Indices 1 to 12 are January to December; index 0 is left at zero and never read
            ' here.
            Dim Qgh_fabbisogno_rinnovabile_mensile(12) As Double
            ' There are three ways to get the monthly demand. RadioButton9 takes the per-month
            ' values held in Qgh_out_PdC_m; RadioButton24 or RadioButton45 subtract the Kbr and
            ' Kaf shares of Wbr and Waf; any other case subtracts the kgh share of Wgh. Qgh_out is
            ' always the plain yearly sum of the monthly generator outputs, while Qgh_out_fittizio
            ' depends on the case.
            If RadioButton9.Checked = True Then
                Qgh_fabbisogno_rinnovabile_mensile(1) = Qgh_out_PdC_m(1)
                Qgh_fabbisogno_rinnovabile_mensile(2) = Qgh_out_PdC_m(2)
                Qgh_fabbisogno_rinnovabile_mensile(3) = Qgh_out_PdC_m(3)
                Qgh_fabbisogno_rinnovabile_mensile(4) = Qgh_out_PdC_m(4)
                Qgh_fabbisogno_rinnovabile_mensile(5) = Qgh_out_PdC_m(5)
                Qgh_fabbisogno_rinnovabile_mensile(6) = Qgh_out_PdC_m(6)
                Qgh_fabbisogno_rinnovabile_mensile(7) = Qgh_out_PdC_m(7)
                Qgh_fabbisogno_rinnovabile_mensile(8) = Qgh_out_PdC_m(8)
                Qgh_fabbisogno_rinnovabile_mensile(9) = Qgh_out_PdC_m(9)
                Qgh_fabbisogno_rinnovabile_mensile(10) = Qgh_out_PdC_m(10)
                Qgh_fabbisogno_rinnovabile_mensile(11) = Qgh_out_PdC_m(11)
                Qgh_fabbisogno_rinnovabile_mensile(12) = Qgh_out_PdC_m(12)
                ' Here Qgh_out_fittizio copies the yearly Qgh_out_PdC field instead of summing the
                ' monthly array as the other two branches do.
                Qgh_out_fittizio = Qgh_out_PdC
                Qgh_out = Qgh_out_PdC_m(1) + Qgh_out_PdC_m(2) + Qgh_out_PdC_m(3) + Qgh_out_PdC_m(4) + Qgh_out_PdC_m(5) + Qgh_out_PdC_m(6) + Qgh_out_PdC_m(7) + Qgh_out_PdC_m(8) + Qgh_out_PdC_m(9) + Qgh_out_PdC_m(10) + Qgh_out_PdC_m(11) + Qgh_out_PdC_m(12)
            ElseIf RadioButton24.Checked = True Or RadioButton45.Checked = True Then
                ' Monthly demand is output plus the Qlgh loss minus the two weighted auxiliary
                ' terms. For example, Qgh_out1=1000, Qlgh1=50, Kbr=0.8, Wbr=100, Kaf=0.5, Waf=20
                ' gives 1000+50-80-10=960. A large subtraction can make a month negative, and
                ' nothing clamps it here.
                Qgh_fabbisogno_rinnovabile_mensile(1) = Qgh_out1 + Qlgh1 - Kbr * Wbr_mensili(1) - Kaf * Waf_mensili(1)
                Qgh_fabbisogno_rinnovabile_mensile(2) = Qgh_out2 + Qlgh2 - Kbr * Wbr_mensili(2) - Kaf * Waf_mensili(2)
                Qgh_fabbisogno_rinnovabile_mensile(3) = Qgh_out3 + Qlgh3 - Kbr * Wbr_mensili(3) - Kaf * Waf_mensili(3)
                Qgh_fabbisogno_rinnovabile_mensile(4) = Qgh_out4 + Qlgh4 - Kbr * Wbr_mensili(4) - Kaf * Waf_mensili(4)
                Qgh_fabbisogno_rinnovabile_mensile(5) = Qgh_out5 + Qlgh5 - Kbr * Wbr_mensili(5) - Kaf * Waf_mensili(5)
                Qgh_fabbisogno_rinnovabile_mensile(6) = Qgh_out6 + Qlgh6 - Kbr * Wbr_mensili(6) - Kaf * Waf_mensili(6)
                Qgh_fabbisogno_rinnovabile_mensile(7) = Qgh_out7 + Qlgh7 - Kbr * Wbr_mensili(7) - Kaf * Waf_mensili(7)
                Qgh_fabbisogno_rinnovabile_mensile(8) = Qgh_out8 + Qlgh8 - Kbr * Wbr_mensili(8) - Kaf * Waf_mensili(8)
                Qgh_fabbisogno_rinnovabile_mensile(9) = Qgh_out9 + Qlgh9 - Kbr * Wbr_mensili(9) - Kaf * Waf_mensili(9)
                Qgh_fabbisogno_rinnovabile_mensile(10) = Qgh_out10 + Qlgh10 - Kbr * Wbr_mensili(10) - Kaf * Waf_mensili(10)
                Qgh_fabbisogno_rinnovabile_mensile(11) = Qgh_out11 + Qlgh11 - Kbr * Wbr_mensili(11) - Kaf * Waf_mensili(11)
                Qgh_fabbisogno_rinnovabile_mensile(12) = Qgh_out12 + Qlgh12 - Kbr * Wbr_mensili(12) - Kaf * Waf_mensili(12)
                Qgh_out_fittizio = Qgh_fabbisogno_rinnovabile_mensile(1) + Qgh_fabbisogno_rinnovabile_mensile(2) + Qgh_fabbisogno_rinnovabile_mensile(3) + Qgh_fabbisogno_rinnovabile_mensile(4) + Qgh_fabbisogno_rinnovabile_mensile(5) + Qgh_fabbisogno_rinnovabile_mensile(6) + Qgh_fabbisogno_rinnovabile_mensile(7) + Qgh_fabbisogno_rinnovabile_mensile(8) + Qgh_fabbisogno_rinnovabile_mensile(9) + Qgh_fabbisogno_rinnovabile_mensile(10) + Qgh_fabbisogno_rinnovabile_mensile(11) + Qgh_fabbisogno_rinnovabile_mensile(12)

                Qgh_out = Qgh_out1 + Qgh_out2 + Qgh_out3 + Qgh_out4 + Qgh_out5 + Qgh_out6 + Qgh_out7 + Qgh_out8 + Qgh_out9 + Qgh_out10 + Qgh_out11 + Qgh_out12
            Else
                ' Same pattern with the single kgh-weighted Wgh term. Wgh is also one of the five
                ' auxiliary terms added back when EPh is built below.
                Qgh_fabbisogno_rinnovabile_mensile(1) = Qgh_out1 + Qlgh1 - kgh * Wgh_mensili(1)
                Qgh_fabbisogno_rinnovabile_mensile(2) = Qgh_out2 + Qlgh2 - kgh * Wgh_mensili(2)
                Qgh_fabbisogno_rinnovabile_mensile(3) = Qgh_out3 + Qlgh3 - kgh * Wgh_mensili(3)
                Qgh_fabbisogno_rinnovabile_mensile(4) = Qgh_out4 + Qlgh4 - kgh * Wgh_mensili(4)
                Qgh_fabbisogno_rinnovabile_mensile(5) = Qgh_out5 + Qlgh5 - kgh * Wgh_mensili(5)
                Qgh_fabbisogno_rinnovabile_mensile(6) = Qgh_out6 + Qlgh6 - kgh * Wgh_mensili(6)
                Qgh_fabbisogno_rinnovabile_mensile(7) = Qgh_out7 + Qlgh7 - kgh * Wgh_mensili(7)
                Qgh_fabbisogno_rinnovabile_mensile(8) = Qgh_out8 + Qlgh8 - kgh * Wgh_mensili(8)
                Qgh_fabbisogno_rinnovabile_mensile(9) = Qgh_out9 + Qlgh9 - kgh * Wgh_mensili(9)
                Qgh_fabbisogno_rinnovabile_mensile(10) = Qgh_out10 + Qlgh10 - kgh * Wgh_mensili(10)
                Qgh_fabbisogno_rinnovabile_mensile(11) = Qgh_out11 + Qlgh11 - kgh * Wgh_mensili(11)
                Qgh_fabbisogno_rinnovabile_mensile(12) = Qgh_out12 + Qlgh12 - kgh * Wgh_mensili(12)
                Qgh_out_fittizio = Qgh_fabbisogno_rinnovabile_mensile(1) + Qgh_fabbisogno_rinnovabile_mensile(2) + Qgh_fabbisogno_rinnovabile_mensile(3) + Qgh_fabbisogno_rinnovabile_mensile(4) + Qgh_fabbisogno_rinnovabile_mensile(5) + Qgh_fabbisogno_rinnovabile_mensile(6) + Qgh_fabbisogno_rinnovabile_mensile(7) + Qgh_fabbisogno_rinnovabile_mensile(8) + Qgh_fabbisogno_rinnovabile_mensile(9) + Qgh_fabbisogno_rinnovabile_mensile(10) + Qgh_fabbisogno_rinnovabile_mensile(11) + Qgh_fabbisogno_rinnovabile_mensile(12)
                Qgh_out = Qgh_out1 + Qgh_out2 + Qgh_out3 + Qgh_out4 + Qgh_out5 + Qgh_out6 + Qgh_out7 + Qgh_out8 + Qgh_out9 + Qgh_out10 + Qgh_out11 + Qgh_out12
            End If

            'Fabbisogno normalizzato su EPh
            EPh_mensili(1) = (Qgh_fabbisogno_rinnovabile_mensile(1) + (Wrh_mensile(1) + Weh_mensili(1) + Wdh_mensili(1) + Wsh_mensili(1) + Wgh_mensili(1)) / Rsen) / Superficie_Totale
            ' Each month, like January above, adds the five auxiliary electric terms divided by
            ' Rsen to the demand and divides the total by Superficie_Totale. For example, demand
            ' 960, auxiliaries 40, Rsen 0.4 and area 100 give (960+100)/100=10.6. A zero area or
            ' Rsen makes these values infinite or NaN, which CInt below rejects with an exception.
            EPh_mensili(2) = (Qgh_fabbisogno_rinnovabile_mensile(2) + (Wrh_mensile(2) + Weh_mensili(2) + Wdh_mensili(2) + Wsh_mensili(2) + Wgh_mensili(2)) / Rsen) / Superficie_Totale
            EPh_mensili(3) = (Qgh_fabbisogno_rinnovabile_mensile(3) + (Wrh_mensile(3) + Weh_mensili(3) + Wdh_mensili(3) + Wsh_mensili(3) + Wgh_mensili(3)) / Rsen) / Superficie_Totale
            EPh_mensili(4) = (Qgh_fabbisogno_rinnovabile_mensile(4) + (Wrh_mensile(4) + Weh_mensili(4) + Wdh_mensili(4) + Wsh_mensili(4) + Wgh_mensili(4)) / Rsen) / Superficie_Totale
            EPh_mensili(5) = (Qgh_fabbisogno_rinnovabile_mensile(5) + (Wrh_mensile(5) + Weh_mensili(5) + Wdh_mensili(5) + Wsh_mensili(5) + Wgh_mensili(5)) / Rsen) / Superficie_Totale
            EPh_mensili(6) = (Qgh_fabbisogno_rinnovabile_mensile(6) + (Wrh_mensile(6) + Weh_mensili(6) + Wdh_mensili(6) + Wsh_mensili(6) + Wgh_mensili(6)) / Rsen) / Superficie_Totale
            EPh_mensili(7) = (Qgh_fabbisogno_rinnovabile_mensile(7) + (Wrh_mensile(7) + Weh_mensili(7) + Wdh_mensili(7) + Wsh_mensili(7) + Wgh_mensili(7)) / Rsen) / Superficie_Totale
            EPh_mensili(8) = (Qgh_fabbisogno_rinnovabile_mensile(8) + (Wrh_mensile(8) + Weh_mensili(8) + Wdh_mensili(8) + Wsh_mensili(8) + Wgh_mensili(8)) / Rsen) / Superficie_Totale
            EPh_mensili(9) = (Qgh_fabbisogno_rinnovabile_mensile(9) + (Wrh_mensile(9) + Weh_mensili(9) + Wdh_mensili(9) + Wsh_mensili(9) + Wgh_mensili(9)) / Rsen) / Superficie_Totale
            EPh_mensili(10) = (Qgh_fabbisogno_rinnovabile_mensile(10) + (Wrh_mensile(10) + Weh_mensili(10) + Wdh_mensili(10) + Wsh_mensili(10) + Wgh_mensili(10)) / Rsen) / Superficie_Totale
            EPh_mensili(11) = (Qgh_fabbisogno_rinnovabile_mensile(11) + (Wrh_mensile(11) + Weh_mensili(11) + Wdh_mensili(11) + Wsh_mensili(11) + Wgh_mensili(11)) / Rsen) / Superficie_Totale
            EPh_mensili(12) = (Qgh_fabbisogno_rinnovabile_mensile(12) + (Wrh_mensile(12) + Weh_mensili(12) + Wdh_mensili(12) + Wsh_mensili(12) + Wgh_mensili(12)) / Rsen) / Superficie_Totale

            ' CInt rounds the scaled sum to the nearest integer, with halves going to the even
            ' neighbour, and the division by 100 brings back two decimals. So 45.678 becomes
            ' 4567.8, then 4568, then 45.68, while 0.125 gives 12.5, rounded to 12, so 0.12. A
            ' scaled sum beyond the Integer range throws.
            EPh = CInt((EPh_mensili(1) + EPh_mensili(2) + EPh_mensili(3) + EPh_mensili(4) + EPh_mensili(5) + EPh_mensili(6) + EPh_mensili(7) + EPh_mensili(8) + EPh_mensili(9) + EPh_mensili(10) + EPh_mensili(11) + EPh_mensili(12)) * 100) / 100
            ' EPh_mensili_totale keeps these pre-PV monthly values, because the PV block below
            ' overwrites EPh_mensili with the non-renewable shares.
            EPh_mensili_totale(1) = EPh_mensili(1)
            EPh_mensili_totale(2) = EPh_mensili(2)
            EPh_mensili_totale(3) = EPh_mensili(3)
            EPh_mensili_totale(4) = EPh_mensili(4)
            EPh_mensili_totale(5) = EPh_mensili(5)
            EPh_mensili_totale(6) = EPh_mensili(6)
            EPh_mensili_totale(7) = EPh_mensili(7)
            EPh_mensili_totale(8) = EPh_mensili(8)
            EPh_mensili_totale(9) = EPh_mensili(9)
            EPh_mensili_totale(10) = EPh_mensili(10)
            EPh_mensili_totale(11) = EPh_mensili(11)
            EPh_mensili_totale(12) = EPh_mensili(12)

            ' EPh_totale likewise keeps the pre-PV rounded total, while EPh itself may be replaced
            ' further down.
            EPh_totale = EPh
            ' Energia_elettrica_fornita is EPh only when RadioButton9 and RadioButton17 are both
            ' checked, and zero otherwise. The PV block does not update it, so it keeps the pre-PV
            ' value.
            Energia_elettrica_fornita = 0
            ' The result goes into one of two boxes: TextBox393 when RadioButton9 and
            ' RadioButton17 are both checked, TextBox2 otherwise. With ACS selected, the ACS share
            ' is added into that box and TextBox47 is zero. For heating only, the ACS share is
            ' shown on its own in TextBox47.
            If ComboBox27.Text = "Riscaldamento + ACS" Then
                If RadioButton9.Checked = True And RadioButton17.Checked = True Then
                    TextBox2.Text = 0
                    TextBox47.Text = 0
                    TextBox393.Text = CInt((EPh + Quota_parte_non_rinn_ACS) * 100) / 100
                    Energia_elettrica_fornita = EPh
                Else
                    TextBox2.Text = CInt((EPh + Quota_parte_non_rinn_ACS) * 100) / 100
                    TextBox47.Text = 0
                    TextBox393.Text = 0
                    Energia_elettrica_fornita = 0
                End If
            Else ' riscaldamento
                If RadioButton9.Checked = True And RadioButton17.Checked = True Then
                    TextBox2.Text = 0
                    TextBox47.Text = CInt(Quota_parte_non_rinn_ACS * 100) / 100
                    ' Unlike the combined branch, EPh is written here without rescaling, but it
                    ' already carries two decimals from the rounding above.
                    TextBox393.Text = EPh
                    Energia_elettrica_fornita = EPh
                Else
                    TextBox2.Text = EPh
                    TextBox47.Text = CInt(Quota_parte_non_rinn_ACS * 100) / 100
                    TextBox393.Text = 0
                    Energia_elettrica_fornita = 0
                End If
            End If

            ' The text is converted to Double for each comparison. Negative results, possible when
            ' a monthly demand went below zero, are shown as 0. These clamps change only the
            ' displayed text, not EPh.
            If TextBox2.Text < 0 Then

                TextBox2.Text = 0
            End If
            If TextBox47.Text < 0 Then

                TextBox47.Text = 0
            End If
            If TextBox393.Text < 0 Then

                TextBox393.Text = 0
            End If
            ' The zero test avoids dividing by EPh when it is 0. TextBox394 is Qnh per unit area
            ' over EPh, for example 800/100/10=0.8. rendimento_produzione is the rounded Qgh_out
            ' over EPh times area, for example 1200/(10*100)=1.2.
            If EPh <> 0 Then
                TextBox394.Text = CInt(Qnh / Superficie_Totale / EPh * 100) / 100
                rendimento_produzione = CInt(Qgh_out * 100) / 100 / (EPh * Superficie_Totale)
            Else
                TextBox394.Text = 0
                rendimento_produzione = 0
            End If

            ' Calcolo della parte di elettrico non rinnovabile se c'è il FV
            Energia_elettrica_fornita_Fotovoltaico = 0

            If CheckBox53.CheckState = CheckState.Checked Then

                ' kpp_1 is a fixed correction factor of 1. effic_pp_1 comes from TextBox56,
                ' converted from text with the current culture.
                Dim kpp_1, effic_pp_1 As Double
                kpp_1 = 1 'fattore di correzione pannelli
                effic_pp_1 = TextBox56.Text

                Dim Gg As Double 'giorni nel corso del mese
                Dim cliii As Privetro.Privetro.Raffrescamento_Riscaldamento

                ' cliii supplies one value per month through its month-named properties. If this
                ' lookup for dc.zona_climatica yields Nothing, the first property access throws
                ' and the Catch reports it.
                cliii = Riscaldamenti.Trova(dc.zona_climatica)
                Gg = 31
                ' valori_irraggiamentoFV is read right after this call, with index 0 for January
                ' up to 11 for December, so the call has to come before those reads.
                CalcolaIrraggiamentoFV()
                gp = valori_irraggiamentoFV(0)
                sp = cliii.Gennaio
                ' Each month's yield is gp divided by the days in the month, times the month value
                ' from cliii, the captured area from TextBox441, the efficiency and kpp_1. It is
                ' then divided by Superficie_Totale and Rsen, the same divisors used for
                ' EPh_mensili. For example, gp 124, Gg 31, sp 31, area 20, efficiency 0.15,
                ' Superficie_Totale 100 and Rsen 0.4 give 4*31*20*0.15/100/0.4 = 9.3.
                uap = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(1)
                sp = cliii.Febbraio
                ' Gg is fixed at 28 for February, so leap years are not distinguished.
                Gg = 28
                Dim uap_2 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(2)
                sp = cliii.Marzo
                Gg = 31
                Dim uap_3 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(3)
                sp = cliii.Aprile
                Gg = 30
                Dim uap_4 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(4)
                sp = cliii.Maggio
                Gg = 31
                Dim uap_5 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(5)
                sp = cliii.Giugno
                Gg = 30
                Dim uap_6 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(6)
                sp = cliii.Luglio
                Gg = 31
                Dim uap_7 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(7)
                sp = cliii.Agosto
                Gg = 31
                Dim uap_8 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(8)
                sp = cliii.Settembre
                Gg = 30
                Dim uap_9 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(9)
                sp = cliii.Ottobre
                Gg = 31
                Dim uap_10 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(10)
                sp = cliii.Novembre
                Gg = 30
                Dim uap_11 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                gp = valori_irraggiamentoFV(11)
                sp = cliii.Dicembre
                Gg = 31
                Dim uap_12 As Double = gp / Gg * sp * TextBox441.Text * effic_pp_1 * kpp_1 / Superficie_Totale / Rsen

                ' The yearly PV figure is rounded to one decimal with the same CInt scheme: 57.26
                ' becomes 572.6, then 573, then 57.3.
                Energia_elettrica_fornita_Fotovoltaico = CInt((uap + uap_2 + uap_3 + uap_4 + uap_5 + uap_6 +
                                                                    uap_7 + uap_8 + uap_9 + uap_10 + uap_11 + uap_12) * 10) / 10


                'CALCOLO DELLA QUOTA PARTE NON RINNOVABILE

                'GENNAIO
                If uap * Superficie_Totale <= (Wrh_mensile(1) + Weh_mensili(1) + Wdh_mensili(1) + Wsh_mensili(1) + Wgh_mensili(1)) / Rsen Then
                    ' When the PV yield times the area fits within the month's auxiliary
                    ' electricity over Rsen, all of it is subtracted. Otherwise only that
                    ' electricity, per unit area, is subtracted, so PV never offsets the
                    ' thermal-demand part. With EPh_mensili 12, auxiliaries over Rsen 500 and area
                    ' 100: uap 3 gives 300, within 500, so 9; uap 8 gives 800, above 500, so
                    ' 12-5=7.
                    Quota_parte_elettrico_non_rinn_mensili(1) = EPh_mensili(1) - uap

                ElseIf uap * Superficie_Totale > (Wrh_mensile(1) + Weh_mensili(1) + Wdh_mensili(1) + Wsh_mensili(1) + Wgh_mensili(1)) / Rsen Then
                    ' The two tests are complementary, so one branch runs for any ordinary number.
                    ' A NaN yield would skip both and leave the array's previous value in place.
                    Quota_parte_elettrico_non_rinn_mensili(1) = EPh_mensili(1) - (Wrh_mensile(1) + Weh_mensili(1) + Wdh_mensili(1) + Wsh_mensili(1) + Wgh_mensili(1)) / Rsen / Superficie_Totale
                End If

                'FEBBRAIO
                If uap_2 * Superficie_Totale <= (Wrh_mensile(2) + Weh_mensili(2) + Wdh_mensili(2) + Wsh_mensili(2) + Wgh_mensili(2)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(2) = EPh_mensili(2) - uap_2

                ElseIf uap_2 * Superficie_Totale > (Wrh_mensile(2) + Weh_mensili(2) + Wdh_mensili(2) + Wsh_mensili(2) + Wgh_mensili(2)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(2) = EPh_mensili(2) - (Wrh_mensile(2) + Weh_mensili(2) + Wdh_mensili(2) + Wsh_mensili(2) + Wgh_mensili(2)) / Rsen / Superficie_Totale
                End If

                'MARZO
                If uap_3 * Superficie_Totale <= (Wrh_mensile(3) + Weh_mensili(3) + Wdh_mensili(3) + Wsh_mensili(3) + Wgh_mensili(3)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(3) = EPh_mensili(3) - uap_3

                ElseIf uap_3 * Superficie_Totale > (Wrh_mensile(3) + Weh_mensili(3) + Wdh_mensili(3) + Wsh_mensili(3) + Wgh_mensili(3)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(3) = EPh_mensili(3) - (Wrh_mensile(3) + Weh_mensili(3) + Wdh_mensili(3) + Wsh_mensili(3) + Wgh_mensili(3)) / Rsen / Superficie_Totale
                End If

                'APRILE
                If uap_4 * Superficie_Totale <= (Wrh_mensile(4) + Weh_mensili(4) + Wdh_mensili(4) + Wsh_mensili(4) + Wgh_mensili(4)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(4) = EPh_mensili(4) - uap_4

                ElseIf uap_4 * Superficie_Totale > (Wrh_mensile(4) + Weh_mensili(4) + Wdh_mensili(4) + Wsh_mensili(4) + Wgh_mensili(4)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(4) = EPh_mensili(4) - (Wrh_mensile(4) + Weh_mensili(4) + Wdh_mensili(4) + Wsh_mensili(4) + Wgh_mensili(4)) / Rsen / Superficie_Totale
                End If

                'MAGGIO
                If uap_5 * Superficie_Totale <= (Wrh_mensile(5) + Weh_mensili(5) + Wdh_mensili(5) + Wsh_mensili(5) + Wgh_mensili(5)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(5) = EPh_mensili(5) - uap_5

                ElseIf uap_5 * Superficie_Totale > (Wrh_mensile(5) + Weh_mensili(5) + Wdh_mensili(5) + Wsh_mensili(5) + Wgh_mensili(5)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(5) = EPh_mensili(5) - (Wrh_mensile(5) + Weh_mensili(5) + Wdh_mensili(5) + Wsh_mensili(5) + Wgh_mensili(5)) / Rsen / Superficie_Totale
                End If

                'GIUGNO
                If uap_6 * Superficie_Totale <= (Wrh_mensile(6) + Weh_mensili(6) + Wdh_mensili(6) + Wsh_mensili(6) + Wgh_mensili(6)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(6) = EPh_mensili(6) - uap_6

                ElseIf uap_6 * Superficie_Totale > (Wrh_mensile(6) + Weh_mensili(6) + Wdh_mensili(6) + Wsh_mensili(6) + Wgh_mensili(6)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(6) = EPh_mensili(6) - (Wrh_mensile(6) + Weh_mensili(6) + Wdh_mensili(6) + Wsh_mensili(6) + Wgh_mensili(6)) / Rsen / Superficie_Totale
                End If

                'LUGLIO
                If uap_7 * Superficie_Totale <= (Wrh_mensile(7) + Weh_mensili(7) + Wdh_mensili(7) + Wsh_mensili(7) + Wgh_mensili(7)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(7) = EPh_mensili(7) - uap_7

                ElseIf uap_7 * Superficie_Totale > (Wrh_mensile(7) + Weh_mensili(7) + Wdh_mensili(7) + Wsh_mensili(7) + Wgh_mensili(7)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(7) = EPh_mensili(7) - (Wrh_mensile(7) + Weh_mensili(7) + Wdh_mensili(7) + Wsh_mensili(7) + Wgh_mensili(7)) / Rsen / Superficie_Totale
                End If

                'AGOSTO
                If uap_8 * Superficie_Totale <= (Wrh_mensile(8) + Weh_mensili(8) + Wdh_mensili(8) + Wsh_mensili(8) + Wgh_mensili(8)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(8) = EPh_mensili(8) - uap_8

                ElseIf uap_8 * Superficie_Totale > (Wrh_mensile(8) + Weh_mensili(8) + Wdh_mensili(8) + Wsh_mensili(8) + Wgh_mensili(8)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(8) = EPh_mensili(8) - (Wrh_mensile(8) + Weh_mensili(8) + Wdh_mensili(8) + Wsh_mensili(8) + Wgh_mensili(8)) / Rsen / Superficie_Totale
                End If

                'SETTEMBRE
                If uap_9 * Superficie_Totale <= (Wrh_mensile(9) + Weh_mensili(9) + Wdh_mensili(9) + Wsh_mensili(9) + Wgh_mensili(9)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(9) = EPh_mensili(9) - uap_9

                ElseIf uap_9 * Superficie_Totale > (Wrh_mensile(9) + Weh_mensili(9) + Wdh_mensili(9) + Wsh_mensili(9) + Wgh_mensili(9)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(9) = EPh_mensili(9) - (Wrh_mensile(9) + Weh_mensili(9) + Wdh_mensili(9) + Wsh_mensili(9) + Wgh_mensili(9)) / Rsen / Superficie_Totale
                End If

                'OTTOBRE
                If uap_10 * Superficie_Totale <= (Wrh_mensile(10) + Weh_mensili(10) + Wdh_mensili(10) + Wsh_mensili(10) + Wgh_mensili(10)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(10) = EPh_mensili(10) - uap_10

                ElseIf uap_10 * Superficie_Totale > (Wrh_mensile(10) + Weh_mensili(10) + Wdh_mensili(10) + Wsh_mensili(10) + Wgh_mensili(10)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(10) = EPh_mensili(10) - (Wrh_mensile(10) + Weh_mensili(10) + Wdh_mensili(10) + Wsh_mensili(10) + Wgh_mensili(10)) / Rsen / Superficie_Totale
                End If

                'NOVEMBRE
                If uap_11 * Superficie_Totale <= (Wrh_mensile(11) + Weh_mensili(11) + Wdh_mensili(11) + Wsh_mensili(11) + Wgh_mensili(11)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(11) = EPh_mensili(11) - uap_11

                ElseIf uap_11 * Superficie_Totale > (Wrh_mensile(11) + Weh_mensili(11) + Wdh_mensili(11) + Wsh_mensili(11) + Wgh_mensili(11)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(11) = EPh_mensili(11) - (Wrh_mensile(11) + Weh_mensili(11) + Wdh_mensili(11) + Wsh_mensili(11) + Wgh_mensili(11)) / Rsen / Superficie_Totale
                End If

                'DICEMBRE
                If uap_12 * Superficie_Totale <= (Wrh_mensile(12) + Weh_mensili(12) + Wdh_mensili(12) + Wsh_mensili(12) + Wgh_mensili(12)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(12) = EPh_mensili(12) - uap_12

                ElseIf uap_12 * Superficie_Totale > (Wrh_mensile(12) + Weh_mensili(12) + Wdh_mensili(12) + Wsh_mensili(12) + Wgh_mensili(12)) / Rsen Then
                    Quota_parte_elettrico_non_rinn_mensili(12) = EPh_mensili(12) - (Wrh_mensile(12) + Weh_mensili(12) + Wdh_mensili(12) + Wsh_mensili(12) + Wgh_mensili(12)) / Rsen / Superficie_Totale
                End If

                ' Negative shares, possible when the month's demand was negative, are set to zero
                ' before summing.
                If Quota_parte_elettrico_non_rinn_mensili(1) < 0 Then Quota_parte_elettrico_non_rinn_mensili(1) = 0
                If Quota_parte_elettrico_non_rinn_mensili(2) < 0 Then Quota_parte_elettrico_non_rinn_mensili(2) = 0
                If Quota_parte_elettrico_non_rinn_mensili(3) < 0 Then Quota_parte_elettrico_non_rinn_mensili(3) = 0
                If Quota_parte_elettrico_non_rinn_mensili(4) < 0 Then Quota_parte_elettrico_non_rinn_mensili(4) = 0
                If Quota_parte_elettrico_non_rinn_mensili(5) < 0 Then Quota_parte_elettrico_non_rinn_mensili(5) = 0
                If Quota_parte_elettrico_non_rinn_mensili(6) < 0 Then Quota_parte_elettrico_non_rinn_mensili(6) = 0
                If Quota_parte_elettrico_non_rinn_mensili(7) < 0 Then Quota_parte_elettrico_non_rinn_mensili(7) = 0
                If Quota_parte_elettrico_non_rinn_mensili(8) < 0 Then Quota_parte_elettrico_non_rinn_mensili(8) = 0
                If Quota_parte_elettrico_non_rinn_mensili(9) < 0 Then Quota_parte_elettrico_non_rinn_mensili(9) = 0
                If Quota_parte_elettrico_non_rinn_mensili(10) < 0 Then Quota_parte_elettrico_non_rinn_mensili(10) = 0
                If Quota_parte_elettrico_non_rinn_mensili(11) < 0 Then Quota_parte_elettrico_non_rinn_mensili(11) = 0
                If Quota_parte_elettrico_non_rinn_mensili(12) < 0 Then Quota_parte_elettrico_non_rinn_mensili(12) = 0

                ' This yearly total is built from the monthly values above. The branch that
                ' follows can change the monthly array but does not recompute this total.
                Quota_parte_elettrico_non_rinn = Quota_parte_elettrico_non_rinn_mensili(1) + Quota_parte_elettrico_non_rinn_mensili(2) + Quota_parte_elettrico_non_rinn_mensili(3) + _
                  Quota_parte_elettrico_non_rinn_mensili(4) + Quota_parte_elettrico_non_rinn_mensili(5) + Quota_parte_elettrico_non_rinn_mensili(6) + Quota_parte_elettrico_non_rinn_mensili(7) + _
                  Quota_parte_elettrico_non_rinn_mensili(8) + Quota_parte_elettrico_non_rinn_mensili(9) + Quota_parte_elettrico_non_rinn_mensili(10) + Quota_parte_elettrico_non_rinn_mensili(11) + _
                  Quota_parte_elettrico_non_rinn_mensili(12)

                ' With RadioButton9 and RadioButton17 both checked, each monthly share is
                ' recomputed by subtracting the full PV yield from the whole monthly EPh, with no
                ' cap at the auxiliary electricity, and floored at zero. For example, EPh_mensili
                ' 12 with uap 8 gives 4, and with uap 15 gives 0.
                If RadioButton9.Checked = True And RadioButton17.Checked = True Then

                    If uap <= EPh_mensili(1) Then
                        Quota_parte_elettrico_non_rinn_mensili(1) = EPh_mensili(1) - uap
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(1) = 0
                    End If
                    If uap_2 <= EPh_mensili(2) Then
                        Quota_parte_elettrico_non_rinn_mensili(2) = EPh_mensili(2) - uap_2
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(2) = 0
                    End If


                    If uap_3 <= EPh_mensili(3) Then
                        Quota_parte_elettrico_non_rinn_mensili(3) = EPh_mensili(3) - uap_3
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(3) = 0
                    End If


                    If uap_4 <= EPh_mensili(4) Then
                        Quota_parte_elettrico_non_rinn_mensili(4) = EPh_mensili(4) - uap_4
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(4) = 0
                    End If
                    If uap_5 <= EPh_mensili(5) Then
                        Quota_parte_elettrico_non_rinn_mensili(5) = EPh_mensili(5) - uap_5
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(5) = 0
                    End If


                    If uap_6 <= EPh_mensili(6) Then
                        Quota_parte_elettrico_non_rinn_mensili(6) = EPh_mensili(6) - uap_6
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(6) = 0
                    End If


                    If uap_7 <= EPh_mensili(7) Then
                        Quota_parte_elettrico_non_rinn_mensili(7) = EPh_mensili(7) - uap_7
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(7) = 0
                    End If
                    If uap_8 <= EPh_mensili(8) Then
                        Quota_parte_elettrico_non_rinn_mensili(8) = EPh_mensili(8) - uap_8
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(8) = 0
                    End If


                    If uap_9 <= EPh_mensili(9) Then
                        Quota_parte_elettrico_non_rinn_mensili(9) = EPh_mensili(9) - uap_9
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(9) = 0
                    End If


                    If uap_10 <= EPh_mensili(10) Then
                        Quota_parte_elettrico_non_rinn_mensili(10) = EPh_mensili(10) - uap_10
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(10) = 0
                    End If


                    If uap_11 <= EPh_mensili(11) Then
                        Quota_parte_elettrico_non_rinn_mensili(11) = EPh_mensili(11) - uap_11
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(11) = 0
                    End If


                    If uap_12 <= EPh_mensili(12) Then
                        Quota_parte_elettrico_non_rinn_mensili(12) = EPh_mensili(12) - uap_12
                    Else
                        Quota_parte_elettrico_non_rinn_mensili(12) = 0
                    End If
                End If

                ' From here on, EPh_mensili and EPh hold the non-renewable values, so later
                ' readers of these fields see the PV-reduced figures. EPh_mensili_totale and
                ' EPh_totale keep the earlier ones.
                EPh_mensili(1) = Quota_parte_elettrico_non_rinn_mensili(1)
                EPh_mensili(2) = Quota_parte_elettrico_non_rinn_mensili(2)
                EPh_mensili(3) = Quota_parte_elettrico_non_rinn_mensili(3)
                EPh_mensili(4) = Quota_parte_elettrico_non_rinn_mensili(4)
                EPh_mensili(5) = Quota_parte_elettrico_non_rinn_mensili(5)
                EPh_mensili(6) = Quota_parte_elettrico_non_rinn_mensili(6)
                EPh_mensili(7) = Quota_parte_elettrico_non_rinn_mensili(7)
                EPh_mensili(8) = Quota_parte_elettrico_non_rinn_mensili(8)
                EPh_mensili(9) = Quota_parte_elettrico_non_rinn_mensili(9)
                EPh_mensili(10) = Quota_parte_elettrico_non_rinn_mensili(10)
                EPh_mensili(11) = Quota_parte_elettrico_non_rinn_mensili(11)
                EPh_mensili(12) = Quota_parte_elettrico_non_rinn_mensili(12)

                ' Unlike the earlier EPh, this sum is not rounded; the boxes below round it
                ' wherever it is displayed on its own.
                EPh = EPh_mensili(1) + EPh_mensili(2) + EPh_mensili(3) + EPh_mensili(4) + EPh_mensili(5) + EPh_mensili(6) + EPh_mensili(7) + EPh_mensili(8) + EPh_mensili(9) + EPh_mensili(10) + EPh_mensili(11) + EPh_mensili(12)


                ' The box layout is the same as before, now with the PV-reduced EPh. These values
                ' are not passed through the negative clamps used earlier.
                If ComboBox27.Text = "Riscaldamento + ACS" Then
                    If RadioButton9.Checked = True And RadioButton17.Checked = True Then
                        TextBox2.Text = 0
                        TextBox47.Text = 0
                        TextBox393.Text = CInt((EPh + Quota_parte_non_rinn_ACS) * 100) / 100
                    Else
                        TextBox2.Text = CInt((EPh + Quota_parte_non_rinn_ACS) * 100) / 100
                        TextBox47.Text = 0
                        TextBox393.Text = 0
                    End If
                Else
                    If RadioButton9.Checked = True And RadioButton17.Checked = True Then
                        TextBox2.Text = 0
                        TextBox47.Text = CInt(Quota_parte_non_rinn_ACS * 100) / 100
                        TextBox393.Text = CInt(EPh * 100) / 100
                    Else
                        TextBox2.Text = CInt(EPh * 100) / 100
                        TextBox47.Text = CInt(Quota_parte_non_rinn_ACS * 100) / 100
                        TextBox393.Text = 0
                    End If
                End If
            End If
            ' Both figures are shown with one decimal. Energia_termica_fornita_pannelli_solari is
            ' not computed in this method, and the PV figure stays zero when the check box is
            ' clear.
            TextBox165.Text = CInt(Energia_termica_fornita_pannelli_solari * 10) / 10
            TextBox164.Text = CInt(Energia_elettrica_fornita_Fotovoltaico * 10) / 10

            'Raccolgo informazioni da form e le scrivo negli attributi
            If CheckBox53.CheckState = CheckState.Checked Then ' spunta presente

                ' The PV flag is stored as 1 or 0 on the ACS system of the selected building.
                edificio_selezionato.ImpiantoAcs.sc5fv_fotovoltaico = 1
            Else
                edificio_selezionato.ImpiantoAcs.sc5fv_fotovoltaico = 0
            End If

            ' A missing selection is replaced by an empty string before the selections are copied
            ' into the building fields.
            If ComboBox36.SelectedItem Is Nothing Then ComboBox36.SelectedItem = ""
            If ComboBox35.SelectedItem Is Nothing Then ComboBox35.SelectedItem = ""

            edificio_selezionato.ImpiantoAcs.sc5fv_tipo_celle = ComboBox36.SelectedItem
            edificio_selezionato.ImpiantoAcs.sc5fv_inclinazione_orientamento = ComboBox35.SelectedItem
            ' Area and efficiency are stored as their text, which is "0" if the boxes were empty
            ' on entry.
            edificio_selezionato.ImpiantoAcs.sc5fv_superficie_captante = TextBox441.Text
            edificio_selezionato.ImpiantoAcs.sc5fv_efficienza = TextBox56.Text

            ' The building, including these PV fields, is saved through db before the next-step
            ' controls are enabled. A save failure therefore lands in the Catch and the buttons
            ' and panel stay as they were.
            db.SalvaEdificio(edificio_selezionato)
            Button42.Enabled = True
            Button39.Enabled = True
            Button157.Enabled = True

            ' Panel32, Label113 and the two buttons guide the user on to the supply-type step.
            Panel32.Visible = True
            Label113.Visible = True
            Label113.Text = "Premere il pulsante per passare a Tipo di Approvvigionamento"
            Button45.Visible = True
            Button188.Visible = True
        Catch
            ' Every exception lands here with the same message as the validation above. Nothing
            ' set earlier in the Try is undone.
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
            Exit Sub
        End Try

    End Sub


End Class
