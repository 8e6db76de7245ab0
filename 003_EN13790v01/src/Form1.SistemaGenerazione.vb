Option Strict Off
Option Explicit On

Imports system.math

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills the monthly generation losses Qlgh1..Qlgh12 and the related totals for the checked
	''' generator option. Months are indexed 1 to 12. Returns False after showing a message when the
	''' installation text or exchange type is invalid, or when the iteration routine fails.
	''' </summary>
	Function Sistema_Generazione() As Boolean
		' The five generator options are tested in this order and only the first checked one runs.
		' Each branch writes its own subset of the shared monthly fields, so fields that a branch
		' does not touch keep the values from earlier runs.
		If RadioButton24.Checked = True Then
			
			
			' Codes 1 to 5 map to the blending factor. Any other code leaves Ubicazione_Ft at
			' whatever it held before this call.
			If Ubicazione_CALDAIA = 1 Then
				' Example: with code 1 and a January temperature of 0 °C, the blend below gives 20
				' - 0.6 * 20 = 8 for teta_agn_CALDAIA(1).
				Ubicazione_Ft = 0.6
			ElseIf Ubicazione_CALDAIA = 2 Then 
				Ubicazione_Ft = 0.5
			ElseIf Ubicazione_CALDAIA = 3 Then 
				Ubicazione_Ft = 0.7
			ElseIf Ubicazione_CALDAIA = 4 Then 
				Ubicazione_Ft = 1
			ElseIf Ubicazione_CALDAIA = 5 Then 
				Ubicazione_Ft = 0
			End If
			' The match is exact, including case and the backtick in the last text. Any other text
			' stops the calculation with an error message before any monthly value is written.
			If Installazione_CALDAIA = "entro lo spazio riscaldato" Then 
				Kgn_env = 0.1
			ElseIf Installazione_CALDAIA = "tipo B installato entro lo spazio riscaldato" Then 
				Kgn_env = 0.2
			ElseIf Installazione_CALDAIA = "installato in centrale termica" Then 
				Kgn_env = 0.7
			ElseIf Installazione_CALDAIA = "installato all`esterno" Then 
				Kgn_env = 1
			Else
				' The function returns False, so the caller must not use the monthly fields.
				MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "PRIVETRO")
				' Ubicazione_Ft has already been updated by this point, so a rejected installation
				' text still leaves the new location factor in the shared field.
				Return False
			End If
			
			' This blends 20 °C with the municipal monthly temperature by Ubicazione_Ft. Ft 0
			' gives 20, and Ft 1 gives the outdoor value. Example: Ft 0.6 with 5 °C gives 20 - 0.6
			' * 15 = 11.
			teta_agn_CALDAIA(1) = 20 - (Ubicazione_Ft * (20 - temp_comune_Gen))
			' Each month uses its own municipal temperature with the same Ft. Example: Ft 0.5 and
			' 10 °C in February gives 20 - 0.5 * 10 = 15.
			teta_agn_CALDAIA(2) = 20 - (Ubicazione_Ft * (20 - temp_comune_Feb))
			teta_agn_CALDAIA(3) = 20 - (Ubicazione_Ft * (20 - temp_comune_Mar))
			teta_agn_CALDAIA(4) = 20 - (Ubicazione_Ft * (20 - temp_comune_Apr))
			teta_agn_CALDAIA(5) = 20 - (Ubicazione_Ft * (20 - temp_comune_Mag))
			teta_agn_CALDAIA(6) = 20 - (Ubicazione_Ft * (20 - temp_comune_Giu))
			teta_agn_CALDAIA(7) = 20 - (Ubicazione_Ft * (20 - temp_comune_Lug))
			teta_agn_CALDAIA(8) = 20 - (Ubicazione_Ft * (20 - temp_comune_Ago))
			teta_agn_CALDAIA(9) = 20 - (Ubicazione_Ft * (20 - temp_comune_Set))
			teta_agn_CALDAIA(10) = 20 - (Ubicazione_Ft * (20 - temp_comune_Ott))
			teta_agn_CALDAIA(11) = 20 - (Ubicazione_Ft * (20 - temp_comune_Nov))
			teta_agn_CALDAIA(12) = 20 - (Ubicazione_Ft * (20 - temp_comune_Dic))
			
			' n rises with the weight class, and m and p fall. With Circolazione 1, m and p are
			' always zero. Codes outside 1..2 or 1..3 leave the coefficients from the previous
			' call.
			If Circolazione_CALDAIA = 1 Then
				' The weight class picks one of three rows. Under this circulation code only n
				' differs between rows, in steps of 0.05 per class.
				If Peso_gen_CALDAIA = 1 Then
					coeff_n_CALDAIA = 0.05
					coeff_m_CALDAIA = 0
					coeff_p_CALDAIA = 0
				ElseIf Peso_gen_CALDAIA = 2 Then 
					coeff_n_CALDAIA = 0.1
					coeff_m_CALDAIA = 0
					coeff_p_CALDAIA = 0
				ElseIf Peso_gen_CALDAIA = 3 Then 
					coeff_n_CALDAIA = 0.15
					coeff_m_CALDAIA = 0
					coeff_p_CALDAIA = 0
				End If
			ElseIf Circolazione_CALDAIA = 2 Then 
				' Under circulation code 2, n and m always add up to 0.2 and p equals m in every
				' class. Example: class 2 gives 0.1, 0.1 and 0.1.
				If Peso_gen_CALDAIA = 1 Then
					coeff_n_CALDAIA = 0.05
					coeff_m_CALDAIA = 0.15
					coeff_p_CALDAIA = 0.15
				ElseIf Peso_gen_CALDAIA = 2 Then 
					coeff_n_CALDAIA = 0.1
					coeff_m_CALDAIA = 0.1
					coeff_p_CALDAIA = 0.1
				ElseIf Peso_gen_CALDAIA = 3 Then 
					coeff_n_CALDAIA = 0.15
					coeff_m_CALDAIA = 0.05
					coeff_p_CALDAIA = 0.05
				End If
			End If
			
			
			' Both values are set again on every run because the heat pump branch sets them to
			' zero. Relying on an earlier assignment would leave them at zero after a heat pump
			' run.
			Kbr = 0.8
			Kaf = 0.85
			
			' The call comes only after the location temperatures, the coefficients and Kbr/Kaf
			' are set. On False the function returns at once, and the Q values below keep their
			' previous contents.
			If Iterazioni_Riscaldamento = False Then
				' No message is shown at this point. The temperatures, coefficients and Kbr/Kaf
				' written above stay in the shared fields after this early return.
				Return False
			End If
			
			
			' Pgn_env_mensili is a percentage, hence the /100. The loss runs all 24 hours of each
			' counted day. Example: 1% * 24 * 31 * 30 = 223.2 with rri.Gennaio = 31 and a furnace
			' power of 30.
			Qgn_env_mensili(1) = Pgn_env_mensili(1) / 100 * 24 * rri.Gennaio * Potenza_Focolare_CALDAIA
			' Pgn_env_mensili is read only after the iteration call returns, so these products use
			' whatever values it holds at that moment. A month whose rri count is zero gets zero
			' envelope loss whatever the percentage.
			Qgn_env_mensili(2) = Pgn_env_mensili(2) / 100 * 24 * rri.Febbraio * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(3) = Pgn_env_mensili(3) / 100 * 24 * rri.Marzo * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(4) = Pgn_env_mensili(4) / 100 * 24 * rri.Aprile * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(5) = Pgn_env_mensili(5) / 100 * 24 * rri.Maggio * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(6) = Pgn_env_mensili(6) / 100 * 24 * rri.Giugno * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(7) = Pgn_env_mensili(7) / 100 * 24 * rri.Luglio * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(8) = Pgn_env_mensili(8) / 100 * 24 * rri.Agosto * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(9) = Pgn_env_mensili(9) / 100 * 24 * rri.Settembre * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(10) = Pgn_env_mensili(10) / 100 * 24 * rri.Ottobre * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(11) = Pgn_env_mensili(11) / 100 * 24 * rri.Novembre * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(12) = Pgn_env_mensili(12) / 100 * 24 * rri.Dicembre * Potenza_Focolare_CALDAIA
			
			' On-hours use the on-load percentage and the remaining 24 - t_on_gen hours use the
			' off-load one, so t_on_gen must stay within 0 to 24. Example: 0.02 * 10 * 31 * 30 +
			' 0.005 * 14 * 31 * 30 = 186 + 65.1 = 251.1.
			Qgn_ch_mensili(1) = Pch_on_mensili(1) / 100 * t_on_gen(1) * rri.Gennaio * Potenza_Focolare_CALDAIA + Pch_off_mensili(1) / 100 * (24 - t_on_gen(1)) * rri.Gennaio * Potenza_Focolare_CALDAIA
			' With t_on_gen(2) at 24 only the on-load term remains, and at 0 only the off-load
			' term. Both halves use the same February day count.
			Qgn_ch_mensili(2) = Pch_on_mensili(2) / 100 * t_on_gen(2) * rri.Febbraio * Potenza_Focolare_CALDAIA + Pch_off_mensili(2) / 100 * (24 - t_on_gen(2)) * rri.Febbraio * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(3) = Pch_on_mensili(3) / 100 * t_on_gen(3) * rri.Marzo * Potenza_Focolare_CALDAIA + Pch_off_mensili(3) / 100 * (24 - t_on_gen(3)) * rri.Marzo * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(4) = Pch_on_mensili(4) / 100 * t_on_gen(4) * rri.Aprile * Potenza_Focolare_CALDAIA + Pch_off_mensili(4) / 100 * (24 - t_on_gen(4)) * rri.Aprile * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(5) = Pch_on_mensili(5) / 100 * t_on_gen(5) * rri.Maggio * Potenza_Focolare_CALDAIA + Pch_off_mensili(5) / 100 * (24 - t_on_gen(5)) * rri.Maggio * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(6) = Pch_on_mensili(6) / 100 * t_on_gen(6) * rri.Giugno * Potenza_Focolare_CALDAIA + Pch_off_mensili(6) / 100 * (24 - t_on_gen(6)) * rri.Giugno * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(7) = Pch_on_mensili(7) / 100 * t_on_gen(7) * rri.Luglio * Potenza_Focolare_CALDAIA + Pch_off_mensili(7) / 100 * (24 - t_on_gen(7)) * rri.Luglio * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(8) = Pch_on_mensili(8) / 100 * t_on_gen(8) * rri.Agosto * Potenza_Focolare_CALDAIA + Pch_off_mensili(8) / 100 * (24 - t_on_gen(8)) * rri.Agosto * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(9) = Pch_on_mensili(9) / 100 * t_on_gen(9) * rri.Settembre * Potenza_Focolare_CALDAIA + Pch_off_mensili(9) / 100 * (24 - t_on_gen(9)) * rri.Settembre * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(10) = Pch_on_mensili(10) / 100 * t_on_gen(10) * rri.Ottobre * Potenza_Focolare_CALDAIA + Pch_off_mensili(10) / 100 * (24 - t_on_gen(10)) * rri.Ottobre * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(11) = Pch_on_mensili(11) / 100 * t_on_gen(11) * rri.Novembre * Potenza_Focolare_CALDAIA + Pch_off_mensili(11) / 100 * (24 - t_on_gen(11)) * rri.Novembre * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(12) = Pch_on_mensili(12) / 100 * t_on_gen(12) * rri.Dicembre * Potenza_Focolare_CALDAIA + Pch_off_mensili(12) / 100 * (24 - t_on_gen(12)) * rri.Dicembre * Potenza_Focolare_CALDAIA
			
			' The monthly generation loss is envelope loss plus on/off loss.
			Qlgh1 = Qgn_env_mensili(1) + Qgn_ch_mensili(1)
			' Qlgh1 to Qlgh12 are separate scalar fields rather than array elements, so each month
			' needs its own line. This branch does not assign the yearly Qlgh, Qgh_out or Wgh.
			Qlgh2 = Qgn_env_mensili(2) + Qgn_ch_mensili(2)
			Qlgh3 = Qgn_env_mensili(3) + Qgn_ch_mensili(3)
			Qlgh4 = Qgn_env_mensili(4) + Qgn_ch_mensili(4)
			Qlgh5 = Qgn_env_mensili(5) + Qgn_ch_mensili(5)
			Qlgh6 = Qgn_env_mensili(6) + Qgn_ch_mensili(6)
			Qlgh7 = Qgn_env_mensili(7) + Qgn_ch_mensili(7)
			Qlgh8 = Qgn_env_mensili(8) + Qgn_ch_mensili(8)
			Qlgh9 = Qgn_env_mensili(9) + Qgn_ch_mensili(9)
			Qlgh10 = Qgn_env_mensili(10) + Qgn_ch_mensili(10)
			Qlgh11 = Qgn_env_mensili(11) + Qgn_ch_mensili(11)
			Qlgh12 = Qgn_env_mensili(12) + Qgn_ch_mensili(12)
			
			
		ElseIf RadioButton45.Checked = True Then
			
			
			' PCS and PCI feed only the latent share used below. A fuel code outside 1 to 5 leaves
			' the previous pair in place.
			If Combustibile_CALDAIA = 1 Then
				' VB's / operator always divides in floating point, so the latent share below is
				' fractional. Fuel 1 gives (9158 - 8250) / 8250 * 100 ≈ 11.0.
				PCS = 9158
				PCI = 8250
			ElseIf Combustibile_CALDAIA = 2 Then 
				PCS = 10812
				PCI = 10200
			ElseIf Combustibile_CALDAIA = 3 Then 
				' Example: fuel 3 gives (11987 - 11000) / 11000 * 100 ≈ 8.97 as the full latent
				' share.
				PCS = 11987
				PCI = 11000
			ElseIf Combustibile_CALDAIA = 4 Then 
				PCS = 10427
				PCI = 9800
			ElseIf Combustibile_CALDAIA = 5 Then 
				PCS = 4600
				PCI = 4200
			End If
			' This repeats the location map of the first branch. If a factor changes in one copy
			' but not the other, the two generator types get different ambient temperatures for
			' the same code.
			If Ubicazione_CALDAIA = 1 Then
				Ubicazione_Ft = 0.6
			ElseIf Ubicazione_CALDAIA = 2 Then 
				Ubicazione_Ft = 0.5
			ElseIf Ubicazione_CALDAIA = 3 Then 
				Ubicazione_Ft = 0.7
			ElseIf Ubicazione_CALDAIA = 4 Then 
				Ubicazione_Ft = 1
			ElseIf Ubicazione_CALDAIA = 5 Then 
				Ubicazione_Ft = 0
			End If
			' The installation check comes after the fuel and location mapping. An invalid text
			' therefore still leaves the new PCS, PCI and Ubicazione_Ft in the shared fields when
			' False is returned.
			If Installazione_CALDAIA = "entro lo spazio riscaldato" Then 
				Kgn_env = 0.1
			ElseIf Installazione_CALDAIA = "tipo B installato entro lo spazio riscaldato" Then 
				Kgn_env = 0.2
			ElseIf Installazione_CALDAIA = "installato in centrale termica" Then 
				Kgn_env = 0.7
			ElseIf Installazione_CALDAIA = "installato all`esterno" Then 
				Kgn_env = 1
			Else
				MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "PRIVETRO")
				Return False
			End If
			
			
			' Here the ambient temperatures must be ready earlier than in the first branch,
			' because the envelope correction below reads them before the iteration call.
			teta_agn_CALDAIA(1) = 20 - (Ubicazione_Ft * (20 - temp_comune_Gen))
			teta_agn_CALDAIA(2) = 20 - (Ubicazione_Ft * (20 - temp_comune_Feb))
			teta_agn_CALDAIA(3) = 20 - (Ubicazione_Ft * (20 - temp_comune_Mar))
			teta_agn_CALDAIA(4) = 20 - (Ubicazione_Ft * (20 - temp_comune_Apr))
			teta_agn_CALDAIA(5) = 20 - (Ubicazione_Ft * (20 - temp_comune_Mag))
			teta_agn_CALDAIA(6) = 20 - (Ubicazione_Ft * (20 - temp_comune_Giu))
			teta_agn_CALDAIA(7) = 20 - (Ubicazione_Ft * (20 - temp_comune_Lug))
			teta_agn_CALDAIA(8) = 20 - (Ubicazione_Ft * (20 - temp_comune_Ago))
			teta_agn_CALDAIA(9) = 20 - (Ubicazione_Ft * (20 - temp_comune_Set))
			teta_agn_CALDAIA(10) = 20 - (Ubicazione_Ft * (20 - temp_comune_Ott))
			teta_agn_CALDAIA(11) = 20 - (Ubicazione_Ft * (20 - temp_comune_Nov))
			teta_agn_CALDAIA(12) = 20 - (Ubicazione_Ft * (20 - temp_comune_Dic))
			
			
			' The on-load figure shifts by 0.045 per degree between the two test temperatures.
			' Example: 1 + 0.045 * (30 - 70) = -0.8. This value is the same for every month.
			P_D_ch_on = P1chon_CALDAIA + 0.045 * (teta_gntest_C_CALDAIA - teta_gntest_CALDAIA)
			' The envelope figure scales by the ratio of temperature differences, so
			' teta_gntest_CALDAIA must differ from teta_atest_CALDAIA. Example: 1 * (30 - 11) /
			' (70 - 20) = 0.38.
			P_C_gn_env_mensili(1) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(1)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			' All months share the same denominator, and only the ambient temperature in the
			' numerator changes, so a colder month gives a larger value. Example: factor 1, test
			' temperatures 70 and 20 and 30 for the C test with an ambient of 5 give 25 / 50 =
			' 0.5.
			P_C_gn_env_mensili(2) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(2)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(3) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(3)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(4) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(4)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(5) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(5)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(6) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(6)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(7) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(7)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(8) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(8)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(9) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(9)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(10) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(10)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(11) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(11)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			P_C_gn_env_mensili(12) = P1gnenv_CALDAIA * (teta_gntest_C_CALDAIA - teta_agn_CALDAIA(12)) / (teta_gntest_CALDAIA - teta_atest_CALDAIA)
			
			
			' The flag chooses between an efficiency built from the user's test figures and a
			' fixed share of the latent heat. Both paths fill all twelve R_mensili elements before
			' the override below.
			If Module2.Personalizza_C_CALDAIA Then
				' The sum is a percentage of heat input, minus 100, so it keeps only the points
				' above 100. Example: 104 + (-0.8) + 0.38 - 100 = 3.58, then capped below.
				R_mensili(1) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(1) - 100
				' P_D_ch_on is the same for every month, so the months differ only through
				' P_C_gn_env_mensili.
				R_mensili(2) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(2) - 100
				R_mensili(3) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(3) - 100
				R_mensili(4) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(4) - 100
				R_mensili(5) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(5) - 100
				R_mensili(6) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(6) - 100
				R_mensili(7) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(7) - 100
				R_mensili(8) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(8) - 100
				R_mensili(9) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(9) - 100
				R_mensili(10) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(10) - 100
				R_mensili(11) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(11) - 100
				R_mensili(12) = Rendimento_tu_CALDAIA + P_D_ch_on + P_C_gn_env_mensili(12) - 100
				
				' R_MAX is declared inside this block, so it exists only for the customised path.
				' The default path below applies no cap.
				Dim R_MAX As Single
				' This caps the customised value at the fuel's full latent share, (PCS - PCI) /
				' PCI in percent. Example: fuel 2 gives (10812 - 10200) / 10200 * 100 = 6.0. The
				' cap applies only in this branch.
				R_MAX = (PCS - PCI) / PCI * 100
				' Only values above R_MAX are cut. A negative result such as 98 - 0.8 + 0.38 - 100
				' = -2.42 passes through unchanged.
				If R_mensili(1) > R_MAX Then R_mensili(1) = R_MAX
				If R_mensili(2) > R_MAX Then R_mensili(2) = R_MAX
				If R_mensili(3) > R_MAX Then R_mensili(3) = R_MAX
				If R_mensili(4) > R_MAX Then R_mensili(4) = R_MAX
				If R_mensili(5) > R_MAX Then R_mensili(5) = R_MAX
				If R_mensili(6) > R_MAX Then R_mensili(6) = R_MAX
				If R_mensili(7) > R_MAX Then R_mensili(7) = R_MAX
				If R_mensili(8) > R_MAX Then R_mensili(8) = R_MAX
				If R_mensili(9) > R_MAX Then R_mensili(9) = R_MAX
				If R_mensili(10) > R_MAX Then R_mensili(10) = R_MAX
				If R_mensili(11) > R_MAX Then R_mensili(11) = R_MAX
				If R_mensili(12) > R_MAX Then R_mensili(12) = R_MAX
			Else
				
				Dim Differenza_teta_gn_sollecitazione_critica As Single
				
				' The 0.75 is fixed whatever the fuel, and the fuel enters only through PCS and
				' PCI. Example: fuel 1 gives 0.75 * 11.0 ≈ 8.25 for every month.
				Differenza_teta_gn_sollecitazione_critica = 0.75
				
				
				' Without customised data, every month gets three quarters of the latent share.
				' Example: fuel 2 gives 0.75 * 6.0 = 4.5. The value does not depend on the month's
				' temperature.
				R_mensili(1) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(2) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(3) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(4) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(5) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(6) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(7) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(8) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(9) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(10) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(11) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
				R_mensili(12) = Differenza_teta_gn_sollecitazione_critica * (PCS - PCI) / PCI * 100
			End If
			
			
			' This runs after both efficiency branches and overrides them. When teta_gnav_CALDAIA
			' is above teta_gntest_C_CALDAIA, every month gets zero, including any capped value.
			' Moving it above them would let them overwrite the zeros.
			If teta_gnav_CALDAIA > teta_gntest_C_CALDAIA Then
				' The comparison is strict. When teta_gnav_CALDAIA equals teta_gntest_C_CALDAIA,
				' the values computed above are kept.
				R_mensili(1) = 0
				R_mensili(2) = 0
				R_mensili(3) = 0
				R_mensili(4) = 0
				R_mensili(5) = 0
				R_mensili(6) = 0
				R_mensili(7) = 0
				R_mensili(8) = 0
				R_mensili(9) = 0
				R_mensili(10) = 0
				R_mensili(11) = 0
				R_mensili(12) = 0
			End If
			
			
			' This is the same n, m, p table as in the first branch, and the two copies must stay
			' in step. Nothing between here and the iteration call reads these coefficients, so
			' they only need to be set before that call.
			If Circolazione_CALDAIA = 1 Then
				If Peso_gen_CALDAIA = 1 Then
					coeff_n_CALDAIA = 0.05
					coeff_m_CALDAIA = 0
					coeff_p_CALDAIA = 0
				ElseIf Peso_gen_CALDAIA = 2 Then 
					coeff_n_CALDAIA = 0.1
					coeff_m_CALDAIA = 0
					coeff_p_CALDAIA = 0
				ElseIf Peso_gen_CALDAIA = 3 Then 
					coeff_n_CALDAIA = 0.15
					coeff_m_CALDAIA = 0
					coeff_p_CALDAIA = 0
				End If
			ElseIf Circolazione_CALDAIA = 2 Then 
				If Peso_gen_CALDAIA = 1 Then
					coeff_n_CALDAIA = 0.05
					coeff_m_CALDAIA = 0.15
					coeff_p_CALDAIA = 0.15
				ElseIf Peso_gen_CALDAIA = 2 Then 
					coeff_n_CALDAIA = 0.1
					coeff_m_CALDAIA = 0.1
					coeff_p_CALDAIA = 0.1
				ElseIf Peso_gen_CALDAIA = 3 Then 
					coeff_n_CALDAIA = 0.15
					coeff_m_CALDAIA = 0.05
					coeff_p_CALDAIA = 0.05
				End If
			End If
			
			
			' Both are reassigned here for the same reason as in the first branch: the heat pump
			' branch sets them to zero.
			Kbr = 0.8
			Kaf = 0.85
			
			' This is the same ordering rule as the first branch. It must follow the zeroing of
			' R_mensili and the coefficient setup.
			If Iterazioni_Riscaldamento_Condensazione = False Then
				' No message is shown here. On False, the R_mensili values, ambient temperatures
				' and coefficients written above stay in the shared fields.
				Return False
			End If
			
			
			' From here on, the loss sums copy the first branch line for line, so a change to one
			' copy must be repeated in the other.
			Qgn_env_mensili(1) = Pgn_env_mensili(1) / 100 * 24 * rri.Gennaio * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(2) = Pgn_env_mensili(2) / 100 * 24 * rri.Febbraio * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(3) = Pgn_env_mensili(3) / 100 * 24 * rri.Marzo * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(4) = Pgn_env_mensili(4) / 100 * 24 * rri.Aprile * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(5) = Pgn_env_mensili(5) / 100 * 24 * rri.Maggio * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(6) = Pgn_env_mensili(6) / 100 * 24 * rri.Giugno * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(7) = Pgn_env_mensili(7) / 100 * 24 * rri.Luglio * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(8) = Pgn_env_mensili(8) / 100 * 24 * rri.Agosto * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(9) = Pgn_env_mensili(9) / 100 * 24 * rri.Settembre * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(10) = Pgn_env_mensili(10) / 100 * 24 * rri.Ottobre * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(11) = Pgn_env_mensili(11) / 100 * 24 * rri.Novembre * Potenza_Focolare_CALDAIA
			Qgn_env_mensili(12) = Pgn_env_mensili(12) / 100 * 24 * rri.Dicembre * Potenza_Focolare_CALDAIA
			
			Qgn_ch_mensili(1) = Pch_on_mensili(1) / 100 * t_on_gen(1) * rri.Gennaio * Potenza_Focolare_CALDAIA + Pch_off_mensili(1) / 100 * (24 - t_on_gen(1)) * rri.Gennaio * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(2) = Pch_on_mensili(2) / 100 * t_on_gen(2) * rri.Febbraio * Potenza_Focolare_CALDAIA + Pch_off_mensili(2) / 100 * (24 - t_on_gen(2)) * rri.Febbraio * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(3) = Pch_on_mensili(3) / 100 * t_on_gen(3) * rri.Marzo * Potenza_Focolare_CALDAIA + Pch_off_mensili(3) / 100 * (24 - t_on_gen(3)) * rri.Marzo * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(4) = Pch_on_mensili(4) / 100 * t_on_gen(4) * rri.Aprile * Potenza_Focolare_CALDAIA + Pch_off_mensili(4) / 100 * (24 - t_on_gen(4)) * rri.Aprile * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(5) = Pch_on_mensili(5) / 100 * t_on_gen(5) * rri.Maggio * Potenza_Focolare_CALDAIA + Pch_off_mensili(5) / 100 * (24 - t_on_gen(5)) * rri.Maggio * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(6) = Pch_on_mensili(6) / 100 * t_on_gen(6) * rri.Giugno * Potenza_Focolare_CALDAIA + Pch_off_mensili(6) / 100 * (24 - t_on_gen(6)) * rri.Giugno * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(7) = Pch_on_mensili(7) / 100 * t_on_gen(7) * rri.Luglio * Potenza_Focolare_CALDAIA + Pch_off_mensili(7) / 100 * (24 - t_on_gen(7)) * rri.Luglio * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(8) = Pch_on_mensili(8) / 100 * t_on_gen(8) * rri.Agosto * Potenza_Focolare_CALDAIA + Pch_off_mensili(8) / 100 * (24 - t_on_gen(8)) * rri.Agosto * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(9) = Pch_on_mensili(9) / 100 * t_on_gen(9) * rri.Settembre * Potenza_Focolare_CALDAIA + Pch_off_mensili(9) / 100 * (24 - t_on_gen(9)) * rri.Settembre * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(10) = Pch_on_mensili(10) / 100 * t_on_gen(10) * rri.Ottobre * Potenza_Focolare_CALDAIA + Pch_off_mensili(10) / 100 * (24 - t_on_gen(10)) * rri.Ottobre * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(11) = Pch_on_mensili(11) / 100 * t_on_gen(11) * rri.Novembre * Potenza_Focolare_CALDAIA + Pch_off_mensili(11) / 100 * (24 - t_on_gen(11)) * rri.Novembre * Potenza_Focolare_CALDAIA
			Qgn_ch_mensili(12) = Pch_on_mensili(12) / 100 * t_on_gen(12) * rri.Dicembre * Potenza_Focolare_CALDAIA + Pch_off_mensili(12) / 100 * (24 - t_on_gen(12)) * rri.Dicembre * Potenza_Focolare_CALDAIA
			
			' The total loss per month is built the same way as for the standard boiler. Only the
			' efficiency inputs and the iteration routine differ.
			Qlgh1 = Qgn_env_mensili(1) + Qgn_ch_mensili(1)
			Qlgh2 = Qgn_env_mensili(2) + Qgn_ch_mensili(2)
			Qlgh3 = Qgn_env_mensili(3) + Qgn_ch_mensili(3)
			Qlgh4 = Qgn_env_mensili(4) + Qgn_ch_mensili(4)
			Qlgh5 = Qgn_env_mensili(5) + Qgn_ch_mensili(5)
			Qlgh6 = Qgn_env_mensili(6) + Qgn_ch_mensili(6)
			Qlgh7 = Qgn_env_mensili(7) + Qgn_ch_mensili(7)
			Qlgh8 = Qgn_env_mensili(8) + Qgn_ch_mensili(8)
			Qlgh9 = Qgn_env_mensili(9) + Qgn_ch_mensili(9)
			Qlgh10 = Qgn_env_mensili(10) + Qgn_ch_mensili(10)
			Qlgh11 = Qgn_env_mensili(11) + Qgn_ch_mensili(11)
			Qlgh12 = Qgn_env_mensili(12) + Qgn_ch_mensili(12)
			
			
		ElseIf RadioButton9.Checked = True Then
			
			
			' Resetting all twelve COPs first means that a COP not assigned below stays 0 instead
			' of keeping a value from an earlier run.
			COP1 = 0 : COP2 = 0 : COP3 = 0 : COP4 = 0 : COP5 = 0 : COP6 = 0 : COP7 = 0 : COP8 = 0 : COP9 = 0 : COP10 = 0 : COP11 = 0 : COP12 = 0
			
			
			' RadioButton53 is the only exchange type whose COP follows the month's temperature.
			' It reads dp.Z_temp_* rather than the temp_comune_* values used by the boiler
			' branches.
			If RadioButton53.Checked = True Then
				
				
				' RadioButton16 and RadioButton17 differ only in the final Rsen factor. If neither
				' is checked, all COPs stay at the zero set above.
				If RadioButton16.Checked = True Then
					
					
					' The nominal COP from TextBox29 is rescaled from the reference temperature in
					' TextBox30 to the month's temperature: COP * (T+20)/(Tref+20) *
					' (Tref+80)/(T+80). Example: 3.5 with Tref 7 and T 2 gives 3.5 * 22/27 * 87/82
					' ≈ 3.03. A temperature of -20 or -80 in either place puts a zero in a
					' denominator.
					COP1 = CDbl(TextBox29.Text) * (dp.Z_temp_Gen + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Gen + 80)
					' TextBox29 and TextBox30 are parsed again for every month. CDbl raises
					' InvalidCastException on empty or non-numeric text, and the exception leaves
					' the function without any message box.
					COP2 = CDbl(TextBox29.Text) * (dp.Z_temp_Feb + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Feb + 80)
					COP3 = CDbl(TextBox29.Text) * (dp.Z_temp_Mar + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Mar + 80)
					COP4 = CDbl(TextBox29.Text) * (dp.Z_temp_Apr + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Apr + 80)
					COP5 = CDbl(TextBox29.Text) * (dp.Z_temp_Mag + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Mag + 80)
					COP6 = CDbl(TextBox29.Text) * (dp.Z_temp_Giu + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Giu + 80)
					COP7 = CDbl(TextBox29.Text) * (dp.Z_temp_Lug + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Lug + 80)
					COP8 = CDbl(TextBox29.Text) * (dp.Z_temp_Ago + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Ago + 80)
					COP9 = CDbl(TextBox29.Text) * (dp.Z_temp_Set + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Set + 80)
					COP10 = CDbl(TextBox29.Text) * (dp.Z_temp_Ott + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Ott + 80)
					COP11 = CDbl(TextBox29.Text) * (dp.Z_temp_Nov + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Nov + 80)
					COP12 = CDbl(TextBox29.Text) * (dp.Z_temp_Dic + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Dic + 80)
					
				ElseIf RadioButton17.Checked = True Then 
					' This is the same rescaling, multiplied by Rsen.
					COP1 = CDbl(TextBox29.Text) * (dp.Z_temp_Gen + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Gen + 80) * Rsen
					' Rsen scales the corrected COP. With Rsen 0.9, the earlier 3.03 example
					' becomes about 2.73.
					COP2 = CDbl(TextBox29.Text) * (dp.Z_temp_Feb + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Feb + 80) * Rsen
					COP3 = CDbl(TextBox29.Text) * (dp.Z_temp_Mar + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Mar + 80) * Rsen
					COP4 = CDbl(TextBox29.Text) * (dp.Z_temp_Apr + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Apr + 80) * Rsen
					COP5 = CDbl(TextBox29.Text) * (dp.Z_temp_Mag + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Mag + 80) * Rsen
					COP6 = CDbl(TextBox29.Text) * (dp.Z_temp_Giu + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Giu + 80) * Rsen
					COP7 = CDbl(TextBox29.Text) * (dp.Z_temp_Lug + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Lug + 80) * Rsen
					COP8 = CDbl(TextBox29.Text) * (dp.Z_temp_Ago + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Ago + 80) * Rsen
					COP9 = CDbl(TextBox29.Text) * (dp.Z_temp_Set + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Set + 80) * Rsen
					COP10 = CDbl(TextBox29.Text) * (dp.Z_temp_Ott + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Ott + 80) * Rsen
					COP11 = CDbl(TextBox29.Text) * (dp.Z_temp_Nov + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Nov + 80) * Rsen
					COP12 = CDbl(TextBox29.Text) * (dp.Z_temp_Dic + 20) / (CDbl(TextBox30.Text) + 20) * (CDbl(TextBox30.Text) + 80) / (dp.Z_temp_Dic + 80) * Rsen
				End If
				
			ElseIf RadioButton54.Checked = True Or RadioButton52.Checked = True Then 
				
				
				' RadioButton54 and RadioButton52 share this path. Or evaluates both Checked
				' reads, which has no side effect here.
				If RadioButton16.Checked = True Then
					
					
					' For these exchange types the COP is taken flat for all twelve months, with
					' no temperature correction.
					COP1 = CDbl(TextBox25.Text)
					' Every month gets the same TextBox25 value. Example: 3.2 gives 3.2 for COP1
					' through COP12.
					COP2 = CDbl(TextBox25.Text)
					COP3 = CDbl(TextBox25.Text)
					COP4 = CDbl(TextBox25.Text)
					COP5 = CDbl(TextBox25.Text)
					COP6 = CDbl(TextBox25.Text)
					COP7 = CDbl(TextBox25.Text)
					COP8 = CDbl(TextBox25.Text)
					COP9 = CDbl(TextBox25.Text)
					COP10 = CDbl(TextBox25.Text)
					COP11 = CDbl(TextBox25.Text)
					COP12 = CDbl(TextBox25.Text)
					
				ElseIf RadioButton17.Checked = True Then 
					' Example: 3.2 in TextBox25 with Rsen 0.9 gives 2.88 in every month.
					COP1 = CDbl(TextBox25.Text) * Rsen
					COP2 = CDbl(TextBox25.Text) * Rsen
					COP3 = CDbl(TextBox25.Text) * Rsen
					COP4 = CDbl(TextBox25.Text) * Rsen
					COP5 = CDbl(TextBox25.Text) * Rsen
					COP6 = CDbl(TextBox25.Text) * Rsen
					COP7 = CDbl(TextBox25.Text) * Rsen
					COP8 = CDbl(TextBox25.Text) * Rsen
					COP9 = CDbl(TextBox25.Text) * Rsen
					COP10 = CDbl(TextBox25.Text) * Rsen
					COP11 = CDbl(TextBox25.Text) * Rsen
					COP12 = CDbl(TextBox25.Text) * Rsen
					
				End If
			Else
				' No COP is computed without an exchange type. Returning False here leaves all
				' heat pump outputs unchanged.
				MsgBox("Selezionare il tipo di scambio!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "PRIVETRO")
				' This test comes after COP1 to COP12 were zeroed, so an early return here leaves
				' the COPs at zero while the other heat pump fields keep their earlier values.
				Return False
			End If
			
			
			' Required heat is the net need plus emission, distribution and storage losses, less
			' the recoverable share of each auxiliary electricity term.
			Qgh_out1 = Qnh_r(1) + (Qleh_PdC(1) - Keh * Weh_mensili(1) + Qldh_PdC(1) - Kdh * Wdh_mensili(1) + Qlsh_mensili(1) - Ksh * Wsh_mensili(1))
			' A negative month only triggers an information message. It is set to zero
			' so it cannot produce negative electricity or reduce the yearly total.
			If Qgh_out1 < 0 Then
				
				' The message box is modal and appears once for each negative month, so one run
				' can stop for several clicks before it finishes.
				MsgBox("Informazione: Nel mese di Gennaio l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out1 = 0
			End If
			' Electricity drawn is heat out divided by the month's COP. A month clamped to zero
			' draws nothing.
			Qgh_out_PdC_m(1) = Qgh_out1 / COP1
			
			' Each month repeats January's pattern with the same Keh, Kdh and Ksh. Example: 800 +
			' (50 - 0.5 * 20 + 30 - 0.5 * 10 + 0 - 0) = 865.
			Qgh_out2 = Qnh_r(2) + (Qleh_PdC(2) - Keh * Weh_mensili(2) + Qldh_PdC(2) - Kdh * Wdh_mensili(2) + Qlsh_mensili(2) - Ksh * Wsh_mensili(2))
			If Qgh_out2 < 0 Then
				
				MsgBox("Informazione: Nel mese di Febbraio l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out2 = 0
			End If
			' Qgh_out2 is clamped before this division, so February's electricity cannot be
			' negative when COP2 is positive.
			Qgh_out_PdC_m(2) = Qgh_out2 / COP2
			
			Qgh_out3 = Qnh_r(3) + (Qleh_PdC(3) - Keh * Weh_mensili(3) + Qldh_PdC(3) - Kdh * Wdh_mensili(3) + Qlsh_mensili(3) - Ksh * Wsh_mensili(3))
			If Qgh_out3 < 0 Then
				
				MsgBox("Informazione: Nel mese di Marzo l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out3 = 0
			End If
			' The electricity uses each month's own COP. With the flat COP of 3.2, a March output
			' of 640 needs 200.
			Qgh_out_PdC_m(3) = Qgh_out3 / COP3
			
			Qgh_out4 = Qnh_r(4) + (Qleh_PdC(4) - Keh * Weh_mensili(4) + Qldh_PdC(4) - Kdh * Wdh_mensili(4) + Qlsh_mensili(4) - Ksh * Wsh_mensili(4))
			If Qgh_out4 < 0 Then
				
				MsgBox("Informazione: Nel mese di Aprile l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out4 = 0
			End If
			Qgh_out_PdC_m(4) = Qgh_out4 / COP4
			
			Qgh_out5 = Qnh_r(5) + (Qleh_PdC(5) - Keh * Weh_mensili(5) + Qldh_PdC(5) - Kdh * Wdh_mensili(5) + Qlsh_mensili(5) - Ksh * Wsh_mensili(5))
			If Qgh_out5 < 0 Then
				
				MsgBox("Informazione: Nel mese di Maggio l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out5 = 0
			End If
			Qgh_out_PdC_m(5) = Qgh_out5 / COP5
			
			Qgh_out6 = Qnh_r(6) + (Qleh_PdC(6) - Keh * Weh_mensili(6) + Qldh_PdC(6) - Kdh * Wdh_mensili(6) + Qlsh_mensili(6) - Ksh * Wsh_mensili(6))
			If Qgh_out6 < 0 Then
				
				MsgBox("Informazione: Nel mese di Giugno l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out6 = 0
			End If
			Qgh_out_PdC_m(6) = Qgh_out6 / COP6
			
			Qgh_out7 = Qnh_r(7) + (Qleh_PdC(7) - Keh * Weh_mensili(7) + Qldh_PdC(7) - Kdh * Wdh_mensili(7) + Qlsh_mensili(7) - Ksh * Wsh_mensili(7))
			If Qgh_out7 < 0 Then
				
				MsgBox("Informazione: Nel mese di Luglio l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out7 = 0
			End If
			Qgh_out_PdC_m(7) = Qgh_out7 / COP7
			
			Qgh_out8 = Qnh_r(8) + (Qleh_PdC(8) - Keh * Weh_mensili(8) + Qldh_PdC(8) - Kdh * Wdh_mensili(8) + Qlsh_mensili(8) - Ksh * Wsh_mensili(8))
			If Qgh_out8 < 0 Then
				
				MsgBox("Informazione: Nel mese di Agosto l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out8 = 0
			End If
			Qgh_out_PdC_m(8) = Qgh_out8 / COP8
			
			Qgh_out9 = Qnh_r(9) + (Qleh_PdC(9) - Keh * Weh_mensili(9) + Qldh_PdC(9) - Kdh * Wdh_mensili(9) + Qlsh_mensili(9) - Ksh * Wsh_mensili(9))
			If Qgh_out9 < 0 Then
				
				MsgBox("Informazione: Nel mese di Settembre l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out9 = 0
			End If
			Qgh_out_PdC_m(9) = Qgh_out9 / COP9
			
			Qgh_out10 = Qnh_r(10) + (Qleh_PdC(10) - Keh * Weh_mensili(10) + Qldh_PdC(10) - Kdh * Wdh_mensili(10) + Qlsh_mensili(10) - Ksh * Wsh_mensili(10))
			If Qgh_out10 < 0 Then
				
				MsgBox("Informazione: Nel mese di Ottobre l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out10 = 0
			End If
			Qgh_out_PdC_m(10) = Qgh_out10 / COP10
			
			Qgh_out11 = Qnh_r(11) + (Qleh_PdC(11) - Keh * Weh_mensili(11) + Qldh_PdC(11) - Kdh * Wdh_mensili(11) + Qlsh_mensili(11) - Ksh * Wsh_mensili(11))
			If Qgh_out11 < 0 Then
				
				MsgBox("Informazione: Nel mese di Novembre l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out11 = 0
			End If
			Qgh_out_PdC_m(11) = Qgh_out11 / COP11
			
			Qgh_out12 = Qnh_r(12) + (Qleh_PdC(12) - Keh * Weh_mensili(12) + Qldh_PdC(12) - Kdh * Wdh_mensili(12) + Qlsh_mensili(12) - Ksh * Wsh_mensili(12))
			If Qgh_out12 < 0 Then
				
				MsgBox("Informazione: Nel mese di Dicembre l'energia termica che dovrebbe fornire il sistema di produzione (equazione 96) è negativa e quindi posta pari a 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PRIVETRO")
				Qgh_out12 = 0
			End If
			Qgh_out_PdC_m(12) = Qgh_out12 / COP12
			
			' Qgh_out_PdC totals electricity. Qgh_out totals heat after the negative months are
			' clamped.
			Qgh_out_PdC = Qgh_out_PdC_m(1) + Qgh_out_PdC_m(2) + Qgh_out_PdC_m(3) + Qgh_out_PdC_m(4) + Qgh_out_PdC_m(5) + Qgh_out_PdC_m(6) + Qgh_out_PdC_m(7) + Qgh_out_PdC_m(8) + Qgh_out_PdC_m(9) + Qgh_out_PdC_m(10) + Qgh_out_PdC_m(11) + Qgh_out_PdC_m(12)
			' Qgh_out sums the clamped monthly values, so it can exceed the sum of the raw formula
			' results when any month was negative.
			Qgh_out = Qgh_out1 + Qgh_out2 + Qgh_out3 + Qgh_out4 + Qgh_out5 + Qgh_out6 + Qgh_out7 + Qgh_out8 + Qgh_out9 + Qgh_out10 + Qgh_out11 + Qgh_out12
			
			
			' For a heat pump the monthly loss is electricity in minus heat out, so it is negative
			' whenever COP exceeds 1. Example: 1000 of heat at COP 4 gives 250 - 1000 = -750.
			Qlgh1 = Qgh_out_PdC_m(1) - Qgh_out1
			' Months whose heat output was clamped to zero give 0 - 0 = 0 here. All other months
			' follow the January formula.
			Qlgh2 = Qgh_out_PdC_m(2) - Qgh_out2
			Qlgh3 = Qgh_out_PdC_m(3) - Qgh_out3
			Qlgh4 = Qgh_out_PdC_m(4) - Qgh_out4
			Qlgh5 = Qgh_out_PdC_m(5) - Qgh_out5
			Qlgh6 = Qgh_out_PdC_m(6) - Qgh_out6
			Qlgh7 = Qgh_out_PdC_m(7) - Qgh_out7
			Qlgh8 = Qgh_out_PdC_m(8) - Qgh_out8
			Qlgh9 = Qgh_out_PdC_m(9) - Qgh_out9
			Qlgh10 = Qgh_out_PdC_m(10) - Qgh_out10
			Qlgh11 = Qgh_out_PdC_m(11) - Qgh_out11
			Qlgh12 = Qgh_out_PdC_m(12) - Qgh_out12
			
			
			' In this branch no auxiliary electricity is booked for generation. Zeroing the fields
			' overwrites values left by an earlier run with another generator.
			Kbr = 0
			' Zeroing Kbr and Kaf also stops the boiler values 0.8 and 0.85 from carrying over
			' into later steps after a heat pump run.
			Kaf = 0
			
			' Every month is written explicitly, so no element from an earlier boiler or generator
			' run survives into Wgh below.
			Wgh_mensili(1) = 0
			Wgh_mensili(2) = 0
			Wgh_mensili(3) = 0
			Wgh_mensili(4) = 0
			Wgh_mensili(5) = 0
			Wgh_mensili(6) = 0
			Wgh_mensili(7) = 0
			Wgh_mensili(8) = 0
			Wgh_mensili(9) = 0
			Wgh_mensili(10) = 0
			Wgh_mensili(11) = 0
			Wgh_mensili(12) = 0
			' The sum of twelve zeros makes Wgh exactly 0.
			Wgh = Wgh_mensili(1) + Wgh_mensili(2) + Wgh_mensili(3) + Wgh_mensili(4) + Wgh_mensili(5) + Wgh_mensili(6) + Wgh_mensili(7) + Wgh_mensili(8) + Wgh_mensili(9) + Wgh_mensili(10) + Wgh_mensili(11) + Wgh_mensili(12)
			
			
		ElseIf RadioButton25.Checked = True Then 
			
			
			' The building-use record is fetched once, before ETAgh is chosen. It is read only in
			' the auxiliary electricity lines, and if Trova returns Nothing, those reads of
			' Occupazione_foc raise NullReferenceException.
			Dim Destinazione_Uso_Edificio As Privetro.Privetro.DestinazioneUso = DestUso.Trova(id_DestUso)
			
			
			' If neither option is checked, ETAgh keeps whatever value it held before this call.
			If RadioButton22.Checked = True Then
				' The two options give losses of a third or about 17.6% of the output. Either way,
				' the same factor applies to every month.
				ETAgh = 0.75
			ElseIf RadioButton21.Checked = True Then 
				ETAgh = 0.85
			End If
			
			
			' The starting point is the distribution output, with no emission term. Unlike the
			' heat pump branch, negative months are kept as they are and reduce the total.
			Qgh_out1 = Qdhout_PdC(1) + Qldh_PdC(1) - Kdh * Wdh_mensili(1) + Qlsh_mensili(1) - Ksh * Wsh_mensili(1)
			' Qdhout_PdC replaces the heat pump branch's Qnh_r plus emission-loss start. The
			' distribution and storage terms are the same as there.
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
			
			
			' The line continuation only splits the sum. Qgh_out is the plain total of the twelve
			' unclamped months.
			Qgh_out = Qgh_out1 + Qgh_out2 + Qgh_out3 + Qgh_out4 + Qgh_out5 + _
			Qgh_out6 + Qgh_out7 + Qgh_out8 + Qgh_out9 + Qgh_out10 + Qgh_out11 + Qgh_out12
			
			
			' The loss is the extra input needed at efficiency ETAgh. Example: at 0.85, 1000 of
			' output gives (1 / 0.85 - 1) * 1000 ≈ 176.5. At 0.75 it gives 333.3.
			Qlgh = ((1 / ETAgh) - 1) * Qgh_out
			
			' Each monthly loss is the same factor times that month's output, so the twelve add up
			' to Qlgh. A negative month gives a negative loss.
			Qlgh1 = ((1 / ETAgh) - 1) * Qgh_out1
			Qlgh2 = ((1 / ETAgh) - 1) * Qgh_out2
			Qlgh3 = ((1 / ETAgh) - 1) * Qgh_out3
			Qlgh4 = ((1 / ETAgh) - 1) * Qgh_out4
			Qlgh5 = ((1 / ETAgh) - 1) * Qgh_out5
			Qlgh6 = ((1 / ETAgh) - 1) * Qgh_out6
			Qlgh7 = ((1 / ETAgh) - 1) * Qgh_out7
			Qlgh8 = ((1 / ETAgh) - 1) * Qgh_out8
			Qlgh9 = ((1 / ETAgh) - 1) * Qgh_out9
			Qlgh10 = ((1 / ETAgh) - 1) * Qgh_out10
			Qlgh11 = ((1 / ETAgh) - 1) * Qgh_out11
			Qlgh12 = ((1 / ETAgh) - 1) * Qgh_out12
			
			' kgh gets 0.85 in this branch and the next, whatever ETAgh is.
			kgh = 0.85
			
			' The auxiliary electricity is the occupancy factor times rri for the month times the
			' TextBox182 value. CSng raises an exception on empty or non-numeric text.
			Wgh_mensili(1) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Gennaio * CSng(TextBox182.Text)
			' Example: an occupancy of 12, 31 counted days and 0.1 in TextBox182 give 12 * 31 *
			' 0.1 = 37.2 for January. TextBox182 is parsed again for each month.
			Wgh_mensili(2) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Febbraio * CSng(TextBox182.Text)
			Wgh_mensili(3) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Marzo * CSng(TextBox182.Text)
			Wgh_mensili(4) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Aprile * CSng(TextBox182.Text)
			Wgh_mensili(5) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Maggio * CSng(TextBox182.Text)
			Wgh_mensili(6) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Giugno * CSng(TextBox182.Text)
			Wgh_mensili(7) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Luglio * CSng(TextBox182.Text)
			Wgh_mensili(8) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Agosto * CSng(TextBox182.Text)
			Wgh_mensili(9) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Settembre * CSng(TextBox182.Text)
			Wgh_mensili(10) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Ottobre * CSng(TextBox182.Text)
			Wgh_mensili(11) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Novembre * CSng(TextBox182.Text)
			Wgh_mensili(12) = Destinazione_Uso_Edificio.Occupazione_foc * rri.Dicembre * CSng(TextBox182.Text)
			
			' Wgh is the yearly auxiliary electricity, the plain sum of the twelve monthly
			' products.
			Wgh = Wgh_mensili(1) + Wgh_mensili(2) + Wgh_mensili(3) + Wgh_mensili(4) + Wgh_mensili(5) + Wgh_mensili(6) + Wgh_mensili(7) + Wgh_mensili(8) + Wgh_mensili(9) + Wgh_mensili(10) + Wgh_mensili(11) + Wgh_mensili(12)
			
		ElseIf RadioButton26.Checked = True Then 
			
			
			' With efficiency 1, every monthly loss below comes out zero, and no auxiliary
			' electricity is booked.
			ETAgh = 1
			
			
			' These outputs use the same formula as the previous branch, so the two branches
			' differ only in efficiency and auxiliary electricity.
			Qgh_out1 = Qdhout_PdC(1) + Qldh_PdC(1) - Kdh * Wdh_mensili(1) + Qlsh_mensili(1) - Ksh * Wsh_mensili(1)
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
			
			
			Qgh_out = Qgh_out1 + Qgh_out2 + Qgh_out3 + Qgh_out4 + Qgh_out5 + _
			Qgh_out6 + Qgh_out7 + Qgh_out8 + Qgh_out9 + Qgh_out10 + Qgh_out11 + Qgh_out12
			
			
			' 1 / 1 - 1 is exactly 0 in floating point, so Qlgh is 0 even when Qgh_out is
			' negative.
			Qlgh = ((1 / ETAgh) - 1) * Qgh_out
			
			Qlgh1 = ((1 / ETAgh) - 1) * Qgh_out1
			Qlgh2 = ((1 / ETAgh) - 1) * Qgh_out2
			Qlgh3 = ((1 / ETAgh) - 1) * Qgh_out3
			Qlgh4 = ((1 / ETAgh) - 1) * Qgh_out4
			Qlgh5 = ((1 / ETAgh) - 1) * Qgh_out5
			Qlgh6 = ((1 / ETAgh) - 1) * Qgh_out6
			Qlgh7 = ((1 / ETAgh) - 1) * Qgh_out7
			Qlgh8 = ((1 / ETAgh) - 1) * Qgh_out8
			Qlgh9 = ((1 / ETAgh) - 1) * Qgh_out9
			Qlgh10 = ((1 / ETAgh) - 1) * Qgh_out10
			Qlgh11 = ((1 / ETAgh) - 1) * Qgh_out11
			Qlgh12 = ((1 / ETAgh) - 1) * Qgh_out12
			
			' kgh is set to the same 0.85 here even though no auxiliary electricity is booked in
			' this branch.
			kgh = 0.85
			
			' The months are zeroed one by one so that values from an earlier RadioButton25 run do
			' not survive.
			Wgh_mensili(1) = 0
			Wgh_mensili(2) = 0
			Wgh_mensili(3) = 0
			Wgh_mensili(4) = 0
			Wgh_mensili(5) = 0
			Wgh_mensili(6) = 0
			Wgh_mensili(7) = 0
			Wgh_mensili(8) = 0
			Wgh_mensili(9) = 0
			Wgh_mensili(10) = 0
			Wgh_mensili(11) = 0
			Wgh_mensili(12) = 0
			
			' Wgh is therefore exactly 0 for this option.
			Wgh = Wgh_mensili(1) + Wgh_mensili(2) + Wgh_mensili(3) + Wgh_mensili(4) + Wgh_mensili(5) + Wgh_mensili(6) + Wgh_mensili(7) + Wgh_mensili(8) + Wgh_mensili(9) + Wgh_mensili(10) + Wgh_mensili(11) + Wgh_mensili(12)
			
		End If
		
		
		' True is also returned when none of the five generator options is checked. In that case
		' nothing above runs and every output keeps its previous value.
		Sistema_Generazione = True
		
		
	End Function
	
End Class
