' Works out the monthly and annual losses and auxiliary electrical energy of the heating
' distribution and storage subsystems from values typed or selected on the form, writing the
' results into form-level arrays indexed 1 to 12 for the months. Sistema_Distribuzione adjusts the
' distribution efficiency, derives each month's output and loss from Qnh_r, Qleh_PdC and
' Weh_mensili, then sets daily run hours, auxiliary energy and the factor Kdh. Sistema_Accumulo
' reads the annual Qdhout, Qldh, Wdh and Kdh left by Sistema_Distribuzione to form Qshout, so it
' must be called after it. Both set a month to zero where Qnh_r is zero and otherwise scale by
' rri's per-month values.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private a As Int32
    ''' <summary>
    ''' Storage loss rate picked from the ComboBox48 band in Sistema_Accumulo; 0 when the text
    ''' matches no band.
    ''' </summary>
    Private fs As Int32
    ''' <summary>
    ''' Distribution efficiency, read from TextBox15 and possibly raised by Sistema_Distribuzione
    ''' before it is used to derive Qldh_PdC.
    ''' </summary>
    Private ETAdh As Double
    ''' <summary>
    ''' Annual distribution loss, the sum of the twelve Qldh_PdC values; Sistema_Accumulo adds it
    ''' into Qshout.
    ''' </summary>
    Private Qldh As Double
    ''' <summary>
    ''' Supplies the per-month multipliers (Gennaio to Dicembre) used for auxiliary energy, storage
    ''' loss and storage run hours.
    ''' </summary>
    Private rri As Privetro.Privetro.Raffrescamento_Riscaldamento
    Private rra As Privetro.Privetro.Raffrescamento_Riscaldamento
    Private ETAeeh, ETAch, ETAeh, Qleh, ETAgh As Double

    ''' <summary>
    ''' RadioButton24 selects the residential branch of the run-hour choice in
    ''' Sistema_Distribuzione; RadioButton25 is one of the three buttons that select the other
    ''' branch.
    ''' </summary>
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Computes the distribution subsystem month by month and leaves the annual Qldh, Qdhout, Wdh
    ''' and Kdh for Sistema_Accumulo. TextBox15 and TextBox17 are converted to numbers without any
    ''' check, so they must hold numeric text.
    ''' </summary>
    Private Sub Sistema_Distribuzione()

        ' Looked up up front but read only in the RadioButton72 branch, where it supplies the
        ' daily hours.
        Dim destinazione As Privetro.Privetro.DestinazioneUso = DestUso.Trova(id_DestUso)

        ' TextBox15 is the base efficiency; the branches below may replace it with a scaled value.
        ETAdh = TextBox15.Text

        If flag_distribuzione = True Then
            If RadioButton12.Checked = True Then
                ' Keeps 60% of the loss: an efficiency of 0.90 becomes 1 - 0.10 * 0.6 = 0.94.
                ETAdh = 1 - (1 - ETAdh) * 0.6
            ElseIf RadioButton57.Checked = True Or RadioButton11.Checked = True Or RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                ' Keeps 25% of the loss, starting again from the raw TextBox15 value: 0.90 becomes
                ' 1 - 0.10 * 0.25 = 0.975. With no button of this group checked, ETAdh stays as
                ' typed.
                ETAdh = 1 - (1 - CDbl(TextBox15.Text)) * 0.25
            End If
        End If

        ' The same 25% reduction applies when flag_distribuzione is False and RadioButton69 or
        ' RadioButton70 is checked.
        If flag_distribuzione = False Then
            If RadioButton69.Checked = True Or RadioButton70.Checked = True Then
                ETAdh = 1 - (1 - CDbl(TextBox15.Text)) * 0.25
            End If
        End If

        'PDC
        Qdhout_PdC(1) = Qnh_r(1) + Qleh_PdC(1) - Keh * Weh_mensili(1)
        ' Each month's output is Qnh_r plus Qleh_PdC less Keh times Weh_mensili, clamped at zero
        ' so a large recovered share cannot give a negative demand.
        If Qdhout_PdC(1) < 0 Then Qdhout_PdC(1) = 0
        ' The loss is the output times (1/ETAdh - 1): with ETAdh 0.94 and 1000 of output, (1.0638
        ' - 1) * 1000 ≈ 63.8. The same clamp-then-loss pair repeats for months 2 to 12.
        Qldh_PdC(1) = (1 / ETAdh - 1) * Qdhout_PdC(1)
        Qdhout_PdC(2) = Qnh_r(2) + Qleh_PdC(2) - Keh * Weh_mensili(2)
        If Qdhout_PdC(2) < 0 Then Qdhout_PdC(2) = 0
        Qldh_PdC(2) = (1 / ETAdh - 1) * Qdhout_PdC(2)
        Qdhout_PdC(3) = Qnh_r(3) + Qleh_PdC(3) - Keh * Weh_mensili(3)
        If Qdhout_PdC(3) < 0 Then Qdhout_PdC(3) = 0
        Qldh_PdC(3) = (1 / ETAdh - 1) * Qdhout_PdC(3)

        Qdhout_PdC(4) = Qnh_r(4) + Qleh_PdC(4) - Keh * Weh_mensili(4)
        If Qdhout_PdC(4) < 0 Then Qdhout_PdC(4) = 0
        Qldh_PdC(4) = (1 / ETAdh - 1) * Qdhout_PdC(4)
        Qdhout_PdC(5) = Qnh_r(5) + Qleh_PdC(5) - Keh * Weh_mensili(5)
        If Qdhout_PdC(5) < 0 Then Qdhout_PdC(5) = 0
        Qldh_PdC(5) = (1 / ETAdh - 1) * Qdhout_PdC(5)
        Qdhout_PdC(6) = Qnh_r(6) + Qleh_PdC(6) - Keh * Weh_mensili(6)
        If Qdhout_PdC(6) < 0 Then Qdhout_PdC(6) = 0
        Qldh_PdC(6) = (1 / ETAdh - 1) * Qdhout_PdC(6)
        Qdhout_PdC(7) = Qnh_r(7) + Qleh_PdC(7) - Keh * Weh_mensili(7)
        If Qdhout_PdC(7) < 0 Then Qdhout_PdC(7) = 0
        Qldh_PdC(7) = (1 / ETAdh - 1) * Qdhout_PdC(7)
        Qdhout_PdC(8) = Qnh_r(8) + Qleh_PdC(8) - Keh * Weh_mensili(8)
        If Qdhout_PdC(8) < 0 Then Qdhout_PdC(8) = 0
        Qldh_PdC(8) = (1 / ETAdh - 1) * Qdhout_PdC(8)
        Qdhout_PdC(9) = Qnh_r(9) + Qleh_PdC(9) - Keh * Weh_mensili(9)
        If Qdhout_PdC(9) < 0 Then Qdhout_PdC(9) = 0
        Qldh_PdC(9) = (1 / ETAdh - 1) * Qdhout_PdC(9)
        Qdhout_PdC(10) = Qnh_r(10) + Qleh_PdC(10) - Keh * Weh_mensili(10)
        If Qdhout_PdC(10) < 0 Then Qdhout_PdC(10) = 0
        Qldh_PdC(10) = (1 / ETAdh - 1) * Qdhout_PdC(10)
        Qdhout_PdC(11) = Qnh_r(11) + Qleh_PdC(11) - Keh * Weh_mensili(11)
        If Qdhout_PdC(11) < 0 Then Qdhout_PdC(11) = 0
        Qldh_PdC(11) = (1 / ETAdh - 1) * Qdhout_PdC(11)
        Qdhout_PdC(12) = Qnh_r(12) + Qleh_PdC(12) - Keh * Weh_mensili(12)
        If Qdhout_PdC(12) < 0 Then Qdhout_PdC(12) = 0
        Qldh_PdC(12) = (1 / ETAdh - 1) * Qdhout_PdC(12)

        ' Annual totals of loss and output; Sistema_Accumulo reads both.
        Qldh = Qldh_PdC(1) + Qldh_PdC(2) + Qldh_PdC(3) + Qldh_PdC(4) + Qldh_PdC(5) + Qldh_PdC(6) + _
        Qldh_PdC(7) + Qldh_PdC(8) + Qldh_PdC(9) + Qldh_PdC(10) + Qldh_PdC(11) + Qldh_PdC(12)

        Qdhout = Qdhout_PdC(1) + Qdhout_PdC(2) + Qdhout_PdC(3) + Qdhout_PdC(4) + Qdhout_PdC(5) + Qdhout_PdC(6) + _
        Qdhout_PdC(7) + Qdhout_PdC(8) + Qdhout_PdC(9) + Qdhout_PdC(10) + Qdhout_PdC(11) + Qdhout_PdC(12)

        ' Daily run hours t_d for the distribution auxiliaries. For RadioButton24 or RadioButton45
        ' the hours are either the per-month t_on_gen values (RadioButton74) or a full 24 hours
        ' (RadioButton75).
        If RadioButton24.Checked = True Or RadioButton45.Checked Then   ' residenziale
            If RadioButton74.Checked = True Then
                t_d(1) = t_on_gen(1)
                t_d(2) = t_on_gen(2)
                t_d(3) = t_on_gen(3)
                t_d(4) = t_on_gen(4)
                t_d(5) = t_on_gen(5)
                t_d(6) = t_on_gen(6)
                t_d(7) = t_on_gen(7)
                t_d(8) = t_on_gen(8)
                t_d(9) = t_on_gen(9)
                t_d(10) = t_on_gen(10)
                t_d(11) = t_on_gen(11)
                t_d(12) = t_on_gen(12)
            ElseIf RadioButton75.Checked = True Then
                t_d(1) = 24
                t_d(2) = 24
                t_d(3) = 24
                t_d(4) = 24
                t_d(5) = 24
                t_d(6) = 24
                t_d(7) = 24
                t_d(8) = 24
                t_d(9) = 24
                t_d(10) = 24
                t_d(11) = 24
                t_d(12) = 24
            End If
        ElseIf (RadioButton9.Checked = True Or RadioButton25.Checked = True Or RadioButton26.Checked = True) Then
            ' For RadioButton9, RadioButton25 or RadioButton26 the hours are either the occupancy
            ' hours of the selected use type or 24. If no option of the chosen group is checked,
            ' t_d keeps whatever it held from an earlier run.
            If RadioButton72.Checked = True Then

                Dim t_ons_foc As Int32 = destinazione.Occupazione_foc

                t_d(1) = t_ons_foc
                t_d(2) = t_ons_foc
                t_d(3) = t_ons_foc
                t_d(4) = t_ons_foc
                t_d(5) = t_ons_foc
                t_d(6) = t_ons_foc
                t_d(7) = t_ons_foc
                t_d(8) = t_ons_foc
                t_d(9) = t_ons_foc
                t_d(10) = t_ons_foc
                t_d(11) = t_ons_foc
                t_d(12) = t_ons_foc
            ElseIf RadioButton73.Checked = True Then
                t_d(1) = 24
                t_d(2) = 24
                t_d(3) = 24
                t_d(4) = 24
                t_d(5) = 24
                t_d(6) = 24
                t_d(7) = 24
                t_d(8) = 24
                t_d(9) = 24
                t_d(10) = 24
                t_d(11) = 24
                t_d(12) = 24
            End If
        End If

        ' Auxiliary energy is TextBox17 times daily hours times rri's monthly value, forced to
        ' zero in months with no net need: 50 * 24 * 31 = 37200. The pattern repeats for each
        ' month.
        If Qnh_r(1) = 0 Then
            Wdh_mensili(1) = 0
        Else
            Wdh_mensili(1) = CDbl(TextBox17.Text) * t_d(1) * rri.Gennaio
        End If
        If Qnh_r(2) = 0 Then
            Wdh_mensili(2) = 0
        Else
            Wdh_mensili(2) = CDbl(TextBox17.Text) * t_d(2) * rri.Febbraio
        End If
        If Qnh_r(3) = 0 Then
            Wdh_mensili(3) = 0
        Else
            Wdh_mensili(3) = CDbl(TextBox17.Text) * t_d(3) * rri.Marzo
        End If
        If Qnh_r(4) = 0 Then
            Wdh_mensili(4) = 0
        Else
            Wdh_mensili(4) = CDbl(TextBox17.Text) * t_d(4) * rri.Aprile
        End If
        If Qnh_r(5) = 0 Then
            Wdh_mensili(5) = 0
        Else
            Wdh_mensili(5) = CDbl(TextBox17.Text) * t_d(5) * rri.Maggio
        End If
        If Qnh_r(6) = 0 Then
            Wdh_mensili(6) = 0
        Else
            Wdh_mensili(6) = CDbl(TextBox17.Text) * t_d(6) * rri.Giugno
        End If
        If Qnh_r(7) = 0 Then
            Wdh_mensili(7) = 0
        Else
            Wdh_mensili(7) = CDbl(TextBox17.Text) * t_d(7) * rri.Luglio
        End If
        If Qnh_r(8) = 0 Then
            Wdh_mensili(8) = 0
        Else
            Wdh_mensili(8) = CDbl(TextBox17.Text) * t_d(8) * rri.Agosto
        End If
        If Qnh_r(9) = 0 Then
            Wdh_mensili(9) = 0
        Else
            Wdh_mensili(9) = CDbl(TextBox17.Text) * t_d(9) * rri.Settembre
        End If
        If Qnh_r(10) = 0 Then
            Wdh_mensili(10) = 0
        Else
            Wdh_mensili(10) = CDbl(TextBox17.Text) * t_d(10) * rri.Ottobre
        End If
        If Qnh_r(11) = 0 Then
            Wdh_mensili(11) = 0
        Else
            Wdh_mensili(11) = CDbl(TextBox17.Text) * t_d(11) * rri.Novembre
        End If
        If Qnh_r(12) = 0 Then
            Wdh_mensili(12) = 0
        Else
            Wdh_mensili(12) = CDbl(TextBox17.Text) * t_d(12) * rri.Dicembre
        End If

        ' Annual distribution auxiliary energy, used by Sistema_Accumulo in Qshout.
        Wdh = Wdh_mensili(1) + Wdh_mensili(2) + Wdh_mensili(3) + Wdh_mensili(4) + Wdh_mensili(5) + Wdh_mensili(6) + _
        Wdh_mensili(7) + Wdh_mensili(8) + Wdh_mensili(9) + Wdh_mensili(10) + Wdh_mensili(11) + Wdh_mensili(12)

        ' Share of Wdh that Sistema_Accumulo subtracts from the storage output as Kdh * Wdh.
        Kdh = 0.85

    End Sub

    ''' <summary>
    ''' Computes the storage subsystem's monthly losses, run hours and auxiliary energy, plus the
    ''' storage output Qshout. It relies on Sistema_Distribuzione having already set Qdhout, Qldh,
    ''' Wdh and Kdh.
    ''' </summary>
    Private Sub Sistema_Accumulo()

        ' Exact text match on the band label; any other text, including an empty selection, leaves
        ' fs at 0 and so zeroes every monthly storage loss.
        If ComboBox48.Text = "da 10 fino a 50 litri" Then
            fs = 30
        ElseIf ComboBox48.Text = "da 50 a 200 litri" Then
            fs = 60
        ElseIf ComboBox48.Text = "da 200 a 1500 litri" Then
            fs = 120
        ElseIf ComboBox48.Text = "da 1500 a 10000 litri" Then
            fs = 500
        ElseIf ComboBox48.Text = "oltre 10000 litri" Then
            fs = 900
        Else
            fs = 0
        End If

        ' A blank TextBox19 is written back as 0 on the form so the conversions and numeric
        ' comparisons below have a number to read.
        If TextBox19.Text = "" Then TextBox19.Text = 0

        ' Storage loss per month is fs * 24 * rri's monthly value / 1000, zero when the month has
        ' no net need: fs 60 and a monthly value of 31 give 60 * 24 * 31 / 1000 = 44.64.
        If Qnh_r(1) = 0 Then
            Qlsh_mensili(1) = 0
        Else
            Qlsh_mensili(1) = (fs * 24 * rri.Gennaio) / 1000
        End If
        If Qnh_r(2) = 0 Then
            Qlsh_mensili(2) = 0
        Else
            Qlsh_mensili(2) = (fs * 24 * rri.Febbraio) / 1000
        End If
        If Qnh_r(3) = 0 Then
            Qlsh_mensili(3) = 0
        Else
            Qlsh_mensili(3) = (fs * 24 * rri.Marzo) / 1000
        End If
        If Qnh_r(4) = 0 Then
            Qlsh_mensili(4) = 0
        Else
            Qlsh_mensili(4) = (fs * 24 * rri.Aprile) / 1000
        End If
        If Qnh_r(5) = 0 Then
            Qlsh_mensili(5) = 0
        Else
            Qlsh_mensili(5) = (fs * 24 * rri.Maggio) / 1000
        End If
        If Qnh_r(6) = 0 Then
            Qlsh_mensili(6) = 0
        Else
            Qlsh_mensili(6) = (fs * 24 * rri.Giugno) / 1000
        End If
        If Qnh_r(7) = 0 Then
            Qlsh_mensili(7) = 0
        Else
            Qlsh_mensili(7) = (fs * 24 * rri.Luglio) / 1000
        End If
        If Qnh_r(8) = 0 Then
            Qlsh_mensili(8) = 0
        Else
            Qlsh_mensili(8) = (fs * 24 * rri.Agosto) / 1000
        End If
        If Qnh_r(9) = 0 Then
            Qlsh_mensili(9) = 0
        Else
            Qlsh_mensili(9) = (fs * 24 * rri.Settembre) / 1000
        End If
        If Qnh_r(10) = 0 Then
            Qlsh_mensili(10) = 0
        Else
            Qlsh_mensili(10) = (fs * 24 * rri.Ottobre) / 1000
        End If
        If Qnh_r(11) = 0 Then
            Qlsh_mensili(11) = 0
        Else
            Qlsh_mensili(11) = (fs * 24 * rri.Novembre) / 1000
        End If
        If Qnh_r(12) = 0 Then
            Qlsh_mensili(12) = 0
        Else
            Qlsh_mensili(12) = (fs * 24 * rri.Dicembre) / 1000
        End If

        ' Annual storage loss.
        Qlsh = Qlsh_mensili(1) + Qlsh_mensili(2) + Qlsh_mensili(3) + Qlsh_mensili(4) + Qlsh_mensili(5) + Qlsh_mensili(6) + _
        Qlsh_mensili(7) + Qlsh_mensili(8) + Qlsh_mensili(9) + Qlsh_mensili(10) + Qlsh_mensili(11) + Qlsh_mensili(12)

        ' Heat the storage must deliver: distribution output plus distribution loss less the
        ' recovered share of distribution auxiliary energy. If Sistema_Distribuzione has not run,
        ' the totals it should have set are left from earlier.
        Qshout = Qdhout + Qldh - Kdh * Wdh

        ' With RadioButton76, run hours t_a are backed out of the loss as Qlsh_mensili / TextBox19
        ' / rri's monthly value, with either divisor at zero giving 0. A loss of 44.64 with
        ' TextBox19 at 10 and 31 gives 0.144.
        If RadioButton76.Checked = True Then
            If rri.Gennaio = 0 Then
                t_a(1) = 0
            Else
                ' The text is compared with 0 as a number, so entries such as 0.0 also take the
                ' zero branch.
                If TextBox19.Text = 0 Then
                    t_a(1) = 0
                Else
                    t_a(1) = (Qlsh_mensili(1) / CDbl(TextBox19.Text)) / rri.Gennaio
                End If
            End If
            If rri.Febbraio = 0 Then
                t_a(2) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(2) = 0
                Else
                    t_a(2) = (Qlsh_mensili(2) / CDbl(TextBox19.Text)) / rri.Febbraio
                End If
            End If
            If rri.Marzo = 0 Then
                t_a(3) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(3) = 0
                Else
                    t_a(3) = (Qlsh_mensili(3) / CDbl(TextBox19.Text)) / rri.Marzo
                End If
            End If
            If rri.Aprile = 0 Then
                t_a(4) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(4) = 0
                Else
                    t_a(4) = (Qlsh_mensili(4) / CDbl(TextBox19.Text)) / rri.Aprile
                End If
            End If
            If rri.Maggio = 0 Then
                t_a(5) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(5) = 0
                Else
                    t_a(5) = (Qlsh_mensili(5) / CDbl(TextBox19.Text)) / rri.Maggio
                End If
            End If
            If rri.Giugno = 0 Then
                t_a(6) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(6) = 0
                Else
                    t_a(6) = (Qlsh_mensili(6) / CDbl(TextBox19.Text)) / rri.Giugno
                End If
            End If
            If rri.Luglio = 0 Then
                t_a(7) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(7) = 0
                Else
                    t_a(7) = (Qlsh_mensili(7) / CDbl(TextBox19.Text)) / rri.Luglio
                End If
            End If
            If rri.Agosto = 0 Then
                t_a(8) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(8) = 0
                Else
                    t_a(8) = (Qlsh_mensili(8) / CDbl(TextBox19.Text)) / rri.Agosto
                End If
            End If
            If rri.Settembre = 0 Then
                t_a(9) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(9) = 0
                Else
                    t_a(9) = (Qlsh_mensili(9) / CDbl(TextBox19.Text)) / rri.Settembre
                End If
            End If
            If rri.Ottobre = 0 Then
                t_a(10) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(10) = 0
                Else
                    t_a(10) = (Qlsh_mensili(10) / CDbl(TextBox19.Text)) / rri.Ottobre
                End If
            End If
            If rri.Novembre = 0 Then
                t_a(11) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(11) = 0
                Else
                    t_a(11) = (Qlsh_mensili(11) / CDbl(TextBox19.Text)) / rri.Novembre
                End If
            End If
            If rri.Dicembre = 0 Then
                t_a(12) = 0
            Else
                If TextBox19.Text = 0 Then
                    t_a(12) = 0
                Else
                    t_a(12) = (Qlsh_mensili(12) / CDbl(TextBox19.Text)) / rri.Dicembre
                End If
            End If
        ElseIf RadioButton77.Checked = True Then
            ' RadioButton77 sets no storage run hours; if neither button is checked, t_a keeps its
            ' earlier values.
            t_a(1) = 0
            t_a(2) = 0
            t_a(3) = 0
            t_a(4) = 0
            t_a(5) = 0
            t_a(6) = 0
            t_a(7) = 0
            t_a(8) = 0
            t_a(9) = 0
            t_a(10) = 0
            t_a(11) = 0
            t_a(12) = 0
        End If

        ' Auxiliary energy is TextBox19 * t_a * rri's monthly value. In the RadioButton76 case
        ' this multiplies back out to Qlsh_mensili for each nonzero month, for example 10 * 0.144
        ' * 31 = 44.64.
        Wsh_mensili(1) = CDbl(TextBox19.Text) * t_a(1) * rri.Gennaio
        Wsh_mensili(2) = CDbl(TextBox19.Text) * t_a(2) * rri.Febbraio
        Wsh_mensili(3) = CDbl(TextBox19.Text) * t_a(3) * rri.Marzo
        Wsh_mensili(4) = CDbl(TextBox19.Text) * t_a(4) * rri.Aprile
        Wsh_mensili(5) = CDbl(TextBox19.Text) * t_a(5) * rri.Maggio
        Wsh_mensili(6) = CDbl(TextBox19.Text) * t_a(6) * rri.Giugno
        Wsh_mensili(7) = CDbl(TextBox19.Text) * t_a(7) * rri.Luglio
        Wsh_mensili(8) = CDbl(TextBox19.Text) * t_a(8) * rri.Agosto
        Wsh_mensili(9) = CDbl(TextBox19.Text) * t_a(9) * rri.Settembre
        Wsh_mensili(10) = CDbl(TextBox19.Text) * t_a(10) * rri.Ottobre
        Wsh_mensili(11) = CDbl(TextBox19.Text) * t_a(11) * rri.Novembre
        Wsh_mensili(12) = CDbl(TextBox19.Text) * t_a(12) * rri.Dicembre

        ' Annual storage auxiliary energy.
        Wsh = Wsh_mensili(1) + Wsh_mensili(2) + Wsh_mensili(3) + Wsh_mensili(4) + Wsh_mensili(5) + Wsh_mensili(6) + _
        Wsh_mensili(7) + Wsh_mensili(8) + Wsh_mensili(9) + Wsh_mensili(10) + Wsh_mensili(11) + Wsh_mensili(12)

        ' Storage counterpart of Kdh, fixed at 1.
        Ksh = 1

    End Sub

End Class
