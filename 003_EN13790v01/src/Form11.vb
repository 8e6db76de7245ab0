' Collects the inputs on this form and, when Button1 is clicked, turns them into a set of serra
' results, then calls salva_serra and closes. The click handler works in one pass. It validates
' the required boxes and fills the TextBox18 and TextBox19 coefficients from combo lookups. Unless
' CheckBox1 is checked, it derives TextBox23 and TextBox24. It then computes b_serra and
' Hts_serra, and builds twelve monthly PsEs and Pss values from dp members chosen by orientation.
' Those results go into members that this method assigns but does not declare, so they keep their
' values after it returns. Any exception in the pass, including a failed number conversion, lands
' in one Catch that shows the same data-entry message and leaves the form open.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public Form1 reference that the code creating this form can set; Button1_Click works only
    ''' from this form's own controls, dp members, MsgBox and salva_serra.
    ''' </summary>
    Public aform1 As Form1

    ''' <summary>
    ''' Order matters here. The two combo lookups must fill TextBox18 and TextBox19 before TextBox23
    ''' and TextBox24 read them. Those two boxes must hold values before Hts_tot_serra and PsR_serra
    ''' are summed, and b_serra must exist before any PsEs month. salva_serra runs last. Every exit
    ''' before the final Me.Close leaves the form open with the user's entries intact, so the user
    ''' can correct them and click again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Twelve monthly values for the orientation chosen in ComboBox7, paired with TextBox6 in
        ' the PsEs sums. PsEs1_serra and Pss1_serra use the Gen entries and the twelfth month uses
        ' the Dic entries, in the order declared.
        Dim Irr_Gen_o, Irr_Feb_o, Irr_Mar_o, Irr_Apr_o, Irr_Mag_o, Irr_Giu_o, Irr_Lug_o, Irr_Ago_o, Irr_Set_o, Irr_Ott_o, Irr_Nov_o, Irr_Dic_o As Double
        ' Filled from ComboBox8 and paired with TextBox1 and coeff_AssE in the PsEs sums.
        Dim Irr_Gen_so, Irr_Feb_so, Irr_Mar_so, Irr_Apr_so, Irr_Mag_so, Irr_Giu_so, Irr_Lug_so, Irr_Ago_so, Irr_Set_so, Irr_Ott_so, Irr_Nov_so, Irr_Dic_so As Double
        ' Filled from ComboBox4. These feed both the b_serra-weighted TextBox4/TextBox7 term of
        ' every PsEs month and every Pss month.
        Dim Irr_Gen_s, Irr_Feb_s, Irr_Mar_s, Irr_Apr_s, Irr_Mag_s, Irr_Giu_s, Irr_Lug_s, Irr_Ago_s, Irr_Set_s, Irr_Ott_s, Irr_Nov_s, Irr_Dic_s As Double
        ' Filled from ComboBox9 and paired with TextBox11 and coeff_AssE in the PsEs sums.
        Dim Irr_Gen_oso, Irr_Feb_oso, Irr_Mar_oso, Irr_Apr_oso, Irr_Mag_oso, Irr_Giu_oso, Irr_Lug_oso, Irr_Ago_oso, Irr_Set_oso, Irr_Ott_oso, Irr_Nov_oso, Irr_Dic_oso As Double

        ' Everything, validation included, sits inside one Try. CDbl and the implicit
        ' text-to-number comparisons parse with the current culture, so the decimal separator the
        ' user types must match the system setting. Text that does not parse throws and ends up in
        ' the Catch at the bottom.
        Try

            ' SelectedIndex is -1 while nothing is picked. Only ComboBox1 and ComboBox3 are
            ' checked this way; the other combos fall through to their Else branches, or leave
            ' their target box unchanged when they match no listed text.
            If ComboBox1.SelectedIndex = -1 Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            ' ComboBox3 gets the same selection check; together with ComboBox1 and ComboBox12 it
            ' drives the TextBox19 lookup further down.
            If ComboBox3.SelectedIndex = -1 Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            ' Comparing Text with 0 converts the text to a number. So this line rejects a zero in
            ' any of the four boxes, and an empty or non-numeric box throws into the Catch, which
            ' shows the same message. Or evaluates all four comparisons, so one bad box anywhere
            ' in the list is enough to throw.
            If TextBox8.Text = 0 Or TextBox2.Text = 0 Or TextBox13.Text = 0 Or TextBox9.Text = 0 Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            ' Guards for an empty TextBox8, TextBox9, TextBox2 or TextBox13; each exits with the
            ' same message before any output box is written.
            If TextBox8.Text = "" Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            If TextBox9.Text = "" Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            If TextBox2.Text = "" Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            If TextBox13.Text = "" Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            ' Rejects only when all three of TextBox4, TextBox10 and TextBox14 are zero; one
            ' nonzero value is enough to continue. As above, an empty box throws during the
            ' comparison.
            If TextBox4.Text = 0 And TextBox10.Text = 0 And TextBox14.Text = 0 Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            ' Same all-zero rule for TextBox3, TextBox12 and TextBox7.
            If TextBox3.Text = 0 And TextBox12.Text = 0 And TextBox7.Text = 0 Then
                MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            ' Looks up the TextBox18 coefficient from three combos: ComboBox2 picks the row,
            ' ComboBox5 the column and ComboBox11 chooses between Metallico and Plastico. For
            ' example, Alluminio Taglio Termico with a catodico variant and Metallico gives 0.11.
            ' A combination that matches no branch writes nothing, so TextBox18 keeps whatever it
            ' held before the click and that older value is used in TextBox23.
            If ComboBox2.Text = "Legno" Or ComboBox2.Text = "PVC" Then
                ' Plain Doppio and Triplo share one column; the four rivestimento selettivo texts
                ' share the other, which holds the larger value in every row.
                If ComboBox5.Text = "Doppio" Or ComboBox5.Text = "Triplo" Then
                    ' Metallico is larger than Plastico in every cell of this table, by 0.01 to
                    ' 0.03.
                    If ComboBox11.Text = "Metallico" Then
                        TextBox18.Text = 0.06
                    ElseIf ComboBox11.Text = "Plastico" Then
                        TextBox18.Text = 0.05
                    End If
                ElseIf ComboBox5.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox5.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox5.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox5.Text = "Triplo con rivestimento selettivo catodico" Then
                    If ComboBox11.Text = "Metallico" Then
                        TextBox18.Text = 0.08
                    ElseIf ComboBox11.Text = "Plastico" Then
                        TextBox18.Text = 0.06
                    End If
                End If
            ElseIf ComboBox2.Text = "Alluminio Taglio Termico" Then
                If ComboBox5.Text = "Doppio" Or ComboBox5.Text = "Triplo" Then
                    If ComboBox11.Text = "Metallico" Then
                        TextBox18.Text = 0.08
                    ElseIf ComboBox11.Text = "Plastico" Then
                        TextBox18.Text = 0.06
                    End If
                ElseIf ComboBox5.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox5.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox5.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox5.Text = "Triplo con rivestimento selettivo catodico" Then
                    If ComboBox11.Text = "Metallico" Then
                        TextBox18.Text = 0.11
                    ElseIf ComboBox11.Text = "Plastico" Then
                        TextBox18.Text = 0.08
                    End If
                End If
            ElseIf ComboBox2.Text = "Alluminio-Legno" Or ComboBox2.Text = "Alluminio" Or ComboBox2.Text = "Metallo" Then
                If ComboBox5.Text = "Doppio" Or ComboBox5.Text = "Triplo" Then
                    If ComboBox11.Text = "Metallico" Then
                        TextBox18.Text = 0.02
                    ElseIf ComboBox11.Text = "Plastico" Then
                        TextBox18.Text = 0.01
                    End If
                ElseIf ComboBox5.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox5.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox5.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox5.Text = "Triplo con rivestimento selettivo catodico" Then
                    If ComboBox11.Text = "Metallico" Then
                        TextBox18.Text = 0.05
                    ElseIf ComboBox11.Text = "Plastico" Then
                        TextBox18.Text = 0.04
                    End If
                End If
            End If

            ' Same table as above, applied to ComboBox1, ComboBox3 and ComboBox12 and written to
            ' TextBox19. The two tables are separate literals, so a change to one value has to be
            ' made in both. A selection outside the listed texts still leaves TextBox19 unchanged,
            ' even though ComboBox1 and ComboBox3 passed the selection check.
            If ComboBox1.Text = "Legno" Or ComboBox1.Text = "PVC" Then
                If ComboBox3.Text = "Doppio" Or ComboBox3.Text = "Triplo" Then
                    If ComboBox12.Text = "Metallico" Then
                        TextBox19.Text = 0.06
                    ElseIf ComboBox12.Text = "Plastico" Then
                        TextBox19.Text = 0.05
                    End If
                ElseIf ComboBox3.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox3.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox3.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox3.Text = "Triplo con rivestimento selettivo catodico" Then
                    If ComboBox12.Text = "Metallico" Then
                        TextBox19.Text = 0.08
                    ElseIf ComboBox12.Text = "Plastico" Then
                        TextBox19.Text = 0.06
                    End If
                End If
            ElseIf ComboBox1.Text = "Alluminio Taglio Termico" Then
                If ComboBox3.Text = "Doppio" Or ComboBox3.Text = "Triplo" Then
                    If ComboBox12.Text = "Metallico" Then
                        TextBox19.Text = 0.08
                    ElseIf ComboBox12.Text = "Plastico" Then
                        TextBox19.Text = 0.06
                    End If
                ElseIf ComboBox3.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox3.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox3.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox3.Text = "Triplo con rivestimento selettivo catodico" Then
                    If ComboBox12.Text = "Metallico" Then
                        TextBox19.Text = 0.11
                    ElseIf ComboBox12.Text = "Plastico" Then
                        TextBox19.Text = 0.08
                    End If
                End If
            ElseIf ComboBox1.Text = "Alluminio-Legno" Or ComboBox1.Text = "Alluminio" Or ComboBox1.Text = "Metallo" Then
                If ComboBox3.Text = "Doppio" Or ComboBox3.Text = "Triplo" Then
                    If ComboBox12.Text = "Metallico" Then
                        TextBox19.Text = 0.02
                    ElseIf ComboBox12.Text = "Plastico" Then
                        TextBox19.Text = 0.01
                    End If
                ElseIf ComboBox3.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox3.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox3.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox3.Text = "Triplo con rivestimento selettivo catodico" Then
                    If ComboBox12.Text = "Metallico" Then
                        TextBox19.Text = 0.05
                    ElseIf ComboBox12.Text = "Plastico" Then
                        TextBox19.Text = 0.04
                    End If
                End If
            End If


            ' Splits TextBox10 into a 13% part in TextBox15 and an 87% part in TextBox16; with
            ' TextBox10 = 2 they become 0.26 and 1.74. These boxes are rewritten on every click,
            ' whatever the state of CheckBox1. Assigning a Double to Text formats it with the
            ' current culture, and the CDbl calls below parse it back the same way.
            TextBox15.Text = 0.13 * CDbl(TextBox10.Text)
            TextBox16.Text = 0.87 * CDbl(TextBox10.Text)


            ' When CheckBox1 is checked, TextBox23 is not recomputed, and whatever it already
            ' holds flows into Hts_tot_serra below.
            If CheckBox1.Checked = False Then

                ' A zero TextBox10 yields 0 instead of a division by zero.
                If CDbl(TextBox10.Text) = 0 Or TextBox10.Text = "" Then
                    TextBox23.Text = 0
                Else
                    ' Weighted mean over TextBox10: (13% part × TextBox12 + 87% part × TextBox3 +
                    ' TextBox14 × TextBox18) / TextBox10. With TextBox10 = 2, TextBox12 = 1.8,
                    ' TextBox3 = 1.2, TextBox14 = 4 and TextBox18 = 0.06 this gives (0.468 + 2.088
                    ' + 0.24) / 2 = 1.398.
                    TextBox23.Text = (CDbl(TextBox15.Text) * CDbl(TextBox12.Text) + CDbl(TextBox16.Text) * CDbl(TextBox3.Text) + CDbl(TextBox14.Text) * CDbl(TextBox18.Text)) / CDbl(TextBox10.Text)
                End If
            End If


            ' Same 13/87 split for TextBox13, into TextBox22 and TextBox21.
            TextBox22.Text = 0.13 * CDbl(TextBox13.Text)
            TextBox21.Text = 0.87 * CDbl(TextBox13.Text)


            ' Skipped when CheckBox1 is checked, so a value already in TextBox24 is used as is in
            ' PsR_serra.
            If CheckBox1.Checked = False Then

                If CDbl(TextBox13.Text) = 0 Or TextBox13.Text = "" Then
                    TextBox24.Text = 0
                Else

                    ' Mirror of the TextBox23 formula: TextBox8 weights the 13% part, TextBox2 the
                    ' 87% part, and TextBox9 is multiplied by the TextBox19 coefficient. TextBox13
                    ' cannot be zero here, because the earlier check rejected it.
                    TextBox24.Text = (CDbl(TextBox22.Text) * CDbl(TextBox8.Text) + CDbl(TextBox21.Text) * CDbl(TextBox2.Text) + CDbl(TextBox9.Text) * CDbl(TextBox19.Text)) / CDbl(TextBox13.Text)


                End If
            End If

            ' Hts_tot_serra and PsR_serra are local to this click. b_serra and Hts_serra below are
            ' not declared in this method and keep their values after it returns.
            Dim Hts_tot_serra As Double
            Dim PsR_serra, PssR_serra As Double


            ' Fixed product 0.5 × 0.34 = 0.17 times TextBox29; TextBox29 = 60 gives 10.2.
            PssR_serra = CDbl(TextBox29.Text) * 0.5 * 0.34

            ' Sum of three pairwise products: TextBox4 × TextBox7, TextBox26 × TextBox25 and
            ' TextBox10 × TextBox23. For example, 10 × 2 + 5 × 1 + 2.5 × 2 = 30. TextBox23 is
            ' either the value just derived or, with CheckBox1 checked, the one already in the
            ' box.
            Hts_tot_serra = CDbl(TextBox4.Text) * CDbl(TextBox7.Text) + CDbl(TextBox26.Text) * CDbl(TextBox25.Text) + CDbl(TextBox10.Text) * CDbl(TextBox23.Text)

            ' TextBox6, TextBox1 and TextBox11 are summed and share the single multiplier
            ' TextBox5. Then TextBox13 × TextBox24, TextBox28 × TextBox27 and PssR_serra are
            ' added. The same three boxes reappear in the PsEs sums, each with its own
            ' orientation.
            PsR_serra = (CDbl(TextBox6.Text) + CDbl(TextBox1.Text) + CDbl(TextBox11.Text)) * CDbl(TextBox5.Text) + CDbl(TextBox13.Text) * CDbl(TextBox24.Text) + CDbl(TextBox28.Text) * CDbl(TextBox27.Text) + PssR_serra

            ' The guard sets b_serra to 0 when the two sums cancel to zero, avoiding a division by
            ' zero.
            If (Hts_tot_serra + PsR_serra) = 0 Then
                b_serra = 0
            Else
                ' b_serra is the PsR_serra share of the combined sum, so with non-negative inputs
                ' it lies between 0 and 1. With Hts_tot_serra = 30 and PsR_serra = 10 it is 10 /
                ' 40 = 0.25.
                b_serra = PsR_serra / (Hts_tot_serra + PsR_serra)
            End If


            ' Continuing the example, Hts_serra = 30 × 0.25 = 7.5. It approaches Hts_tot_serra as
            ' PsR_serra dominates and is 0 when PsR_serra is 0.
            Hts_serra = Hts_tot_serra * b_serra

            ' Colour to coefficient: Chiara 0.3, Media 0.6, Scura 0.9. Any other text, including
            ' an empty combo, gives 0. That zeroes the three wall terms in every PsEs month.
            If ComboBox10.Text = "Chiara" Then
                coeff_AssE = 0.3
            ElseIf ComboBox10.Text = "Media" Then
                coeff_AssE = 0.6
            ElseIf ComboBox10.Text = "Scura" Then
                coeff_AssE = 0.9
            Else
                coeff_AssE = 0
            End If

            ' Same colour mapping for ComboBox6 into coeff_AssI, which multiplies only the
            ' b_serra-weighted TextBox4/TextBox7 term of each PsEs month.
            If ComboBox6.Text = "Chiara" Then
                coeff_AssI = 0.3
            ElseIf ComboBox6.Text = "Media" Then
                coeff_AssI = 0.6
            ElseIf ComboBox6.Text = "Scura" Then
                coeff_AssI = 0.9
            Else
                coeff_AssI = 0
            End If

            ' ComboBox13 sets coeff_AssI2, used only in the b_serra-weighted TextBox25/TextBox26
            ' term that draws on the dp.IrrO_ members.
            If ComboBox13.Text = "Chiara" Then
                coeff_AssI2 = 0.3
            ElseIf ComboBox13.Text = "Media" Then
                coeff_AssI2 = 0.6
            ElseIf ComboBox13.Text = "Scura" Then
                coeff_AssI2 = 0.9
            Else
                coeff_AssI2 = 0
            End If

            ' ComboBox14 sets coeff_AssE_orizz, used only in the (1 − b_serra) TextBox28 term that
            ' draws on the dp.IrrO_ members.
            If ComboBox14.Text = "Chiara" Then
                coeff_AssE_orizz = 0.3
            ElseIf ComboBox14.Text = "Media" Then
                coeff_AssE_orizz = 0.6
            ElseIf ComboBox14.Text = "Scura" Then
                coeff_AssE_orizz = 0.9
            Else
                coeff_AssE_orizz = 0
            End If

            ' Maps the ComboBox4 text to one of five dp member groups. Nord uses N, Nord/Est and
            ' Nord/Ovest share NO_NE, Est and Ovest share O_E, Sud/Est and Sud/Ovest share SO_SE,
            ' and Sud uses S. Any other text, an empty combo included, gives twelve zeros; that
            ' removes the TextBox4/TextBox7 term from every PsEs month and makes every Pss month
            ' 0. The same mapping is repeated for ComboBox7, ComboBox8 and ComboBox9.
            If ComboBox4.Text = "Nord" Then

                Irr_Gen_s = dp.IrrV_N_Gen
                Irr_Feb_s = dp.IrrV_N_Feb
                Irr_Mar_s = dp.IrrV_N_Mar
                Irr_Apr_s = dp.IrrV_N_Apr
                Irr_Mag_s = dp.IrrV_N_Mag
                Irr_Giu_s = dp.IrrV_N_Giu
                Irr_Lug_s = dp.IrrV_N_Lug
                Irr_Ago_s = dp.IrrV_N_Ago
                Irr_Set_s = dp.IrrV_N_Set
                Irr_Ott_s = dp.IrrV_N_Ott
                Irr_Nov_s = dp.IrrV_N_Nov
                Irr_Dic_s = dp.IrrV_N_Dic

            ElseIf ComboBox4.Text = "Nord/Est" Then

                ' Nord/Est reads the NO_NE group, the same one Nord/Ovest uses further down.
                Irr_Gen_s = dp.IrrV_NO_NE_Gen
                Irr_Feb_s = dp.IrrV_NO_NE_Feb
                Irr_Mar_s = dp.IrrV_NO_NE_Mar
                Irr_Apr_s = dp.IrrV_NO_NE_Apr
                Irr_Mag_s = dp.IrrV_NO_NE_Mag
                Irr_Giu_s = dp.IrrV_NO_NE_Giu
                Irr_Lug_s = dp.IrrV_NO_NE_Lug
                Irr_Ago_s = dp.IrrV_NO_NE_Ago
                Irr_Set_s = dp.IrrV_NO_NE_Set
                Irr_Ott_s = dp.IrrV_NO_NE_Ott
                Irr_Nov_s = dp.IrrV_NO_NE_Nov
                Irr_Dic_s = dp.IrrV_NO_NE_Dic

            ElseIf ComboBox4.Text = "Est" Then

                Irr_Gen_s = dp.IrrV_O_E_Gen
                Irr_Feb_s = dp.IrrV_O_E_Feb
                Irr_Mar_s = dp.IrrV_O_E_Mar
                Irr_Apr_s = dp.IrrV_O_E_Apr
                Irr_Mag_s = dp.IrrV_O_E_Mag
                Irr_Giu_s = dp.IrrV_O_E_Giu
                Irr_Lug_s = dp.IrrV_O_E_Lug
                Irr_Ago_s = dp.IrrV_O_E_Ago
                Irr_Set_s = dp.IrrV_O_E_Set
                Irr_Ott_s = dp.IrrV_O_E_Ott
                Irr_Nov_s = dp.IrrV_O_E_Nov
                Irr_Dic_s = dp.IrrV_O_E_Dic

            ElseIf ComboBox4.Text = "Sud/Est" Then

                Irr_Gen_s = dp.IrrV_SO_SE_Gen
                Irr_Feb_s = dp.IrrV_SO_SE_Feb
                Irr_Mar_s = dp.IrrV_SO_SE_Mar
                Irr_Apr_s = dp.IrrV_SO_SE_Apr
                Irr_Mag_s = dp.IrrV_SO_SE_Mag
                Irr_Giu_s = dp.IrrV_SO_SE_Giu
                Irr_Lug_s = dp.IrrV_SO_SE_Lug
                Irr_Ago_s = dp.IrrV_SO_SE_Ago
                Irr_Set_s = dp.IrrV_SO_SE_Set
                Irr_Ott_s = dp.IrrV_SO_SE_Ott
                Irr_Nov_s = dp.IrrV_SO_SE_Nov
                Irr_Dic_s = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox4.Text = "Sud" Then

                ' Sud is the only southern choice with a group of its own, S.
                Irr_Gen_s = dp.IrrV_S_Gen
                Irr_Feb_s = dp.IrrV_S_Feb
                Irr_Mar_s = dp.IrrV_S_Mar
                Irr_Apr_s = dp.IrrV_S_Apr
                Irr_Mag_s = dp.IrrV_S_Mag
                Irr_Giu_s = dp.IrrV_S_Giu
                Irr_Lug_s = dp.IrrV_S_Lug
                Irr_Ago_s = dp.IrrV_S_Ago
                Irr_Set_s = dp.IrrV_S_Set
                Irr_Ott_s = dp.IrrV_S_Ott
                Irr_Nov_s = dp.IrrV_S_Nov
                Irr_Dic_s = dp.IrrV_S_Dic

            ElseIf ComboBox4.Text = "Sud/Ovest" Then

                ' Sud/Ovest reuses the SO_SE group that Sud/Est reads above, so the two choices
                ' give identical numbers.
                Irr_Gen_s = dp.IrrV_SO_SE_Gen
                Irr_Feb_s = dp.IrrV_SO_SE_Feb
                Irr_Mar_s = dp.IrrV_SO_SE_Mar
                Irr_Apr_s = dp.IrrV_SO_SE_Apr
                Irr_Mag_s = dp.IrrV_SO_SE_Mag
                Irr_Giu_s = dp.IrrV_SO_SE_Giu
                Irr_Lug_s = dp.IrrV_SO_SE_Lug
                Irr_Ago_s = dp.IrrV_SO_SE_Ago
                Irr_Set_s = dp.IrrV_SO_SE_Set
                Irr_Ott_s = dp.IrrV_SO_SE_Ott
                Irr_Nov_s = dp.IrrV_SO_SE_Nov
                Irr_Dic_s = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox4.Text = "Ovest" Then

                ' Ovest reuses the O_E group of Est.
                Irr_Gen_s = dp.IrrV_O_E_Gen
                Irr_Feb_s = dp.IrrV_O_E_Feb
                Irr_Mar_s = dp.IrrV_O_E_Mar
                Irr_Apr_s = dp.IrrV_O_E_Apr
                Irr_Mag_s = dp.IrrV_O_E_Mag
                Irr_Giu_s = dp.IrrV_O_E_Giu
                Irr_Lug_s = dp.IrrV_O_E_Lug
                Irr_Ago_s = dp.IrrV_O_E_Ago
                Irr_Set_s = dp.IrrV_O_E_Set
                Irr_Ott_s = dp.IrrV_O_E_Ott
                Irr_Nov_s = dp.IrrV_O_E_Nov
                Irr_Dic_s = dp.IrrV_O_E_Dic

            ElseIf ComboBox4.Text = "Nord/Ovest" Then

                Irr_Gen_s = dp.IrrV_NO_NE_Gen
                Irr_Feb_s = dp.IrrV_NO_NE_Feb
                Irr_Mar_s = dp.IrrV_NO_NE_Mar
                Irr_Apr_s = dp.IrrV_NO_NE_Apr
                Irr_Mag_s = dp.IrrV_NO_NE_Mag
                Irr_Giu_s = dp.IrrV_NO_NE_Giu
                Irr_Lug_s = dp.IrrV_NO_NE_Lug
                Irr_Ago_s = dp.IrrV_NO_NE_Ago
                Irr_Set_s = dp.IrrV_NO_NE_Set
                Irr_Ott_s = dp.IrrV_NO_NE_Ott
                Irr_Nov_s = dp.IrrV_NO_NE_Nov
                Irr_Dic_s = dp.IrrV_NO_NE_Dic

            Else
                Irr_Gen_s = 0
                Irr_Feb_s = 0
                Irr_Mar_s = 0
                Irr_Apr_s = 0
                Irr_Mag_s = 0
                Irr_Giu_s = 0
                Irr_Lug_s = 0
                Irr_Ago_s = 0
                Irr_Set_s = 0
                Irr_Ott_s = 0
                Irr_Nov_s = 0
                Irr_Dic_s = 0
            End If

            ' ComboBox7 chooses the group for the _o locals, which enter PsEs only through
            ' TextBox6 and coeff_AssE.
            If ComboBox7.Text = "Nord" Then

                Irr_Gen_o = dp.IrrV_N_Gen
                Irr_Feb_o = dp.IrrV_N_Feb
                Irr_Mar_o = dp.IrrV_N_Mar
                Irr_Apr_o = dp.IrrV_N_Apr
                Irr_Mag_o = dp.IrrV_N_Mag
                Irr_Giu_o = dp.IrrV_N_Giu
                Irr_Lug_o = dp.IrrV_N_Lug
                Irr_Ago_o = dp.IrrV_N_Ago
                Irr_Set_o = dp.IrrV_N_Set
                Irr_Ott_o = dp.IrrV_N_Ott
                Irr_Nov_o = dp.IrrV_N_Nov
                Irr_Dic_o = dp.IrrV_N_Dic

            ElseIf ComboBox7.Text = "Nord/Est" Then

                Irr_Gen_o = dp.IrrV_NO_NE_Gen
                Irr_Feb_o = dp.IrrV_NO_NE_Feb
                Irr_Mar_o = dp.IrrV_NO_NE_Mar
                Irr_Apr_o = dp.IrrV_NO_NE_Apr
                Irr_Mag_o = dp.IrrV_NO_NE_Mag
                Irr_Giu_o = dp.IrrV_NO_NE_Giu
                Irr_Lug_o = dp.IrrV_NO_NE_Lug
                Irr_Ago_o = dp.IrrV_NO_NE_Ago
                Irr_Set_o = dp.IrrV_NO_NE_Set
                Irr_Ott_o = dp.IrrV_NO_NE_Ott
                Irr_Nov_o = dp.IrrV_NO_NE_Nov
                Irr_Dic_o = dp.IrrV_NO_NE_Dic

            ElseIf ComboBox7.Text = "Est" Then

                Irr_Gen_o = dp.IrrV_O_E_Gen
                Irr_Feb_o = dp.IrrV_O_E_Feb
                Irr_Mar_o = dp.IrrV_O_E_Mar
                Irr_Apr_o = dp.IrrV_O_E_Apr
                Irr_Mag_o = dp.IrrV_O_E_Mag
                Irr_Giu_o = dp.IrrV_O_E_Giu
                Irr_Lug_o = dp.IrrV_O_E_Lug
                Irr_Ago_o = dp.IrrV_O_E_Ago
                Irr_Set_o = dp.IrrV_O_E_Set
                Irr_Ott_o = dp.IrrV_O_E_Ott
                Irr_Nov_o = dp.IrrV_O_E_Nov
                Irr_Dic_o = dp.IrrV_O_E_Dic

            ElseIf ComboBox7.Text = "Sud/Est" Then

                Irr_Gen_o = dp.IrrV_SO_SE_Gen
                Irr_Feb_o = dp.IrrV_SO_SE_Feb
                Irr_Mar_o = dp.IrrV_SO_SE_Mar
                Irr_Apr_o = dp.IrrV_SO_SE_Apr
                Irr_Mag_o = dp.IrrV_SO_SE_Mag
                Irr_Giu_o = dp.IrrV_SO_SE_Giu
                Irr_Lug_o = dp.IrrV_SO_SE_Lug
                Irr_Ago_o = dp.IrrV_SO_SE_Ago
                Irr_Set_o = dp.IrrV_SO_SE_Set
                Irr_Ott_o = dp.IrrV_SO_SE_Ott
                Irr_Nov_o = dp.IrrV_SO_SE_Nov
                Irr_Dic_o = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox7.Text = "Sud" Then

                Irr_Gen_o = dp.IrrV_S_Gen
                Irr_Feb_o = dp.IrrV_S_Feb
                Irr_Mar_o = dp.IrrV_S_Mar
                Irr_Apr_o = dp.IrrV_S_Apr
                Irr_Mag_o = dp.IrrV_S_Mag
                Irr_Giu_o = dp.IrrV_S_Giu
                Irr_Lug_o = dp.IrrV_S_Lug
                Irr_Ago_o = dp.IrrV_S_Ago
                Irr_Set_o = dp.IrrV_S_Set
                Irr_Ott_o = dp.IrrV_S_Ott
                Irr_Nov_o = dp.IrrV_S_Nov
                Irr_Dic_o = dp.IrrV_S_Dic

            ElseIf ComboBox7.Text = "Sud/Ovest" Then

                Irr_Gen_o = dp.IrrV_SO_SE_Gen
                Irr_Feb_o = dp.IrrV_SO_SE_Feb
                Irr_Mar_o = dp.IrrV_SO_SE_Mar
                Irr_Apr_o = dp.IrrV_SO_SE_Apr
                Irr_Mag_o = dp.IrrV_SO_SE_Mag
                Irr_Giu_o = dp.IrrV_SO_SE_Giu
                Irr_Lug_o = dp.IrrV_SO_SE_Lug
                Irr_Ago_o = dp.IrrV_SO_SE_Ago
                Irr_Set_o = dp.IrrV_SO_SE_Set
                Irr_Ott_o = dp.IrrV_SO_SE_Ott
                Irr_Nov_o = dp.IrrV_SO_SE_Nov
                Irr_Dic_o = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox7.Text = "Ovest" Then

                Irr_Gen_o = dp.IrrV_O_E_Gen
                Irr_Feb_o = dp.IrrV_O_E_Feb
                Irr_Mar_o = dp.IrrV_O_E_Mar
                Irr_Apr_o = dp.IrrV_O_E_Apr
                Irr_Mag_o = dp.IrrV_O_E_Mag
                Irr_Giu_o = dp.IrrV_O_E_Giu
                Irr_Lug_o = dp.IrrV_O_E_Lug
                Irr_Ago_o = dp.IrrV_O_E_Ago
                Irr_Set_o = dp.IrrV_O_E_Set
                Irr_Ott_o = dp.IrrV_O_E_Ott
                Irr_Nov_o = dp.IrrV_O_E_Nov
                Irr_Dic_o = dp.IrrV_O_E_Dic

            ElseIf ComboBox7.Text = "Nord/Ovest" Then

                Irr_Gen_o = dp.IrrV_NO_NE_Gen
                Irr_Feb_o = dp.IrrV_NO_NE_Feb
                Irr_Mar_o = dp.IrrV_NO_NE_Mar
                Irr_Apr_o = dp.IrrV_NO_NE_Apr
                Irr_Mag_o = dp.IrrV_NO_NE_Mag
                Irr_Giu_o = dp.IrrV_NO_NE_Giu
                Irr_Lug_o = dp.IrrV_NO_NE_Lug
                Irr_Ago_o = dp.IrrV_NO_NE_Ago
                Irr_Set_o = dp.IrrV_NO_NE_Set
                Irr_Ott_o = dp.IrrV_NO_NE_Ott
                Irr_Nov_o = dp.IrrV_NO_NE_Nov
                Irr_Dic_o = dp.IrrV_NO_NE_Dic

            Else
                Irr_Gen_o = 0
                Irr_Feb_o = 0
                Irr_Mar_o = 0
                Irr_Apr_o = 0
                Irr_Mag_o = 0
                Irr_Giu_o = 0
                Irr_Lug_o = 0
                Irr_Ago_o = 0
                Irr_Set_o = 0
                Irr_Ott_o = 0
                Irr_Nov_o = 0
                Irr_Dic_o = 0
            End If

            ' ComboBox8 chooses the group for the _so locals, used only with TextBox1 and
            ' coeff_AssE.
            If ComboBox8.Text = "Nord" Then

                Irr_Gen_so = dp.IrrV_N_Gen
                Irr_Feb_so = dp.IrrV_N_Feb
                Irr_Mar_so = dp.IrrV_N_Mar
                Irr_Apr_so = dp.IrrV_N_Apr
                Irr_Mag_so = dp.IrrV_N_Mag
                Irr_Giu_so = dp.IrrV_N_Giu
                Irr_Lug_so = dp.IrrV_N_Lug
                Irr_Ago_so = dp.IrrV_N_Ago
                Irr_Set_so = dp.IrrV_N_Set
                Irr_Ott_so = dp.IrrV_N_Ott
                Irr_Nov_so = dp.IrrV_N_Nov
                Irr_Dic_so = dp.IrrV_N_Dic

            ElseIf ComboBox8.Text = "Nord/Est" Then

                Irr_Gen_so = dp.IrrV_NO_NE_Gen
                Irr_Feb_so = dp.IrrV_NO_NE_Feb
                Irr_Mar_so = dp.IrrV_NO_NE_Mar
                Irr_Apr_so = dp.IrrV_NO_NE_Apr
                Irr_Mag_so = dp.IrrV_NO_NE_Mag
                Irr_Giu_so = dp.IrrV_NO_NE_Giu
                Irr_Lug_so = dp.IrrV_NO_NE_Lug
                Irr_Ago_so = dp.IrrV_NO_NE_Ago
                Irr_Set_so = dp.IrrV_NO_NE_Set
                Irr_Ott_so = dp.IrrV_NO_NE_Ott
                Irr_Nov_so = dp.IrrV_NO_NE_Nov
                Irr_Dic_so = dp.IrrV_NO_NE_Dic

            ElseIf ComboBox8.Text = "Est" Then


                Irr_Gen_so = dp.IrrV_O_E_Gen
                Irr_Feb_so = dp.IrrV_O_E_Feb
                Irr_Mar_so = dp.IrrV_O_E_Mar
                Irr_Apr_so = dp.IrrV_O_E_Apr
                Irr_Mag_so = dp.IrrV_O_E_Mag
                Irr_Giu_so = dp.IrrV_O_E_Giu
                Irr_Lug_so = dp.IrrV_O_E_Lug
                Irr_Ago_so = dp.IrrV_O_E_Ago
                Irr_Set_so = dp.IrrV_O_E_Set
                Irr_Ott_so = dp.IrrV_O_E_Ott
                Irr_Nov_so = dp.IrrV_O_E_Nov
                Irr_Dic_so = dp.IrrV_O_E_Dic

            ElseIf ComboBox8.Text = "Sud/Est" Then

                Irr_Gen_so = dp.IrrV_SO_SE_Gen
                Irr_Feb_so = dp.IrrV_SO_SE_Feb
                Irr_Mar_so = dp.IrrV_SO_SE_Mar
                Irr_Apr_so = dp.IrrV_SO_SE_Apr
                Irr_Mag_so = dp.IrrV_SO_SE_Mag
                Irr_Giu_so = dp.IrrV_SO_SE_Giu
                Irr_Lug_so = dp.IrrV_SO_SE_Lug
                Irr_Ago_so = dp.IrrV_SO_SE_Ago
                Irr_Set_so = dp.IrrV_SO_SE_Set
                Irr_Ott_so = dp.IrrV_SO_SE_Ott
                Irr_Nov_so = dp.IrrV_SO_SE_Nov
                Irr_Dic_so = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox8.Text = "Sud" Then

                Irr_Gen_so = dp.IrrV_S_Gen
                Irr_Feb_so = dp.IrrV_S_Feb
                Irr_Mar_so = dp.IrrV_S_Mar
                Irr_Apr_so = dp.IrrV_S_Apr
                Irr_Mag_so = dp.IrrV_S_Mag
                Irr_Giu_so = dp.IrrV_S_Giu
                Irr_Lug_so = dp.IrrV_S_Lug
                Irr_Ago_so = dp.IrrV_S_Ago
                Irr_Set_so = dp.IrrV_S_Set
                Irr_Ott_so = dp.IrrV_S_Ott
                Irr_Nov_so = dp.IrrV_S_Nov
                Irr_Dic_so = dp.IrrV_S_Dic

            ElseIf ComboBox8.Text = "Sud/Ovest" Then

                Irr_Gen_so = dp.IrrV_SO_SE_Gen
                Irr_Feb_so = dp.IrrV_SO_SE_Feb
                Irr_Mar_so = dp.IrrV_SO_SE_Mar
                Irr_Apr_so = dp.IrrV_SO_SE_Apr
                Irr_Mag_so = dp.IrrV_SO_SE_Mag
                Irr_Giu_so = dp.IrrV_SO_SE_Giu
                Irr_Lug_so = dp.IrrV_SO_SE_Lug
                Irr_Ago_so = dp.IrrV_SO_SE_Ago
                Irr_Set_so = dp.IrrV_SO_SE_Set
                Irr_Ott_so = dp.IrrV_SO_SE_Ott
                Irr_Nov_so = dp.IrrV_SO_SE_Nov
                Irr_Dic_so = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox8.Text = "Ovest" Then

                Irr_Gen_so = dp.IrrV_O_E_Gen
                Irr_Feb_so = dp.IrrV_O_E_Feb
                Irr_Mar_so = dp.IrrV_O_E_Mar
                Irr_Apr_so = dp.IrrV_O_E_Apr
                Irr_Mag_so = dp.IrrV_O_E_Mag
                Irr_Giu_so = dp.IrrV_O_E_Giu
                Irr_Lug_so = dp.IrrV_O_E_Lug
                Irr_Ago_so = dp.IrrV_O_E_Ago
                Irr_Set_so = dp.IrrV_O_E_Set
                Irr_Ott_so = dp.IrrV_O_E_Ott
                Irr_Nov_so = dp.IrrV_O_E_Nov
                Irr_Dic_so = dp.IrrV_O_E_Dic

            ElseIf ComboBox8.Text = "Nord/Ovest" Then

                Irr_Gen_so = dp.IrrV_NO_NE_Gen
                Irr_Feb_so = dp.IrrV_NO_NE_Feb
                Irr_Mar_so = dp.IrrV_NO_NE_Mar
                Irr_Apr_so = dp.IrrV_NO_NE_Apr
                Irr_Mag_so = dp.IrrV_NO_NE_Mag
                Irr_Giu_so = dp.IrrV_NO_NE_Giu
                Irr_Lug_so = dp.IrrV_NO_NE_Lug
                Irr_Ago_so = dp.IrrV_NO_NE_Ago
                Irr_Set_so = dp.IrrV_NO_NE_Set
                Irr_Ott_so = dp.IrrV_NO_NE_Ott
                Irr_Nov_so = dp.IrrV_NO_NE_Nov
                Irr_Dic_so = dp.IrrV_NO_NE_Dic

            Else
                Irr_Gen_so = 0
                Irr_Feb_so = 0
                Irr_Mar_so = 0
                Irr_Apr_so = 0
                Irr_Mag_so = 0
                Irr_Giu_so = 0
                Irr_Lug_so = 0
                Irr_Ago_so = 0
                Irr_Set_so = 0
                Irr_Ott_so = 0
                Irr_Nov_so = 0
                Irr_Dic_so = 0
            End If

            ' ComboBox9 chooses the group for the _oso locals, used only with TextBox11 and
            ' coeff_AssE.
            If ComboBox9.Text = "Nord" Then

                Irr_Gen_oso = dp.IrrV_N_Gen
                Irr_Feb_oso = dp.IrrV_N_Feb
                Irr_Mar_oso = dp.IrrV_N_Mar
                Irr_Apr_oso = dp.IrrV_N_Apr
                Irr_Mag_oso = dp.IrrV_N_Mag
                Irr_Giu_oso = dp.IrrV_N_Giu
                Irr_Lug_oso = dp.IrrV_N_Lug
                Irr_Ago_oso = dp.IrrV_N_Ago
                Irr_Set_oso = dp.IrrV_N_Set
                Irr_Ott_oso = dp.IrrV_N_Ott
                Irr_Nov_oso = dp.IrrV_N_Nov
                Irr_Dic_oso = dp.IrrV_N_Dic

            ElseIf ComboBox9.Text = "Nord/Est" Then

                Irr_Gen_oso = dp.IrrV_NO_NE_Gen
                Irr_Feb_oso = dp.IrrV_NO_NE_Feb
                Irr_Mar_oso = dp.IrrV_NO_NE_Mar
                Irr_Apr_oso = dp.IrrV_NO_NE_Apr
                Irr_Mag_oso = dp.IrrV_NO_NE_Mag
                Irr_Giu_oso = dp.IrrV_NO_NE_Giu
                Irr_Lug_oso = dp.IrrV_NO_NE_Lug
                Irr_Ago_oso = dp.IrrV_NO_NE_Ago
                Irr_Set_oso = dp.IrrV_NO_NE_Set
                Irr_Ott_oso = dp.IrrV_NO_NE_Ott
                Irr_Nov_oso = dp.IrrV_NO_NE_Nov
                Irr_Dic_oso = dp.IrrV_NO_NE_Dic

            ElseIf ComboBox9.Text = "Est" Then

                Irr_Gen_oso = dp.IrrV_O_E_Gen
                Irr_Feb_oso = dp.IrrV_O_E_Feb
                Irr_Mar_oso = dp.IrrV_O_E_Mar
                Irr_Apr_oso = dp.IrrV_O_E_Apr
                Irr_Mag_oso = dp.IrrV_O_E_Mag
                Irr_Giu_oso = dp.IrrV_O_E_Giu
                Irr_Lug_oso = dp.IrrV_O_E_Lug
                Irr_Ago_oso = dp.IrrV_O_E_Ago
                Irr_Set_oso = dp.IrrV_O_E_Set
                Irr_Ott_oso = dp.IrrV_O_E_Ott
                Irr_Nov_oso = dp.IrrV_O_E_Nov
                Irr_Dic_oso = dp.IrrV_O_E_Dic

            ElseIf ComboBox9.Text = "Sud/Est" Then

                Irr_Gen_oso = dp.IrrV_SO_SE_Gen
                Irr_Feb_oso = dp.IrrV_SO_SE_Feb
                Irr_Mar_oso = dp.IrrV_SO_SE_Mar
                Irr_Apr_oso = dp.IrrV_SO_SE_Apr
                Irr_Mag_oso = dp.IrrV_SO_SE_Mag
                Irr_Giu_oso = dp.IrrV_SO_SE_Giu
                Irr_Lug_oso = dp.IrrV_SO_SE_Lug
                Irr_Ago_oso = dp.IrrV_SO_SE_Ago
                Irr_Set_oso = dp.IrrV_SO_SE_Set
                Irr_Ott_oso = dp.IrrV_SO_SE_Ott
                Irr_Nov_oso = dp.IrrV_SO_SE_Nov
                Irr_Dic_oso = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox9.Text = "Sud" Then

                Irr_Gen_oso = dp.IrrV_S_Gen
                Irr_Feb_oso = dp.IrrV_S_Feb
                Irr_Mar_oso = dp.IrrV_S_Mar
                Irr_Apr_oso = dp.IrrV_S_Apr
                Irr_Mag_oso = dp.IrrV_S_Mag
                Irr_Giu_oso = dp.IrrV_S_Giu
                Irr_Lug_oso = dp.IrrV_S_Lug
                Irr_Ago_oso = dp.IrrV_S_Ago
                Irr_Set_oso = dp.IrrV_S_Set
                Irr_Ott_oso = dp.IrrV_S_Ott
                Irr_Nov_oso = dp.IrrV_S_Nov
                Irr_Dic_oso = dp.IrrV_S_Dic

            ElseIf ComboBox9.Text = "Sud/Ovest" Then

                Irr_Gen_oso = dp.IrrV_SO_SE_Gen
                Irr_Feb_oso = dp.IrrV_SO_SE_Feb
                Irr_Mar_oso = dp.IrrV_SO_SE_Mar
                Irr_Apr_oso = dp.IrrV_SO_SE_Apr
                Irr_Mag_oso = dp.IrrV_SO_SE_Mag
                Irr_Giu_oso = dp.IrrV_SO_SE_Giu
                Irr_Lug_oso = dp.IrrV_SO_SE_Lug
                Irr_Ago_oso = dp.IrrV_SO_SE_Ago
                Irr_Set_oso = dp.IrrV_SO_SE_Set
                Irr_Ott_oso = dp.IrrV_SO_SE_Ott
                Irr_Nov_oso = dp.IrrV_SO_SE_Nov
                Irr_Dic_oso = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox9.Text = "Ovest" Then

                Irr_Gen_oso = dp.IrrV_O_E_Gen
                Irr_Feb_oso = dp.IrrV_O_E_Feb
                Irr_Mar_oso = dp.IrrV_O_E_Mar
                Irr_Apr_oso = dp.IrrV_O_E_Apr
                Irr_Mag_oso = dp.IrrV_O_E_Mag
                Irr_Giu_oso = dp.IrrV_O_E_Giu
                Irr_Lug_oso = dp.IrrV_O_E_Lug
                Irr_Ago_oso = dp.IrrV_O_E_Ago
                Irr_Set_oso = dp.IrrV_O_E_Set
                Irr_Ott_oso = dp.IrrV_O_E_Ott
                Irr_Nov_oso = dp.IrrV_O_E_Nov
                Irr_Dic_oso = dp.IrrV_O_E_Dic

            ElseIf ComboBox9.Text = "Nord/Ovest" Then

                Irr_Gen_oso = dp.IrrV_NO_NE_Gen
                Irr_Feb_oso = dp.IrrV_NO_NE_Feb
                Irr_Mar_oso = dp.IrrV_NO_NE_Mar
                Irr_Apr_oso = dp.IrrV_NO_NE_Apr
                Irr_Mag_oso = dp.IrrV_NO_NE_Mag
                Irr_Giu_oso = dp.IrrV_NO_NE_Giu
                Irr_Lug_oso = dp.IrrV_NO_NE_Lug
                Irr_Ago_oso = dp.IrrV_NO_NE_Ago
                Irr_Set_oso = dp.IrrV_NO_NE_Set
                Irr_Ott_oso = dp.IrrV_NO_NE_Ott
                Irr_Nov_oso = dp.IrrV_NO_NE_Nov
                Irr_Dic_oso = dp.IrrV_NO_NE_Dic

            Else
                Irr_Gen_oso = 0
                Irr_Feb_oso = 0
                Irr_Mar_oso = 0
                Irr_Apr_oso = 0
                Irr_Mag_oso = 0
                Irr_Giu_oso = 0
                Irr_Lug_oso = 0
                Irr_Ago_oso = 0
                Irr_Set_oso = 0
                Irr_Ott_oso = 0
                Irr_Nov_oso = 0
                Irr_Dic_oso = 0
            End If

            ' PsEs for Gen. Each monthly value is multiplied by 1000000 and divided by 24 × 3600 =
            ' 86400, about 11.574, so 10 becomes about 115.74. A (1 − b_serra) share covers the
            ' TextBox6, TextBox1 and TextBox11 terms with coeff_AssE, plus dp.IrrO_ on TextBox28
            ' with coeff_AssE_orizz. A b_serra share covers two terms divided by 7.7: the
            ' ComboBox4 value on TextBox4 × TextBox7 with coeff_AssI, and dp.IrrO_ on TextBox25 ×
            ' TextBox26 with coeff_AssI2. Everything is scaled by TextBox20 × 0.87 × 0.85 =
            ' TextBox20 × 0.7395.
            PsEs1_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Gen_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Gen_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Gen_oso * 1000000 / (24 * 3600) + dp.IrrO_Gen * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Gen_s * 1000000 / (24 * 3600) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text)) / 7.7 + b_serra * dp.IrrO_Gen * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            ' Same formula with the Feb entries. The b_serra term is grouped with different
            ' parentheses from the later months, which changes the value by no more than
            ' floating-point rounding.
            PsEs2_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Feb_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Feb_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Feb_oso * 1000000 / (24 * 3600) + dp.IrrO_Feb * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Feb_s * 1000000 / (24 * 3600) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text)) / 7.7 + b_serra * dp.IrrO_Feb * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            ' From Mar on, only the month suffix changes from line to line, so an edit to one
            ' month has to be copied to all twelve.
            PsEs3_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Mar_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Mar_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Mar_oso * 1000000 / (24 * 3600) + dp.IrrO_Mar * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Mar_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Mar * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            ' One outer term as an example: TextBox6 = 4, coeff_AssE = 0.6 and a monthly value of
            ' 10 give 4 × 0.6 × 115.74 ≈ 277.8. With b_serra = 0.25, 0.75 of it remains, about
            ' 208.3, before the TextBox20 × 0.7395 scaling.
            PsEs4_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Apr_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Apr_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Apr_oso * 1000000 / (24 * 3600) + dp.IrrO_Apr * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Apr_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Apr * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            ' One inner term as an example: TextBox4 = 10, TextBox7 = 2, coeff_AssI = 0.9, a
            ' ComboBox4 value of 10 and b_serra = 0.25 give 0.25 × 115.74 × 10 × 0.9 × 2 / 7.7 ≈
            ' 67.6.
            PsEs5_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Mag_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Mag_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Mag_oso * 1000000 / (24 * 3600) + dp.IrrO_Mag * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Mag_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Mag * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            PsEs6_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Giu_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Giu_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Giu_oso * 1000000 / (24 * 3600) + dp.IrrO_Giu * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Giu_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Giu * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            PsEs7_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Lug_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Lug_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Lug_oso * 1000000 / (24 * 3600) + dp.IrrO_Lug * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Lug_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Lug * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            PsEs8_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Ago_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Ago_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Ago_oso * 1000000 / (24 * 3600) + dp.IrrO_Ago * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Ago_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Ago * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            PsEs9_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Set_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Set_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Set_oso * 1000000 / (24 * 3600) + dp.IrrO_Set * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Set_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Set * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            PsEs10_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Ott_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Ott_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Ott_oso * 1000000 / (24 * 3600) + dp.IrrO_Ott * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Ott_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Ott * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            PsEs11_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Nov_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Nov_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Nov_oso * 1000000 / (24 * 3600) + dp.IrrO_Nov * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Nov_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Nov * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)
            ' Dic closes the series; nothing in this method combines the twelve PsEs values
            ' further.
            PsEs12_serra = CDbl(TextBox20.Text) * 0.87 * 0.85 * ((1 - b_serra) * (CDbl(TextBox6.Text) * coeff_AssE * Irr_Dic_o * 1000000 / (24 * 3600) + CDbl(TextBox1.Text) * coeff_AssE * Irr_Dic_so * 1000000 / (24 * 3600) + CDbl(TextBox11.Text) * coeff_AssE * Irr_Dic_oso * 1000000 / (24 * 3600) + dp.IrrO_Dic * 1000000 / (24 * 3600) * CDbl(TextBox28.Text) * coeff_AssE_orizz) + (b_serra * Irr_Dic_s * 1000000 / (24 * 3600)) * CDbl(TextBox4.Text) * coeff_AssI * CDbl(TextBox7.Text) / 7.7 + b_serra * dp.IrrO_Dic * 1000000 / (24 * 3600) * CDbl(TextBox25.Text) * coeff_AssI2 * CDbl(TextBox26.Text) / 7.7)

            ' Pss for Gen uses only the ComboBox4 value: converted value × TextBox20 × 0.7395 ×
            ' TextBox17 × 0.7395 × TextBox10, so the 0.87 × 0.85 factor is applied twice, about
            ' 0.5469 overall. With a value of 10, TextBox20 = 1, TextBox17 = 0.5 and TextBox10 = 2
            ' this gives 115.74 × 0.5469 × 1 ≈ 63.3. Unlike PsEs, it is not weighted by b_serra.
            Pss1_serra = Irr_Gen_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            ' The remaining months repeat the Gen formula with their own entries. A zero group
            ' from an unmatched ComboBox4 makes all of them 0.
            Pss2_serra = Irr_Feb_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss3_serra = Irr_Mar_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss4_serra = Irr_Apr_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss5_serra = Irr_Mag_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss6_serra = Irr_Giu_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss7_serra = Irr_Lug_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss8_serra = Irr_Ago_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss9_serra = Irr_Set_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss10_serra = Irr_Ott_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss11_serra = Irr_Nov_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)
            Pss12_serra = Irr_Dic_s * 1000000 / (24 * 3600) * CDbl(TextBox20.Text) * 0.87 * 0.85 * CDbl(TextBox17.Text) * 0.87 * 0.85 * CDbl(TextBox10.Text)


            ' Called only after b_serra, Hts_serra and all twenty-four monthly values have been
            ' assigned on this click. It sits inside the Try, so an exception from it shows the
            ' data-entry message and skips both the success message and Me.Close.
            salva_serra()

            ' Reached only when every step above, salva_serra included, finished without an
            ' exception.
            MsgBox("La serra è stata creata correttamente!", MsgBoxStyle.Information, "PRIVETRO")

            ' Closing only on success keeps the form and its entries available after any failure.
            Me.Close()

        Catch

            ' Catches every exception type without inspecting it. A parse failure, a failed
            ' comparison and an error inside salva_serra therefore all show this one message.
            MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")

        End Try

    End Sub


End Class
