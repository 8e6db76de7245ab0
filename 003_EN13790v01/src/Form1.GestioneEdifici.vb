' Manages buildings and their inputs on the main form. Selection handlers fill lookup factors and
' check typed numbers. Menu commands delete, duplicate and import buildings, keeping the in-memory
' collection edifici, the database db and the ComboBox9/ComboBox50 lists in step.
' CalcolaIrraggiamentoST copies the twelve monthly irradiation values for the chosen orientation
' and locality. Duplicate, import and load all clear the controls before Ricarica_Dati_Edificio
' fills them from edificio_selezionato.
#Region " Librerie "
Imports Interop
Imports System.IO
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Microsoft.Vbe
Imports System.Drawing.Printing
Imports Microsoft.Office
Imports Privetro
#End Region
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level counters, used here only as loop indices when ComboBox9_SelectionChangeCommitted
    ''' zeroes rows 1–6 and columns 1–12 of AxMSFlexGrid2.
    ''' </summary>
    Dim i_riepilogo, j_riepilogo As Integer

    ''' <summary>
    ''' Runs only when ComboBox47 changes. It picks a fixed factor for TextBox15 from the period in
    ''' ComboBox47, the system type in ComboBox45 and, for "Centralizzato", the layout in ComboBox31
    ''' and the count in NumericUpDown1. If any text matches no branch, TextBox15 keeps its old
    ''' value.
    ''' </summary>
    Private Sub ComboBox47_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox47.SelectedIndexChanged
        If ComboBox47.Text = "prima del 1976" Then
            ' For "Autonomo" the factor depends only on the period, so ComboBox31 and
            ' NumericUpDown1 are ignored.
            If ComboBox45.Text = "Autonomo" Then
                TextBox15.Text = 0.958
            ElseIf ComboBox45.Text = "Centralizzato" Then
                If ComboBox31.Text = "Verticale. Montanti in traccia nei paramenti interni o nelle intercapedini. Tubazioni installate tra il 1976 e il 1994" Then
                    ' The vertical layouts give one value each for 1 to 4, and 5 and above share
                    ' the last value. A count that is not a whole number from 1 upward leaves
                    ' TextBox15 unchanged.
                    If NumericUpDown1.Value = 1 Then TextBox15.Text = 0.856
                    If NumericUpDown1.Value = 2 Then TextBox15.Text = 0.889
                    If NumericUpDown1.Value = 3 Then TextBox15.Text = 0.904
                    If NumericUpDown1.Value = 4 Then TextBox15.Text = 0.915
                    If NumericUpDown1.Value >= 5 Then TextBox15.Text = 0.922
                ElseIf ComboBox31.Text = "Verticale. Montanti nelle intercapedini. Tubazioni precedenti al 1976" Then
                    If NumericUpDown1.Value = 1 Then TextBox15.Text = 0.824
                    If NumericUpDown1.Value = 2 Then TextBox15.Text = 0.876
                    If NumericUpDown1.Value = 3 Then TextBox15.Text = 0.889
                    If NumericUpDown1.Value = 4 Then TextBox15.Text = 0.901
                    If NumericUpDown1.Value >= 5 Then TextBox15.Text = 0.913
                ElseIf ComboBox31.Text = "Orizzontale" Then
                    ' The horizontal layout has only two bands, 3 or less and above 3. For
                    ' example, "dopo il 1976", "Centralizzato", "Orizzontale" with a count of 5
                    ' gives 0.969.
                    If NumericUpDown1.Value <= 3 Then TextBox15.Text = 0.947
                    If NumericUpDown1.Value > 3 Then TextBox15.Text = 0.958
                End If
            End If
        ElseIf ComboBox47.Text = "dopo il 1976" Then
            If ComboBox45.Text = "Autonomo" Then
                TextBox15.Text = 0.969
            ElseIf ComboBox45.Text = "Centralizzato" Then
                If ComboBox31.Text = "Verticale. Montanti in traccia nei paramenti interni o nelle intercapedini. Tubazioni installate tra il 1976 e il 1994" Then
                    If NumericUpDown1.Value = 1 Then TextBox15.Text = 0.868
                    If NumericUpDown1.Value = 2 Then TextBox15.Text = 0.901
                    If NumericUpDown1.Value = 3 Then TextBox15.Text = 0.917
                    If NumericUpDown1.Value = 4 Then TextBox15.Text = 0.927
                    If NumericUpDown1.Value >= 5 Then TextBox15.Text = 0.934
                ElseIf ComboBox31.Text = "Verticale. Montanti nelle intercapedini. Tubazioni precedenti al 1976" Then
                    If NumericUpDown1.Value = 1 Then TextBox15.Text = 0.851
                    If NumericUpDown1.Value = 2 Then TextBox15.Text = 0.901
                    If NumericUpDown1.Value = 3 Then TextBox15.Text = 0.913
                    If NumericUpDown1.Value = 4 Then TextBox15.Text = 0.913
                    If NumericUpDown1.Value >= 5 Then TextBox15.Text = 0.925
                ElseIf ComboBox31.Text = "Orizzontale" Then
                    If NumericUpDown1.Value <= 3 Then TextBox15.Text = 0.958
                    If NumericUpDown1.Value > 3 Then TextBox15.Text = 0.969
                End If
            End If
        ElseIf ComboBox47.Text = "dopo il 1994" Then
            If ComboBox45.Text = "Autonomo" Then
                TextBox15.Text = 0.99
            ElseIf ComboBox45.Text = "Centralizzato" Then
                If ComboBox31.Text = "Verticale. Montanti in traccia nei paramenti interni o nelle intercapedini. Tubazioni installate tra il 1976 e il 1994" Then
                    If NumericUpDown1.Value = 1 Then TextBox15.Text = 0.908
                    If NumericUpDown1.Value = 2 Then TextBox15.Text = 0.925
                    If NumericUpDown1.Value = 3 Then TextBox15.Text = 0.939
                    If NumericUpDown1.Value = 4 Then TextBox15.Text = 0.949
                    If NumericUpDown1.Value >= 5 Then TextBox15.Text = 0.955
                ElseIf ComboBox31.Text = "Verticale. Montanti nelle intercapedini. Tubazioni precedenti al 1976" Then
                    If NumericUpDown1.Value = 1 Then TextBox15.Text = 0.901
                    If NumericUpDown1.Value = 2 Then TextBox15.Text = 0.913
                    If NumericUpDown1.Value = 3 Then TextBox15.Text = 0.925
                    If NumericUpDown1.Value = 4 Then TextBox15.Text = 0.936
                    If NumericUpDown1.Value >= 5 Then TextBox15.Text = 0.947
                ElseIf ComboBox31.Text = "Orizzontale" Then
                    If NumericUpDown1.Value <= 3 Then TextBox15.Text = 0.98
                    If NumericUpDown1.Value > 3 Then TextBox15.Text = 0.99
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' The text is routed through the shared field t around ReplacePointtoComma. The minimum
    ''' applies only when ComboBox11 is on its first item: 0.3 when CheckBox2 is checked, otherwise
    ''' 0.5. An empty box or one that is not a number becomes 0 and is then raised to that minimum.
    ''' </summary>
    Private Sub TextBox170_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox170.LostFocus
        t = TextBox170.Text
        ReplacePointtoComma()
        TextBox170.Text = t
        If ComboBox11.SelectedIndex = 0 Then
            ' CDbl below throws on text that is not a number, so such text is replaced by 0 first.
            If Not IsNumeric(TextBox170.Text) Then TextBox170.Text = 0
            If CheckBox2.CheckState = CheckState.Checked Then
                If CDbl(TextBox170.Text) < 0.3 Then TextBox170.Text = 0.3
            Else
                If CDbl(TextBox170.Text) < 0.5 Then TextBox170.Text = 0.5
            End If
        End If
    End Sub


    ''' <summary>
    ''' Removes the transparent envelope whose id is in column 0 of the selected row of
    ''' mainform.AxMSFlexGrid1. The row is confirmed first, then the building's collection is
    ''' updated and the grid is refreshed.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim err As Integer
        Dim id As Integer
        Try
            err = MsgBox("Eliminare il componente selezionato?", MsgBoxStyle.YesNo, "PRIVETRO")
            If err = MsgBoxResult.Yes Then
                ' RowSel is -1 when no row is selected, so reading the id cell is skipped.
                If mainform.AxMSFlexGrid1.RowSel = -1 Then
                    MsgBox("Selezionare un elemento", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
                id = CInt(mainform.AxMSFlexGrid1.get_TextMatrix(mainform.AxMSFlexGrid1.RowSel, 0))
                edificio_selezionato.Involucri_trasparenti.Elimina(id)
                RefreshInvolucriTrasparenti_elimina()
                MsgBox("L'elemento selezionato è stato eliminato!", MsgBoxStyle.Information, "PRIVETRO")
            End If
        Catch
            MsgBox("Selezionare un elemento", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub


    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Clearing the value makes the next LostFocus on TextBox170 apply the minimum for the new
        ' CheckBox2 state. An empty box becomes 0 and is then raised to that minimum.
        TextBox170.Text = ""
    End Sub


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Index 0 is the "(Nuovo Edificio)" entry. Setting SelectedIndex in code does not raise
        ' SelectionChangeCommitted, so no building is loaded; the controls are only cleared.
        ComboBox9.SelectedIndex = 0
        PulisciControlli()

    End Sub

    Private Sub CheckBox1_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        Dim err As Integer
        err = MsgBox("Eliminare l'edificio corrente?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "PRIVETRO")
        If err = MsgBoxResult.Yes Then
            Dim id_edificio As Integer
            ' ComboBox50 is a parallel list of ids. Position n holds the id of the building shown
            ' at position n in ComboBox9, and position 0 holds 0 for the new-building entry.
            id_edificio = ComboBox50.Items(ComboBox9.SelectedIndex)
            ' The building is removed from the in-memory collection and then from the database,
            ' and the lists are rebuilt afterwards so they no longer contain it.
            edifici.Elimina(id_edificio)
            db.EliminaEdificio(id_edificio)
            Me.RefreshEdifici_eliminazione(True)
            Me.ComboBox9.SelectedIndex = 0
            MsgBox("Edificio eliminato!", MsgBoxStyle.Information, "PRIVETRO")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds ComboBox9 and ComboBox50 together so their positions stay aligned. With `always`
    ''' False it does so only while the new-building entry is selected. For example, buildings with
    ''' ids 4 and 9 give "(Nuovo Edificio)", desc4, desc9 and 0, "4", "9", so choosing position 2
    ''' yields id 9.
    ''' </summary>
    Private Sub RefreshEdifici_eliminazione(Optional ByVal always As Boolean = False)
        If Me.ComboBox9.SelectedIndex = 0 Or always Then ' "nuovo edificio"
            Dim ind As Integer
            Dim edif As Privetro.Privetro.Edificio
            Me.ComboBox9.Items.Clear()
            Me.ComboBox9.Items.Add("(Nuovo Edificio)")
            Me.ComboBox50.Items.Clear()
            Me.ComboBox50.Items.Add(0)
            ' edifici is walked by position 0 to Totale-1, and each description and its id are
            ' added at the same list index.
            For ind = 0 To edifici.Totale - 1
                edif = edifici.TrovaIndice(ind)
                Me.ComboBox9.Items.Add(edif.Descrizione)
                Me.ComboBox50.Items.Add(edif.Id.ToString)
            Next
            Me.ComboBox9.SelectedIndex = 0
            PulisciControlli()
        End If
    End Sub

    ''' <summary>
    ''' Duplicates the current building through a file round trip: it exports to edificio.cnd in the
    ''' startup folder, then imports that file into a newly added building named from TextBox107
    ''' plus "_copia". Form2 stays open as a wait window until the end.
    ''' </summary>
    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Dim frm_browse As New Form2
        Me.Refresh()
        frm_browse.Show()
        Cursor.Current = Cursors.WaitCursor
        If edificio_selezionato.Esporta(Application.StartupPath & "\edificio.cnd", "") Then
            ' edificio_selezionato is switched to the new copy before the import, so every later
            ' step acts on the copy rather than the source.
            edificio_selezionato = edifici.Aggiungi(TextBox107.Text & "_copia")
            If edificio_selezionato.Importa(Application.StartupPath & "\edificio.cnd", False) Then
                ' The name is set again after Importa, so the copy carries the "_copia" name
                ' whatever the import assigned.
                edificio_selezionato.Descrizione = TextBox107.Text & "_copia"
                PulisciControlli()
                Ricarica_Dati_Edificio()
                ' The lists are refreshed before the copy is saved to the database.
                RefreshEdifici(True, False)
                db.SalvaEdificio(edificio_selezionato)
                MsgBox("Duplicazione effettuata con successo!", MsgBoxStyle.Information, "PRIVETRO")
            Else
                MsgBox("Duplicazione NON effettuata!", MsgBoxStyle.Critical, "PRIVETRO")
            End If
        Else
            MsgBox("Duplicazione NON effettuata", MsgBoxStyle.Critical, "PRIVETRO")
        End If
        frm_browse.Close()
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
        Dim frm_browse As New Form2
        OpenFileDialog1.Filter = "PRIVETRO file (*.cnd)|*.cnd"
        OpenFileDialog1.Title = "Importa CND"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.Refresh()
            frm_browse.Show()
            Cursor.Current = Cursors.WaitCursor
            ' A new building is added before importing into it. If the dialog is cancelled,
            ' nothing is added; if the import fails, it is dropped again.
            Dim precedente As Privetro.Privetro.Edificio = edificio_selezionato
            edificio_selezionato = edifici.Aggiungi("Import")
            If edificio_selezionato.Importa(OpenFileDialog1.FileName, False) Then
                PulisciControlli()
                Ricarica_Dati_Edificio()
                RefreshEdifici(True, False)
                db.SalvaEdificio(edificio_selezionato)
                MsgBox("Importazione effettuata con successo", MsgBoxStyle.Information, "PRIVETRO")
            Else
                edifici.Elimina(edificio_selezionato.Id)
                ' The selection goes back to the building that was current before the attempt.
                edificio_selezionato = precedente
                MsgBox("Importazione NON effettuata", MsgBoxStyle.Critical, "PRIVETRO")
            End If
            frm_browse.Close()
        End If
    End Sub

    Private Sub ComboBox9_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectionChangeCommitted
        Me.Refresh()
        Dim frm_browse As New Form2
        frm_browse.Show()
        Cursor.Current = Cursors.WaitCursor
        ' ComboBox2 is set to "Lombardia" on every committed selection, before any building data
        ' is loaded.
        ComboBox2.SelectedItem = "Lombardia"
        If Me.ComboBox9.SelectedIndex <> 0 Then 'carica un edificio esistente
            Me.PulisciControlli()
            ' The summary grid is zeroed before loading, so values from the previous building do
            ' not remain where the new one sets none.
            For i_riepilogo = 1 To 6
                For j_riepilogo = 1 To 12
                    Me.AxMSFlexGrid2.set_TextMatrix(i_riepilogo, j_riepilogo, 0)
                Next j_riepilogo
            Next i_riepilogo
            Dim id_edificio As Integer
            ' The id is read from ComboBox50 at the same index as the chosen description, and the
            ' loaded building replaces edificio_selezionato.
            id_edificio = ComboBox50.Items(ComboBox9.SelectedIndex)
            edificio_selezionato = db.CaricaEdificio(id_edificio)
            Ricarica_Dati_Edificio()
            MsgBox("Edificio caricato!     ", MsgBoxStyle.Information, "PRIVETRO")
        Else
            Me.PulisciControlli()
            For i_riepilogo = 1 To 6
                For j_riepilogo = 1 To 12
                    Me.AxMSFlexGrid2.set_TextMatrix(i_riepilogo, j_riepilogo, 0)
                Next j_riepilogo
            Next i_riepilogo
            ' MSFlexGrid Clear also erases header text, so the opaque and transparent envelope
            ' grids get their headings rewritten right after.
            Me.AxMSFlexGrid17.Clear()
            IntestaInvolucriOpachi()
            Me.AxMSFlexGrid1.Clear()
            IntestaInvolucriTrasparenti()
        End If
        frm_browse.Close()
    End Sub

    Private Sub TextBox173_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox173.LostFocus
        Try
            t = TextBox173.Text
            ReplacePointtoComma()
            TextBox173.Text = t
            ' Empty becomes 0. Values above 1 are rejected with a warning and reset to 0. Text
            ' that CDbl cannot parse throws and is reset to 0 in the Catch.
            If TextBox173.Text = "" Then TextBox173.Text = 0
            If CDbl(TextBox173.Text) > 1 Then
                MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", MsgBoxStyle.Exclamation, "Privetro")
                TextBox173.Text = 0
            End If
        Catch
            TextBox173.Text = 0
        End Try
    End Sub

    Private Sub TextBox175_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox175.LostFocus
        t = TextBox175.Text
        ReplacePointtoComma()
        TextBox175.Text = t
        ' Only an empty box is replaced with 0; text that is not a number is left as typed.
        If TextBox175.Text = "" Then TextBox175.Text = 0
    End Sub

    Private Sub TextBox177_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox177.LostFocus
        t = TextBox177.Text
        ReplacePointtoComma()
        TextBox177.Text = t
        ' As with TextBox175, only empty text is turned into 0.
        If TextBox177.Text = "" Then TextBox177.Text = 0

    End Sub

    ''' <summary>
    ''' Picks the irradiation table for the orientation or tilt in ComboBox22 and looks up the
    ''' locality in ComboBox3 with Trova. The record goes into dati_irraggiamento(0), and its
    ''' monthly fields are then spread into valori_irraggiamento.
    ''' </summary>
    Sub CalcolaIrraggiamentoST()
        Select Case ComboBox22.SelectedItem
            Case "Orizzontale"
                dati_irraggiamento(0) = Irraggiamento.Irr_Orizzontale.Trova(ComboBox3.Text)
            Case "10° Sud"
                dati_irraggiamento(0) = Irraggiamento.Irr_Sud_10.Trova(ComboBox3.Text)
            Case "30° Sud"
                dati_irraggiamento(0) = Irraggiamento.Irr_Sud_30.Trova(ComboBox3.Text)
            Case "60° Sud"
                dati_irraggiamento(0) = Irraggiamento.Irr_Sud_60.Trova(ComboBox3.Text)

            Case "10° SE/SO"
                dati_irraggiamento(0) = Irraggiamento.Irr_SE_SO_10.Trova(ComboBox3.Text)
            Case "30° SE/SO"
                dati_irraggiamento(0) = Irraggiamento.Irr_SE_SO_30.Trova(ComboBox3.Text)
            Case "60° SE/SO"
                dati_irraggiamento(0) = Irraggiamento.Irr_SE_SO_60.Trova(ComboBox3.Text)

            Case "10° E/O"
                dati_irraggiamento(0) = Irraggiamento.Irr_EO_10.Trova(ComboBox3.Text)
            Case "30° E/O"
                dati_irraggiamento(0) = Irraggiamento.Irr_EO_30.Trova(ComboBox3.Text)
            Case "60° E/O"
                dati_irraggiamento(0) = Irraggiamento.Irr_EO_60.Trova(ComboBox3.Text)

            Case "Verticale Sud"
                dati_irraggiamento(0) = Irraggiamento.Irr_Sud_90.Trova(ComboBox3.Text)
            ' South-west and south-east share the SE/SO table, and below west and east share the
            ' E/O table, so mirrored orientations give the same values.
            Case "Verticale Sud/Ovest"
                dati_irraggiamento(0) = Irraggiamento.Irr_SE_SO_90.Trova(ComboBox3.Text)
            Case "Verticale Sud/Est"
                dati_irraggiamento(0) = Irraggiamento.Irr_SE_SO_90.Trova(ComboBox3.Text)
            Case "Verticale Ovest"
                dati_irraggiamento(0) = Irraggiamento.Irr_EO_90.Trova(ComboBox3.Text)
            Case "Verticale Est"
                dati_irraggiamento(0) = Irraggiamento.Irr_EO_90.Trova(ComboBox3.Text)
            Case "Latitudine"
                dati_irraggiamento(0) = Irraggiamento.Irr_Latitudine.Trova(ComboBox3.Text)
            Case "Latitudine SE/SO"
                dati_irraggiamento(0) = Irraggiamento.Irr_SE_SO_lat.Trova(ComboBox3.Text)
            Case "Latitudine E/O"
                dati_irraggiamento(0) = Irraggiamento.Irr_EO_lat.Trova(ComboBox3.Text)
        End Select
        ' If ComboBox22 matched no case, dati_irraggiamento(0) still holds the previous record,
        ' and its months are copied again. Indices 0–11 run January to December.
        valori_irraggiamento(0) = dati_irraggiamento(0).gennaio
        valori_irraggiamento(1) = dati_irraggiamento(0).febbraio
        valori_irraggiamento(2) = dati_irraggiamento(0).marzo
        valori_irraggiamento(3) = dati_irraggiamento(0).aprile
        valori_irraggiamento(4) = dati_irraggiamento(0).maggio
        valori_irraggiamento(5) = dati_irraggiamento(0).giugno
        valori_irraggiamento(6) = dati_irraggiamento(0).luglio
        valori_irraggiamento(7) = dati_irraggiamento(0).agosto
        valori_irraggiamento(8) = dati_irraggiamento(0).settembre
        valori_irraggiamento(9) = dati_irraggiamento(0).ottobre
        valori_irraggiamento(10) = dati_irraggiamento(0).novembre
        valori_irraggiamento(11) = dati_irraggiamento(0).dicembre

    End Sub

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged
        ' Every change of orientation immediately reloads the twelve monthly values for the
        ' current locality.
        Call CalcolaIrraggiamentoST()
    End Sub

End Class
