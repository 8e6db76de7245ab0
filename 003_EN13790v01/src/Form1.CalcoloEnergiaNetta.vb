' Handles a button click that runs a monthly energy balance for the selected building and shows
' the yearly results per unit of area or volume. First it refreshes the envelope data and sums the
' dispersing surfaces. Then, for each of the twelve months, it builds transmission, ventilation,
' internal-gain and solar-gain terms twice: once against the fixed value 20 with the rri table and
' once against 26 with the rra table. It combines these through gain/loss ratios and utilization
' factors into net monthly needs, and adds a hot-water figure. The method reads and writes many
' form-level fields shared with the rest of Form1, such as HtO, HtT, the Ps…tot arrays of monthly
' values, dc, dp and edificio_selezionato, so those must already be filled in. Any exception in
' the calculation lands in the single Catch, which reports the error and clears flag_Report.
Imports System.Drawing.Printing

Imports Microsoft.Office.Core
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports System.Math
Imports excel1 = Microsoft.Office.Interop.Excel
Imports MySql.Data.MySqlClient
Imports Privetro.Privetro
Imports Privetro
Imports System.Xml.XPath
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handler for Button27. Besides filling the result text boxes, it saves the building and
    ''' exposes the controls for the next step, but only when every step succeeds.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click

        ' These visibility and enabled changes run before the Try, so they stay in place even when
        ' the calculation later fails and the Catch runs.
        TextBox46.Visible = False
        TextBox24.Visible = False
        TextBox49.Visible = False 'etambc
        TextBox50.Visible = True
        TextBox462.Visible = False
        TextBox465.Visible = False

        Button18.Enabled = True
        Button20.Enabled = True
        Button19.Enabled = False
        Button17.Enabled = False
        Button2.Enabled = True
        Button7.Enabled = False
        Panel21.Visible = True

        Dim p As Integer
        ' Loading window shown while the calculation runs. It is closed both at the end of the Try
        ' and in the Catch, so it never stays open after this handler.
        Dim form_caricamento As New Form2

        Try
            ' The transparent-envelope refresh runs first, so Ht_serr and
            ' superficie_serramenti_totale are current before the average is taken.
            RefreshInvolucriTrasparenti_elimina()
            ' With no window area the average is forced to 0 instead of dividing by zero.
            If superficie_serramenti_totale = 0 Then
                Trasmittanza_media_serramenti = 0
            Else
                ' Rounds to two decimals with CInt(x * 100) / 100. For example, 37.456 / 12 =
                ' 3.1213 becomes 312.13, CInt gives 312, and the result is 3.12. CInt rounds
                ' halves to the even integer.
                Trasmittanza_media_serramenti = CInt(Ht_serr / superficie_serramenti_totale * 100) / 100
            End If
            RefreshInvolucriOpachi_elimina(mainform.AxMSFlexGrid17)
            ' The four average transmittances are displayed only after both refresh calls have
            ' run.
            TextBox189.Text = Trasmittanza_media_involucro
            TextBox190.Text = Trasmittanza_media_copertura
            TextBox191.Text = Trasmittanza_media_basamento
            TextBox192.Text = Trasmittanza_media_serramenti

            ' These accumulators are reset on every click, so repeated presses do not add to
            ' totals from an earlier run.
            Superficie_disperdente_trasparente = 0
            Superficie_disperdente_opaca_serra = 0
            Superficie_disperdente_trasparente_serra = 0

            Dim DestinazioneUso As Privetro.Privetro.DestinazioneUso
            Dim p1 As Integer
            Dim Involucri_trasparenti As Privetro.Privetro.Involucri_trasparenti
            Dim a0 As Double
            Dim tau0 As Double
            Dim v As Double
            Dim vr As Double

            Dim col_trasp As Single
            Dim col_opac As Single
            Dim col_basam As Single

            ' Walks the grid from row 1, so row 0 is never summed.
            For p1 = 1 To mainform.AxMSFlexGrid1.Rows - 1
                ' Stops at the first row whose column 1 is empty, so rows after a gap are ignored.
                If AxMSFlexGrid1.TextMatrix(p1, 1) <> "" Then    'inserita condizione per tutte formule uguali da usare per la creazione del report

                    ' An empty cell counts as 0. Non-numeric text makes CType throw, which jumps
                    ' to the Catch.
                    If AxMSFlexGrid1.TextMatrix(p1, 10) = "" Then
                        col_trasp = 0
                    Else
                        col_trasp = CType(AxMSFlexGrid1.TextMatrix(p1, 10), Single)
                    End If
                    If AxMSFlexGrid1.TextMatrix(p1, 11) = "" Then
                        col_opac = 0
                    Else
                        col_opac = CType(AxMSFlexGrid1.TextMatrix(p1, 11), Single)
                    End If
                    If AxMSFlexGrid1.TextMatrix(p1, 44) = "" Then
                        col_basam = 0
                    Else
                        col_basam = CType(AxMSFlexGrid1.TextMatrix(p1, 44), Single)
                    End If
                    ' Despite the field's name, columns 10, 11 and 44 are all added together. A
                    ' row with 5, 12 and 3 adds 20 to the total.
                    Superficie_disperdente_trasparente += col_trasp + col_opac + col_basam

                Else
                    Exit For
                End If
            Next


            ' The sunspace surfaces are counted only when CheckBox1 is ticked. Otherwise they stay
            ' at the 0 set above.
            If CheckBox1.Checked = True Then

                Superficie_disperdente_opaca_serra = edificio_selezionato.Dati_serra_solare.Sup_opaco_risc_serra + edificio_selezionato.Dati_serra_solare.SupBalcone
                Superficie_disperdente_trasparente_serra = edificio_selezionato.Dati_serra_solare.Superficie_totale1

            End If

            ' Superficie_disperdente_opaca is not computed here, so its value comes from earlier
            ' code.
            Superficie_disperdente = Superficie_disperdente_opaca + Superficie_disperdente_opaca_serra + Superficie_disperdente_trasparente + Superficie_disperdente_trasparente_serra

            ' Surface-to-volume ratio rounded to two decimals. TextBox5 must hold a number,
            ' because empty text fails the conversion and lands in the Catch. For example, 450 /
            ' 1200 = 0.375 gives 37.5, which CInt rounds to 38 (halves go to even), so the result
            ' is 0.38.
            Superficie_disp_Volume_lordo = CInt(Superficie_disperdente / TextBox5.Text * 100) / 100


            ' The loading form and wait cursor appear only after the surface sums, so earlier
            ' failures never show the form.
            form_caricamento.Show()
            Cursor.Current = Cursors.WaitCursor

            ' Indices 0, 2, 3 and 4 divide every result by the net area in TextBox1. Every other
            ' index divides by the gross volume in TextBox5.
            If ComboBox11.SelectedIndex = 0 Or ComboBox11.SelectedIndex = 2 Or ComboBox11.SelectedIndex = 3 Or ComboBox11.SelectedIndex = 4 Then
                ' Superficie_Totale is the divisor of every yearly figure below. A value of zero
                ' or an unparsable text makes those divisions fail, and control ends in the Catch.
                Superficie_Totale = TextBox1.Text
                Superficie_Volume = "Superficie netta"
                Dim_Superficie_Volume = "m2"
                Dim_Fabbisogno_Superficie_Volume = "kWh/m2"
                ' The label texts follow the same 2-or-3 choice as the unit strings, so the
                ' displayed exponents match the divisor chosen.
                Label73.Text = "2"
                Label71.Text = "2"
                Label53.Text = "2"
                Label55.Text = "2"
                Label57.Text = "2"
                Label476.Text = "2"
                Label478.Text = "2"
                Label58.Text = "2"
                Label60.Text = "2"
                Label62.Text = "2"
                Label481.Text = "2"
                Label483.Text = "2"
                Label84.Text = "2"
                Label472.Text = "2"

                Label638.Text = "2"
                Label229.Text = "2"
                Label550.Text = "2"
                Label554.Text = "2"
                Label540.Text = "2"
                Label647.Text = "2"
                Label645.Text = "2"
                Label643.Text = "2"
                Label558.Text = "2"
                Label675.Text = "2"
                Label673.Text = "2"
                Label671.Text = "2"



                Label107.Text = "2"
                Label110.Text = "2"
                Label560.Text = "2"
                Label564.Text = "2"
                Label621.Text = "2"
                Label500.Text = "2"
                Label756.Text = "2"


                Label123.Text = "2"
                Label762.Text = "2"
                Label88.Text = "2"

            Else
                ' Volume branch: the same quantities are later divided by TextBox5 instead of
                ' TextBox1.
                Superficie_Totale = TextBox5.Text
                Superficie_Volume = "Volume lordo"
                Dim_Superficie_Volume = "m3"
                Dim_Fabbisogno_Superficie_Volume = "kWh/m3"
                ' Same labels as in the area branch, set to "3" here.
                Label73.Text = "3"
                Label71.Text = "3"
                Label53.Text = "3"
                Label55.Text = "3"
                Label57.Text = "3"
                Label476.Text = "3"
                Label478.Text = "3"
                Label58.Text = "3"
                Label60.Text = "3"
                Label62.Text = "3"
                Label481.Text = "3"
                Label483.Text = "3"
                Label84.Text = "3"
                Label472.Text = "3"

                Label638.Text = "3"
                Label229.Text = "3"
                Label550.Text = "3"
                Label554.Text = "3"
                Label540.Text = "3"
                Label647.Text = "3"
                Label645.Text = "3"
                Label643.Text = "3"
                Label558.Text = "3"
                Label675.Text = "3"
                Label673.Text = "3"
                Label671.Text = "3"


                Label107.Text = "3"
                Label110.Text = "3"
                Label560.Text = "3"
                Label564.Text = "3"
                Label621.Text = "3"
                Label500.Text = "3"
                Label756.Text = "3"

                Label123.Text = "3"
                Label762.Text = "3"
                Label88.Text = "3"

            End If

            ' Copies Hts and the twelve monthly PsEs and Pss values from the sunspace data. They
            ' feed Ht, Qs and QsES further down.
            If CheckBox1.CheckState = CheckState.Checked Then
                Hts = edificio_selezionato.Dati_serra_solare.Hts
                PsEs1 = edificio_selezionato.Dati_serra_solare.PsEs1_serra
                PsEs2 = edificio_selezionato.Dati_serra_solare.PsEs2_serra
                PsEs3 = edificio_selezionato.Dati_serra_solare.PsEs3_serra
                PsEs4 = edificio_selezionato.Dati_serra_solare.PsEs4_serra
                PsEs5 = edificio_selezionato.Dati_serra_solare.PsEs5_serra
                PsEs6 = edificio_selezionato.Dati_serra_solare.PsEs6_serra
                PsEs7 = edificio_selezionato.Dati_serra_solare.PsEs7_serra
                PsEs8 = edificio_selezionato.Dati_serra_solare.PsEs8_serra
                PsEs9 = edificio_selezionato.Dati_serra_solare.PsEs9_serra
                PsEs10 = edificio_selezionato.Dati_serra_solare.PsEs10_serra
                PsEs11 = edificio_selezionato.Dati_serra_solare.PsEs11_serra
                PsEs12 = edificio_selezionato.Dati_serra_solare.PsEs12_serra
                Pss1 = edificio_selezionato.Dati_serra_solare.Pss1_serra
                Pss2 = edificio_selezionato.Dati_serra_solare.Pss2_serra
                Pss3 = edificio_selezionato.Dati_serra_solare.Pss3_serra
                Pss4 = edificio_selezionato.Dati_serra_solare.Pss4_serra
                Pss5 = edificio_selezionato.Dati_serra_solare.Pss5_serra
                Pss6 = edificio_selezionato.Dati_serra_solare.Pss6_serra
                Pss7 = edificio_selezionato.Dati_serra_solare.Pss7_serra
                Pss8 = edificio_selezionato.Dati_serra_solare.Pss8_serra
                Pss9 = edificio_selezionato.Dati_serra_solare.Pss9_serra
                Pss10 = edificio_selezionato.Dati_serra_solare.Pss10_serra
                Pss11 = edificio_selezionato.Dati_serra_solare.Pss11_serra
                Pss12 = edificio_selezionato.Dati_serra_solare.Pss12_serra
            Else
                ' With the checkbox clear, every sunspace term is zeroed. Ht then reduces to HtO +
                ' HtT, Qs uses only the Ps…totT values, and QsES is 0.
                Hts = 0
                PsEs1 = 0
                PsEs2 = 0
                PsEs3 = 0
                PsEs4 = 0
                PsEs5 = 0
                PsEs6 = 0
                PsEs7 = 0
                PsEs8 = 0
                PsEs9 = 0
                PsEs10 = 0
                PsEs11 = 0
                PsEs12 = 0
                Pss1 = 0
                Pss2 = 0
                Pss3 = 0
                Pss4 = 0
                Pss5 = 0
                Pss6 = 0
                Pss7 = 0
                Pss8 = 0
                Pss9 = 0
                Pss10 = 0
                Pss11 = 0
                Pss12 = 0
            End If
            ' Looks up the use category by id_DestUso. Its Apporti_interni and Occupazione_foc
            ' values drive the internal gains below.
            DestinazioneUso = DestUso.Trova(id_DestUso)
            ' rri and rra are monthly tables picked by the climate zone. rri multiplies every term
            ' of the 20-based balance, and rra multiplies every term of the 26-based one.
            rri = Riscaldamenti.Trova(dc.zona_climatica)
            rra = Raffrescamenti.Trova(dc.zona_climatica)
            ' Shows the degree-days for reference only; the value does not enter any formula here.
            TextBox468.Text = dc.gradi_giorno    'pari a 2404 al 04/06/09
            'aggiunta funzione che ricalcola la temperatura di calcolo del comune selezionato considerando l'altitudine
            temp_comune_Gen = dp.Z_temp_Gen - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            ' Each month repeats the January correction, subtracting the height difference times
            ' the gradient from the reference temperature. For example, a reference of 5,
            ' dc.altitudine 400, dp.altezza_slm 100 and a gradient of 0.006 give 5 − 300 × 0.006 =
            ' 3.2.
            temp_comune_Feb = dp.Z_temp_Feb - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Mar = dp.Z_temp_Mar - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Apr = dp.Z_temp_Apr - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Mag = dp.Z_temp_Mag - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Giu = dp.Z_temp_Giu - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Lug = dp.Z_temp_Lug - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Ago = dp.Z_temp_Ago - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Set = dp.Z_temp_Set - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Ott = dp.Z_temp_Ott - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Nov = dp.Z_temp_Nov - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp
            temp_comune_Dic = dp.Z_temp_Dic - (dc.altitudine - dp.altezza_slm) * dp.gradiente_temp

            ' Total transmission coefficient. Hts is 0 unless the sunspace checkbox is ticked.
            Ht = HtO + HtT + Hts

            ' Monthly transmission term: Ht × (20 − month temperature) × table value × 24 / 1000.
            ' For example, Ht 150, temperature 3.2 and a table value of 31 give 150 × 16.8 × 31 ×
            ' 24 / 1000 = 1874.88. These terms are not clipped, so a month warmer than 20 gives a
            ' negative value.
            Qt1 = Ht * (20 - temp_comune_Gen) * rri.Gennaio * 24 / 1000
            Qt2 = Ht * (20 - temp_comune_Feb) * rri.Febbraio * 24 / 1000
            Qt3 = Ht * (20 - temp_comune_Mar) * rri.Marzo * 24 / 1000
            Qt4 = Ht * (20 - temp_comune_Apr) * rri.Aprile * 24 / 1000
            Qt5 = Ht * (20 - temp_comune_Mag) * rri.Maggio * 24 / 1000
            Qt6 = Ht * (20 - temp_comune_Giu) * rri.Giugno * 24 / 1000
            Qt7 = Ht * (20 - temp_comune_Lug) * rri.Luglio * 24 / 1000
            Qt8 = Ht * (20 - temp_comune_Ago) * rri.Agosto * 24 / 1000
            Qt9 = Ht * (20 - temp_comune_Set) * rri.Settembre * 24 / 1000
            Qt10 = Ht * (20 - temp_comune_Ott) * rri.Ottobre * 24 / 1000
            Qt11 = Ht * (20 - temp_comune_Nov) * rri.Novembre * 24 / 1000
            Qt12 = Ht * (20 - temp_comune_Dic) * rri.Dicembre * 24 / 1000

            ' Yearly sum divided by the chosen area or volume, rounded to one decimal. For
            ' example, a sum of 12345 over 100 gives 1234.5, which CInt makes 1235 (halves to
            ' even), so the result is 123.5.
            Qt = CInt((Qt1 + Qt2 + Qt3 + Qt4 + Qt5 + Qt6 + Qt7 + Qt8 + Qt9 + Qt10 + Qt11 + Qt12) / Superficie_Totale * 10) / 10
            TextBox57.Text = Qt

            ' Same structure as the heating terms, but against 26 and the rra table.
            Qt1E = Ht * (26 - temp_comune_Gen) * rra.Gennaio * 24 / 1000
            Qt2E = Ht * (26 - temp_comune_Feb) * rra.Febbraio * 24 / 1000
            Qt3E = Ht * (26 - temp_comune_Mar) * rra.Marzo * 24 / 1000
            Qt4E = Ht * (26 - temp_comune_Apr) * rra.Aprile * 24 / 1000
            Qt5E = Ht * (26 - temp_comune_Mag) * rra.Maggio * 24 / 1000
            Qt6E = Ht * (26 - temp_comune_Giu) * rra.Giugno * 24 / 1000
            Qt7E = Ht * (26 - temp_comune_Lug) * rra.Luglio * 24 / 1000
            Qt8E = Ht * (26 - temp_comune_Ago) * rra.Agosto * 24 / 1000
            Qt9E = Ht * (26 - temp_comune_Set) * rra.Settembre * 24 / 1000
            Qt10E = Ht * (26 - temp_comune_Ott) * rra.Ottobre * 24 / 1000
            Qt11E = Ht * (26 - temp_comune_Nov) * rra.Novembre * 24 / 1000
            Qt12E = Ht * (26 - temp_comune_Dic) * rra.Dicembre * 24 / 1000
            ' Months warmer than 26 would produce negative values. They are clipped to 0 so they
            ' cannot reduce the yearly total.
            If Qt1E < 0 Then Qt1E = 0
            If Qt2E < 0 Then Qt2E = 0
            If Qt3E < 0 Then Qt3E = 0
            If Qt4E < 0 Then Qt4E = 0
            If Qt5E < 0 Then Qt5E = 0
            If Qt6E < 0 Then Qt6E = 0
            If Qt7E < 0 Then Qt7E = 0
            If Qt8E < 0 Then Qt8E = 0
            If Qt9E < 0 Then Qt9E = 0
            If Qt10E < 0 Then Qt10E = 0
            If Qt11E < 0 Then Qt11E = 0
            If Qt12E < 0 Then Qt12E = 0
            ' The yearly cooling transmission is reported per area or volume, with the same
            ' one-decimal rounding.
            QtE = CInt((Qt1E + Qt2E + Qt3E + Qt4E + Qt5E + Qt6E + Qt7E + Qt8E + Qt9E + Qt10E + Qt11E + Qt12E) / Superficie_Totale * 10) / 10
            TextBox66.Text = QtE

            ' TextBox170 must parse as a number, otherwise the Catch runs.
            ricambi = TextBox170.Text
            ' Ventilation coefficient: the TextBox4 value times the value from TextBox170 times
            ' 0.34. For example, 300 × 0.5 × 0.34 = 51.
            Hv = TextBox4.Text * ricambi * 0.34  'KW/m3*h
            ' Ventilation uses the same monthly pattern as transmission, with Hv in place of Ht.
            ' Qv1 is also one of the two zero tests that decide gammaH1.
            Qv1 = Hv * (20 - temp_comune_Gen) * rri.Gennaio * 24 / 1000  'kwh/mese
            Qv2 = Hv * (20 - temp_comune_Feb) * rri.Febbraio * 24 / 1000
            Qv3 = Hv * (20 - temp_comune_Mar) * rri.Marzo * 24 / 1000
            Qv4 = Hv * (20 - temp_comune_Apr) * rri.Aprile * 24 / 1000
            Qv5 = Hv * (20 - temp_comune_Mag) * rri.Maggio * 24 / 1000
            Qv6 = Hv * (20 - temp_comune_Giu) * rri.Giugno * 24 / 1000
            Qv7 = Hv * (20 - temp_comune_Lug) * rri.Luglio * 24 / 1000
            Qv8 = Hv * (20 - temp_comune_Ago) * rri.Agosto * 24 / 1000
            Qv9 = Hv * (20 - temp_comune_Set) * rri.Settembre * 24 / 1000
            Qv10 = Hv * (20 - temp_comune_Ott) * rri.Ottobre * 24 / 1000
            Qv11 = Hv * (20 - temp_comune_Nov) * rri.Novembre * 24 / 1000
            Qv12 = Hv * (20 - temp_comune_Dic) * rri.Dicembre * 24 / 1000

            ' Yearly ventilation per area or volume, rounded to one decimal.
            Qv = CInt((Qv1 + Qv2 + Qv3 + Qv4 + Qv5 + Qv6 + Qv7 + Qv8 + Qv9 + Qv10 + Qv11 + Qv12) / Superficie_Totale * 10) / 10
            TextBox58.Text = Qv

            ' Cooling-side ventilation against 26 with rra. It is clipped at zero below, just like
            ' the transmission terms.
            Qv1E = Hv * (26 - temp_comune_Gen) * rra.Gennaio * 24 / 1000  'kwh/mese
            Qv2E = Hv * (26 - temp_comune_Feb) * rra.Febbraio * 24 / 1000
            Qv3E = Hv * (26 - temp_comune_Mar) * rra.Marzo * 24 / 1000
            Qv4E = Hv * (26 - temp_comune_Apr) * rra.Aprile * 24 / 1000
            Qv5E = Hv * (26 - temp_comune_Mag) * rra.Maggio * 24 / 1000
            Qv6E = Hv * (26 - temp_comune_Giu) * rra.Giugno * 24 / 1000
            Qv7E = Hv * (26 - temp_comune_Lug) * rra.Luglio * 24 / 1000
            Qv8E = Hv * (26 - temp_comune_Ago) * rra.Agosto * 24 / 1000
            Qv9E = Hv * (26 - temp_comune_Set) * rra.Settembre * 24 / 1000
            Qv10E = Hv * (26 - temp_comune_Ott) * rra.Ottobre * 24 / 1000
            Qv11E = Hv * (26 - temp_comune_Nov) * rra.Novembre * 24 / 1000
            Qv12E = Hv * (26 - temp_comune_Dic) * rra.Dicembre * 24 / 1000
            ' The clipped values are also what the gammaC tests and QtotaleE use later.
            If Qv1E < 0 Then Qv1E = 0
            If Qv2E < 0 Then Qv2E = 0
            If Qv3E < 0 Then Qv3E = 0
            If Qv4E < 0 Then Qv4E = 0
            If Qv5E < 0 Then Qv5E = 0
            If Qv6E < 0 Then Qv6E = 0
            If Qv7E < 0 Then Qv7E = 0
            If Qv8E < 0 Then Qv8E = 0
            If Qv9E < 0 Then Qv9E = 0
            If Qv10E < 0 Then Qv10E = 0
            If Qv11E < 0 Then Qv11E = 0
            If Qv12E < 0 Then Qv12E = 0

            QvE = CInt((Qv1E + Qv2E + Qv3E + Qv4E + Qv5E + Qv6E + Qv7E + Qv8E + Qv9E + Qv10E + Qv11E + Qv12E) / Superficie_Totale * 10) / 10
            TextBox65.Text = QvE


            ' Only index 0 uses the formula built from NumericUpDown9 and NumericUpDown10. Every
            ' other index scales Apporti_interni by TextBox3.
            If ComboBox11.SelectedIndex = 0 Then
                ' A zero in NumericUpDown10 takes the branch that never divides by it.
                If NumericUpDown10.Value = 0 Then
                    ' In Qi this term is multiplied back by Occupazione_foc / 1000, so the
                    ' occupancy cancels. The contribution becomes NumericUpDown9 × 10.8 × the
                    ' month table value.
                    Pi = NumericUpDown9.Value * 10.8 / DestinazioneUso.Occupazione_foc * 1000

                Else
                    ' The first product shrinks as TextBox3 grows relative to NumericUpDown10. The
                    ' NumericUpDown9 term is then added just as in the zero case.
                    Pi = (DestinazioneUso.Apporti_interni - 0.02 * TextBox3.Text / NumericUpDown10.Value) * TextBox3.Text + NumericUpDown9.Value * 10.8 / DestinazioneUso.Occupazione_foc * 1000

                End If

            Else
                ' For example, Apporti_interni 4 and TextBox3 100 give Pi = 400.
                Pi = DestinazioneUso.Apporti_interni * TextBox3.Text
            End If
            ' Monthly internal gain: Pi × table value × Occupazione_foc / 1000. For example, 400 ×
            ' 31 × 24 / 1000 = 297.6.
            Qi1 = Pi * rri.Gennaio * DestinazioneUso.Occupazione_foc / 1000
            Qi2 = Pi * rri.Febbraio * DestinazioneUso.Occupazione_foc / 1000
            Qi3 = Pi * rri.Marzo * DestinazioneUso.Occupazione_foc / 1000
            Qi4 = Pi * rri.Aprile * DestinazioneUso.Occupazione_foc / 1000
            Qi5 = Pi * rri.Maggio * DestinazioneUso.Occupazione_foc / 1000
            Qi6 = Pi * rri.Giugno * DestinazioneUso.Occupazione_foc / 1000
            Qi7 = Pi * rri.Luglio * DestinazioneUso.Occupazione_foc / 1000
            Qi8 = Pi * rri.Agosto * DestinazioneUso.Occupazione_foc / 1000
            Qi9 = Pi * rri.Settembre * DestinazioneUso.Occupazione_foc / 1000
            Qi10 = Pi * rri.Ottobre * DestinazioneUso.Occupazione_foc / 1000
            Qi11 = Pi * rri.Novembre * DestinazioneUso.Occupazione_foc / 1000
            Qi12 = Pi * rri.Dicembre * DestinazioneUso.Occupazione_foc / 1000

            ' Yearly internal gain per area or volume, rounded to one decimal.
            Qi = CInt((Qi1 + Qi2 + Qi3 + Qi4 + Qi5 + Qi6 + Qi7 + Qi8 + Qi9 + Qi10 + Qi11 + Qi12) / Superficie_Totale * 10) / 10
            TextBox59.Text = Qi

            ' Same Pi and occupancy with the rra table. These terms are not clipped, because Pi
            ' never depends on temperature.
            Qi1E = Pi * rra.Gennaio * DestinazioneUso.Occupazione_foc / 1000
            Qi2E = Pi * rra.Febbraio * DestinazioneUso.Occupazione_foc / 1000
            Qi3E = Pi * rra.Marzo * DestinazioneUso.Occupazione_foc / 1000
            Qi4E = Pi * rra.Aprile * DestinazioneUso.Occupazione_foc / 1000
            Qi5E = Pi * rra.Maggio * DestinazioneUso.Occupazione_foc / 1000
            Qi6E = Pi * rra.Giugno * DestinazioneUso.Occupazione_foc / 1000
            Qi7E = Pi * rra.Luglio * DestinazioneUso.Occupazione_foc / 1000
            Qi8E = Pi * rra.Agosto * DestinazioneUso.Occupazione_foc / 1000
            Qi9E = Pi * rra.Settembre * DestinazioneUso.Occupazione_foc / 1000
            Qi10E = Pi * rra.Ottobre * DestinazioneUso.Occupazione_foc / 1000
            Qi11E = Pi * rra.Novembre * DestinazioneUso.Occupazione_foc / 1000
            Qi12E = Pi * rra.Dicembre * DestinazioneUso.Occupazione_foc / 1000

            QiE = CInt((Qi1E + Qi2E + Qi3E + Qi4E + Qi5E + Qi6E + Qi7E + Qi8E + Qi9E + Qi10E + Qi11E + Qi12E) / Superficie_Totale * 10) / 10
            TextBox64.Text = QiE

            ' Heating solar gain adds the sunspace value Pss to the building total Ps…totT for
            ' each month, then applies × table × 24 / 1000. Pss is 0 without a sunspace.
            Qs1 = (Pss1 + Ps1totT) * rri.Gennaio * 24 / 1000   'riportare le superfici da Superficie_Totale; Superficie_Volume 07/07/09. aggiunta componente orizzontale 13/07/09
            Qs2 = (Pss2 + Ps2totT) * rri.Febbraio * 24 / 1000
            Qs3 = (Pss3 + Ps3totT) * rri.Marzo * 24 / 1000
            Qs4 = (Pss4 + Ps4totT) * rri.Aprile * 24 / 1000
            Qs5 = (Pss5 + Ps5totT) * rri.Maggio * 24 / 1000
            Qs6 = (Pss6 + Ps6totT) * rri.Giugno * 24 / 1000
            Qs7 = (Pss7 + Ps7totT) * rri.Luglio * 24 / 1000
            Qs8 = (Pss8 + Ps8totT) * rri.Agosto * 24 / 1000
            Qs9 = (Pss9 + Ps9totT) * rri.Settembre * 24 / 1000
            Qs10 = (Pss10 + Ps10totT) * rri.Ottobre * 24 / 1000
            Qs11 = (Pss11 + Ps11totT) * rri.Novembre * 24 / 1000
            Qs12 = (Pss12 + Ps12totT) * rri.Dicembre * 24 / 1000
            ' Yearly solar gain per area or volume, rounded to one decimal.
            Qs = CInt((Qs1 + Qs2 + Qs3 + Qs4 + Qs5 + Qs6 + Qs7 + Qs8 + Qs9 + Qs10 + Qs11 + Qs12) / Superficie_Totale * 10) / 10
            TextBox60.Text = Qs

            ' The cooling solar gain uses only Ps…totTE, so the sunspace Pss values do not enter
            ' the 26-based balance.
            Qs1E = Ps1totTE * rra.Gennaio * 24 / 1000  '     riportare le superfici da Superficie_Totale; Superficie_Volume 07/07/09. aggiunta componente orizzontale 13/07/09 aggiunta componete quota parte edificio
            Qs2E = Ps2totTE * rra.Febbraio * 24 / 1000
            Qs3E = Ps3totTE * rra.Marzo * 24 / 1000
            Qs4E = Ps4totTE * rra.Aprile * 24 / 1000
            Qs5E = Ps5totTE * rra.Maggio * 24 / 1000
            Qs6E = Ps6totTE * rra.Giugno * 24 / 1000
            Qs7E = Ps7totTE * rra.Luglio * 24 / 1000
            Qs8E = Ps8totTE * rra.Agosto * 24 / 1000
            Qs9E = Ps9totTE * rra.Settembre * 24 / 1000
            Qs10E = Ps10totTE * rra.Ottobre * 24 / 1000
            Qs11E = Ps11totTE * rra.Novembre * 24 / 1000
            Qs12E = Ps12totTE * rra.Dicembre * 24 / 1000
            QsE = CInt((Qs1E + Qs2E + Qs3E + Qs4E + Qs5E + Qs6E + Qs7E + Qs8E + Qs9E + Qs10E + Qs11E + Qs12E) / Superficie_Totale * 10) / 10
            TextBox63.Text = QsE


            ' The Qs…EO terms are never displayed. They are only subtracted from the losses inside
            ' QtotaleE.
            Qs1EO = Ps1totO * rra.Gennaio * 24 / 1000  '     riportare le superfici da Superficie_Totale; Superficie_Volume 07/07/09.
            Qs2EO = Ps2totO * rra.Febbraio * 24 / 1000
            Qs3EO = Ps3totO * rra.Marzo * 24 / 1000
            Qs4EO = Ps4totO * rra.Aprile * 24 / 1000
            Qs5EO = Ps5totO * rra.Maggio * 24 / 1000
            Qs6EO = Ps6totO * rra.Giugno * 24 / 1000
            Qs7EO = Ps7totO * rra.Luglio * 24 / 1000
            Qs8EO = Ps8totO * rra.Agosto * 24 / 1000
            Qs9EO = Ps9totO * rra.Settembre * 24 / 1000
            Qs10EO = Ps10totO * rra.Ottobre * 24 / 1000
            Qs11EO = Ps11totO * rra.Novembre * 24 / 1000
            Qs12EO = Ps12totO * rra.Dicembre * 24 / 1000
            ' QsEO is computed with the same one-decimal rounding, but it is not shown in any text
            ' box.
            QsEO = CInt((Qs1EO + Qs2EO + Qs3EO + Qs4EO + Qs5EO + Qs6EO + Qs7EO + Qs8EO + Qs9EO + Qs10EO + Qs11EO + Qs12EO) / Superficie_Totale * 10) / 10

            ' Sunspace terms on the heating side, zero without a sunspace. They are subtracted
            ' directly from the monthly heating need, outside the utilization factor.
            Qs1ES = PsEs1 * rri.Gennaio * 24 / 1000
            Qs2ES = PsEs2 * rri.Febbraio * 24 / 1000
            Qs3ES = PsEs3 * rri.Marzo * 24 / 1000
            Qs4ES = PsEs4 * rri.Aprile * 24 / 1000
            Qs5ES = PsEs5 * rri.Maggio * 24 / 1000
            Qs6ES = PsEs6 * rri.Giugno * 24 / 1000
            Qs7ES = PsEs7 * rri.Luglio * 24 / 1000
            Qs8ES = PsEs8 * rri.Agosto * 24 / 1000
            Qs9ES = PsEs9 * rri.Settembre * 24 / 1000
            Qs10ES = PsEs10 * rri.Ottobre * 24 / 1000
            Qs11ES = PsEs11 * rri.Novembre * 24 / 1000
            Qs12ES = PsEs12 * rri.Dicembre * 24 / 1000
            ' QsES is computed with the same rounding, but it is not shown in any text box.
            QsES = CInt((Qs1ES + Qs2ES + Qs3ES + Qs4ES + Qs5ES + Qs6ES + Qs7ES + Qs8ES + Qs9ES + Qs10ES + Qs11ES + Qs12ES) / Superficie_Totale * 10) / 10

            ' Cm is multiplied by the TextBox5 volume inside tauH and tauC below.
            Cm = CapacitàTh.Valore

            ' Heating gain/loss ratio for the month. It is forced to 0 when there is no solar gain
            ' or no ventilation loss, which also avoids one case of dividing by zero.
            If Qs1 = 0 Or Qv1 = 0 Then
                gammaH1 = 0
            Else
                ' For example, gains Qs 300 and Qi 200 against losses Qt 800 and Qv 200 give
                ' gammaH1 = 500 / 1000 = 0.5.
                gammaH1 = (Qs1 + Qi1) / (Qt1 + Qv1)
            End If
            If Qs2 = 0 Or Qv2 = 0 Then
                gammaH2 = 0
            Else
                gammaH2 = (Qs2 + Qi2) / (Qt2 + Qv2)
            End If
            If Qs3 = 0 Or Qv3 = 0 Then
                gammaH3 = 0
            Else
                gammaH3 = (Qs3 + Qi3) / (Qt3 + Qv3)
            End If
            If Qs4 = 0 Or Qv4 = 0 Then
                gammaH4 = 0
            Else
                gammaH4 = (Qs4 + Qi4) / (Qt4 + Qv4)
            End If
            If Qs5 = 0 Or Qv5 = 0 Then
                gammaH5 = 0
            Else
                gammaH5 = (Qs5 + Qi5) / (Qt5 + Qv5)
            End If
            If Qs6 = 0 Or Qv6 = 0 Then
                gammaH6 = 0
            Else
                gammaH6 = (Qs6 + Qi6) / (Qt6 + Qv6)
            End If
            If Qs7 = 0 Or Qv7 = 0 Then
                gammaH7 = 0
            Else
                gammaH7 = (Qs7 + Qi7) / (Qt7 + Qv7)
            End If
            If Qs8 = 0 Or Qv8 = 0 Then
                gammaH8 = 0
            Else
                gammaH8 = (Qs8 + Qi8) / (Qt8 + Qv8)
            End If
            If Qs9 = 0 Or Qv9 = 0 Then
                gammaH9 = 0
            Else
                gammaH9 = (Qs9 + Qi9) / (Qt9 + Qv9)
            End If
            If Qs10 = 0 Or Qv10 = 0 Then
                gammaH10 = 0
            Else
                gammaH10 = (Qs10 + Qi10) / (Qt10 + Qv10)
            End If
            If Qs11 = 0 Or Qv11 = 0 Then
                gammaH11 = 0
            Else
                gammaH11 = (Qs11 + Qi11) / (Qt11 + Qv11)
            End If
            If Qs12 = 0 Or Qv12 = 0 Then
                gammaH12 = 0
            Else
                gammaH12 = (Qs12 + Qi12) / (Qt12 + Qv12)
            End If

            ' a0 and tau0 are fixed here and are not read from the building data.
            a0 = 1
            tau0 = 15
            'calcolo trasfenza termica piano tauH  'trasmittanza termica periodica   13/10/08
            tauH = (Cm * TextBox5.Text) / (Ht + Hv)  'kws/kw

            ' For example, tauH = 30 gives v = 1 + 30 / 15 = 3.
            v = a0 + tauH / tau0  'PRIVETRO 22/10/08
            ' The general formula is 0/0 at a ratio of 1, so v / (v + 1) is used there instead.
            ' For example, v = 3 and gammaH 0.5 give (1 − 0.125) / (1 − 0.0625) = 0.933. A ratio
            ' of 0 gives 1 / 1 = 1.
            If gammaH1 = 1 Then eta_inv1 = v / (v + 1) Else eta_inv1 = (1 - gammaH1 ^ v) / (1 - gammaH1 ^ (v + 1))
            If gammaH2 = 1 Then eta_inv2 = v / (v + 1) Else eta_inv2 = (1 - gammaH2 ^ v) / (1 - gammaH2 ^ (v + 1))
            If gammaH3 = 1 Then eta_inv3 = v / (v + 1) Else eta_inv3 = (1 - gammaH ^ v) / (1 - gammaH ^ (v + 1))
            If gammaH3 = 1 Then eta_inv3 = v / (v + 1) Else eta_inv3 = (1 - gammaH3 ^ v) / (1 - gammaH3 ^ (v + 1))
            If gammaH4 = 1 Then eta_inv4 = v / (v + 1) Else eta_inv4 = (1 - gammaH4 ^ v) / (1 - gammaH4 ^ (v + 1))
            If gammaH5 = 1 Then eta_inv5 = v / (v + 1) Else eta_inv5 = (1 - gammaH5 ^ v) / (1 - gammaH5 ^ (v + 1))
            If gammaH6 = 1 Then eta_inv6 = v / (v + 1) Else eta_inv6 = (1 - gammaH6 ^ v) / (1 - gammaH6 ^ (v + 1))
            If gammaH7 = 1 Then eta_inv7 = v / (v + 1) Else eta_inv7 = (1 - gammaH7 ^ v) / (1 - gammaH7 ^ (v + 1))
            If gammaH8 = 1 Then eta_inv8 = v / (v + 1) Else eta_inv8 = (1 - gammaH8 ^ v) / (1 - gammaH8 ^ (v + 1))
            If gammaH9 = 1 Then eta_inv9 = v / (v + 1) Else eta_inv9 = (1 - gammaH9 ^ v) / (1 - gammaH9 ^ (v + 1))
            If gammaH10 = 1 Then eta_inv10 = v / (v + 1) Else eta_inv10 = (1 - gammaH10 ^ v) / (1 - gammaH10 ^ (v + 1))
            If gammaH11 = 1 Then eta_inv11 = v / (v + 1) Else eta_inv11 = (1 - gammaH11 ^ v) / (1 - gammaH11 ^ (v + 1))
            If gammaH12 = 1 Then eta_inv12 = v / (v + 1) Else eta_inv12 = (1 - gammaH12 ^ v) / (1 - gammaH12 ^ (v + 1))
            ' Monthly heating need: losses minus the sunspace term, minus the utilization factor
            ' times the gains, rounded to one decimal. For example, 1000 − 0 − 0.933 × 500 =
            ' 533.5. This value is not clipped at zero.
            Qtotale1 = CInt((Qt1 + Qv1 - Qs1ES - eta_inv1 * (Qi1 + Qs1)) * 10) / 10
            Qtotale2 = CInt((Qt2 + Qv2 - Qs2ES - eta_inv2 * (Qi2 + Qs2)) * 10) / 10
            Qtotale3 = CInt((Qt3 + Qv3 - Qs3ES - eta_inv3 * (Qi3 + Qs3)) * 10) / 10
            Qtotale4 = CInt((Qt4 + Qv4 - Qs4ES - eta_inv4 * (Qi4 + Qs4)) * 10) / 10
            Qtotale5 = CInt((Qt5 + Qv5 - Qs5ES - eta_inv5 * (Qi5 + Qs5)) * 10) / 10
            Qtotale6 = CInt((Qt6 + Qv6 - Qs6ES - eta_inv6 * (Qi6 + Qs6)) * 10) / 10
            Qtotale7 = CInt((Qt7 + Qv7 - Qs7ES - eta_inv7 * (Qi7 + Qs7)) * 10) / 10
            Qtotale8 = CInt((Qt8 + Qv8 - Qs8ES - eta_inv8 * (Qi8 + Qs8)) * 10) / 10
            Qtotale9 = CInt((Qt9 + Qv9 - Qs9ES - eta_inv9 * (Qi9 + Qs9)) * 10) / 10
            Qtotale10 = CInt((Qt10 + Qv10 - Qs10ES - eta_inv10 * (Qi10 + Qs10)) * 10) / 10
            Qtotale11 = CInt((Qt11 + Qv11 - Qs11ES - eta_inv11 * (Qi11 + Qs11)) * 10) / 10
            Qtotale12 = CInt((Qt12 + Qv12 - Qs12ES - eta_inv12 * (Qi12 + Qs12)) * 10) / 10
            ' Sums the rounded monthly needs, then divides by the area or volume and rounds again
            ' to one decimal.
            Qtotale = CInt((Qtotale1 + Qtotale2 + Qtotale3 + Qtotale4 + Qtotale5 + Qtotale6 + Qtotale7 + Qtotale8 + Qtotale9 + Qtotale10 + Qtotale11 + Qtotale12) / Superficie_Totale * 10) / 10
            TextBox61.Text = Qtotale

            ' Cooling gain/loss ratio, built from the clipped 26-based terms. As on the heating
            ' side, it is 0 when Qs…E or Qv…E is zero.
            If Qs1E = 0 Or Qv1E = 0 Then
                gammaC1 = 0
            Else
                gammaC1 = (Qs1E + Qi1E) / (Qt1E + Qv1E)
            End If
            If Qs2E = 0 Or Qv2E = 0 Then
                gammaC2 = 0
            Else
                gammaC2 = (Qs2E + Qi2E) / (Qt2E + Qv2E)
            End If
            If Qs3E = 0 Or Qv3E = 0 Then
                gammaC3 = 0
            Else
                gammaC3 = (Qs3E + Qi3E) / (Qt3E + Qv3E)
            End If
            If Qs4E = 0 Or Qv4E = 0 Then
                gammaC4 = 0
            Else
                gammaC4 = (Qs4E + Qi4E) / (Qt4E + Qv4E)
            End If
            If Qs5E = 0 Or Qv5E = 0 Then
                gammaC5 = 0
            Else
                gammaC5 = (Qs5E + Qi5E) / (Qt5E + Qv5E)
            End If
            If Qs6E = 0 Or Qv6E = 0 Then
                gammaC6 = 0
            Else
                gammaC6 = (Qs6E + Qi6E) / (Qt6E + Qv6E)
            End If
            If Qs7E = 0 Or Qv7E = 0 Then
                gammaC7 = 0
            Else
                gammaC7 = (Qs7E + Qi7E) / (Qt7E + Qv7E)
            End If
            If Qs8E = 0 Or Qv8E = 0 Then
                gammaC8 = 0
            Else
                gammaC8 = (Qs8E + Qi8E) / (Qt8E + Qv8E)
            End If
            If Qs9E = 0 Or Qv9E = 0 Then
                gammaC9 = 0
            Else
                gammaC9 = (Qs9E + Qi9E) / (Qt9E + Qv9E)
            End If
            If Qs10E = 0 Or Qv10E = 0 Then
                gammaC10 = 0
            Else
                gammaC10 = (Qs10E + Qi10E) / (Qt10E + Qv10E)
            End If
            If Qs11E = 0 Or Qv11E = 0 Then
                gammaC11 = 0
            Else
                gammaC11 = (Qs11E + Qi11E) / (Qt11E + Qv11E)
            End If
            If Qs12E = 0 Or Qv12E = 0 Then
                gammaC12 = 0
            Else
                gammaC12 = (Qs12E + Qi12E) / (Qt12E + Qv12E)
            End If

            ' a0 and tau0 are reset to the same constants used for heating.
            a0 = 1
            tau0 = 15
            'calcolo trasfenza termica piano tauC 'trasmittanza termica periodica   13/10/08
            tauC = (Cm * TextBox5.Text) / (Ht + Hv)  'kws/kw
            ' tauC uses the same expression as tauH, so vr always equals v.
            vr = a0 + tauC / tau0
            ' A ratio of 0 gets an explicit 0, because 0 raised to a negative power would be
            ' infinite. For example, gammaC 2 with vr 3 gives (1 − 2^−3) / (1 − 2^−4) = 0.875 /
            ' 0.9375 = 0.933.
            If gammaC1 = 1 Then eta_est1 = vr / (vr + 1) Else If gammaC1 = 0 Then eta_est1 = 0 Else eta_est1 = (1 - gammaC1 ^ (-vr)) / (1 - gammaC1 ^ (-(vr + 1)))
            If gammaC2 = 1 Then eta_est2 = vr / (vr + 1) Else If gammaC2 = 0 Then eta_est2 = 0 Else eta_est2 = (1 - gammaC2 ^ (-vr)) / (1 - gammaC2 ^ (-(vr + 1)))
            If gammaC3 = 1 Then eta_est3 = vr / (vr + 1) Else If gammaC3 = 0 Then eta_est3 = 0 Else eta_est3 = (1 - gammaC3 ^ (-vr)) / (1 - gammaC3 ^ (-(vr + 1)))
            If gammaC4 = 1 Then eta_est4 = vr / (vr + 1) Else If gammaC4 = 0 Then eta_est4 = 0 Else eta_est4 = (1 - gammaC4 ^ (-vr)) / (1 - gammaC4 ^ (-(vr + 1)))
            If gammaC5 = 1 Then eta_est5 = vr / (vr + 1) Else If gammaC5 = 0 Then eta_est5 = 0 Else eta_est5 = (1 - gammaC5 ^ (-vr)) / (1 - gammaC5 ^ (-(vr + 1)))
            If gammaC6 = 1 Then eta_est6 = vr / (vr + 1) Else If gammaC6 = 0 Then eta_est6 = 0 Else eta_est6 = (1 - gammaC6 ^ (-vr)) / (1 - gammaC6 ^ (-(vr + 1)))
            If gammaC7 = 1 Then eta_est7 = vr / (vr + 1) Else If gammaC7 = 0 Then eta_est7 = 0 Else eta_est7 = (1 - gammaC7 ^ (-vr)) / (1 - gammaC7 ^ (-(vr + 1)))
            If gammaC8 = 1 Then eta_est8 = vr / (vr + 1) Else If gammaC8 = 0 Then eta_est8 = 0 Else eta_est8 = (1 - gammaC8 ^ (-vr)) / (1 - gammaC8 ^ (-(vr + 1)))
            If gammaC9 = 1 Then eta_est9 = vr / (vr + 1) Else If gammaC9 = 0 Then eta_est9 = 0 Else eta_est9 = (1 - gammaC9 ^ (-vr)) / (1 - gammaC9 ^ (-(vr + 1)))
            If gammaC10 = 1 Then eta_est10 = vr / (vr + 1) Else If gammaC10 = 0 Then eta_est10 = 0 Else eta_est10 = (1 - gammaC10 ^ (-vr)) / (1 - gammaC10 ^ (-(vr + 1)))
            If gammaC11 = 1 Then eta_est11 = vr / (vr + 1) Else If gammaC11 = 0 Then eta_est11 = 0 Else eta_est11 = (1 - gammaC11 ^ (-vr)) / (1 - gammaC11 ^ (-(vr + 1)))
            If gammaC12 = 1 Then eta_est12 = vr / (vr + 1) Else If gammaC12 = 0 Then eta_est12 = 0 Else eta_est12 = (1 - gammaC12 ^ (-vr)) / (1 - gammaC12 ^ (-(vr + 1)))


            ' Monthly cooling need: gains minus the utilization factor times the losses net of
            ' Qs…EO, rounded to one decimal. For example, gains 900, eta 0.933 and net losses 400
            ' give 900 − 373.2 = 526.8.
            QtotaleE1 = CInt((Qi1E + Qs1E - eta_est1 * ((Qt1E + Qv1E) - Qs1EO)) * 10) / 10
            QtotaleE2 = CInt((Qi2E + Qs2E - eta_est2 * ((Qt2E + Qv2E) - Qs2EO)) * 10) / 10
            QtotaleE3 = CInt((Qi3E + Qs3E - eta_est3 * ((Qt3E + Qv3E) - Qs3EO)) * 10) / 10
            QtotaleE4 = CInt((Qi4E + Qs4E - eta_est4 * ((Qt4E + Qv4E) - Qs4EO)) * 10) / 10
            QtotaleE5 = CInt((Qi5E + Qs5E - eta_est5 * ((Qt5E + Qv5E) - Qs5EO)) * 10) / 10
            QtotaleE6 = CInt((Qi6E + Qs6E - eta_est6 * ((Qt6E + Qv6E) - Qs6EO)) * 10) / 10
            QtotaleE7 = CInt((Qi7E + Qs7E - eta_est7 * ((Qt7E + Qv7E) - Qs7EO)) * 10) / 10
            QtotaleE8 = CInt((Qi8E + Qs8E - eta_est8 * ((Qt8E + Qv8E) - Qs8EO)) * 10) / 10
            QtotaleE9 = CInt((Qi9E + Qs9E - eta_est9 * ((Qt9E + Qv9E) - Qs9EO)) * 10) / 10
            QtotaleE10 = CInt((Qi10E + Qs10E - eta_est10 * ((Qt10E + Qv10E) - Qs10EO)) * 10) / 10
            QtotaleE11 = CInt((Qi11E + Qs11E - eta_est11 * ((Qt11E + Qv11E) - Qs11EO)) * 10) / 10
            QtotaleE12 = CInt((Qi12E + Qs12E - eta_est12 * ((Qt12E + Qv12E) - Qs12EO)) * 10) / 10

            ' A month where the weighted losses exceed the gains gives a negative need. It is set
            ' to 0 so it cannot offset other months.
            If QtotaleE1 < 0 Then QtotaleE1 = 0
            If QtotaleE2 < 0 Then QtotaleE2 = 0
            If QtotaleE3 < 0 Then QtotaleE3 = 0
            If QtotaleE4 < 0 Then QtotaleE4 = 0
            If QtotaleE5 < 0 Then QtotaleE5 = 0
            If QtotaleE6 < 0 Then QtotaleE6 = 0
            If QtotaleE7 < 0 Then QtotaleE7 = 0
            If QtotaleE8 < 0 Then QtotaleE8 = 0
            If QtotaleE9 < 0 Then QtotaleE9 = 0
            If QtotaleE10 < 0 Then QtotaleE10 = 0
            If QtotaleE11 < 0 Then QtotaleE11 = 0
            If QtotaleE12 < 0 Then QtotaleE12 = 0

            ' Yearly cooling need per area or volume. Because the monthly values are already
            ' clipped, the extra check below only matters for a negative divisor.
            QtotaleE = CInt((QtotaleE1 + QtotaleE2 + QtotaleE3 + QtotaleE4 + QtotaleE5 + QtotaleE6 + QtotaleE7 + QtotaleE8 + QtotaleE9 + QtotaleE10 + QtotaleE11 + QtotaleE12) / Superficie_Totale * 10) / 10
            If QtotaleE < 0 Then QtotaleE = 0
            TextBox62.Text = QtotaleE

            ' This test compares the combo text, not the index used for the area/volume choice
            ' above.
            If ComboBox11.Text = "Edifici residenziali" Then
                ' Residential hot water: Q1W × 365 × fcorrezione / 1000 per area or volume. For
                ' example, 2000 × 365 × 1 / 1000 = 730 over 100 gives 7.3.
                QW = CInt(Q1W * 365 * fcorrezione / 1000 / Superficie_Totale * 10) / 10
            Else
                'se edificio non è residenziale aggiungere potenza AcquaCalda adottata in dbaccess ( * TextBox1.Text)
                QW = CInt(Q1W * 365 * TextBox1.Text * fcorrezione / 1000 / Superficie_Totale * 10) / 10
            End If
            ' Shows the hot-water figure computed by either branch above.
            TextBox70.Text = QW

            ' TextBox72 is always reset to 0 here.
            TextBox72.Text = 0

            ' Stores the checkbox state on the building, so the save below records whether a
            ' sunspace was used.
            edificio_selezionato.SerraSolare = CheckBox1.Checked
            Involucri_trasparenti = edificio_selezionato.Involucri_trasparenti  'aggiorna edificio_selezionato
            ' The building is saved only after every calculation has succeeded. A failure earlier
            ' skips the save.
            db.SalvaEdificio(edificio_selezionato)
            ' The transparent-envelope grid and its headers are rebuilt after the save, so they
            ' reflect the stored building.
            RefreshInvolucriTrasparenti()
            IntestaInvolucriTrasparenti()
            Button174.Visible = True
            Label599.Visible = True
            ' Closes the loading form before the controls for the next step are shown.
            form_caricamento.Close()
            Button1.Visible = True
            Label114.Visible = True
            Label114.Text = "Premere il pulsante per passare a Energia Primaria"
            ' flag_Report becomes True only on this success path. The Catch clears it.
            flag_Report = True
        Catch
            ' Every exception in the Try gets the same generic message, so the failing input is
            ' not named.
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
            form_caricamento.Close()
            ' Clears the flag so a failed run is not treated as having results.
            flag_Report = False
        End Try


    End Sub

End Class
