' Part of Form1 that loads monthly photovoltaic irradiance for a chosen orientation and location,
' normalizes and range-checks numeric text boxes when they lose focus, imports a building from an
' XML file, and keeps a fuel combo box and a group of radio buttons in step. The text boxes all
' share one handoff: the handler copies its text into the form field t, calls ReplacePointtoComma,
' then writes t back, so t must not be relied on between handlers. Irradiance goes from the
' orientation and location combo boxes through a table lookup into dati_irraggiamentoFV(0), then
' month by month into valori_irraggiamentoFV. The fuel handlers enforce a lock while Panel33 is
' visible and RadioButton45 is checked: a radio-button change is undone by re-checking the button
' that matches ComboBox41, and a warning is shown. Import swaps edificio_selezionato for a new
' building and restores the previous one on any failed step.
Option Strict Off
Option Explicit On
Imports MySql.Data.MySqlClient
Imports DbAccess.DbAccess
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports excel = Microsoft.Office.Interop.Excel       ' add .net (Microsoft Excel 14.0 Object Library) reference
Imports Microsoft.Office.Core
Imports System.IO
Imports System.Math
Imports Privetro.Privetro
Imports FileZenrotia.FileZenrotia
Imports AxMSChart20Lib




Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Picks one irradiance table from the orientation text in ComboBox35 and looks up the location
    ''' text from ComboBox3 with Trova. With Option Strict Off, SelectedItem is compared as a
    ''' string, so the text must match a Case exactly. If no Case matches, including when nothing is
    ''' selected, dati_irraggiamentoFV(0) keeps its previous record and the twelve values are copied
    ''' from that record again. Both vertical south-west and south-east read Irr_SE_SO_90. Both
    ''' vertical west and east read Irr_EO_90.
    ''' </summary>
    Public Sub CalcolaIrraggiamentoFV()
        Select Case ComboBox35.SelectedItem
            Case "Orizzontale"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_Orizzontale.Trova(ComboBox3.Text)
            Case "10° Sud"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_Sud_10.Trova(ComboBox3.Text)
            Case "30° Sud"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_Sud_30.Trova(ComboBox3.Text)
            Case "60° Sud"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_Sud_60.Trova(ComboBox3.Text)
            Case "10° SE/SO"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_SE_SO_10.Trova(ComboBox3.Text)
            Case "30° SE/SO"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_SE_SO_30.Trova(ComboBox3.Text)
            Case "60° SE/SO"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_SE_SO_60.Trova(ComboBox3.Text)
            Case "10° E/O"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_EO_10.Trova(ComboBox3.Text)
            Case "30° E/O"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_EO_30.Trova(ComboBox3.Text)
            Case "60° E/O"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_EO_60.Trova(ComboBox3.Text)
            Case "Verticale Sud"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_Sud_90.Trova(ComboBox3.Text)
            Case "Verticale Sud/Ovest"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_SE_SO_90.Trova(ComboBox3.Text)
            Case "Verticale Sud/Est"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_SE_SO_90.Trova(ComboBox3.Text)
            Case "Verticale Ovest"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_EO_90.Trova(ComboBox3.Text)
            Case "Verticale Est"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_EO_90.Trova(ComboBox3.Text)
            Case "Latitudine"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_Latitudine.Trova(ComboBox3.Text)
            Case "Latitudine SE/SO"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_SE_SO_lat.Trova(ComboBox3.Text)
            Case "Latitudine E/O"
                dati_irraggiamentoFV(0) = Irraggiamento.Irr_EO_lat.Trova(ComboBox3.Text)
        End Select
        ' Months are stored in calendar order at fixed indices: 0 is January and 11 is December.
        ' Anything reading valori_irraggiamentoFV depends on this order.
        valori_irraggiamentoFV(0) = dati_irraggiamentoFV(0).gennaio
        valori_irraggiamentoFV(1) = dati_irraggiamentoFV(0).febbraio
        valori_irraggiamentoFV(2) = dati_irraggiamentoFV(0).marzo
        valori_irraggiamentoFV(3) = dati_irraggiamentoFV(0).aprile
        valori_irraggiamentoFV(4) = dati_irraggiamentoFV(0).maggio
        valori_irraggiamentoFV(5) = dati_irraggiamentoFV(0).giugno
        valori_irraggiamentoFV(6) = dati_irraggiamentoFV(0).luglio
        valori_irraggiamentoFV(7) = dati_irraggiamentoFV(0).agosto
        valori_irraggiamentoFV(8) = dati_irraggiamentoFV(0).settembre
        valori_irraggiamentoFV(9) = dati_irraggiamentoFV(0).ottobre
        valori_irraggiamentoFV(10) = dati_irraggiamentoFV(0).novembre
        valori_irraggiamentoFV(11) = dati_irraggiamentoFV(0).dicembre
    End Sub

    ''' <summary>
    ''' Every change of the orientation selection reloads all twelve monthly values, using the
    ''' location currently shown in ComboBox3.
    ''' </summary>
    Private Sub ComboBox35_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox35.SelectedIndexChanged
        CalcolaIrraggiamentoFV()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        ' Form12 opens modally and blocks this form until it closes. A form opened with ShowDialog
        ' is not disposed on close, so it is disposed here explicitly.
        Dim f12 As New Form12
        f12.ShowDialog()
        f12.Dispose()
    End Sub

    Private Sub TextBox171_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox171.LostFocus
        ' The text goes through the shared field t: it is copied in, transformed by
        ' ReplacePointtoComma, and written back. No empty check or range check follows for this
        ' box.
        t = TextBox171.Text
        ReplacePointtoComma()
        TextBox171.Text = t
    End Sub

    Private Sub TextBox172_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox172.LostFocus
        t = TextBox172.Text
        ReplacePointtoComma()
        TextBox172.Text = t
    End Sub

    ''' <summary>
    ''' The steps run in order: normalize the separator, turn an empty box into "0", then reject
    ''' values above 1. For example, "1,5" shows the warning and becomes 0, while "0,7" is kept.
    ''' Only the upper bound is checked. Any text CDbl cannot convert under the current culture
    ''' jumps to the Catch and is reset to 0.
    ''' </summary>
    Private Sub TextBox86_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox86.LostFocus
        Try
            t = TextBox86.Text
            ReplacePointtoComma()
            TextBox86.Text = t

            ' An empty box is set to "0" before CDbl runs, so a blank field becomes 0 without
            ' going through the Catch.
            If TextBox86.Text = "" Then
                TextBox86.Text = "0"
            End If
            If CDbl(TextBox86.Text) > 1 Then
                MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", MsgBoxStyle.Exclamation, "Privetro")
                TextBox86.Text = 0
            End If
        Catch
            TextBox86.Text = 0
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same normalize, empty-to-zero and above-1 reset rules as TextBox86.
    ''' </summary>
    Private Sub TextBox150_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox150.LostFocus
        Try
            t = TextBox150.Text
            ReplacePointtoComma()
            TextBox150.Text = t

            If TextBox150.Text = "" Then
                TextBox150.Text = "0"
            End If
            If CDbl(TextBox150.Text) > 1 Then
                MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", MsgBoxStyle.Exclamation, "Privetro")
                TextBox150.Text = 0
            End If
        Catch
            TextBox150.Text = 0
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same normalize, empty-to-zero and above-1 reset rules as TextBox86.
    ''' </summary>
    Private Sub TextBox137_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox137.LostFocus
        Try
            t = TextBox137.Text
            ReplacePointtoComma()
            TextBox137.Text = t

            If TextBox137.Text = "" Then
                TextBox137.Text = "0"
            End If
            If CDbl(TextBox137.Text) > 1 Then
                MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", MsgBoxStyle.Exclamation, "Privetro")
                TextBox137.Text = 0
            End If
        Catch
            TextBox137.Text = 0
        End Try

    End Sub

    ''' <summary>
    ''' Import runs in a fixed order: read into a new building named "Import", check the XML syntax,
    ''' then validate against Test.xsd in the startup folder. Only after all three pass are the
    ''' controls cleared and reloaded, the list refreshed and the building saved to the database.
    ''' On a failure the new building is dropped again and the previous one stays selected.
    ''' </summary>
    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        ' Form2 is shown without blocking while the import runs and is closed once the import ends
        ' with success or a handled failure.
        Dim f2 As New Form2
        OpenFileDialog1.Filter = "PRIVETRO file (*.xml)|*.xml"
        OpenFileDialog1.Title = "Importa XML"
        Dim result As String


        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Repaints the form after the file dialog closes so the dialog's area does not stay
            ' blank while the import works.
            Me.Refresh()
            f2.Show()
            Cursor.Current = Cursors.WaitCursor

            ' Keeps the current building so each failure path below can make it the selected
            ' building again.
            Dim precedente As Privetro.Privetro.Edificio = edificio_selezionato
            edificio_selezionato = edifici.Aggiungi("Import")
            If edificio_selezionato.ImportaXML(OpenFileDialog1.FileName, False) Then
                ' result receives the text that the failure message shows after the fixed prefix.
                If db.CheckFileXml(OpenFileDialog1.FileName, result) Then
                    If db.ValidateFileXML(OpenFileDialog1.FileName, Application.StartupPath & "\Test.xsd", result) Then
                        ' The controls are cleared before Ricarica_Dati_Edificio fills them from
                        ' the imported building, so no values from the previous building stay in
                        ' fields that the import leaves empty.
                        Me.PulisciControlli()
                        Me.Ricarica_Dati_Edificio()
                        Me.RefreshEdifici(True, False)
                        db.SalvaEdificio(edificio_selezionato)
                        MsgBox("Importazione effettuata con successo", MsgBoxStyle.Information, "PRIVETRO")
                    Else
                        ' Removes the building added by Aggiungi, matched by its Id, so a failed
                        ' schema check does not leave an empty "Import" entry in edifici.
                        edifici.Elimina(edificio_selezionato.Id)
                        edificio_selezionato = precedente
                        MsgBox("Errore di validazione xml: " & result, MsgBoxStyle.Critical, "PRIVETRO")
                    End If
                Else
                    ' Same rollback as above, for a file that fails the syntax check.
                    edifici.Elimina(edificio_selezionato.Id)
                    edificio_selezionato = precedente
                    MsgBox("Errore di sintassi xml: " & result, MsgBoxStyle.Critical, "PRIVETRO")
                End If
            Else
                ' Same rollback, for a file that ImportaXML could not read.
                edifici.Elimina(edificio_selezionato.Id)
                edificio_selezionato = precedente
                MsgBox("Importazione NON effettuata", MsgBoxStyle.Critical, "PRIVETRO")
            End If
            f2.Close()

        End If
    End Sub

    ''' <summary>
    ''' Maps each fuel name to its radio button: Metano to 37, Gasolio to 42, GPL to 15, Olio
    ''' combustibile to 19. Any other item leaves the radio buttons as they are.
    ''' </summary>
    Private Sub ComboBox41_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox41.SelectedIndexChanged
        If ComboBox41.SelectedItem = "Metano" Then
            RadioButton37.Checked = True
        ElseIf ComboBox41.SelectedItem = "Gasolio" Then
            RadioButton42.Checked = True
        ElseIf ComboBox41.SelectedItem = "GPL" Then
            RadioButton15.Checked = True
        ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
            RadioButton19.Checked = True
        End If
    End Sub

    Private Sub RadioButton37_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton37.CheckedChanged

    End Sub
    Private Sub RadioButton42_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton42.CheckedChanged

    End Sub


    ''' <summary>
    ''' Under the lock (Panel33 visible and RadioButton45 checked), checking this button re-checks
    ''' the button that matches ComboBox41 and warns. RadioButton14 has no fuel name of its own, so
    ''' under the lock the warning appears every time it is checked.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If Panel33.Visible = True Then
            If RadioButton45.Checked = True Then
                If RadioButton14.Checked = True Then
                    If ComboBox41.SelectedItem = "Metano" Then
                        RadioButton37.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                        RadioButton42.Checked = True
                    ElseIf ComboBox41.SelectedItem = "GPL" Then
                        RadioButton15.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                        RadioButton19.Checked = True
                    End If
                    MsgBox("Impossibile modificare il tipo di combustibile! Selezionarlo nella finestra relativa all'impianto di riscaldamento", MsgBoxStyle.Exclamation, "Privetro")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Under the lock, checking this button is accepted without a message only when ComboBox41
    ''' already reads GPL. Otherwise another button is re-checked and the warning is shown. When the
    ''' lock is off, checking it sets ComboBox41 to GPL. That raises
    ''' ComboBox41_SelectedIndexChanged, which sets RadioButton15 to checked again; because it is
    ''' already checked, no further CheckedChanged event follows.
    ''' </summary>
    Private Sub RadioButton15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If Panel33.Visible = True Then
            If RadioButton45.Checked = True Then
                If RadioButton15.Checked = True Then
                    If ComboBox41.SelectedItem = "Metano" Then
                        RadioButton37.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                        RadioButton42.Checked = True
                    ElseIf ComboBox41.SelectedItem = "GPL" Then
                        RadioButton15.Checked = True
                        ' The button is already checked here, so the assignment raises no event.
                        ' Exit Sub skips the combo update below, which would change nothing.
                        Exit Sub
                    ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                        RadioButton19.Checked = True
                    End If
                    MsgBox("Impossibile modificare il tipo di combustibile! Selezionarlo nella finestra relativa all'impianto di riscaldamento", MsgBoxStyle.Exclamation, "Privetro")
                    ' Leaves before the sync below, so the combo keeps the locked fuel. If
                    ' re-checking another button unchecks this one, this handler runs again with
                    ' Checked false and does nothing.
                    Exit Sub
                End If
            End If
        End If
        If RadioButton15.Checked = True Then
            ComboBox41.SelectedItem = "GPL"
        End If

    End Sub

    ''' <summary>
    ''' Works like RadioButton15 but for Olio combustibile. Under the lock, the check stays quietly
    ''' only when the combo already reads Olio combustibile. With the lock off, it sets the combo to
    ''' that fuel.
    ''' </summary>
    Private Sub RadioButton19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        If Panel33.Visible = True Then
            If RadioButton45.Checked = True Then
                If RadioButton19.Checked = True Then
                    If ComboBox41.SelectedItem = "Metano" Then
                        RadioButton37.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                        RadioButton42.Checked = True
                    ElseIf ComboBox41.SelectedItem = "GPL" Then
                        RadioButton15.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                        RadioButton19.Checked = True
                        ' RadioButton19 is already checked, so no event fires. Exit Sub prevents
                        ' the warning below.
                        Exit Sub
                    End If
                    MsgBox("Impossibile modificare il tipo di combustibile! Selezionarlo nella finestra relativa all'impianto di riscaldamento", MsgBoxStyle.Exclamation, "Privetro")
                    Exit Sub
                End If
            End If
        End If
        If RadioButton19.Checked = True Then
            ComboBox41.SelectedItem = "Olio combustibile"
        End If
    End Sub

    ''' <summary>
    ''' Under the lock, undoes the check by selecting the fuel shown in ComboBox41 and always warns.
    ''' Outside the lock, the change is accepted and ComboBox41 is not updated.
    ''' </summary>
    Private Sub RadioButton41_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton41.CheckedChanged
        If Panel33.Visible = True Then
            If RadioButton45.Checked = True Then
                If RadioButton41.Checked = True Then
                    If ComboBox41.SelectedItem = "Metano" Then
                        RadioButton37.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                        RadioButton42.Checked = True
                    ElseIf ComboBox41.SelectedItem = "GPL" Then
                        RadioButton15.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                        RadioButton19.Checked = True
                    End If
                    MsgBox("Impossibile modificare il tipo di combustibile! Selezionarlo nella finestra relativa all'impianto di riscaldamento", MsgBoxStyle.Exclamation, "Privetro")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same lock rule as RadioButton41: the combo's fuel is restored and the warning is
    ''' shown every time this button is checked under the lock.
    ''' </summary>
    Private Sub RadioButton36_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton36.CheckedChanged
        If Panel33.Visible = True Then
            If RadioButton45.Checked = True Then
                If RadioButton36.Checked = True Then
                    If ComboBox41.SelectedItem = "Metano" Then
                        RadioButton37.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                        RadioButton42.Checked = True
                    ElseIf ComboBox41.SelectedItem = "GPL" Then
                        RadioButton15.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                        RadioButton19.Checked = True
                    End If
                    MsgBox("Impossibile modificare il tipo di combustibile! Selezionarlo nella finestra relativa all'impianto di riscaldamento", MsgBoxStyle.Exclamation, "Privetro")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same lock rule as RadioButton41, with no combo update when the lock is off.
    ''' </summary>
    Private Sub RadioButton38_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton38.CheckedChanged
        If Panel33.Visible = True Then
            If RadioButton45.Checked = True Then
                If RadioButton38.Checked = True Then
                    If ComboBox41.SelectedItem = "Metano" Then
                        RadioButton37.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                        RadioButton42.Checked = True
                    ElseIf ComboBox41.SelectedItem = "GPL" Then
                        RadioButton15.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                        RadioButton19.Checked = True
                    End If
                    MsgBox("Impossibile modificare il tipo di combustibile! Selezionarlo nella finestra relativa all'impianto di riscaldamento", MsgBoxStyle.Exclamation, "Privetro")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same lock rule as RadioButton41, with no combo update when the lock is off.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If Panel33.Visible = True Then
            If RadioButton45.Checked = True Then
                If RadioButton6.Checked = True Then
                    If ComboBox41.SelectedItem = "Metano" Then
                        RadioButton37.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                        RadioButton42.Checked = True
                    ElseIf ComboBox41.SelectedItem = "GPL" Then
                        RadioButton15.Checked = True
                    ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                        RadioButton19.Checked = True
                    End If
                    MsgBox("Impossibile modificare il tipo di combustibile! Selezionarlo nella finestra relativa all'impianto di riscaldamento", MsgBoxStyle.Exclamation, "Privetro")
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' VisibleChanged fires both when the combo is shown and when it is hidden. The check limits
    ''' the sync to showing, so the radio buttons match the selected fuel each time the combo
    ''' appears.
    ''' </summary>
    Private Sub ComboBox41_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox41.VisibleChanged
        If ComboBox41.Visible = True Then
            If ComboBox41.SelectedItem = "Metano" Then
                RadioButton37.Checked = True
            ElseIf ComboBox41.SelectedItem = "Gasolio" Then
                RadioButton42.Checked = True
            ElseIf ComboBox41.SelectedItem = "GPL" Then
                RadioButton15.Checked = True
            ElseIf ComboBox41.SelectedItem = "Olio combustibile" Then
                RadioButton19.Checked = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Normalizes the decimal separator through t and turns an empty box into "0". No range is
    ''' enforced on this value.
    ''' </summary>
    Private Sub TextBox180_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox180.LostFocus
        t = TextBox180.Text
        ReplacePointtoComma()
        TextBox180.Text = t
        If TextBox180.Text = "" Then TextBox180.Text = "0"
    End Sub


    Private Sub TextBox181_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox181.LostFocus
        t = TextBox181.Text
        ReplacePointtoComma()
        TextBox181.Text = t
        ' Blank text becomes "0" first, so the CDbl below only fails on text that is not a number.
        If TextBox181.Text = "" Then TextBox181.Text = "0"
        ' Values above 24 are clamped to 24 with no message, e.g. 30 becomes 24. Text CDbl
        ' cannot convert is reset to 0.
        Try
            If CDbl(TextBox181.Text) > 24 Then TextBox181.Text = 24
        Catch
            TextBox181.Text = 0
        End Try
    End Sub



End Class
