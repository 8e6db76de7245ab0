' Works out, month by month, the boiler's auxiliary electricity use, the heat its generator must
' deliver and three load-dependent loss percentages. It then works out each month's load factor FC
' again from those values and stores the clamped factor and its daily on-time back into fields of
' Form1. FC and t_on_gen are read at the start and overwritten at the end, so each call uses the
' load factors left by the previous call and leaves new ones for the next; this is the iteration
' step. FC_fittizio keeps the factors the call started from, so both the old and the new values
' are available after it returns. A negative loss percentage stops the call with a message box
' before FC or t_on_gen are touched.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Math
Imports Privetro

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "  Funzioni  "


    ''' <summary>
    ''' Returns False after showing a critical message if any monthly Pch_on, Pch_off or Pgn_env
    ''' value is negative, otherwise True. Every input and result is a shared field of the form, not
    ''' a parameter, so the fields filled here are the output.
    ''' </summary>
    Public Function Iterazioni_Riscaldamento() As Boolean


        '*************************************************************************************************************
        'Calcolo del Qgn_out_mensile (Qgh_out) e Pch_on, Pch_off, Pgn_env_mensile, Wgh_mensile
        '*************************************************************************************************************

        Wbr_mensili(1) = t_on_gen(1) * rri.Gennaio * Potenza_bruciatore_CALDAIA

        ' Burner electricity for each month is the daily on-time t_on_gen times the month's rri
        ' value times the burner power. For example, t_on_gen 6 with rri 31 and power 0.1 gives
        ' 18.6. A month whose rri is 0 always gives 0 here, and its FC is later forced to 0.
        Wbr_mensili(2) = t_on_gen(2) * rri.Febbraio * Potenza_bruciatore_CALDAIA

        Wbr_mensili(3) = t_on_gen(3) * rri.Marzo * Potenza_bruciatore_CALDAIA

        Wbr_mensili(4) = t_on_gen(4) * rri.Aprile * Potenza_bruciatore_CALDAIA

        Wbr_mensili(5) = t_on_gen(5) * rri.Maggio * Potenza_bruciatore_CALDAIA

        Wbr_mensili(6) = t_on_gen(6) * rri.Giugno * Potenza_bruciatore_CALDAIA

        Wbr_mensili(7) = t_on_gen(7) * rri.Luglio * Potenza_bruciatore_CALDAIA

        Wbr_mensili(8) = t_on_gen(8) * rri.Agosto * Potenza_bruciatore_CALDAIA

        Wbr_mensili(9) = t_on_gen(9) * rri.Settembre * Potenza_bruciatore_CALDAIA

        Wbr_mensili(10) = t_on_gen(10) * rri.Ottobre * Potenza_bruciatore_CALDAIA

        Wbr_mensili(11) = t_on_gen(11) * rri.Novembre * Potenza_bruciatore_CALDAIA

        Wbr_mensili(12) = t_on_gen(12) * rri.Dicembre * Potenza_bruciatore_CALDAIA


        'vettore dei consumi elettrici delle pompe
        Waf_mensili(1) = t_on_gen(1) * rri.Gennaio * Potenza_pompe_CALDAIA

        ' The pump consumption uses the same on-time and rri factors as the burner lines above. In
        ' every month, Waf and Wbr therefore stand in the same ratio as the pump power to the
        ' burner power.
        Waf_mensili(2) = t_on_gen(2) * rri.Febbraio * Potenza_pompe_CALDAIA

        Waf_mensili(3) = t_on_gen(3) * rri.Marzo * Potenza_pompe_CALDAIA

        Waf_mensili(4) = t_on_gen(4) * rri.Aprile * Potenza_pompe_CALDAIA

        Waf_mensili(5) = t_on_gen(5) * rri.Maggio * Potenza_pompe_CALDAIA

        Waf_mensili(6) = t_on_gen(6) * rri.Giugno * Potenza_pompe_CALDAIA

        Waf_mensili(7) = t_on_gen(7) * rri.Luglio * Potenza_pompe_CALDAIA

        Waf_mensili(8) = t_on_gen(8) * rri.Agosto * Potenza_pompe_CALDAIA

        Waf_mensili(9) = t_on_gen(9) * rri.Settembre * Potenza_pompe_CALDAIA

        Waf_mensili(10) = t_on_gen(10) * rri.Ottobre * Potenza_pompe_CALDAIA

        Waf_mensili(11) = t_on_gen(11) * rri.Novembre * Potenza_pompe_CALDAIA

        Waf_mensili(12) = t_on_gen(12) * rri.Dicembre * Potenza_pompe_CALDAIA


        'vettore dei consumi elettrici della caldaia
        Wgh_mensili(1) = Wbr_mensili(1) + Waf_mensili(1)

        ' The monthly auxiliary total is the burner part plus the pump part. These values change
        ' from call to call because t_on_gen changes.
        Wgh_mensili(2) = Wbr_mensili(2) + Waf_mensili(2)

        Wgh_mensili(3) = Wbr_mensili(3) + Waf_mensili(3)

        Wgh_mensili(4) = Wbr_mensili(4) + Waf_mensili(4)

        Wgh_mensili(5) = Wbr_mensili(5) + Waf_mensili(5)

        Wgh_mensili(6) = Wbr_mensili(6) + Waf_mensili(6)

        Wgh_mensili(7) = Wbr_mensili(7) + Waf_mensili(7)

        Wgh_mensili(8) = Wbr_mensili(8) + Waf_mensili(8)

        Wgh_mensili(9) = Wbr_mensili(9) + Waf_mensili(9)

        Wgh_mensili(10) = Wbr_mensili(10) + Waf_mensili(10)

        Wgh_mensili(11) = Wbr_mensili(11) + Waf_mensili(11)

        Wgh_mensili(12) = Wbr_mensili(12) + Waf_mensili(12)


        ' The yearly auxiliary total is the plain sum of the twelve monthly values and is not used
        ' again in this function.
        Wgh = Wgh_mensili(1) + Wgh_mensili(2) + Wgh_mensili(3) + Wgh_mensili(4) + Wgh_mensili(5) + Wgh_mensili(6) + Wgh_mensili(7) + Wgh_mensili(8) + Wgh_mensili(9) + Wgh_mensili(10) + Wgh_mensili(11) + Wgh_mensili(12)


        'Combinazione delle energie termiche fornite dal generatore e dalle pompe di calore
        Qgh_out1 = Qdhout_PdC(1) + Qldh_PdC(1) - Kdh * Wdh_mensili(1) + Qlsh_mensili(1) - Ksh * Wsh_mensili(1)

        ' Each month's required generator heat adds the heat-pump delivered heat Qdhout_PdC,
        ' Qldh_PdC and Qlsh_mensili. It subtracts the shares Kdh of Wdh and Ksh of Wsh. For
        ' example, 1000 + 50 − 0.8×10 + 30 − 0.5×20 = 1062. These terms do not depend on FC, so
        ' they stay the same between iterations.
        Qgh_out2 = Qdhout_PdC(2) + Qldh_PdC(2) - Kdh * Wdh_mensili(2) + Qlsh_mensili(2) - Ksh * Wsh_mensili(2)

        Qgh_out3 = Qdhout_PdC(3) + Qldh_PdC(3) - Kdh * Wdh_mensili(3) + Qlsh_mensili(3) - Ksh * Wsh_mensili(3)

        Qgh_out4 = Qdhout_PdC(4) + Qldh_PdC(4) - Kdh * Wdh_mensili(4) + Qlsh_mensili(4) - Ksh * Wsh_mensili(4)

        Qgh_out5 = Qdhout_PdC(5) + Qldh_PdC(5) - Kdh * Wdh_mensili(5) + Qlsh_mensili(5) - Ksh * Wsh_mensili(5)

        Qgh_out6 = Qdhout_PdC(6) + Qldh_PdC(6) - Kdh * Wdh_mensili(6) + Qlsh_mensili(6) - Ksh * Wsh_mensili(6)

        Qgh_out7 = Qdhout_PdC(7) + Qldh_PdC(7) - Kdh * Wdh_mensili(7) + Qlsh_mensili(7) - Ksh * Wsh_mensili(7)

        Qgh_out8 = Qdhout_PdC(8) + Qldh_PdC(8) - Kdh * Wdh_mensili(8) + Qlsh_mensili(8) - Ksh * Wsh_mensili(8)

        Qgh_out9 = Qdhout_PdC(9) + Qldh_PdC(9) - Kdh * Wdh_mensili(9) + Qlsh_mensili(9) - Ksh * Wsh_mensili(9)

        Qgh_out10 = Qdhout_PdC(10) + Qldh_PdC(10) - Kdh * Wdh_mensili(10) + Qlsh_mensili(10) - Ksh * Wsh_mensili(10)

        Qgh_out11 = Qdhout_PdC(11) + Qldh_PdC(11) - Kdh * Wdh_mensili(11) + Qlsh_mensili(11) - Ksh * Wsh_mensili(11)

        Qgh_out12 = Qdhout_PdC(12) + Qldh_PdC(12) - Kdh * Wdh_mensili(12) + Qlsh_mensili(12) - Ksh * Wsh_mensili(12)

        'Energia termica complessiva fornita dal generatore
        Qgh_out = CSng(Qgh_out1 + Qgh_out2 + Qgh_out3 + Qgh_out4 + Qgh_out5 + Qgh_out6 + Qgh_out7 + Qgh_out8 + Qgh_out9 + Qgh_out10 + Qgh_out11 + Qgh_out12)

        'Energia termica mensile in uscita dal generatore
        Qgn_out_mensili(1) = CSng(Qgh_out1 - Kaf * Waf_mensili(1))

        ' The share Kaf of the pump electricity is taken off the required heat. For example, 1062
        ' − 0.8×15 = 1050. Waf comes from the current t_on_gen, so this is the term that moves
        ' when FC changes. It is what makes repeated calls necessary before the load factors
        ' settle.
        Qgn_out_mensili(2) = CSng(Qgh_out2 - Kaf * Waf_mensili(2))

        Qgn_out_mensili(3) = CSng(Qgh_out3 - Kaf * Waf_mensili(3))

        Qgn_out_mensili(4) = CSng(Qgh_out4 - Kaf * Waf_mensili(4))

        Qgn_out_mensili(5) = CSng(Qgh_out5 - Kaf * Waf_mensili(5))

        Qgn_out_mensili(6) = CSng(Qgh_out6 - Kaf * Waf_mensili(6))

        Qgn_out_mensili(7) = CSng(Qgh_out7 - Kaf * Waf_mensili(7))

        Qgn_out_mensili(8) = CSng(Qgh_out8 - Kaf * Waf_mensili(8))

        Qgn_out_mensili(9) = CSng(Qgh_out9 - Kaf * Waf_mensili(9))

        Qgn_out_mensili(10) = CSng(Qgh_out10 - Kaf * Waf_mensili(10))

        Qgn_out_mensili(11) = CSng(Qgh_out11 - Kaf * Waf_mensili(11))

        Qgn_out_mensili(12) = CSng(Qgh_out12 - Kaf * Waf_mensili(12))


        'perdite a caldaia accesa
        Pch_on_mensili(1) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(1) ^ coeff_n_CALDAIA)

        ' The on-state loss is the nominal value P1chon corrected by 0.045 per degree of
        ' difference between the average and the test water temperature, then scaled by FC raised
        ' to coeff_n. For example, P1chon 1.5, average 60 and test 70 give 1.5 − 0.45 = 1.05
        ' before the FC scaling. With P1chon 1, average 40 and test 70 the bracket is −0.35, and
        ' the check further down rejects it.
        Pch_on_mensili(2) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(2) ^ coeff_n_CALDAIA)

        Pch_on_mensili(3) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(3) ^ coeff_n_CALDAIA)

        Pch_on_mensili(4) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(4) ^ coeff_n_CALDAIA)

        Pch_on_mensili(5) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(5) ^ coeff_n_CALDAIA)

        Pch_on_mensili(6) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(6) ^ coeff_n_CALDAIA)

        Pch_on_mensili(7) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(7) ^ coeff_n_CALDAIA)

        Pch_on_mensili(8) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(8) ^ coeff_n_CALDAIA)

        Pch_on_mensili(9) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(9) ^ coeff_n_CALDAIA)

        Pch_on_mensili(10) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(10) ^ coeff_n_CALDAIA)

        Pch_on_mensili(11) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(11) ^ coeff_n_CALDAIA)

        Pch_on_mensili(12) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * (FC(12) ^ coeff_n_CALDAIA)

        Pch_off_mensili(1) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(1)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(1) ^ coeff_p_CALDAIA)

        ' The off-state loss scales P1choff by the ratio of (average water temperature minus the
        ' month's ambient temperature) to (test water temperature minus test ambient temperature),
        ' then by FC raised to coeff_p. For example, P1choff 1.0 with 60−15 over 50−20 gives 1.5
        ' before scaling. It turns negative when the month's ambient temperature exceeds the
        ' average water temperature.
        Pch_off_mensili(2) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(2)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(2) ^ coeff_p_CALDAIA)

        Pch_off_mensili(3) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(3)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(3) ^ coeff_p_CALDAIA)

        Pch_off_mensili(4) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(4)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(4) ^ coeff_p_CALDAIA)

        Pch_off_mensili(5) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(5)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(5) ^ coeff_p_CALDAIA)

        Pch_off_mensili(6) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(6)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(6) ^ coeff_p_CALDAIA)

        Pch_off_mensili(7) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(7)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(7) ^ coeff_p_CALDAIA)

        Pch_off_mensili(8) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(8)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(8) ^ coeff_p_CALDAIA)

        Pch_off_mensili(9) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(9)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(9) ^ coeff_p_CALDAIA)

        Pch_off_mensili(10) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(10)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(10) ^ coeff_p_CALDAIA)

        Pch_off_mensili(11) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(11)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(11) ^ coeff_p_CALDAIA)

        Pch_off_mensili(12) = (P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(12)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(12) ^ coeff_p_CALDAIA)


        Pgn_env_mensili(1) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(1)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(1) ^ coeff_m_CALDAIA)

        ' The envelope loss uses the same temperature ratio as the off-state loss, further
        ' multiplied by Kgn_env and scaled by FC raised to coeff_m. It is negative under the same
        ' temperature condition as the off-state loss.
        Pgn_env_mensili(2) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(2)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(2) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(3) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(3)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(3) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(4) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(4)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(4) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(5) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(5)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(5) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(6) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(6)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(6) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(7) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(7)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(7) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(8) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(8)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(8) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(9) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(9)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(9) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(10) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(10)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(10) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(11) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(11)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(11) ^ coeff_m_CALDAIA)

        Pgn_env_mensili(12) = (P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(12)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)) * (FC(12) ^ coeff_m_CALDAIA)


        'Controllo che Pch_on e gli altri risultati non siano negativi.
        If Pch_on_mensili(1) < 0 Or Pch_on_mensili(2) < 0 Or Pch_on_mensili(3) < 0 Or Pch_on_mensili(4) < 0 Or Pch_on_mensili(5) < 0 Or Pch_on_mensili(6) < 0 Or Pch_on_mensili(7) < 0 Or Pch_on_mensili(8) < 0 Or Pch_on_mensili(9) < 0 Or Pch_on_mensili(10) < 0 Or Pch_on_mensili(11) < 0 Or Pch_on_mensili(12) < 0 Then
            ' Or evaluates all twelve comparisons, and one negative month is enough to stop. The
            ' early return leaves FC and t_on_gen with their previous values, but the W, Qgn_out
            ' and loss arrays filled above keep the new numbers.
            MsgBox("Impossibile procedere. Assicurarsi di aver inserito correttamente le perdite nominali o la temperatura media dell'acqua nel generatore", MsgBoxStyle.Critical, "PRIVETRO")
            Return False
        End If
        If Pch_off_mensili(1) < 0 Or Pch_off_mensili(2) < 0 Or Pch_off_mensili(3) < 0 Or Pch_off_mensili(4) < 0 Or Pch_off_mensili(5) < 0 Or Pch_off_mensili(6) < 0 Or Pch_off_mensili(7) < 0 Or Pch_off_mensili(8) < 0 Or Pch_off_mensili(9) < 0 Or Pch_off_mensili(10) < 0 Or Pch_off_mensili(11) < 0 Or Pch_off_mensili(12) < 0 Then
            ' The off-state check shows the same message as the on-state check, so the user cannot
            ' tell which of the three loss families failed.
            MsgBox("Impossibile procedere. Assicurarsi di aver inserito correttamente le perdite nominali o la temperatura media dell'acqua nel generatore", MsgBoxStyle.Critical, "PRIVETRO")
            Return False
        End If
        If Pgn_env_mensili(1) < 0 Or Pgn_env_mensili(2) < 0 Or Pgn_env_mensili(3) < 0 Or Pgn_env_mensili(4) < 0 Or Pgn_env_mensili(5) < 0 Or Pgn_env_mensili(6) < 0 Or Pgn_env_mensili(7) < 0 Or Pgn_env_mensili(8) < 0 Or Pgn_env_mensili(9) < 0 Or Pgn_env_mensili(10) < 0 Or Pgn_env_mensili(11) < 0 Or Pgn_env_mensili(12) < 0 Then
            ' The envelope check is the last of the three guards. Once it passes, all three loss
            ' arrays are known to be non-negative for the FC formula below.
            MsgBox("Impossibile procedere. Assicurarsi di aver inserito correttamente le perdite nominali o la temperatura media dell'acqua nel generatore", MsgBoxStyle.Critical, "PRIVETRO")
            Return False
        End If


        '*************************************************************************************************************
        'Iterazione per il calcolo del Qgn_out_mensile (e Fc(mensile))
        '*************************************************************************************************************

        FC_fittizio(1) = FC(1) : FC_fittizio(2) = FC(2) : FC_fittizio(3) = FC(3) : FC_fittizio(4) = FC(4) : FC_fittizio(5) = FC(5) : FC_fittizio(6) = FC(6) : FC_fittizio(7) = FC(7) : FC_fittizio(8) = FC(8) : FC_fittizio(9) = FC(9) : FC_fittizio(10) = FC(10) : FC_fittizio(11) = FC(11) : FC_fittizio(12) = FC(12)


        ' A month with rri 0 gets FC 0 directly. This avoids the division by
        ' Potenza_Focolare_CALDAIA × 24 × rri in the formula below.
        If rri.Gennaio = 0 Then
            FC(1) = 0
        Else
            ' The new load factor divides the loss-adjusted demand by the effective capacity. The
            ' numerator is 100·Qgn_out/(Potenza_Focolare×24×rri) plus Pch_off plus Pgn_env. The
            ' denominator is 100·(Potenza_Focolare + Kbr·Potenza_bruciatore)/Potenza_Focolare
            ' minus Pch_on plus Pch_off. For example, Qgn_out 1050, Potenza_Focolare 25 and rri 31
            ' give 5.645; adding 1.5 and 0.5 gives 7.645. With burner 0.1 and Kbr 0.8 the
            ' denominator is 100.32 − 1.05 + 1.5 = 100.77, so FC ≈ 0.0759.
            FC(1) = CSng((((100 * Qgn_out_mensili(1) / (Potenza_Focolare_CALDAIA * 24 * rri.Gennaio)) + Pch_off_mensili(1) + Pgn_env_mensili(1)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(1) + Pch_off_mensili(1))))
        End If

        If rri.Febbraio = 0 Then
            FC(2) = 0
        Else
            ' The February to December blocks repeat the January formula with their own month
            ' index and rri field. Any change to the formula must be made in all twelve.
            FC(2) = CSng((((100 * Qgn_out_mensili(2) / (Potenza_Focolare_CALDAIA * 24 * rri.Febbraio)) + Pch_off_mensili(2) + Pgn_env_mensili(2)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(2) + Pch_off_mensili(2))))
        End If

        If rri.Marzo = 0 Then
            FC(3) = 0
        Else
            FC(3) = CSng((((100 * Qgn_out_mensili(3) / (Potenza_Focolare_CALDAIA * 24 * rri.Marzo)) + Pch_off_mensili(3) + Pgn_env_mensili(3)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(3) + Pch_off_mensili(3))))
        End If

        If rri.Aprile = 0 Then
            FC(4) = 0
        Else
            FC(4) = CSng((((100 * Qgn_out_mensili(4) / (Potenza_Focolare_CALDAIA * 24 * rri.Aprile)) + Pch_off_mensili(4) + Pgn_env_mensili(4)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(4) + Pch_off_mensili(4))))
        End If

        If rri.Maggio = 0 Then
            FC(5) = 0
        Else
            FC(5) = CSng((((100 * Qgn_out_mensili(5) / (Potenza_Focolare_CALDAIA * 24 * rri.Maggio)) + Pch_off_mensili(5) + Pgn_env_mensili(5)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(5) + Pch_off_mensili(5))))
        End If

        If rri.Giugno = 0 Then
            FC(6) = 0
        Else
            FC(6) = CSng((((100 * Qgn_out_mensili(6) / (Potenza_Focolare_CALDAIA * 24 * rri.Giugno)) + Pch_off_mensili(6) + Pgn_env_mensili(6)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(6) + Pch_off_mensili(6))))
        End If

        If rri.Luglio = 0 Then
            FC(7) = 0
        Else
            FC(7) = CSng((((100 * Qgn_out_mensili(7) / (Potenza_Focolare_CALDAIA * 24 * rri.Luglio)) + Pch_off_mensili(7) + Pgn_env_mensili(7)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(7) + Pch_off_mensili(7))))
        End If

        If rri.Agosto = 0 Then
            FC(8) = 0
        Else
            FC(8) = CSng((((100 * Qgn_out_mensili(8) / (Potenza_Focolare_CALDAIA * 24 * rri.Agosto)) + Pch_off_mensili(8) + Pgn_env_mensili(8)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(8) + Pch_off_mensili(8))))
        End If

        If rri.Settembre = 0 Then
            FC(9) = 0
        Else
            FC(9) = CSng((((100 * Qgn_out_mensili(9) / (Potenza_Focolare_CALDAIA * 24 * rri.Settembre)) + Pch_off_mensili(9) + Pgn_env_mensili(9)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(9) + Pch_off_mensili(9))))
        End If

        If rri.Ottobre = 0 Then
            FC(10) = 0
        Else
            FC(10) = CSng((((100 * Qgn_out_mensili(10) / (Potenza_Focolare_CALDAIA * 24 * rri.Ottobre)) + Pch_off_mensili(10) + Pgn_env_mensili(10)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(10) + Pch_off_mensili(10))))
        End If

        If rri.Novembre = 0 Then
            FC(11) = 0
        Else
            FC(11) = CSng((((100 * Qgn_out_mensili(11) / (Potenza_Focolare_CALDAIA * 24 * rri.Novembre)) + Pch_off_mensili(11) + Pgn_env_mensili(11)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(11) + Pch_off_mensili(11))))
        End If

        If rri.Dicembre = 0 Then
            FC(12) = 0
        Else
            ' December is the last month computed. After this block every FC entry holds a new,
            ' still unclamped value.
            FC(12) = CSng((((100 * Qgn_out_mensili(12) / (Potenza_Focolare_CALDAIA * 24 * rri.Dicembre)) + Pch_off_mensili(12) + Pgn_env_mensili(12)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA) / Potenza_Focolare_CALDAIA) - Pch_on_mensili(12) + Pch_off_mensili(12))))
        End If


        ''''''''''''''''''''''''''''''
        'Controlli su ccos in uscita
        '''''''''''''''''''''''''''''
        If FC(1) < 0 Then FC(1) = 0
        ' A negative result, possible when the demand term is small and losses or Kaf recovery
        ' push Qgn_out below zero, is clamped to 0. That month then gets no on-time.
        If FC(2) < 0 Then FC(2) = 0
        If FC(3) < 0 Then FC(3) = 0
        If FC(4) < 0 Then FC(4) = 0
        If FC(5) < 0 Then FC(5) = 0
        If FC(6) < 0 Then FC(6) = 0
        If FC(7) < 0 Then FC(7) = 0
        If FC(8) < 0 Then FC(8) = 0
        If FC(9) < 0 Then FC(9) = 0
        If FC(10) < 0 Then FC(10) = 0
        If FC(11) < 0 Then FC(11) = 0
        If FC(12) < 0 Then FC(12) = 0


        ' A result above 1 means the demand exceeds what the generator can supply in the month's
        ' hours. It is capped at 1, which is continuous operation of 24 hours a day.
        If FC(1) > 1 Then FC(1) = 1
        If FC(2) > 1 Then FC(2) = 1
        If FC(3) > 1 Then FC(3) = 1
        If FC(4) > 1 Then FC(4) = 1
        If FC(5) > 1 Then FC(5) = 1
        If FC(6) > 1 Then FC(6) = 1
        If FC(7) > 1 Then FC(7) = 1
        If FC(8) > 1 Then FC(8) = 1
        If FC(9) > 1 Then FC(9) = 1
        If FC(10) > 1 Then FC(10) = 1
        If FC(11) > 1 Then FC(11) = 1
        If FC(12) > 1 Then FC(12) = 1

        ' The daily on-time is the clamped load factor times 24 hours. For example, FC 0.0759
        ' gives about 1.82 hours. The next call uses these values in the Wbr and Waf lines at the
        ' top, which closes the loop.
        t_on_gen(1) = FC(1) * 24
        t_on_gen(2) = FC(2) * 24
        t_on_gen(3) = FC(3) * 24
        t_on_gen(4) = FC(4) * 24
        t_on_gen(5) = FC(5) * 24
        t_on_gen(6) = FC(6) * 24
        t_on_gen(7) = FC(7) * 24
        t_on_gen(8) = FC(8) * 24
        t_on_gen(9) = FC(9) * 24
        t_on_gen(10) = FC(10) * 24
        t_on_gen(11) = FC(11) * 24
        t_on_gen(12) = FC(12) * 24


        ' True means all twelve FC and t_on_gen entries now hold the new clamped values, within 0
        ' to 1 and 0 to 24 respectively, and FC_fittizio holds the factors from before this call.
        Return True
    End Function

#End Region

End Class
