Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
   


    Private o As Integer
    ''' <summary>
    ''' Multiplies every month's casing loss in Pgn_env_mensili. A value of zero makes that loss
    ''' zero in all months. A negative value, with the other factors positive, makes every month
    ''' negative and stops the pass at the second check.
    ''' </summary>
    Private Kgn_env As Double 'coeff di perdita termica per trasmissione del girante
    Private PCS, PCI, P_D_ch_on As Single
    Private COP1, COP2, COP3, COP4, COP5, COP6, COP7, COP8, COP9, COP10, COP11, COP12 As Double
    Private Ore_impianto As Integer
    ''' <summary>
    ''' Runs one pass of the monthly boiler calculation, months indexed 1 to 12 with index 0 unused.
    ''' It returns True only when the pass completes. Either negative-loss check exits early and
    ''' returns False, the VB default for an unset Boolean result. On that exit the energy and loss
    ''' arrays have already been overwritten, but FC and t_on_gen still hold their previous values.
    ''' </summary>
    Public Function Iterazioni_Riscaldamento_Condensazione() As Boolean
        ' Burner energy uses the running hours left by the previous pass, or whatever t_on_gen
        ' held before the first pass, so it lags the load factor computed at the end of this one.
        ' It is hours per day times days times power, for example 12 h × 31 days × 0.15 kW = 55.8
        ' kWh.
        Wbr_mensili(1) = t_on_gen(1) * rri.Gennaio * Potenza_bruciatore_CALDAIA
        ' Each line pairs index i of t_on_gen and Wbr_mensili with the day count of the i-th month
        ' in rri. Nothing checks that pairing, so an edited line must keep the index and the month
        ' name matched. A month with zero days gets zero burner energy whatever t_on_gen holds.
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
        ' Pump energy must be computed before Qgn_out_mensili, which subtracts the Kaf share of
        ' it.
        Waf_mensili(1) = t_on_gen(1) * rri.Gennaio * Potenza_pompe_CALDAIA
        ' Waf uses the same hours and days as Wbr, so in every month Waf / Wbr equals
        ' Potenza_pompe_CALDAIA / Potenza_bruciatore_CALDAIA. With the 12 h and 31 days of the
        ' example above and 0.05 kW of pump power, Waf is 12 × 31 × 0.05 = 18.6 kWh, a third of
        ' the 55.8 kWh of burner energy.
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
        ' Wgh_mensili only collects the two electrical inputs, here 55.8 + 18.6 = 74.4 kWh.
        ' Neither Wgh_mensili nor the annual Wgh enters the FC formula below, which uses Waf
        ' through Qgn_out_mensili and uses the burner power directly.
        Wgh_mensili(1) = Wbr_mensili(1) + Waf_mensili(1)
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

        ' Annual total of burner plus pump energy.
        Wgh = Wgh_mensili(1) + Wgh_mensili(2) + Wgh_mensili(3) + Wgh_mensili(4) + Wgh_mensili(5) + Wgh_mensili(6) + Wgh_mensili(7) + Wgh_mensili(8) + Wgh_mensili(9) + Wgh_mensili(10) + Wgh_mensili(11) + Wgh_mensili(12)
        '***********************************************************************************************************
        'ENERGIA USEFUL DEL GENERATORE A(6)
        Qgh_out1 = Qdhout_PdC(1) + Qldh_PdC(1) - Kdh * Wdh_mensili(1) + Qlsh_mensili(1) - Ksh * Wsh_mensili(1)
        ' Each month adds Qdhout_PdC, Qldh_PdC and Qlsh_mensili, then subtracts the Kdh share of
        ' Wdh_mensili and the Ksh share of Wsh_mensili. No term reads FC or t_on_gen, so within
        ' this method the value is the same on every pass. For example 6000 + 400 − 0.8 × 50 + 300
        ' − 0.5 × 20 = 6650 kWh.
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
        ' The twelve monthly terms are summed at full precision and only the total is narrowed to
        ' Single.
        Qgh_out = CSng(Qgh_out1 + Qgh_out2 + Qgh_out3 + Qgh_out4 + Qgh_out5 + Qgh_out6 + Qgh_out7 + Qgh_out8 + Qgh_out9 + Qgh_out10 + Qgh_out11 + Qgh_out12)
        '***********************************************************************************************************
        'CALCOLO DELL'ENERGIA DI USCITA PER RISCALDAMENTO DEL GENERATORE A(7)
        Qgn_out_mensili(1) = CSng(Qgh_out1 - Kaf * Waf_mensili(1))
        ' Subtracting Kaf times this pass's Waf is how the previous pass's running hours reach the
        ' new FC, alongside the losses below that read the previous FC. Continuing the example,
        ' 6650 − 0.8 × 18.6 = 6635.12 kWh. CSng rounds each monthly value to Single before it is
        ' used.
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
        '************************************************************************************************************
        'CALCOLO DELLE PERDITE A CALDAIA ACCESA
        Pch_on_mensili(1) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(1) ^ (coeff_n_CALDAIA) - R_mensili(1)
        ' P1chon_CALDAIA is shifted by 0.045 for each degree that teta_gnav_CALDAIA differs from
        ' teta_gntest_CALDAIA, multiplied by FC raised to coeff_n_CALDAIA, and then reduced by the
        ' month's R_mensili. With P1chon 2, a mean of 60 against a test value of 70, FC 0.5,
        ' exponent 1 and R 0.3, the result is (2 − 0.45) × 0.5 − 0.3 = 0.475. Unlike the next two
        ' losses, this one goes through no sign check.
        Pch_on_mensili(2) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(2) ^ (coeff_n_CALDAIA) - R_mensili(2)
        Pch_on_mensili(3) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(3) ^ (coeff_n_CALDAIA) - R_mensili(3)
        Pch_on_mensili(4) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(4) ^ (coeff_n_CALDAIA) - R_mensili(4)
        Pch_on_mensili(5) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(5) ^ (coeff_n_CALDAIA) - R_mensili(5)
        Pch_on_mensili(6) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(6) ^ (coeff_n_CALDAIA) - R_mensili(6)
        Pch_on_mensili(7) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(7) ^ (coeff_n_CALDAIA) - R_mensili(7)
        Pch_on_mensili(8) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(8) ^ (coeff_n_CALDAIA) - R_mensili(8)
        Pch_on_mensili(9) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(9) ^ (coeff_n_CALDAIA) - R_mensili(9)
        Pch_on_mensili(10) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(10) ^ (coeff_n_CALDAIA) - R_mensili(10)
        Pch_on_mensili(11) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(11) ^ (coeff_n_CALDAIA) - R_mensili(11)
        Pch_on_mensili(12) = (P1chon_CALDAIA + 0.045 * (teta_gnav_CALDAIA - teta_gntest_CALDAIA)) * FC(12) ^ (coeff_n_CALDAIA) - R_mensili(12)
        '************************************************************************************************************
        'CALCOLO DELLE PERDITE A CALDAIA SPENTA
        Pch_off_mensili(1) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(1)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(1) ^ (coeff_p_CALDAIA)
        ' The nominal off-state loss is scaled by the ratio of the month's gap teta_gnav −
        ' teta_agn to the test gap teta_gntest − teta_atest, then multiplied by FC raised to
        ' coeff_p_CALDAIA. Only teta_agn_CALDAIA varies by month. With P1choff 1, a ratio of (60 −
        ' 20) / (70 − 20) = 0.8, FC 0.5 and exponent 1, the loss is 0.4. When the other factors
        ' are positive, a month whose teta_agn exceeds teta_gnav turns negative and is caught
        ' below.
        Pch_off_mensili(2) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(2)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(2) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(3) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(3)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(3) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(4) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(4)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(4) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(5) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(5)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(5) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(6) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(6)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(6) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(7) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(7)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(7) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(8) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(8)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(8) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(9) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(9)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(9) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(10) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(10)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(10) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(11) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(11)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(11) ^ (coeff_p_CALDAIA)
        Pch_off_mensili(12) = P1choff_CALDAIA * (teta_gnav_CALDAIA - teta_agn_CALDAIA(12)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(12) ^ (coeff_p_CALDAIA)
        'A(20)
        Pgn_env_mensili(1) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(1)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(1) ^ (coeff_m_CALDAIA)
        ' Uses the same temperature ratio as Pch_off, but with P1gnenv_CALDAIA, Kgn_env and
        ' exponent coeff_m_CALDAIA. When their other factors are positive, the two losses
        ' therefore go negative in the same months. With P1gnenv 0.5, Kgn_env 1, ratio 0.8, FC 0.5
        ' and exponent 1, the loss is 0.2.
        Pgn_env_mensili(2) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(2)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(2) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(3) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(3)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(3) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(4) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(4)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(4) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(5) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(5)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(5) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(6) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(6)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(6) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(7) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(7)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(7) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(8) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(8)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(8) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(9) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(9)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(9) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(10) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(10)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(10) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(11) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(11)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(11) ^ (coeff_m_CALDAIA)
        Pgn_env_mensili(12) = P1gnenv_CALDAIA * Kgn_env * (teta_gnav_CALDAIA - teta_agn_CALDAIA(12)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA) * FC(12) ^ (coeff_m_CALDAIA)
        ' Checked before FC is recomputed, so a bad input never reaches the new load factors or
        ' the running hours.
        If Pch_off_mensili(1) < 0 Or Pch_off_mensili(2) < 0 Or Pch_off_mensili(3) < 0 Or Pch_off_mensili(4) < 0 Or Pch_off_mensili(5) < 0 Or Pch_off_mensili(6) < 0 Or Pch_off_mensili(7) < 0 Or Pch_off_mensili(8) < 0 Or Pch_off_mensili(9) < 0 Or Pch_off_mensili(10) < 0 Or Pch_off_mensili(11) < 0 Or Pch_off_mensili(12) < 0 Then
            ' Exit Function here also leaves FC_fittizio untouched. After a False return it still
            ' holds the load factors from the start of the last pass that returned True.
            MsgBox("Impossibile procedere. Assicurarsi di aver inserito correttamente le perdite nominali o la temperatura media dell'acqua nel generatore", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "PRIVETRO")
            Exit Function
        End If
        ' Runs only after every off-state loss has passed. Both checks show the same message, so
        ' the user cannot tell which array held the negative value. The Or operator evaluates all
        ' twelve comparisons either way.
        If Pgn_env_mensili(1) < 0 Or Pgn_env_mensili(2) < 0 Or Pgn_env_mensili(3) < 0 Or Pgn_env_mensili(4) < 0 Or Pgn_env_mensili(5) < 0 Or Pgn_env_mensili(6) < 0 Or Pgn_env_mensili(7) < 0 Or Pgn_env_mensili(8) < 0 Or Pgn_env_mensili(9) < 0 Or Pgn_env_mensili(10) < 0 Or Pgn_env_mensili(11) < 0 Or Pgn_env_mensili(12) < 0 Then
            MsgBox("Impossibile procedere. Assicurarsi di aver inserito correttamente le perdite nominali o la temperatura media dell'acqua nel generatore", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "PRIVETRO")
            Exit Function
        End If
        ' Keeps the load factors this pass started from, because FC is overwritten below.
        FC_fittizio(1) = FC(1)
        ' No exit follows this copy, so FC_fittizio changes only on a pass that returns True. Only
        ' FC is saved; the previous t_on_gen values are overwritten at the end without a copy.
        FC_fittizio(2) = FC(2)
        FC_fittizio(3) = FC(3)
        FC_fittizio(4) = FC(4)
        FC_fittizio(5) = FC(5)
        FC_fittizio(6) = FC(6)
        FC_fittizio(7) = FC(7)
        FC_fittizio(8) = FC(8)
        FC_fittizio(9) = FC(9)
        FC_fittizio(10) = FC(10)
        FC_fittizio(11) = FC(11)
        FC_fittizio(12) = FC(12)
        ' A month with zero days gets FC = 0, which also avoids dividing by zero.
        If rri.Gennaio = 0 Then
            ' A zero FC carries forward. On the next pass the month's burner and pump energy are
            ' zero, and the three FC-scaled losses are zero for positive exponents, while an
            ' exponent of zero still gives a factor of 1.
            FC(1) = 0
        Else
            ' The numerator is the required output as a percentage of the firebox power over the
            ' whole month, plus the off-state and casing losses. The denominator is the
            ' burner-assisted output percentage less the on-state loss, plus the off-state loss.
            ' For example, 7440 kWh / (20 kW × 24 × 31) gives 50, and adding 1 + 0.5 makes 51.5.
            ' With Kbr × Pbr = 0.2, the denominator is 101 − 3 + 1 = 99, so FC ≈ 0.52. The losses
            ' used here come from the previous FC.
            FC(1) = CSng(((100 * Qgn_out_mensili(1) / (Potenza_Focolare_CALDAIA * 24 * rri.Gennaio) + Pch_off_mensili(1) + Pgn_env_mensili(1)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(1) + Pch_off_mensili(1))))
        End If
        If rri.Febbraio = 0 Then
            FC(2) = 0
        Else
            ' Each month divides by its own hour count, 24 × days. For 20 kW over a 28-day
            ' February that is 13440 kWh, so the same 7440 kWh output gives a share of about 55.4
            ' instead of the 50 of a 31-day month.
            FC(2) = CSng(((100 * Qgn_out_mensili(2) / (Potenza_Focolare_CALDAIA * 24 * rri.Febbraio) + Pch_off_mensili(2) + Pgn_env_mensili(2)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(2) + Pch_off_mensili(2))))
        End If
        If rri.Marzo = 0 Then
            FC(3) = 0
        Else
            ' Only the first term of the numerator grows with demand, so for fixed losses FC rises
            ' linearly with Qgn_out_mensili. Doubling the 50 share of the example to 100 gives
            ' (100 + 1.5) / 99 ≈ 1.03, which the clamp below cuts to 1.
            FC(3) = CSng(((100 * Qgn_out_mensili(3) / (Potenza_Focolare_CALDAIA * 24 * rri.Marzo) + Pch_off_mensili(3) + Pgn_env_mensili(3)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(3) + Pch_off_mensili(3))))
        End If
        If rri.Aprile = 0 Then
            FC(4) = 0
        Else
            FC(4) = CSng(((100 * Qgn_out_mensili(4) / (Potenza_Focolare_CALDAIA * 24 * rri.Aprile) + Pch_off_mensili(4) + Pgn_env_mensili(4)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(4) + Pch_off_mensili(4))))
        End If
        If rri.Maggio = 0 Then
            FC(5) = 0
        Else
            FC(5) = CSng(((100 * Qgn_out_mensili(5) / (Potenza_Focolare_CALDAIA * 24 * rri.Maggio) + Pch_off_mensili(5) + Pgn_env_mensili(5)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(5) + Pch_off_mensili(5))))
        End If
        If rri.Giugno = 0 Then
            FC(6) = 0
        Else
            FC(6) = CSng(((100 * Qgn_out_mensili(6) / (Potenza_Focolare_CALDAIA * 24 * rri.Giugno) + Pch_off_mensili(6) + Pgn_env_mensili(6)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(6) + Pch_off_mensili(6))))
        End If
        If rri.Luglio = 0 Then
            FC(7) = 0
        Else
            FC(7) = CSng(((100 * Qgn_out_mensili(7) / (Potenza_Focolare_CALDAIA * 24 * rri.Luglio) + Pch_off_mensili(7) + Pgn_env_mensili(7)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(7) + Pch_off_mensili(7))))
        End If
        If rri.Agosto = 0 Then
            FC(8) = 0
        Else
            FC(8) = CSng(((100 * Qgn_out_mensili(8) / (Potenza_Focolare_CALDAIA * 24 * rri.Agosto) + Pch_off_mensili(8) + Pgn_env_mensili(8)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(8) + Pch_off_mensili(8))))
        End If
        If rri.Settembre = 0 Then
            FC(9) = 0
        Else
            FC(9) = CSng(((100 * Qgn_out_mensili(9) / (Potenza_Focolare_CALDAIA * 24 * rri.Settembre) + Pch_off_mensili(9) + Pgn_env_mensili(9)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(9) + Pch_off_mensili(9))))
        End If
        If rri.Ottobre = 0 Then
            FC(10) = 0
        Else
            FC(10) = CSng(((100 * Qgn_out_mensili(10) / (Potenza_Focolare_CALDAIA * 24 * rri.Ottobre) + Pch_off_mensili(10) + Pgn_env_mensili(10)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(10) + Pch_off_mensili(10))))
        End If
        If rri.Novembre = 0 Then
            FC(11) = 0
        Else
            FC(11) = CSng(((100 * Qgn_out_mensili(11) / (Potenza_Focolare_CALDAIA * 24 * rri.Novembre) + Pch_off_mensili(11) + Pgn_env_mensili(11)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(11) + Pch_off_mensili(11))))
        End If
        If rri.Dicembre = 0 Then
            FC(12) = 0
        Else
            FC(12) = CSng(((100 * Qgn_out_mensili(12) / (Potenza_Focolare_CALDAIA * 24 * rri.Dicembre) + Pch_off_mensili(12) + Pgn_env_mensili(12)) / ((100 * (Potenza_Focolare_CALDAIA + Kbr * Potenza_bruciatore_CALDAIA)) / (Potenza_Focolare_CALDAIA) - Pch_on_mensili(12) + Pch_off_mensili(12))))
        End If
        ' Clamps FC to 0..1 because it becomes a fraction of the 24-hour day. This also keeps FC^n
        ' and FC^p from getting a negative base on the next pass.
        If FC(1) < 0 Then FC(1) = 0
        ' The clamp comes after all twelve divisions, so an out-of-range FC never feeds a loss in
        ' this pass. Those losses were already computed from the previous, clamped FC.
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
        ' Upper bounds run after all lower bounds, so each FC ends in 0..1. The 1.03 of the demand
        ' example becomes 1, giving t_on_gen = 24 h. On the next pass that means 24 × 31 × 0.15 =
        ' 111.6 kWh of burner energy in a 31-day month.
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
        ' Daily running hours, for example FC 0.52 gives about 12.5 h. These feed the burner and
        ' pump energy at the start of the next pass.
        t_on_gen(1) = FC(1) * 24
        ' Because of the clamp, t_on_gen always lies in 0..24, and a month with zero days always
        ' gets 0 h.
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
        ' True marks that FC, FC_fittizio and t_on_gen were all rewritten by this pass, with
        ' t_on_gen equal to 24 × FC in each month. The energy values computed at the top still
        ' used the hours from before this pass.
        Return True
    End Function

End Class
