' Event handlers of Form1 that turn the user's choices into fixed factors and write them into text
' boxes: hot-water generator, distribution and emission values, panel efficiency, and the
' coefficients of the solar collector. Most work in chained pairs. A first combo box clears the
' result box and fills or enables a second combo box. The second box's handler then reads the
' first box's text again to pick the number, because the same item text leads to different values
' under different parents. The LostFocus handlers run a box's text through the shared field t and
' ReplacePointtoComma and write the result back, and every radio handler clears TextBox14.
Imports System.Drawing.Bitmap
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim l As Integer

    Private Sub ComboBox56_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox56.SelectedIndexChanged
        ' Clearing the result first means a factor from the previous generator type never stays
        ' next to a new type whose subtype has not been picked yet.
        TextBox86.Text = ""
        ' The two gas generator types offer the same three subtype texts. Their factors differ,
        ' which is why ComboBox52's handler checks this box again.
        If ComboBox56.Text = "Generatore a gas di tipo istantaneo" Then
            ComboBox52.Enabled = True
            ComboBox52.Items.Clear()
            ComboBox52.Items.Add("Tipo B con pilota permanente")
            ComboBox52.Items.Add("Tipo B senza pilota")
            ComboBox52.Items.Add("Tipo C senza pilota")
        ElseIf ComboBox56.Text = "Generatore a gas ad accumulo" Then
            ComboBox52.Enabled = True
            ComboBox52.Items.Clear()
            ComboBox52.Items.Add("Tipo B con pilota permanente")
            ComboBox52.Items.Add("Tipo B senza pilota")
            ComboBox52.Items.Add("Tipo C senza pilota")
        ElseIf ComboBox56.Text = "Bollitore elettrico ad accumulo" Then
            ' The electric storage boiler has no subtypes, so ComboBox52 is emptied and disabled
            ' and the factor is written here directly. ComboBox52's handler has no branch for this
            ' type.
            ComboBox52.Items.Clear()
            ComboBox52.Enabled = False
            ' A numeric value given to Text is turned into a string using the current culture, so
            ' the decimal separator shown follows the system settings.
            TextBox86.Text = 0.75
        ElseIf ComboBox56.Text = "Bollitore ad accumulo a fuoco diretto" Then
            ComboBox52.Enabled = True
            ComboBox52.Items.Clear()
            ComboBox52.Items.Add("A camera aperta")
            ComboBox52.Items.Add("A condensazione")
        End If

    End Sub

    ''' <summary>
    ''' Picks the factor from the pair (ComboBox56, ComboBox52). For example "Tipo B senza pilota"
    ''' gives 0.77 under the instantaneous generator but 0.72 under the storage generator. A pair
    ''' with no match leaves TextBox86 unchanged.
    ''' </summary>
    Private Sub ComboBox52_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox52.SelectedIndexChanged
        If ComboBox56.Text = "Generatore a gas di tipo istantaneo" Then
            If ComboBox52.Text = "Tipo B con pilota permanente" Then
                TextBox86.Text = 0.45
            ElseIf ComboBox52.Text = "Tipo B senza pilota" Then
                TextBox86.Text = 0.77
            ElseIf ComboBox52.Text = "Tipo C senza pilota" Then
                TextBox86.Text = 0.8
            End If
        ElseIf ComboBox56.Text = "Generatore a gas ad accumulo" Then
            If ComboBox52.Text = "Tipo B con pilota permanente" Then
                TextBox86.Text = 0.4
            ElseIf ComboBox52.Text = "Tipo B senza pilota" Then
                TextBox86.Text = 0.72
            ElseIf ComboBox52.Text = "Tipo C senza pilota" Then
                TextBox86.Text = 0.75
            End If
        ElseIf ComboBox56.Text = "Bollitore ad accumulo a fuoco diretto" Then
            If ComboBox52.Text = "A camera aperta" Then
                TextBox86.Text = 0.7
            ElseIf ComboBox52.Text = "A condensazione" Then
                TextBox86.Text = 0.9
            End If
        End If
    End Sub
    Private Sub ComboBox59_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox59.SelectedIndexChanged
        ' The previous distribution factor is cleared, so TextBox150 stays empty until ComboBox54
        ' gets a valid choice for the new system.
        TextBox150.Text = ""
        If ComboBox59.Text = "Sistema installato prima della 373/76" Then
            ComboBox54.Items.Clear()
            ComboBox54.Items.Add("Senza ricircolo")
            ComboBox54.Items.Add("Con ricircolo")
        ElseIf ComboBox59.Text = "Sistema installato dopo la 373/76" Then
            ComboBox54.Items.Clear()
            ComboBox54.Items.Add("Senza ricircolo")
            ComboBox54.Items.Add("Con ricircolo")
        ElseIf ComboBox59.Text = "Sistema autonomo con generatore combinato o dedicato con portata termica <35kW" Then
            ' This system type allows only one option. Setting the text puts the single item
            ' straight into the box without the user picking it.
            ComboBox54.Items.Clear()
            ComboBox54.Items.Add("Senza ricircolo")
            ComboBox54.Text = "Senza ricircolo"
        End If
    End Sub

    ''' <summary>
    ''' Writes the factor for the pair of installation period and recirculation. For example, "Con
    ''' ricircolo" gives 0.73 before 373/76 and 0.85 after it. The autonomous system has a value
    ''' only for "Senza ricircolo" (0.85). Any other combination leaves TextBox150 as it is.
    ''' </summary>
    Private Sub ComboBox54_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox54.SelectedIndexChanged
        If ComboBox59.Text = "Sistema installato prima della 373/76" Then
            If ComboBox54.Text = "Senza ricircolo" Then
                TextBox150.Text = 0.88
            ElseIf ComboBox54.Text = "Con ricircolo" Then
                TextBox150.Text = 0.73
            End If
        ElseIf ComboBox59.Text = "Sistema installato dopo la 373/76" Then
            If ComboBox54.Text = "Senza ricircolo" Then
                TextBox150.Text = 0.92
            ElseIf ComboBox54.Text = "Con ricircolo" Then
                TextBox150.Text = 0.85
            End If
        ElseIf ComboBox59.Text = "Sistema autonomo con generatore combinato o dedicato con portata termica <35kW" Then
            If ComboBox54.Text = "Senza ricircolo" Then
                TextBox150.Text = 0.85
            End If
        End If
    End Sub

    Private Sub ComboBox60_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox60.SelectedIndexChanged

    End Sub

    Private Sub ComboBox36_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox36.SelectedIndexChanged
        ' Each cell type writes a preset into TextBox56. The user may still overwrite it, and
        ' TextBox56_LostFocus then checks the value.
        If ComboBox36.Text = "Silicio mono-cristallino" Then
            TextBox56.Text = 0.14
        ElseIf ComboBox36.Text = "Silicio poli-cristallino" Then
            TextBox56.Text = 0.12
        ElseIf ComboBox36.Text = "Silicio amorfo" Then
            TextBox56.Text = 0.07
        End If

    End Sub

    Private Sub TextBox56_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox56.LostFocus
        ' Order matters here. t must be loaded before ReplacePointtoComma runs and read back right
        ' after it, since the helper works through that shared field.
        Try
            t = TextBox56.Text
            ReplacePointtoComma()
            TextBox56.Text = t
            ' An empty box becomes "0" so the comparison below has a number to work with.
            If TextBox56.Text = "" Then
                TextBox56.Text = "0"
            End If
            ' The comparison converts the text to a number implicitly. For example 1,2 goes above
            ' 1, so the user is warned and the box is reset to 0. Text that cannot be converted
            ' throws, and the Catch also resets the box to 0.
            If TextBox56.Text > 1 Then
                MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", MsgBoxStyle.Exclamation, "Privetro")
                TextBox56.Text = 0
            End If
        Catch
            TextBox56.Text = 0
        End Try
    End Sub

    Private Sub Button180_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button180.Click
        ' The irradiance on the inclined plane is computed before any of the checks below, so it
        ' runs even when the method exits early.
        Calcola_Irraggiamento_inclinato2()

        ' Plain mean of the twelve monthly temperatures of the selected town. For example, months
        ' averaging 5 in winter and 25 in summer, six of each, give 15.
        Dim temp_media As Double = (temp_comune_Gen + temp_comune_Feb + temp_comune_Mar + temp_comune_Apr + temp_comune_Mag + temp_comune_Giu + temp_comune_Lug + temp_comune_Ago + temp_comune_Set + temp_comune_Ott + temp_comune_Nov + temp_comune_Dic) / 12
        ' Each collector type sets three coefficients in TextBox173, TextBox175 and TextBox177:
        ' 0.9/20/0 when unglazed, 0.78/3.2/0.015 when glazed, 0.76/1.2/0.008 for evacuated tubes.
        If ComboBox30.Text = "non vetrato" Then
            TextBox173.Text = 0.9
            TextBox175.Text = 20
            TextBox177.Text = 0
        ElseIf ComboBox30.Text = "vetrato" Then
            TextBox173.Text = 0.78
            TextBox175.Text = 3.2
            TextBox177.Text = 0.015
        ElseIf ComboBox30.Text = "a evacuazione" Then
            TextBox173.Text = 0.76
            TextBox175.Text = 1.2
            TextBox177.Text = 0.008
        ElseIf ComboBox30.Text = "" Then
            MsgBox("Selezionare prima il tipo di collettore", MsgBoxStyle.Exclamation, "PRIVETRO")
            Exit Sub
        End If
        ' This check runs after the coefficients are written, so they stay in their boxes even
        ' when the message appears and the method exits.
        If ComboBox22.Text = "" Then
            MsgBox("Selezionare l'inclinazione e l'orientamento del collettore", MsgBoxStyle.Exclamation, "PRIVETRO")
            Exit Sub
        Else


        End If
    End Sub

    Private Sub TextBox87_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox87.LostFocus
        ' Same round trip through t and ReplacePointtoComma as TextBox56. An empty result is
        ' stored as "0", with no range check.
        t = TextBox87.Text
        ReplacePointtoComma()
        TextBox87.Text = t
        If TextBox87.Text = "" Then TextBox87.Text = "0"
    End Sub

    Private Sub TextBox164_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox164.LostFocus
        ' Only the separator is converted. Unlike TextBox87, an empty box stays empty.
        t = TextBox164.Text
        ReplacePointtoComma()
        TextBox164.Text = t
    End Sub

    Private Sub TextBox165_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox165.LostFocus
        t = TextBox165.Text
        ReplacePointtoComma()
        TextBox165.Text = t
    End Sub

    Private Sub Button182_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button182.Click
        Try
            ' MsgBox returns a MsgBoxResult. Storing it in an Integer and comparing it with
            ' MsgBoxResult.Yes works because the enum has integer values.
            Dim x As Integer = MsgBox("Eliminare il componente selezionato?", MsgBoxStyle.YesNo, "PRIVETRO")
            If x = MsgBoxResult.Yes Then
                ' RowSel of -1 means no row is selected in the grid on mainform.
                If mainform.AxMSFlexGrid17.RowSel = -1 Then
                    MsgBox("Selezionare un elemento", MsgBoxStyle.Exclamation, "PRIVETRO")
                Else
                    ' Column 0 of the selected row holds the key that Elimina receives. A cell
                    ' that cannot be read as an integer throws, and the Catch reports it as a
                    ' missing selection.
                    Dim a = CInt(mainform.AxMSFlexGrid17.TextMatrix(mainform.AxMSFlexGrid17.RowSel, 0))
                    edificio_selezionato.Involucri_opachi.Elimina(a)
                    ' The grid is rebuilt only after the element has been removed from the
                    ' selected building, so the rows shown match what is left.
                    RefreshInvolucriOpachi_elimina(mainform.AxMSFlexGrid17)
                    MsgBox("L'elemento selezionato è stato eliminato!", MsgBoxStyle.Information, "PRIVETRO")
                End If
            End If
        Catch
            ' Any failure during the deletion, not only a missing selection, ends with this same
            ' message.
            MsgBox("Selezionare un elemento", MsgBoxStyle.Exclamation, "PRIVETRO")
        End Try
    End Sub

    ''' <summary>
    ''' Bands of TextBox6: above 10 gives 0.93, above 6 up to 10 gives 0.94, above 4 up to 6 gives
    ''' 0.95. For example, 8 gives 0.94. A TextBox6 that is not a number leaves TextBox13 as it
    ''' is. This handler alone clears TextBox13 at 4 or below.
    ''' </summary>
    Private Sub RadioButton67_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton67.CheckedChanged
        If RadioButton67.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.93
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.94
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.95
            Else
                TextBox13.Text = ""
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton64_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton64.CheckedChanged
        ' Same bands as RadioButton67 but with no Else. When TextBox6 is 4 or less, TextBox13
        ' keeps whatever it held before.
        If RadioButton64.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.93
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.94
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.95
            End If
        End If
        ' This line is outside the If, so it also runs when the button is being unchecked.
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton66_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton66.CheckedChanged
        ' The factors are one step lower than RadioButton64's. For example, TextBox6 = 8 gives
        ' 0.93 here against 0.94 there.
        If RadioButton66.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.92
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.93
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.94
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton68_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton68.CheckedChanged
        If RadioButton68.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.92
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.93
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.94
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton63_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton63.CheckedChanged
        If RadioButton63.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.92
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.93
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.94
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton62_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton62.CheckedChanged
        If RadioButton62.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.92
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.93
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.94
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton65_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton65.CheckedChanged
        If RadioButton65.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                ' In this group the two lower bands share a value. Above 10 gives 0.96, and
                ' anything above 4 up to 10 gives 0.97.
                TextBox13.Text = 0.96
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.97
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.97
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton61_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton61.CheckedChanged
        If RadioButton61.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.96
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.97
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.97
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton60_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton60.CheckedChanged
        If RadioButton60.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                ' Bands of TextBox6: above 10 gives 0.95, above 4 up to 10 gives 0.96. At 4 or
                ' below TextBox13 is not changed.
                TextBox13.Text = 0.95
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.96
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.96
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton69_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton69.CheckedChanged
        If RadioButton69.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.95
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.96
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.96
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton70_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton70.CheckedChanged
        If RadioButton70.Checked = True AndAlso IsNumeric(TextBox6.Text) Then
            If TextBox6.Text > 10 Then
                TextBox13.Text = 0.96
            ElseIf TextBox6.Text > 6 Then
                TextBox13.Text = 0.97
            ElseIf TextBox6.Text > 4 Then
                TextBox13.Text = 0.97
            End If
        End If
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        ' These buttons do not depend on TextBox6. Each writes a single fixed factor when checked.
        If RadioButton13.Checked = True Then TextBox13.Text = 0.96
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton55_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton55.CheckedChanged
        If RadioButton55.Checked = True Then TextBox13.Text = 0.95
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then TextBox13.Text = 0.95
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton35_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged
        If RadioButton35.Checked = True Then TextBox13.Text = 0.93
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton56_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton56.CheckedChanged
        If RadioButton56.Checked = True Then TextBox13.Text = 0.92
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton57_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton57.CheckedChanged
        If RadioButton57.Checked = True Then TextBox13.Text = 0.98
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then TextBox13.Text = 0.96
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton58_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton58.CheckedChanged
        If RadioButton58.Checked = True Then TextBox13.Text = 0.95
        TextBox14.Text = ""
    End Sub

    Private Sub RadioButton59_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton59.CheckedChanged
        If RadioButton59.Checked = True Then TextBox13.Text = 0.95
        TextBox14.Text = ""
    End Sub



    Private Sub ComboBox45_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox45.SelectedIndexChanged
        ' Resetting both dependent boxes to index -1 raises their SelectedIndexChanged handlers.
        ' For ComboBox31 this runs the Else branch of its handler, which re-enables ComboBox47 and
        ' clears TextBox15.
        If ComboBox45.Text = "Autonomo" Then
            ComboBox31.SelectedIndex = -1
            ComboBox47.SelectedIndex = -1
            TextBox15.Text = ""
            ' An autonomous system has no distribution layout to choose, so ComboBox31 stays
            ' disabled until "Centralizzato" is picked.
            ComboBox31.Enabled = False

        ElseIf ComboBox45.Text = "Centralizzato" Then
            ' Every change of system type starts the distribution choice over, with nothing
            ' selected and TextBox15 empty.
            ComboBox31.Enabled = True
            ComboBox31.SelectedIndex = -1
            ComboBox47.SelectedIndex = -1
            TextBox15.Text = ""
        End If
    End Sub

    Private Sub ComboBox31_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox31.SelectedIndexChanged
        ' Only this layout gets its factor here, from NumericUpDown1. It runs from 0.936 at 1 and
        ' goes up by 0.011 per step up to 0.98 at 5 or more. For example, 3 gives 0.958. A value
        ' below 1 leaves TextBox15 unchanged.
        If ComboBox31.Text = "Verticale. Montanti in traccia nei paramenti interni o nelle intercapedini. Tubazioni posteriori al 1994" Then
            If NumericUpDown1.Value = 1 Then
                TextBox15.Text = 0.936
            ElseIf NumericUpDown1.Value = 2 Then
                TextBox15.Text = 0.947

            ElseIf NumericUpDown1.Value = 3 Then
                TextBox15.Text = 0.958
            ElseIf NumericUpDown1.Value = 4 Then
                TextBox15.Text = 0.969
            ElseIf NumericUpDown1.Value >= 5 Then
                TextBox15.Text = 0.98
            End If
            ' With this layout the factor is already set, so ComboBox47 is cleared and locked.
            ComboBox47.SelectedIndex = -1
            ComboBox47.Enabled = False
        Else
            ' For any other layout, including the empty selection after a reset, TextBox15 is
            ' cleared and ComboBox47 is enabled to supply the value.
            ComboBox47.Enabled = True
            ComboBox47.SelectedIndex = -1
            TextBox15.Text = ""
        End If
    End Sub

End Class
