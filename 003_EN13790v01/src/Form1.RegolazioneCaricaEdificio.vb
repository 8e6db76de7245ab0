' Handles part of Form1's building and calculation tabs: it normalises decimal input in five text
' boxes when they lose focus, looks up a control efficiency, and reloads a saved building into the
' form. Each decimal box hands its text to ReplacePointtoComma through the form-level field t and
' writes the result back; TextBox15 and TextBox18 also reset values above 1 to 0. Choosing a
' control scheme in ComboBox32 rebuilds the controller list in ComboBox24 and blanks TextBox14.
' Choosing a controller fills TextBox14 from the height in TextBox6 and the checked emitter radio
' buttons. Ricarica_Dati_Edificio copies edificio_selezionato into the controls, sets the
' form-level room field ar, and then loads the heating and hot-water plant data.
Imports MySql.Data.MySqlClient
Imports System.IO.StringWriter
Imports System.Math
Imports System.Convert
Imports Microsoft.Win32
Imports Microsoft.Office.Interop
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Privetro"

#Region "Menu_TabEdificio"


#Region "LostFocus e ReplacePointtoComma"

''' <summary>
''' Normalises the text with ReplacePointtoComma, then accepts only values up to 1. Anything larger,
''' or anything that cannot be read as a number, becomes 0.
''' </summary>
Private Sub TextBox15_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.LostFocus
    Try
        ' t is a form-level field that ReplacePointtoComma works on. It must hold the box text
        ' before the call and is read back after it, so these three steps must stay in this order.
        t = TextBox15.Text()
        ReplacePointtoComma()
        TextBox15.Text = t

        ' Comparing the String with a number converts it using the current culture. The conversion
        ' throws for non-numeric text, including an empty box, and the Catch then writes 0. For
        ' example, "1,2" under an Italian culture compares as 1.2, shows the warning and becomes
        ' 0, while exactly 1 is kept. Negative values are not rejected here.
        If TextBox15.Text > 1 Then
            MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", vbExclamation, "Privetro")
            TextBox15.Text = 0
        End If
    Catch
        ' Any exception in the block ends here, including one raised inside ReplacePointtoComma.
        ' The box is reset to 0 without a message.
        TextBox15.Text = 0
    End Try
End Sub

''' <summary>
''' Only does the round trip through t and ReplacePointtoComma. With no range check and no Try
''' block, whatever text comes back is written into the box.
''' </summary>
Private Sub TextBox16_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.LostFocus
    t = TextBox16.Text()
    ReplacePointtoComma()
    TextBox16.Text = t
End Sub

''' <summary>
''' Same round trip as TextBox16, with no range check.
''' </summary>
Private Sub TextBox17_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.LostFocus
    t = TextBox17.Text()
    ReplacePointtoComma()
    TextBox17.Text = t
End Sub

''' <summary>
''' Works like TextBox15 but checks both bounds. Values above 1 show the warning and become 0, and
''' negative values become 0 without a message. For example, "-0,3" ends as 0 with no message, and
''' "0,5" is kept.
''' </summary>
Private Sub TextBox18_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.LostFocus
    Try
        t = TextBox18.Text()
        ReplacePointtoComma()
        TextBox18.Text = t

        If TextBox18.Text > 1 Then
            MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", vbExclamation, "Privetro")
            TextBox18.Text = 0
        End If
        ' Runs after the upper check, so a value already reset to 0 passes this test unchanged.
        ' Non-numeric text never gets this far, because the first comparison throws into the
        ' Catch.
        If TextBox18.Text < 0 Then
            TextBox18.Text = 0
        End If
    Catch
        TextBox18.Text = 0
    End Try
End Sub

Private Sub TextBox19_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.LostFocus
    t = TextBox19.Text()
    ReplacePointtoComma()
    TextBox19.Text = t
End Sub

#End Region


#End Region

#Region "Menu_TabCalcoli"

#Region "Consuntivo energia termica utile per riscaldamento"

''' <summary>
''' Rebuilds the controller list whenever the control scheme changes. TextBox14 is blanked first,
''' because a factor computed for the old scheme no longer applies. A scheme text matching none of
''' the six cases leaves the list empty.
''' </summary>
Private Sub ComboBox32_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox32.SelectedIndexChanged
    TextBox14.Text = ""
    ComboBox24.Items.Clear()
    ' Each of the two plant-level schemes has a single controller. Setting Text to that item
    ' selects it, which raises ComboBox24.SelectedIndexChanged, so the factor is looked up at
    ' once.
    If ComboBox32.Text = "Regolazione manuale" Then
        ComboBox24.Items.Add("Termostato di caldaia")
        ComboBox24.Text = "Termostato di caldaia"
    ElseIf ComboBox32.Text = "Climatica centralizzata" Then
        ComboBox24.Items.Add("Regolatore climatico")
        ComboBox24.Text = "Regolatore climatico"
    ElseIf ComboBox32.Text = "Singolo ambiente" Then
        ComboBox24.Items.Add("Regolatore on-off")
        ComboBox24.Items.Add("Regolatore modulante (banda 1°C)")
        ComboBox24.Items.Add("Regolatore modulante (banda 2°C)")
    ElseIf ComboBox32.Text = "Climatico e singolo ambiente" Then
        ComboBox24.Items.Add("Regolatore on-off")
        ComboBox24.Items.Add("Regolatore modulante (banda 1°C)")
        ComboBox24.Items.Add("Regolatore modulante (banda 2°C)")
    ElseIf ComboBox32.Text = "Solo zona" Then
        ComboBox24.Items.Add("Regolatore on-off")
        ComboBox24.Items.Add("Regolatore modulante (banda 1°C)")
        ComboBox24.Items.Add("Regolatore modulante (banda 2°C)")
    ElseIf ComboBox32.Text = "Climatico e zona" Then
        ComboBox24.Items.Add("Regolatore on-off")
        ComboBox24.Items.Add("Regolatore modulante (banda 1°C)")
        ComboBox24.Items.Add("Regolatore modulante (banda 2°C)")
    End If
End Sub

''' <summary>
''' Looks up the control efficiency from a table keyed by installation height, controller type,
''' control scheme and emitter option. If TextBox6 does not hold a number the factor is blanked;
''' otherwise its text is converted for the comparisons. Every leaf assigns a Double to Text, so the factor is
''' written with the current culture's decimal separator, e.g. "0,84" under an Italian culture.
''' </summary>
Private Sub ComboBox24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox24.SelectedIndexChanged 'Compilare TextBox14 in base al tipo di regolatore e impianto
    ' This guard keeps the later Text <= 4 and Text > 4 comparisons from throwing on text that is
    ' not a number. Together the two branches then cover every numeric height.
    If Not IsNumeric(TextBox6.Text) Then
        TextBox14.Text = ""
        Exit Sub
    End If
    ' Heights up to and including 4 use the emitter group RadioButton13, 55, 12, 35, 56, then 57,
    ' then 58 and 59. Taller heights use only RadioButton70 and RadioButton69. For example, "4"
    ' takes this branch and "4,5" takes the other one under an Italian culture.
    If TextBox6.Text <= 4 Then 'Altezza <= 4 m
        ' The two plant-level controllers ignore ComboBox32. Only the three room-level controllers
        ' below depend on the scheme.
        If ComboBox24.Text = "Termostato di caldaia" Then
            ' The five buttons in the first test share one value, and each later test gives a
            ' lower one, here 0.84, then 0.82, then 0.78. If none of the eight buttons in the
            ' group is checked, the factor is cleared.
            If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                TextBox14.Text = 0.84
            ElseIf RadioButton57.Checked = True Then
                TextBox14.Text = 0.82
            ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                TextBox14.Text = 0.78
            Else
                ' No emitter option is checked, so the box is cleared rather than keeping a value
                ' from an earlier selection.
                TextBox14.Text = ""
            End If
        ElseIf ComboBox24.Text = "Regolatore climatico" Then
            If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                TextBox14.Text = 0.88
            ElseIf RadioButton57.Checked = True Then
                TextBox14.Text = 0.86
            ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                TextBox14.Text = 0.82
            Else
                TextBox14.Text = ""
            End If
        ElseIf ComboBox24.Text = "Regolatore on-off" Then
            ' If ComboBox32 holds none of the four room-level schemes, no inner branch runs and
            ' TextBox14 keeps whatever it held before.
            If ComboBox32.Text = "Singolo ambiente" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.94
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.92
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.88
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e singolo ambiente" Then
                ' Example: height 3, "Regolatore on-off", "Climatico e singolo ambiente" and
                ' RadioButton57 checked give 0.95.
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.97
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.95
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.93
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Solo zona" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.93
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.91
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.87
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e zona" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.94
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.92
                Else
                    TextBox14.Text = ""
                End If
            End If
        ElseIf ComboBox24.Text = "Regolatore modulante (banda 1°C)" Then
            ' For a given scheme and emitter, this controller gives the highest of the three
            ' room-level values. For "Singolo ambiente" with the first button group it gives 0.98,
            ' against 0.94 for on-off and 0.96 for the 2°C band.
            If ComboBox32.Text = "Singolo ambiente" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.98
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.92
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e singolo ambiente" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.99
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.98
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.96
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Solo zona" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    ' Example: height 2,7, "Solo zona" and one of the first five buttons checked
                    ' give 0.97.
                    TextBox14.Text = 0.97
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.92
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e zona" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.98
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.97
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.95
                Else
                    TextBox14.Text = ""
                End If
            End If
        ElseIf ComboBox24.Text = "Regolatore modulante (banda 2°C)" Then
            If ComboBox32.Text = "Singolo ambiente" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.94
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.9
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e singolo ambiente" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.98
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.97
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.95
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Solo zona" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.95
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.93
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.89
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e zona" Then
                If RadioButton13.Checked = True Or RadioButton55.Checked = True Or RadioButton12.Checked = True Or RadioButton35.Checked = True Or RadioButton56.Checked = True Then
                    TextBox14.Text = 0.97
                ElseIf RadioButton57.Checked = True Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton58.Checked = True Or RadioButton59.Checked = True Then
                    TextBox14.Text = 0.94
                Else
                    TextBox14.Text = ""
                End If
            End If
        End If
    ElseIf TextBox6.Text > 4 Then 'Altezza > 4 m
        ' If neither RadioButton70 nor RadioButton69 is checked, the factor is cleared.
        If ComboBox24.Text = "Termostato di caldaia" Then
            If RadioButton70.Checked Then
                TextBox14.Text = 0.82
            ElseIf RadioButton69.Checked Then
                TextBox14.Text = 0.78
            Else
                TextBox14.Text = ""
            End If
        ElseIf ComboBox24.Text = "Regolatore climatico" Then
            If RadioButton70.Checked Then
                TextBox14.Text = 0.86
            ElseIf RadioButton69.Checked Then
                TextBox14.Text = 0.82
            Else
                TextBox14.Text = ""
            End If
        ElseIf ComboBox24.Text = "Regolatore on-off" Then
            ' As in the lower-height table, an unmatched ComboBox32 value leaves TextBox14
            ' unchanged.
            If ComboBox32.Text = "Singolo ambiente" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.92
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.88
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e singolo ambiente" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.95
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.93
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Solo zona" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.91
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.87
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e zona" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.94
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.92
                Else
                    TextBox14.Text = ""
                End If
            End If
        ElseIf ComboBox24.Text = "Regolatore modulante (banda 1°C)" Then
            If ComboBox32.Text = "Singolo ambiente" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.92
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e singolo ambiente" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.98
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.96
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Solo zona" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.92
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e zona" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.97
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.95
                Else
                    TextBox14.Text = ""
                End If
            End If
        ElseIf ComboBox24.Text = "Regolatore modulante (banda 2°C)" Then
            If ComboBox32.Text = "Singolo ambiente" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.94
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.9
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e singolo ambiente" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.97
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.95
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Solo zona" Then
                ' Example: height 6, "Regolatore modulante (banda 2°C)", "Solo zona" and
                ' RadioButton69 checked give 0.89.
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.93
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.89
                Else
                    TextBox14.Text = ""
                End If
            ElseIf ComboBox32.Text = "Climatico e zona" Then
                If RadioButton70.Checked Then
                    TextBox14.Text = 0.96
                ElseIf RadioButton69.Checked Then
                    TextBox14.Text = 0.94
                Else
                    TextBox14.Text = ""
                End If
            End If
        End If
    End If
End Sub

#End Region

#End Region

#End Region

#Region "Carica_dati_edificio"

''' <summary>
''' Fills the building tab from edificio_selezionato. The object and the nested parts read here are
''' dereferenced without checks, so they must all be set before the call. Controls are overwritten,
''' not merged, except the structure radio buttons for an unknown Id.
''' </summary>
Private Sub Ricarica_Dati_Edificio()
    TextBox107.Text = edificio_selezionato.Descrizione
    ' Each SelectedItem assignment selects the list entry equal to the stored value. The province
    ' is set before the municipality.
    ComboBox3.SelectedItem = edificio_selezionato.Provincia
    ComboBox34.SelectedItem = edificio_selezionato.Comune
    ComboBox46.SelectedItem = edificio_selezionato.Contesto.Descrizione

    ComboBox39.SelectedItem = edificio_selezionato.DatiAmministrativi.Oggetto_intervento
    TextBox166.Text = edificio_selezionato.DatiAmministrativi.Tipologia_intervento
    TextBox48.Text = edificio_selezionato.DatiAmministrativi.Protocollo_istat
    TextBox98.Text = edificio_selezionato.DatiAmministrativi.Protocollo_progr
    TextBox113.Text = edificio_selezionato.DatiAmministrativi.Protocollo_anno
    TextBox490.Text = edificio_selezionato.DatiAmministrativi.Intestatario
    TextBox487.Text = edificio_selezionato.DatiAmministrativi.Indirizzo
    TextBox134.Text = edificio_selezionato.DatiAmministrativi.Foglio
    TextBox120.Text = edificio_selezionato.DatiAmministrativi.Parcella
    TextBox115.Text = edificio_selezionato.DatiAmministrativi.Subalterno
    TextBox163.Text = edificio_selezionato.DatiAmministrativi.Progettista
    TextBox162.Text = edificio_selezionato.DatiAmministrativi.Direttore_lavori
    TextBox161.Text = edificio_selezionato.DatiAmministrativi.Costruttore
    TextBox491.Text = edificio_selezionato.DatiAmministrativi.Certificatore
    TextBox492.Text = edificio_selezionato.DatiAmministrativi.Num_albo
    TextBox179.Text = edificio_selezionato.DatiAmministrativi.Anno
    ComboBox33.SelectedItem = edificio_selezionato.RangeAnni.Id
    ' ComboBox53 is kept on the same index as ComboBox33, so the two combos must list their
    ' entries in the same order.
    ComboBox53.SelectedIndex = ComboBox33.SelectedIndex

    Dim r As Privetro.Privetro.Ristrutturazione

    ' Every item is unchecked first, so ticks from a previously loaded building do not carry over.
    ' The loop counts from 1 and indexes with i - 1, so an empty list skips it.
    For i As Integer = 1 To CheckedListBox1.Items.Count()
        CheckedListBox1.SetItemChecked(i - 1, False)
    Next

    For i As Integer = 1 To edificio_selezionato.Ristrutturazioni.Totale
        r = edificio_selezionato.Ristrutturazioni.TrovaIndice(i - 1)
        ' ComboBox37 serves as an index lookup. Selecting the renovation Id gives its position,
        ' and that position is checked in CheckedListBox1, so both controls must hold the
        ' renovations in the same order. Selecting ComboBox37 this way also changes its visible
        ' selection.
        ComboBox37.SelectedItem = r.Id
        CheckedListBox1.SetItemChecked(ComboBox37.SelectedIndex, True)
    Next

    ' Ids 1, 2 and 3 map to RadioButton4, RadioButton5 and RadioButton2 respectively. Any other Id
    ' leaves the three buttons as they were.
    Select Case edificio_selezionato.Struttura.Id
        Case 1
            RadioButton4.Checked = True
            RadioButton5.Checked = False
            RadioButton2.Checked = False
        Case 2
            RadioButton4.Checked = False
            RadioButton5.Checked = True
            RadioButton2.Checked = False
        Case 3
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton2.Checked = True
    End Select
    ' TextBox6 holds the height that the ComboBox24 lookup reads to choose between the tables for
    ' up to 4 and over 4. It is filled before the plant loaders at the end run.
    TextBox6.Text = edificio_selezionato.ImpiantoRiscaldamento.altezza
    ' NumericUpDown.Value throws when given a value outside the control's Minimum..Maximum range,
    ' so numero_piani must fit it. The same holds for the apartment counters below.
    NumericUpDown1.Value = edificio_selezionato.ImpiantoRiscaldamento.numero_piani

    ' Only the first heated room is loaded into the form. The intended use is also set only when
    ' at least one room exists.
    If edificio_selezionato.Ambienti_riscaldati.Totale > 0 Then
        ComboBox11.SelectedItem = edificio_selezionato.DestinazioneUso.Descrizione
        ' ar is a form-level field, so this assignment outlives the method. It is set to Nothing
        ' in the Else branch when the building has no heated rooms.
        ar = edificio_selezionato.Ambienti_riscaldati.TrovaIndice(0)
        ComboBox14.SelectedItem = ar.CapacitaTermica.Descrizione
        TextBox1.Text = ar.SuperficieNetta
        TextBox3.Text = ar.SuperficieLorda
        TextBox4.Text = ar.VolumeNetto
        TextBox5.Text = ar.VolumeLordo
        ' Services are counted from 1 while list indices start at 0, so NumeroServizi 3 selects
        ' index 2. CInt rounds to the nearest whole number, with halves going to the even one.
        ComboBox51.SelectedIndex = CInt(ar.NumeroServizi - 1)
        TextBox170.Text = ar.Ricambi
        TextBox171.Text = ar.Q1w
        TextBox172.Text = ar.Ns
        CheckBox2.Checked = ar.Ventilazione_meccanica

        NumericUpDown9.Value = ar.N_Appartamenti_sup200
        NumericUpDown10.Value = ar.N_Appartamenti_inf200
        NumericUpDown46.Value = ar.n_appartamenti50
        NumericUpDown45.Value = ar.n_appartamenti120
        NumericUpDown47.Value = ar.n_appartamenti200
        NumericUpDown48.Value = ar.n_appartamenti_over200
        TextBox184.Text = ar.su50
        TextBox185.Text = ar.su120
        TextBox187.Text = ar.su200
        TextBox188.Text = ar.su_over200
    Else
        ar = Nothing
    End If

    CheckBox1.Checked = edificio_selezionato.SerraSolare

    ' The heating and hot-water plant data are loaded last, after the building fields above,
    ' including the height in TextBox6, are in place.
    Call Carica_impianto_riscaldamento()
    Call Carica_impianto_ACS()
End Sub

Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
    Try
    Catch
        MsgBox("Inserire correttamente tutti i dati!", vbCritical, "PRIVETRO")
    End Try

End Sub

#End Region

End Class
