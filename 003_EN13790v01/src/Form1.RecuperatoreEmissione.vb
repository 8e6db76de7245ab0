' Collects the heated-zone data of the selected building, validates it and saves it, and computes
' part of the monthly heating balance from form-level fields. Button15 checks the inputs, derives
' the correction factor and plant hours, copies the controls into the heated-zone object and saves
' the building before moving the form to the next panel. ComboBox49 turns the generator's nominal
' power and age class into a coefficient rounded to one decimal. Sistema_Recuperatore subtracts
' the heat recovered from ventilation to fill the monthly needs Qnh_r and their total Qnh.
' Sistema_Emissione reads those values to compute emission losses and auxiliary electricity, so it
' must run after Sistema_Recuperatore.
Imports System.Math
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Excel
Imports Privetro.Privetro

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the occupancy field from the usage category found by id_DestUso. Any failure in the
    ''' lookup or the assignment is caught and shown as a generic error, and TextBox172 is left
    ''' unchanged.
    ''' </summary>
    Private Sub Button185_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button185.Click
        Try
            Dim d As DestinazioneUso
            d = DestUso.Trova(id_DestUso)
            TextBox172.Text = d.Affollamento_ns
        Catch
            MsgBox("Impossibile calcolare il tipo di fruizione degli ambienti, assicurarsi di aver inserito tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

    ''' <summary>
    ''' Validates the heated-zone inputs, stores them in the building's first heated zone and saves
    ''' the building. An early exit before f2.Show leaves f2 hidden, and every exit after it closes
    ''' f2, including the Catch.
    ''' </summary>
    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button15.Click
        ' f2 is created before the Try so that the Catch can close it whichever step fails.
        Dim f2 As New Form2
        Try
            'Controllo inserimento dei valori:
            'tipo di edificio
            If ComboBox11.Text = "" Or TextBox1.Text = "" Or TextBox1.Text = "0" Or _
                TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox4.Text = "0" Or _
                TextBox5.Text = "" Or TextBox5.Text = "0" Or ComboBox14.Text = "" Then
                ' Zero is rejected along with blank for the net area and both volumes. Gross area
                ' TextBox3 may be zero, which later skips the per-apartment check.
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If
            'numero servizi
            If ComboBox11.Text = "Edifici residenziali" Then
                ' Only residential buildings need the number-of-services choice, because only they
                ' use it to override the correction factor below.
                If ComboBox51.Text = "" Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
            End If
            'fonti rinnovabili
            If TextBox171.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If
            'quota fabbisogno fonti rinnovabili
            If TextBox172.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If
            'efficienza recuperatore
            If TextBox170.Enabled Then
                If TextBox170.Text = "" Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                ElseIf TextBox170.Text = 0 Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
            End If
            ' f2 is shown only after every field check passes, and the wait cursor covers the save
            ' that follows.
            f2.Show()
            Cursor.Current = Cursors.WaitCursor
            'controllo la media delle superfici lorde degli appartamenti per gli edifici residenziali
            If ComboBox11.Text = "Edifici residenziali" Then
                If TextBox3.Text > 0 Then
                    ' A zero apartment count would make the division below fail, so it is rejected
                    ' with the same message as an oversized average.
                    If NumericUpDown10.Value = 0 Then
                        MsgBox("La media delle superfici lorde è superiore a 200 m2. Impossibile procedere!", MsgBoxStyle.Critical, "PRIVETRO")
                        f2.Close()
                        Exit Sub
                    End If
                    ' The average gross area per apartment must not exceed 200 m2. For example,
                    ' 900 m2 over 5 apartments gives 180 and passes, while over 4 apartments it
                    ' gives 225 and stops.
                    If (TextBox3.Text / NumericUpDown10.Value) > 200 Then
                        MsgBox("La media delle superfici lorde è superiore a 200 m2. Impossibile procedere!", MsgBoxStyle.Critical, "PRIVETRO")
                        f2.Close()
                        Exit Sub
                    End If
                End If
            End If
            Dim DestUsoTemp As DestinazioneUso
            DestUsoTemp = DestUso.Trova(id_DestUso)
            Affollamento = TextBox172.Text
            ' The occupancy is scaled by the usage type's daily hours over 24. For example,
            ' occupancy 0.5 with 12 hours gives 0.5 * 12 / 24 = 0.25.
            fcorrezione = Affollamento * DestUsoTemp.Occupazione_foc / 24
            Ore_impianto = DestUsoTemp.Occupazione_foc
            ' Residential buildings replace that factor with 1, 4/3 or 5/3 according to the number
            ' of services, and use a fixed 14 plant hours. If the services text matches none of
            ' the three cases, the factor computed above stays.
            If ComboBox11.Text = "Edifici residenziali" Then
                If ComboBox51.Text = "1" Then
                    fcorrezione = 1
                ElseIf ComboBox51.Text = "2" Then
                    fcorrezione = 4 / 3
                ElseIf ComboBox51.Text = "3 o più" Then
                    fcorrezione = 5 / 3
                End If
                Ore_impianto = 14
            End If
            Q1W = TextBox171.Text
            'aggiornamento geometria nell'archivio
            If ar Is Nothing Then
                ar = New Ambiente_riscaldato
                edificio_selezionato.Ambienti_riscaldati.Aggiungi(ar)
            Else
                ar = edificio_selezionato.Ambienti_riscaldati.TrovaIndice(0)
            End If
            ar.CapacitaTermica = CapacitàTh
            ' Blank boxes become 0 so that the CDbl conversions below do not fail on empty text.
            ' After the checks above, only TextBox170 can still be blank here, and only when it is
            ' disabled.
            If TextBox1.Text = "" Then TextBox1.Text = 0
            If TextBox3.Text = "" Then TextBox3.Text = 0
            If TextBox4.Text = "" Then TextBox4.Text = 0
            If TextBox5.Text = "" Then TextBox5.Text = 0
            If TextBox170.Text = "" Then TextBox170.Text = 0
            If TextBox171.Text = "" Then TextBox171.Text = 0
            If TextBox172.Text = "" Then TextBox172.Text = 0
            ar.SuperficieNetta = CDbl(TextBox1.Text)
            ar.SuperficieLorda = CDbl(TextBox3.Text)
            ar.VolumeNetto = CDbl(TextBox4.Text)
            ar.VolumeLordo = CDbl(TextBox5.Text)
            ' The list position is stored as a count starting from 1. With no selection,
            ' SelectedIndex is -1 and 0 is stored.
            ar.NumeroServizi = ComboBox51.SelectedIndex + 1
            ar.Ricambi = CDbl(TextBox170.Text)
            ar.Ventilazione_meccanica = CheckBox2.Checked
            ar.Ns = CDbl(TextBox172.Text)
            ar.Q1w = CDbl(TextBox171.Text)
            ar.N_Appartamenti_sup200 = NumericUpDown9.Value
            ar.N_Appartamenti_inf200 = NumericUpDown10.Value
            ar.n_appartamenti50 = NumericUpDown46.Value
            ar.n_appartamenti120 = NumericUpDown45.Value
            ar.n_appartamenti200 = NumericUpDown47.Value
            ar.n_appartamenti_over200 = NumericUpDown48.Value
            ar.su50 = TextBox184.Text
            ar.su120 = TextBox185.Text
            ar.su200 = TextBox187.Text
            ar.su_over200 = TextBox188.Text
            ' The usage category fetched above is attached to the building so that it is saved
            ' together with the zone data.
            edificio_selezionato.DestinazioneUso = DestUsoTemp

            ' Saving happens before the panels change. If the save fails, the Catch runs and the
            ' form stays on the current step.
            db.SalvaEdificio(edificio_selezionato)

            ' Redraws the opaque envelope grid, then switches the visible panels and enabled
            ' buttons to the next data-entry step.
            RefreshInvolucriOpachi(AxMSFlexGrid17)
            IntestaInvolucriOpachi()
            Me.TextBox46.Visible = False
            Me.TextBox24.Visible = False
            Me.TextBox49.Visible = False
            Me.TextBox50.Visible = False
            Me.TextBox462.Visible = True
            Me.TextBox465.Visible = False
            Me.Button22.Enabled = True
            Me.Button21.Enabled = False
            Me.Button24.Enabled = False
            Me.Button25.Enabled = False
            Me.Button40.Enabled = False
            Me.Panel19.Visible = False
            Me.Panel18.Visible = False
            Me.Panel16.Visible = False
            Me.Panel38.Visible = True
            Me.Panel40.Visible = False
            Me.Refresh()
            f2.Close()
        Catch
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
            f2.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Derives a coefficient from the generator's nominal combustion power in TextBox433 and its
    ''' age class, and writes it to TextBox34 rounded to one decimal.
    ''' </summary>
    Private Sub ComboBox49_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox49.SelectedIndexChanged
        TextBox34.Text = ""
        ' Without a usable power the selection is undone. Setting SelectedIndex to -1 raises this
        ' event again, and the SelectedIndex >= 0 guard makes that second pass exit quietly
        ' instead of warning twice.
        If TextBox433.Text = "" Then
            If ComboBox49.SelectedIndex >= 0 Then
                MsgBox("Potenza termica nominale al focolare del generatore non definita!", MsgBoxStyle.Exclamation, "PRIVETRO")
                ComboBox49.SelectedIndex = -1
            End If
            Exit Sub
        End If
        ' A power of zero is handled like a blank one, since Log10 of 0 is not a finite number.
        If TextBox433.Text = 0 Then
            If ComboBox49.SelectedIndex >= 0 Then
                MsgBox("Potenza termica nominale al focolare del generatore non definita!", MsgBoxStyle.Exclamation, "PRIVETRO")
                ComboBox49.SelectedIndex = -1
            End If
            Exit Sub
        End If
        ' Each age class uses its own linear law in Log10 of the power, and the result is scaled
        ' by 10, rounded by CInt and divided by 10. With a power of 100, the three classes give
        ' 0.84, 3.38 and 5.07, which become 0.8, 3.4 and 5.1. Text matching no class leaves
        ' TextBox34 empty.
        If ComboBox49.Text = "fino a 5 anni" Then
            TextBox34.Text = CInt((1.72 - 0.44 * Log10(TextBox433.Text)) * 10) / 10
        ElseIf ComboBox49.Text = "da 6 a 11 anni" Then
            TextBox34.Text = CInt((6.9 - 1.76 * Log10(TextBox433.Text)) * 10) / 10
        ElseIf ComboBox49.Text = "superiore a 12 anni" Then
            TextBox34.Text = CInt((10.35 - 2.64 * Log10(TextBox433.Text)) * 10) / 10
        End If
    End Sub

    ''' <summary>
    ''' Reduces each month's heating need by the heat recovered from ventilation and computes the
    ''' recuperator's electricity use. It returns False without changing any value when an
    ''' efficiency is given but the unit's electrical power is zero.
    ''' </summary>
    Public Function Sistema_Recuperatore() As Boolean
        If TextBox18.Text <> 0 Then
            If TextBox180.Text = 0 Then
                MsgBox("Inserire la potenza elettrica del recuperatore di calore!", MsgBoxStyle.Critical, "PRIVETRO")
                Return False
            End If
        End If
        ETArcv = TextBox18.Text
        ' Rrcv is the yearly recovered heat: the total ventilation loss Qv times the recovery
        ' efficiency.
        Rrcv = Qv * ETArcv
        'Le ore di funzionamento saranno considerate costanti per ogni mese
        t_r(1) = TextBox181.Text
        t_r(2) = TextBox181.Text
        t_r(3) = TextBox181.Text
        t_r(4) = TextBox181.Text
        t_r(5) = TextBox181.Text
        t_r(6) = TextBox181.Text
        t_r(7) = TextBox181.Text
        t_r(8) = TextBox181.Text
        t_r(9) = TextBox181.Text
        t_r(10) = TextBox181.Text
        t_r(11) = TextBox181.Text
        t_r(12) = TextBox181.Text

        ' Each month's electricity is the electrical power in TextBox180 times the daily hours
        ' times that month's factor from rri. Wrh then adds up the twelve months.
        Wrh_mensile(1) = TextBox180.Text * t_r(1) * rri.Gennaio
        Wrh_mensile(2) = TextBox180.Text * t_r(2) * rri.Febbraio
        Wrh_mensile(3) = TextBox180.Text * t_r(3) * rri.Marzo
        Wrh_mensile(4) = TextBox180.Text * t_r(4) * rri.Aprile
        Wrh_mensile(5) = TextBox180.Text * t_r(5) * rri.Maggio
        Wrh_mensile(6) = TextBox180.Text * t_r(6) * rri.Giugno
        Wrh_mensile(7) = TextBox180.Text * t_r(7) * rri.Luglio
        Wrh_mensile(8) = TextBox180.Text * t_r(8) * rri.Agosto
        Wrh_mensile(9) = TextBox180.Text * t_r(9) * rri.Settembre
        Wrh_mensile(10) = TextBox180.Text * t_r(10) * rri.Ottobre
        Wrh_mensile(11) = TextBox180.Text * t_r(11) * rri.Novembre
        Wrh_mensile(12) = TextBox180.Text * t_r(12) * rri.Dicembre

        Wrh = Wrh_mensile(1) + Wrh_mensile(2) + Wrh_mensile(3) + Wrh_mensile(4) + Wrh_mensile(5) + Wrh_mensile(6) + Wrh_mensile(7) + Wrh_mensile(8) + Wrh_mensile(9) + Wrh_mensile(10) + Wrh_mensile(11) + Wrh_mensile(12)

        If Qnh < 0 Then Qnh = 0

        ' Recovered heat per month: for example, Qv1 = 400 with efficiency 0.7 gives Rrcv1 = 280.
        Rrcv1 = Qv1 * ETArcv
        Rrcv2 = Qv2 * ETArcv
        Rrcv3 = Qv3 * ETArcv
        Rrcv4 = Qv4 * ETArcv
        Rrcv5 = Qv5 * ETArcv
        Rrcv6 = Qv6 * ETArcv
        Rrcv7 = Qv7 * ETArcv
        Rrcv8 = Qv8 * ETArcv
        Rrcv9 = Qv9 * ETArcv
        Rrcv10 = Qv10 * ETArcv
        Rrcv11 = Qv11 * ETArcv
        Rrcv12 = Qv12 * ETArcv

        ' Each monthly need is the total demand minus the recovered heat, clamped at zero so that
        ' recovery never gives a negative need. For example, Qtotale1 = 1000 with Rrcv1 = 280
        ' gives 720, while Rrcv1 = 1400 gives 0.
        Qnh_r(1) = Qtotale1 - Rrcv1
        If Qnh_r(1) < 0 Then Qnh_r(1) = 0
        Qnh_r(2) = Qtotale2 - Rrcv2
        If Qnh_r(2) < 0 Then Qnh_r(2) = 0
        Qnh_r(3) = Qtotale3 - Rrcv3
        If Qnh_r(3) < 0 Then Qnh_r(3) = 0
        Qnh_r(4) = Qtotale4 - Rrcv4
        If Qnh_r(4) < 0 Then Qnh_r(4) = 0
        Qnh_r(5) = Qtotale5 - Rrcv5
        If Qnh_r(5) < 0 Then Qnh_r(5) = 0
        Qnh_r(6) = Qtotale6 - Rrcv6
        If Qnh_r(6) < 0 Then Qnh_r(6) = 0
        Qnh_r(7) = Qtotale7 - Rrcv7
        If Qnh_r(7) < 0 Then Qnh_r(7) = 0
        Qnh_r(8) = Qtotale8 - Rrcv8
        If Qnh_r(8) < 0 Then Qnh_r(8) = 0
        Qnh_r(9) = Qtotale9 - Rrcv9
        If Qnh_r(9) < 0 Then Qnh_r(9) = 0
        Qnh_r(10) = Qtotale10 - Rrcv10
        If Qnh_r(10) < 0 Then Qnh_r(10) = 0
        Qnh_r(11) = Qtotale11 - Rrcv11
        If Qnh_r(11) < 0 Then Qnh_r(11) = 0
        Qnh_r(12) = Qtotale12 - Rrcv12
        If Qnh_r(12) < 0 Then Qnh_r(12) = 0

        ' Qnh is rebuilt as the sum of the clamped months, so the yearly need matches the Qnh_r
        ' values that Sistema_Emissione reads.
        Qnh = Qnh_r(1) + Qnh_r(2) + Qnh_r(3) + Qnh_r(4) + Qnh_r(5) + Qnh_r(6) + Qnh_r(7) + Qnh_r(8) + Qnh_r(9) + Qnh_r(10) + Qnh_r(11) + Qnh_r(12)

        Return True
    End Function

    'EMISSIONE
    Private Sub Sistema_Emissione()
        ' DestUsoTemp is used only to supply the occupancy hours for the second radio-button group
        ' below.
        Dim DestUsoTemp As DestinazioneUso
        DestUsoTemp = DestUso.Trova(id_DestUso)

        'emissione
        ETAeeh = TextBox13.Text
        ETAch = TextBox14.Text
        ' Combines the two efficiencies from TextBox13 and TextBox14 into one emission efficiency.
        ' For example, 0.9 and 0.95 give 1 / (1.111 + 1.053 - 1), which is about 0.859.
        ETAeh = (1 / (1 / ETAeeh + 1 / ETAch - 1))

        ' The losses are the need times (1/ETAeh - 1), about 0.164 of the need with the example
        ' above. The yearly value uses Qnh, and the monthly Qleh_PdC values use the clamped Qnh_r.
        Qleh = ((1 / ETAeh) - 1) * Qnh
        Qleh_PdC(1) = (1 / ETAeh - 1) * Qnh_r(1)
        Qleh_PdC(2) = (1 / ETAeh - 1) * Qnh_r(2)
        Qleh_PdC(3) = (1 / ETAeh - 1) * Qnh_r(3)
        Qleh_PdC(4) = (1 / ETAeh - 1) * Qnh_r(4)
        Qleh_PdC(5) = (1 / ETAeh - 1) * Qnh_r(5)
        Qleh_PdC(6) = (1 / ETAeh - 1) * Qnh_r(6)
        Qleh_PdC(7) = (1 / ETAeh - 1) * Qnh_r(7)
        Qleh_PdC(8) = (1 / ETAeh - 1) * Qnh_r(8)
        Qleh_PdC(9) = (1 / ETAeh - 1) * Qnh_r(9)
        Qleh_PdC(10) = (1 / ETAeh - 1) * Qnh_r(10)
        Qleh_PdC(11) = (1 / ETAeh - 1) * Qnh_r(11)
        Qleh_PdC(12) = (1 / ETAeh - 1) * Qnh_r(12)

        ' Daily hours per month depend on two radio groups. With RadioButton72, they come from
        ' t_on_gen in the first group or from the usage type's occupancy hours in the second, and
        ' RadioButton73 forces 24. If no combination matches, t_e keeps the values from an earlier
        ' run.
        If RadioButton24.Checked Or RadioButton45.Checked Then
            'Ore di funzionamento giornaliere
            If RadioButton72.Checked Then
                t_e(1) = t_on_gen(1)
                t_e(2) = t_on_gen(2)
                t_e(3) = t_on_gen(3)
                t_e(4) = t_on_gen(4)
                t_e(5) = t_on_gen(5)
                t_e(6) = t_on_gen(6)
                t_e(7) = t_on_gen(7)
                t_e(8) = t_on_gen(8)
                t_e(9) = t_on_gen(9)
                t_e(10) = t_on_gen(10)
                t_e(11) = t_on_gen(11)
                t_e(12) = t_on_gen(12)
            ElseIf RadioButton73.Checked Then
                t_e(1) = 24 'Ore giornaliere generatore
                t_e(2) = 24 'Ore giornaliere generatore
                t_e(3) = 24 'Ore giornaliere generatore
                t_e(4) = 24 'Ore giornaliere generatore
                t_e(5) = 24 'Ore giornaliere generatore
                t_e(6) = 24 'Ore giornaliere generatore
                t_e(7) = 24 'Ore giornaliere generatore
                t_e(8) = 24 'Ore giornaliere generatore
                t_e(9) = 24 'Ore giornaliere generatore
                t_e(10) = 24 'Ore giornaliere generatore
                t_e(11) = 24 'Ore giornaliere generatore
                t_e(12) = 24 'Ore giornaliere generatore
            End If
        ElseIf RadioButton9.Checked Or RadioButton25.Checked Or RadioButton26.Checked Then
            If RadioButton72.Checked Then
                ' Occupazione_foc is converted to Integer, so fractional hours are rounded to
                ' whole hours.
                Dim t As Integer = DestUsoTemp.Occupazione_foc
                t_e(1) = t
                t_e(2) = t
                t_e(3) = t
                t_e(4) = t
                t_e(5) = t
                t_e(6) = t
                t_e(7) = t
                t_e(8) = t
                t_e(9) = t
                t_e(10) = t
                t_e(11) = t
                t_e(12) = t
            ElseIf RadioButton73.Checked Then
                t_e(1) = 24    'Ore giornaliere generatore
                t_e(2) = 24    'Ore giornaliere generatore
                t_e(3) = 24    'Ore giornaliere generatore
                t_e(4) = 24    'Ore giornaliere generatore
                t_e(5) = 24    'Ore giornaliere generatore
                t_e(6) = 24    'Ore giornaliere generatore
                t_e(7) = 24    'Ore giornaliere generatore
                t_e(8) = 24    'Ore giornaliere generatore
                t_e(9) = 24    'Ore giornaliere generatore
                t_e(10) = 24    'Ore giornaliere generatore
                t_e(11) = 24    'Ore giornaliere generatore
                t_e(12) = 24    'Ore giornaliere generatore
            End If
        End If


        ' Months with no remaining heating need get no auxiliary electricity. The other months use
        ' the power in TextBox16 times the daily hours times the month's rri factor.
        If Qnh_r(1) = 0 Then
            Weh_mensili(1) = 0
        Else
            Weh_mensili(1) = TextBox16.Text * t_e(1) * rri.Gennaio
        End If
        If Qnh_r(2) = 0 Then
            Weh_mensili(2) = 0
        Else
            Weh_mensili(2) = TextBox16.Text * t_e(2) * rri.Febbraio
        End If
        If Qnh_r(3) = 0 Then
            Weh_mensili(3) = 0
        Else
            Weh_mensili(3) = TextBox16.Text * t_e(3) * rri.Marzo
        End If
        If Qnh_r(4) = 0 Then
            Weh_mensili(4) = 0
        Else
            Weh_mensili(4) = TextBox16.Text * t_e(4) * rri.Aprile
        End If
        If Qnh_r(5) = 0 Then
            Weh_mensili(5) = 0
        Else
            Weh_mensili(5) = TextBox16.Text * t_e(5) * rri.Maggio
        End If
        If Qnh_r(6) = 0 Then
            Weh_mensili(6) = 0
        Else
            Weh_mensili(6) = TextBox16.Text * t_e(6) * rri.Giugno
        End If
        If Qnh_r(7) = 0 Then
            Weh_mensili(7) = 0
        Else
            Weh_mensili(7) = TextBox16.Text * t_e(7) * rri.Luglio
        End If
        If Qnh_r(8) = 0 Then
            Weh_mensili(8) = 0
        Else
            Weh_mensili(8) = TextBox16.Text * t_e(8) * rri.Agosto
        End If
        If Qnh_r(9) = 0 Then
            Weh_mensili(9) = 0
        Else
            Weh_mensili(9) = TextBox16.Text * t_e(9) * rri.Settembre
        End If
        If Qnh_r(10) = 0 Then
            Weh_mensili(10) = 0
        Else
            Weh_mensili(10) = TextBox16.Text * t_e(10) * rri.Ottobre
        End If
        If Qnh_r(11) = 0 Then
            Weh_mensili(11) = 0
        Else
            Weh_mensili(11) = TextBox16.Text * t_e(11) * rri.Novembre
        End If
        If Qnh_r(12) = 0 Then
            Weh_mensili(12) = 0
        Else
            Weh_mensili(12) = TextBox16.Text * t_e(12) * rri.Dicembre
        End If


        ' Weh totals the twelve months, and Keh is set to 1 whatever the configuration.
        Weh = Weh_mensili(1) + Weh_mensili(2) + Weh_mensili(3) + Weh_mensili(4) + Weh_mensili(5) + Weh_mensili(6) + Weh_mensili(7) + Weh_mensili(8) + Weh_mensili(9) + Weh_mensili(10) + Weh_mensili(11) + Weh_mensili(12)
        Keh = 1

    End Sub

End Class
