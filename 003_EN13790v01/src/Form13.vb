' Edits a set of generator settings held in shared variables. Form13_Load copies those variables,
' and options on mainform, into the controls; the handlers keep dependent fields in step while the
' user edits; Button1_Click checks the inputs and writes everything back before closing. Several
' fields are derived, not typed: the burner-type and height combos pick a value for TextBox31, and
' the age combo computes TextBox34 from the power in TextBox433. The fuel combo and five radio
' buttons on mainform mirror each other in both directions. Setting a control in Form13_Load fires
' its change handler, so the load order decides which value wins.
Imports MySql.Data.MySqlClient
Public Class Form13

    Public aform1 As Form1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The text passes through the shared variable t around ReplacePointtoComma, so whatever that
    ''' routine leaves in t ends up in the box. A blank box becomes 0 so that Button1_Click's CSng
    ''' conversions and numeric comparisons never meet an empty string.
    ''' </summary>
    Private Sub TextBox20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.LostFocus
        t = TextBox20.Text : ReplacePointtoComma() : TextBox20.Text = t
        If TextBox20.Text = "" Then TextBox20.Text = 0
    End Sub

    Private Sub TextBox21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.LostFocus
        t = TextBox21.Text : ReplacePointtoComma() : TextBox21.Text = t
        If TextBox21.Text = "" Then TextBox21.Text = 0
    End Sub

    Private Sub TextBox22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.LostFocus
        t = TextBox22.Text : ReplacePointtoComma() : TextBox22.Text = t
        If TextBox22.Text = "" Then TextBox22.Text = 0
    End Sub

    Private Sub TextBox31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.LostFocus
        t = TextBox31.Text : ReplacePointtoComma() : TextBox31.Text = t
        If TextBox31.Text = "" Then TextBox31.Text = 0
    End Sub

    Private Sub TextBox34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.LostFocus
        t = TextBox34.Text : ReplacePointtoComma() : TextBox34.Text = t
        If TextBox34.Text = "" Then TextBox34.Text = 0
    End Sub

    ''' <summary>
    ''' A blank power becomes 0 here, which ComboBox49_SelectedIndexChanged treats as power not
    ''' defined.
    ''' </summary>
    Private Sub TextBox433_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox433.LostFocus
        t = TextBox433.Text : ReplacePointtoComma() : TextBox433.Text = t
        If TextBox433.Text = "" Then TextBox433.Text = 0
    End Sub

    ''' <summary>
    ''' Picks the value for TextBox31 from the burner type. Three types have a fixed value. The
    ''' other two also depend on the height in ComboBox38, so for those two the combo is shown and
    ''' the value is chosen by the second If block.
    ''' </summary>
    Private Sub ComboBox29_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox29.SelectedIndexChanged
        ' Cleared first, so a height-dependent type with no height chosen yet leaves the box empty
        ' rather than keeping the previous type's value.
        TextBox31.Text = ""
        If ComboBox29.Text = "Bruciatori ad aria soffiata con chiusura all`aria comburente all`arresto" Then
            ComboBox38.Visible = False
            Label598.Visible = False
            TextBox31.Text = 0.2
        ElseIf ComboBox29.Text = "Bruciatori soffiati a premiscelazione totale" Then
            ComboBox38.Visible = False
            Label598.Visible = False
            TextBox31.Text = 0.2
        ElseIf ComboBox29.Text = "Generatori con scarico a parete" Then
            ComboBox38.Visible = False
            Label598.Visible = False
            TextBox31.Text = 0.4
        ElseIf ComboBox29.Text = "Bruciatori ad aria soffiata senza chiusura all`aria comburente all`arresto" Then
            ' ComboBox38 keeps its old selection while hidden, so switching back to this type
            ' reuses that height at once in the block below.
            ComboBox38.Visible = True : Label598.Visible = True
        ElseIf ComboBox29.Text = "Bruciatori atmosferici a gas" Then
            ComboBox38.Visible = True : Label598.Visible = True
        End If

        ' Example: "Bruciatori atmosferici a gas" with ">10 m" gives 1.6. With "<10 m" it gives
        ' 1.2.
        If ComboBox29.Text = "Bruciatori ad aria soffiata senza chiusura all`aria comburente all`arresto" Then
            If ComboBox38.Text = "<10 m" Then
                TextBox31.Text = 1
            ElseIf ComboBox38.Text = ">10 m" Then
                TextBox31.Text = 1.2
            End If
        ElseIf ComboBox29.Text = "Bruciatori atmosferici a gas" Then
            If ComboBox38.Text = "<10 m" Then
                TextBox31.Text = 1.2
            ElseIf ComboBox38.Text = ">10 m" Then
                TextBox31.Text = 1.6
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the height lookup from ComboBox29's handler, so changing only the height also
    ''' updates TextBox31.
    ''' </summary>
    Private Sub ComboBox38_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox38.SelectedIndexChanged
        If ComboBox29.Text = "Bruciatori ad aria soffiata senza chiusura all`aria comburente all`arresto" Then
            If ComboBox38.Text = "<10 m" Then
                TextBox31.Text = 1
            ElseIf ComboBox38.Text = ">10 m" Then
                TextBox31.Text = 1.2
            End If
        ElseIf ComboBox29.Text = "Bruciatori atmosferici a gas" Then
            If ComboBox38.Text = "<10 m" Then
                TextBox31.Text = 1.2
            ElseIf ComboBox38.Text = ">10 m" Then
                TextBox31.Text = 1.6
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes TextBox34 as a + b·log10(power), rounded to one decimal, using coefficients chosen
    ''' by the age bracket.
    ''' </summary>
    Private Sub ComboBox49_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox49.SelectedIndexChanged
        TextBox34.Text = ""
        If TextBox433.Text = "" Then
            ' A blank or zero power would make Log10 unusable, so the choice is refused and the
            ' selection is reset to -1. That reset fires this handler again with index -1, and the
            ' >= 0 test stops a second message.
            If (ComboBox49.SelectedIndex >= 0) Then MsgBox("Potenza termica nominale al focolare del generatore non definita!", MsgBoxStyle.Exclamation, "PRIVETRO") : ComboBox49.SelectedIndex = -1
        ElseIf TextBox433.Text = 0 Then
            If (ComboBox49.SelectedIndex >= 0) Then MsgBox("Potenza termica nominale al focolare del generatore non definita!", MsgBoxStyle.Exclamation, "PRIVETRO") : ComboBox49.SelectedIndex = -1
        Else
            If ComboBox49.Text = "fino a 5 anni" Then
                ' Example with power 100: Log10 gives 2, so 1.72 - 0.88 = 0.84, times 10 is 8.4,
                ' CInt gives 8, divided by 10 gives 0.8. With the same power, the other brackets
                ' give 3.4 and 5.1.
                TextBox34.Text = CInt((1.72 - 0.44 * System.Math.Log10(TextBox433.Text)) * 10) / 10
            ElseIf ComboBox49.Text = "da 6 a 11 anni" Then
                TextBox34.Text = CInt((6.9 - 1.76 * System.Math.Log10(TextBox433.Text)) * 10) / 10
            ElseIf ComboBox49.Text = "superiore a 12 anni" Then
                TextBox34.Text = CInt((10.35 - 2.64 * System.Math.Log10(TextBox433.Text)) * 10) / 10
            End If
        End If
    End Sub

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CheckBox1 is forced off and locked under RadioButton24. It becomes editable under
        ' RadioButton45. CheckedChanged fires only when the value actually changes.
        If mainform.RadioButton24.Checked = True Then
            CheckBox1.CheckState = 0
            CheckBox1.Enabled = False : Label255.Visible = False : ComboBox41.Visible = False
        End If
        If mainform.RadioButton45.Checked = True Then
            CheckBox1.Enabled = True
            If Personalizza_C_CALDAIA = True Then CheckBox1.Checked = True Else CheckBox1.Checked = False
            Label255.Visible = True : ComboBox41.Visible = True
        End If
        'CIRCOLAZIONE
        If Circolazione_CALDAIA = 1 Then
            RadioButton1.Checked = True
        Else
            RadioButton2.Checked = True
        End If
        '' PESO
        ComboBox1.SelectedIndex = Peso_gen_CALDAIA - 1
        'TIPO GEN
        ComboBox29.SelectedItem = Tipo_gen_CALDAIA
        'COMBUSTIBILE
        If mainform.RadioButton37.Checked = True Then
            ' The fuel code stored is the combo index plus one, with 0 meaning none. Setting the
            ' index fires ComboBox41's handler, which checks the same radio button that is already
            ' checked.
            ComboBox41.SelectedIndex = 0
            Combustibile_CALDAIA = 1
        ElseIf mainform.RadioButton42.Checked = True Then
            ComboBox41.SelectedIndex = 1
            Combustibile_CALDAIA = 2
        ElseIf mainform.RadioButton15.Checked = True Then
            ComboBox41.SelectedIndex = 2
            Combustibile_CALDAIA = 3
        ElseIf mainform.RadioButton19.Checked = True Then
            ComboBox41.SelectedIndex = 3
            Combustibile_CALDAIA = 4
        ElseIf mainform.RadioButton36.Checked = True Then
            ComboBox41.SelectedIndex = 4
            Combustibile_CALDAIA = 5
        Else
            ComboBox41.SelectedIndex = -1
            Combustibile_CALDAIA = 0
        End If
        'INSTALLAZIONE_CALDAIA
        ComboBox28.SelectedItem = Installazione_CALDAIA
        'UBICAZIONE_CALDAIA
        ComboBox2.SelectedIndex = CInt(Ubicazione_CALDAIA) - 1
        'POTENZA FOCOLARE CALDAIA
        TextBox433.Text = Potenza_Focolare_CALDAIA
        ' TextBox433 is filled first, so the ComboBox49 handler fired by this assignment computes
        ' from the stored power. A stored power of 0 shows its warning during load.
        ComboBox49.SelectedItem = Età_CALDAIA
        ComboBox38.SelectedItem = Altezza_CALDAIA
        TextBox21.Text = Potenza_bruciatore_CALDAIA
        TextBox22.Text = Potenza_pompe_CALDAIA
        ' Overwrites the value computed by ComboBox49's handler, so the saved value is shown, not
        ' a recomputed one.
        TextBox34.Text = P1gnenv_CALDAIA
        ' Likewise overwrites the value set when ComboBox29's handler ran on the earlier
        ' assignment of Tipo_gen_CALDAIA.
        TextBox31.Text = P1choff_CALDAIA
        TextBox20.Text = P1chon_CALDAIA
        TextBox1.Text = teta_gnav_CALDAIA
        'PUNTO 1
        TextBox5.Text = Rendimento_tu_CALDAIA / 100
        'TETA_GNTEST_C_CALDAIA
        If teta_gntest_C_CALDAIA = 35 Then
            ' Setting the index fires ComboBox3's handler, which fills TextBox6 with 35 or 40. Any
            ' other stored value leaves the combo and TextBox6 as CheckBox1's handler left them.
            ComboBox3.SelectedIndex = 0
        ElseIf teta_gntest_C_CALDAIA = 40 Then
            ComboBox3.SelectedIndex = 1
        End If
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        t = TextBox1.Text : ReplacePointtoComma() : TextBox1.Text = t
        If TextBox1.Text = "" Then TextBox1.Text = 0
    End Sub

    ''' <summary>
    ''' Accepts the efficiency as a fraction. It is stored times 100 on save and divided by 100 on
    ''' load.
    ''' </summary>
    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        t = TextBox5.Text : ReplacePointtoComma() : TextBox5.Text = t
        If TextBox5.Text = "" Then TextBox5.Text = 0
        ' Example: 0.92 passes and is saved as 92. Typing 92 is above 1.11, so the value is
        ' rejected and reset to 0.
        If TextBox5.Text > 1.11 Then
            MsgBox("Inserire il rendimento termico utile in percentuale", MsgBoxStyle.Exclamation, "PRIVETRO")
            TextBox5.Text = 0
        End If
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        t = TextBox6.Text : ReplacePointtoComma() : TextBox6.Text = t
        If TextBox6.Text = "" Then TextBox6.Text = 0
    End Sub

    ''' <summary>
    ''' Unchecked means no custom test temperature: the group is locked and the index is set to 1,
    ''' whose handler yields 40. Checked clears the choice, so Button1_Click demands a new one.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            GroupBox3.Enabled = True
            ComboBox3.SelectedIndex = -1
        Else
            GroupBox3.Enabled = False
            ComboBox3.SelectedIndex = 1
            TextBox6.Text = 40
        End If
    End Sub

    ''' <summary>
    ''' Blank boxes are set to 0 first, because comparing "" with a number below would fail on
    ''' conversion.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox20.Text = "" Then TextBox20.Text = 0
        If TextBox21.Text = "" Then TextBox21.Text = 0
        If TextBox22.Text = "" Then TextBox22.Text = 0
        If TextBox31.Text = "" Then TextBox31.Text = 0
        If TextBox34.Text = "" Then TextBox34.Text = 0
        If TextBox433.Text = "" Then TextBox433.Text = 0
        If TextBox1.Text = "" Then TextBox1.Text = 0
        ' Fuel must be chosen only when RadioButton45 makes the fuel combo visible.
        If mainform.RadioButton45.Checked = True Then
            If ComboBox41.SelectedIndex = -1 Then MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO") : Exit Sub
        End If
        If CheckBox1.Checked = True Then
            If CDbl(TextBox5.Text) = 0 Then MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO") : Exit Sub
            If TextBox5.Text = "" Then MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO") : Exit Sub
            If ComboBox3.SelectedIndex = -1 Then MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO") : Exit Sub
        End If

        ' Each required combo is checked in turn. A failure shows one message and leaves the form
        ' open with nothing saved.
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
        Else
            If ComboBox28.SelectedIndex = -1 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
            Else
                If ComboBox29.SelectedIndex = -1 Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Else
                    If ComboBox2.SelectedIndex = -1 Then
                        MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Else
                        If ComboBox49.SelectedIndex = -1 Then
                            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                        Else
                            ' The height is required only for the two burner types that show it.
                            ' Altezza_CALDAIA is still saved from ComboBox38 when it is hidden.
                            If ComboBox38.Visible = True Then
                                If ComboBox38.SelectedIndex = -1 Then MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO") : Exit Sub
                            End If
                            ' TextBox1 and TextBox433 must be non-zero. Blanks were already turned
                            ' into 0 above, so blanks fail here too.
                            If TextBox1.Text = 0 Then
                                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                            Else
                                If TextBox433.Text = 0 Then
                                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                                Else
                                    ' Index-based settings are stored one-based, matching the
                                    ' minus one applied in Form13_Load.
                                    If RadioButton1.Checked = True Then Circolazione_CALDAIA = 1 Else Circolazione_CALDAIA = 2
                                    '' PESO
                                    Peso_gen_CALDAIA = ComboBox1.SelectedIndex + 1
                                    'TIPO GEN
                                    Tipo_gen_CALDAIA = ComboBox29.SelectedItem
                                    'COMBUSTIBILE
                                    Combustibile_CALDAIA = ComboBox41.SelectedIndex + 1
                                    'INSTALLAZIONE_CALDAIA
                                    Installazione_CALDAIA = ComboBox28.SelectedItem
                                    'UBICAZIONE_CALDAIA
                                    Ubicazione_CALDAIA = ComboBox2.SelectedIndex + 1
                                    'POTENZA FOCOLARE CALDAIA
                                    Potenza_Focolare_CALDAIA = CSng(TextBox433.Text)
                                    Età_CALDAIA = ComboBox49.SelectedItem
                                    Altezza_CALDAIA = ComboBox38.SelectedItem
                                    Potenza_bruciatore_CALDAIA = CSng(TextBox21.Text)
                                    Potenza_pompe_CALDAIA = CSng(TextBox22.Text)
                                    P1gnenv_CALDAIA = CSng(TextBox34.Text)
                                    P1choff_CALDAIA = CSng(TextBox31.Text)
                                    P1chon_CALDAIA = CSng(TextBox20.Text)
                                    teta_gnav_CALDAIA = CSng(TextBox1.Text)
                                    'PUNTO 1
                                    Rendimento_tu_CALDAIA = CSng(TextBox5.Text) * 100
                                    ' Saved even when CheckBox1 is off; in that case CheckBox1's
                                    ' handler has set it to 40.
                                    teta_gntest_C_CALDAIA = CSng(TextBox6.Text)
                                    If CheckBox1.Checked = True Then Personalizza_C_CALDAIA = True Else Personalizza_C_CALDAIA = False
                                    ' Only reached when every check passes, so closing is the
                                    ' signal that the shared variables were updated.
                                    Close()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Index 0 means 35 and index 1 means 40, the same two values Form13_Load maps back from
    ''' teta_gntest_C_CALDAIA.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.SelectedIndex = 0 Then
            TextBox6.Text = 35
        ElseIf ComboBox3.SelectedIndex = 1 Then
            TextBox6.Text = 40
        End If
    End Sub

    ''' <summary>
    ''' Pushes the fuel choice back to mainform by checking the radio button that Form13_Load reads.
    ''' An item not in this list, or no selection, leaves mainform unchanged.
    ''' </summary>
    Private Sub ComboBox41_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox41.SelectedIndexChanged
        If ComboBox41.SelectedItem = "Metano" Then
            mainform.RadioButton37.Checked = True
        ElseIf ComboBox41.SelectedItem = "Gasolio" Then
            mainform.RadioButton42.Checked = True
        ElseIf ComboBox41.SelectedItem = "GPL" Then
            mainform.RadioButton15.Checked = True
        ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
            mainform.RadioButton19.Checked = True
        ElseIf ComboBox41.SelectedItem = "Biomassa" Then
            mainform.RadioButton36.Checked = True
        End If
    End Sub
End Class
