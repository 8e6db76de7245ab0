' Loads the building-energy database when the form opens, wires the lookup tables into pairs of
' combo boxes, and handles input on the main form. Each pair has one combo showing descriptions
' and a partner combo holding the matching Ids at the same index, and the selection handlers rely
' on that to turn a chosen index back into an Id and a record. Many LostFocus handlers run a text
' box's contents through ReplacePointtoComma using the shared field t, and some then default empty
' text to zero or reject values above 1. The remaining handlers enable, disable, show or hide
' groups of controls, fill a burner coefficient from two combos, and open modal dialogs or web
' pages.
Imports stdole
Imports System.Drawing.Printing

Imports OleDb = System.Data.OleDb
Imports SqlClient = System.Data.SqlClient


Imports DbAccess.DataBase
Imports Privetro.Privetro


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the same pattern as every LostFocus handler here: the text goes into the shared field
    ''' t, ReplacePointtoComma works on t, and the result is written back. The copy-in, call and
    ''' copy-back must stay in that order because the helper takes no argument and returns nothing.
    ''' </summary>
    Private Sub TextBox439_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox439.LostFocus
        t = TextBox439.Text
        ReplacePointtoComma()
        TextBox439.Text = t
    End Sub

    Private Sub TextBox447_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox447.LostFocus
        t = TextBox447.Text
        ReplacePointtoComma()
        TextBox447.Text = t
    End Sub

    Private Sub TextBox448_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox448.LostFocus
        t = TextBox448.Text
        ReplacePointtoComma()
        TextBox448.Text = t
    End Sub

    Private Sub TextBox449_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox449.LostFocus
        t = TextBox449.Text
        ReplacePointtoComma()
        TextBox449.Text = t
    End Sub

    Private Sub TextBox450_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox450.LostFocus
        t = TextBox450.Text
        ReplacePointtoComma()
        TextBox450.Text = t
    End Sub

    Private Sub TextBox451_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox451.LostFocus
        t = TextBox451.Text
        ReplacePointtoComma()
        TextBox451.Text = t
    End Sub

    Private Sub TextBox455_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox455.LostFocus
        t = TextBox455.Text
        ReplacePointtoComma()
        TextBox455.Text = t
    End Sub

    Private Sub TextBox456_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox456.LostFocus
        t = TextBox456.Text
        ReplacePointtoComma()
        TextBox456.Text = t
    End Sub

    ''' <summary>
    ''' Shows the dialog modally and disposes it afterwards, since a form shown with ShowDialog is
    ''' not disposed when it closes.
    ''' </summary>
    Private Sub MenuItem18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Dim Dlg As New Form8
        Dlg.ShowDialog()
        Dlg.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the page with the shell's default handler; any failure, such as no registered browser,
    ''' ends in the error message instead of an unhandled exception.
    ''' </summary>
    Private Sub PictureBox97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox97.Click
        Try
            System.Diagnostics.Process.Start("http://www.institute.example")
        Catch
            MsgBox("Impossibile aprire la pagina web", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

    Private Sub PictureBox98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox98.Click
        Try
            System.Diagnostics.Process.Start("http://www.agency.example")
        Catch
            MsgBox("Impossibile aprire la pagina web", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

    Private Sub TextBox483_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox483.LostFocus
        t = TextBox483.Text
        ReplacePointtoComma()
        TextBox483.Text = t


    End Sub

    ''' <summary>
    ''' Locks the six related text boxes and swaps this button for Button176, so only one of the two
    ''' buttons is visible at a time.
    ''' </summary>
    Private Sub Button178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button178.Click
        TextBox386.Enabled = False
        TextBox387.Enabled = False
        TextBox389.Enabled = False
        TextBox390.Enabled = False
        TextBox388.Enabled = False
        TextBox391.Enabled = False
        Button176.Visible = True
        Button178.Visible = False

    End Sub

    ''' <summary>
    ''' Does the same lock-and-swap for TextBox421 and TextBox483, handing visibility to Button177.
    ''' </summary>
    Private Sub Button179_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button179.Click
        TextBox421.Enabled = False
        TextBox483.Enabled = False
        Button177.Visible = True
        Button179.Visible = False
    End Sub


    Private Sub TextBox484_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox484.LostFocus
        t = TextBox484.Text
        ReplacePointtoComma()
        TextBox484.Text = t
        ' An empty field becomes "0", so later numeric reads of this box get a number rather than
        ' an empty string.
        If TextBox484.Text = "" Then TextBox484.Text = "0"

    End Sub

    Private Sub TextBox136_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox136.LostFocus
        t = TextBox136.Text
        ReplacePointtoComma()
        TextBox136.Text = t

    End Sub

    Private Sub TextBox485_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox485.LostFocus
        t = TextBox485.Text
        ReplacePointtoComma()
        TextBox485.Text = t
        If TextBox485.Text = "" Then TextBox485.Text = "0"
    End Sub

    ''' <summary>
    ''' Needs a construction-year range chosen in ComboBox53. With one chosen, it shows Panel16 over
    ''' Panels 18 and 19, swaps which of Button24 and Button25 is enabled, and leaves only TextBox49
    ''' visible among the six text boxes.
    ''' </summary>
    Private Sub Button180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If ComboBox53.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
            Else
                Panel19.Visible = False
                Panel18.Visible = False
                Panel16.Visible = True
                Button24.Enabled = False
                Button25.Enabled = True
                TextBox46.Visible = False
                TextBox24.Visible = False
                TextBox49.Visible = True
                TextBox50.Visible = False
                TextBox462.Visible = False
                TextBox465.Visible = False

            End If
        Catch
            MsgBox("Inserire correttamente tutti i dati", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

    Private Sub Button181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button181.Click
        Dim Dlg As New Form9
        Dlg.ShowDialog()
        Dlg.Dispose()

    End Sub


    ''' <summary>
    ''' Order matters on startup: the connection must succeed before any Carica call, and each
    ''' description combo and its Id combo are filled in the same loop, so index i in one matches
    ''' index i in the other.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '*************************************************************************************
        '
        '   Caricamento dei Database e delle tabelle
        '
        '*************************************************************************************


        If db.ConnettiAccess(Application.StartupPath + "\privetro.mdb", "<db-password>") = False Then
            ' End stops the whole application, so nothing below runs without a database
            ' connection.
            MsgBox("connessione a DB PRIVETRO fallita", MsgBoxStyle.Critical, "PRIVETRO")
            End
        End If

        ' Fills the buildings list first and selects the first entry of ComboBox9 before the
        ' lookup combos are loaded.
        edifici = db.CaricaEdifici()
        RefreshEdifici(True, False)
        ComboBox9.SelectedIndex = 0

        ' definizione separatore di riga per file DCT
        FileDct.RowSeparator = "¶"
        ' These separators are used when reading and writing DCT files, so they must be set before
        ' any file operation.
        FileDct.ColumnSeparator = "~"c

        '------------------------------------------------------------------------------------
        '       Caricamento delle combo
        '------------------------------------------------------------------------------------

        ' Regioni
        rgn = db.CaricaRegioni()
        ' ComboBox2 holds region names and ComboBox1 holds their Ids at the same positions;
        ' ComboBox2_SelectedIndexChanged reads ComboBox1 by ComboBox2's index to load the
        ' provinces.
        ComboBox2.Items.Clear()
        ComboBox1.Items.Clear()
        For i As Integer = 0 To rgn.Totale - 1
            ComboBox2.Items.Add(rgn.TrovaIndice(i).Nome)
            ComboBox1.Items.Add(rgn.TrovaIndice(i).Id)
        Next

        ' Gamme per Anno di costruzione
        ComboBox53.Items.Clear()
        ' ComboBox53 shows the year-range descriptions and ComboBox33 holds the matching Ids in
        ' the same order.
        ComboBox33.Items.Clear()
        ra = db.CaricaRangesAnni()
        For i As Integer = 0 To ra.Totale - 1
            ComboBox53.Items.Add(ra.TrovaIndice(i).Descrizione)
            ComboBox33.Items.Add(ra.TrovaIndice(i).Id)
        Next

        ' Raffrescamento
        Raffrescamenti = db.CaricaRaffrescamenti()

        'Riscaldamento
        Riscaldamenti = db.CaricaRiscaldamenti()


        ' Setting the text selects the matching region if it is in the list, which raises
        ' SelectedIndexChanged and loads its provinces, so this must come after ComboBox1 has been
        ' filled with the region Ids.
        ComboBox2.Text = "Lombardia"

        'Destinazioni d'uso
        ComboBox11.Items.Clear()
        ' ComboBox26 mirrors ComboBox11 with Ids; ComboBox11_SelectedIndexChanged uses it to find
        ' the chosen DestinazioneUso.
        ComboBox26.Items.Clear()
        DestUso = db.CaricaDestinazioniUso()
        For i As Integer = 0 To DestUso.Totale - 1
            ComboBox11.Items.Add(DestUso.TrovaIndice(i).Descrizione)
            ComboBox26.Items.Add(DestUso.TrovaIndice(i).Id)
        Next


        'Contesti
        ComboBox46.Items.Clear()
        ' ComboBox43 carries the Ids for the context descriptions in ComboBox46, in the same
        ' order.
        ComboBox43.Items.Clear()
        cntst = db.CaricaContesti()
        For i As Integer = 0 To cntst.Totale - 1
            ComboBox46.Items.Add(cntst.TrovaIndice(i).Descrizione)
            ComboBox43.Items.Add(cntst.TrovaIndice(i).Id)
        Next

        'Capacità Termica
        ComboBox14.Items.Clear()
        ' ComboBox44 carries the thermal-capacity Ids for ComboBox14, in the same order.
        ComboBox44.Items.Clear()
        CapTh = db.CaricaCapacitaTermiche()
        For i As Integer = 0 To CapTh.Totale - 1
            ComboBox14.Items.Add(CapTh.TrovaIndice(i).Descrizione)
            ComboBox44.Items.Add(CapTh.TrovaIndice(i).Id)
        Next

        'Ristrutturazioni
        ComboBox37.Items.Clear()
        ' The renovation descriptions go into the checked list and their Ids into ComboBox37, so a
        ' checked item's index is also its Id's position in ComboBox37.
        CheckedListBox1.Items.Clear()
        rst = db.CaricaRistrutturazioni
        For i As Integer = 0 To rst.Totale - 1
            Dim r As Ristrutturazione
            r = rst.TrovaIndice(i)
            CheckedListBox1.Items.Add(r.Descrizione)
            ComboBox37.Items.Add(r.Id)
        Next

        ' These tables are only stored in fields here; other parts of the form read them later.
        tipo_comp = db.CaricaTipoComponenti()
        desc_pareti = db.CaricaDescrizioniPareti()
        ' Caricamento irraggiamento solare
        Irraggiamento = db.CaricaIrraggiamenti()


    End Sub


    ''' <summary>
    ''' Reloads the province pair each time the region changes, looking up the region's Id in
    ''' ComboBox1 at ComboBox2's index.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' Caricamento delle province selezionate dopo aver scelto Regione
        If flag_PRIVETRO Then
            ' When flag_PRIVETRO is set, any region other than the hard-coded one shows a message
            ' and ends the application at once.
            If ComboBox2.Text <> "Lombardia" Then
                MsgBox("Impossibile utilizzare la corrente versione per comuni al di fuori della Regione Lombardia", MsgBoxStyle.Critical, "PRIVETRO")
                End
            End If
        End If
        prv = db.CaricaProvince(CInt(ComboBox1.Items(ComboBox2.SelectedIndex)))
        ' Both province combos are cleared before refilling so names and Ids stay aligned; with
        ' SelectedIndex at -1, no province is chosen after a region change.
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()

        For i As Integer = 0 To prv.Totale - 1
            ComboBox3.Items.Add(prv.TrovaIndice(i).Nome)
            ComboBox4.Items.Add(prv.TrovaIndice(i).Id)
        Next
        ComboBox3.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' Passes this form through aform1 so the dialog can read or update its controls, then disposes
    ''' the dialog after the modal call returns.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim Dlg As New Form10
        Dlg.aform1 = Me
        Dlg.ShowDialog()
        Dlg.Dispose()
    End Sub

    ''' <summary>
    ''' CheckBox1 is set to checked before the dialog opens, so the dialog sees it already checked
    ''' through aform1.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim Dlg As New Form11
        CheckBox1.CheckState = CheckState.Checked
        Dlg.aform1 = Me
        Dlg.ShowDialog()
        Dlg.Dispose()
    End Sub

    ''' <summary>
    ''' Each change first clears TextBox170–172, hides both notice labels and sets Affollamento to
    ''' 0, so nothing from the previous use type remains.
    ''' </summary>
    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        Dim DestU As DestinazioneUso

        TextBox170.Text = ""
        TextBox171.Text = ""
        TextBox172.Text = ""

        Label783.Visible = False
        Label784.Visible = False

        Affollamento = 0

        ' Index -1, which happens when the list is cleared or deselected, skips the lookup and
        ' leaves id_DestUso unchanged. For example, selecting the third entry reads
        ' ComboBox26.Items(2) as id_DestUso and shows that record's Occupazione_foc in TextBox181.
        If ComboBox11.SelectedIndex >= 0 Then
            id_DestUso = CInt(ComboBox26.Items(ComboBox11.SelectedIndex))
            DestU = DestUso.Trova(id_DestUso)
            TextBox181.Text = CStr(DestU.Occupazione_foc)

            ' Only the first use type in the list enables ComboBox51, CheckBox2, the NumericUpDown
            ' inputs and their labels, and TextBox184–188; CheckBox2 starts unchecked in that
            ' case.
            If ComboBox11.SelectedIndex = 0 Then
                ComboBox51.Enabled = True
                Label250.Enabled = True
                CheckBox2.Enabled = True
                CheckBox2.CheckState = CheckState.Unchecked

                Label783.Visible = False
                Label784.Visible = True

                NumericUpDown9.Enabled = True
                Label790.Enabled = True
                Label792.Enabled = True
                Label793.Enabled = True

                Label12.Visible = False
                Label791.Visible = True
                Label794.Visible = True
                Label795.Visible = True

                NumericUpDown10.Enabled = True
                Label798.Enabled = True
                Label797.Enabled = True
                Label796.Enabled = True

                NumericUpDown45.Enabled = True
                NumericUpDown46.Enabled = True
                NumericUpDown47.Enabled = True
                NumericUpDown48.Enabled = True

                Label815.Enabled = True
                Label812.Enabled = True
                Label810.Enabled = True
                Label813.Enabled = True
                Label814.Enabled = True
                Label811.Enabled = True

                Label816.Enabled = True
                Label817.Enabled = True
                Label818.Enabled = True
                Label819.Enabled = True

                Label820.Enabled = True
                Label821.Enabled = True
                Label826.Enabled = True
                Label831.Enabled = True
                Label834.Enabled = True
                Label837.Enabled = True
                TextBox184.Enabled = True
                TextBox185.Enabled = True
                TextBox187.Enabled = True
                TextBox188.Enabled = True

            Else
                ' Every other use type disables the same group, clears ComboBox51 and forces
                ' CheckBox2 checked, and shows Label783 and Label12 in place of the other labels.
                ComboBox51.Enabled = False
                ComboBox51.Text = ""
                Label250.Enabled = False
                CheckBox2.Enabled = False
                CheckBox2.CheckState = CheckState.Checked

                Label783.Visible = True
                Label784.Visible = False

                NumericUpDown9.Enabled = False
                Label790.Enabled = False
                Label792.Enabled = False
                Label793.Enabled = False

                Label12.Visible = True
                Label791.Visible = False
                Label794.Visible = False
                Label795.Visible = False

                NumericUpDown10.Enabled = False
                Label798.Enabled = False
                Label797.Enabled = False
                Label796.Enabled = False

                NumericUpDown45.Enabled = False
                NumericUpDown46.Enabled = False
                NumericUpDown47.Enabled = False
                NumericUpDown48.Enabled = False

                Label815.Enabled = False
                Label812.Enabled = False
                Label810.Enabled = False
                Label813.Enabled = False
                Label814.Enabled = False
                Label811.Enabled = False

                Label816.Enabled = False
                Label817.Enabled = False
                Label818.Enabled = False
                Label819.Enabled = False

                ' Disablitazione destre tabella
                Label820.Enabled = False
                Label821.Enabled = False
                Label826.Enabled = False
                Label831.Enabled = False
                Label834.Enabled = False
                Label837.Enabled = False
                TextBox184.Enabled = False
                TextBox185.Enabled = False
                TextBox187.Enabled = False
                TextBox188.Enabled = False

            End If

        End If

    End Sub

    Private Sub ComboBox46_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox46.SelectedIndexChanged
        ' The Id is stored only for a real selection; at index -1 id_contesti keeps its previous
        ' value.
        If ComboBox46.SelectedIndex >= 0 Then
            id_contesti = CInt(ComboBox43.Items(ComboBox46.SelectedIndex))
        End If
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        If ComboBox14.SelectedIndex >= 0 Then
            ' An Id of 0 or less skips the lookup, so CapacitàTh keeps the record from the
            ' previous selection.
            id_capacitàth = CInt(ComboBox44.Items(ComboBox14.SelectedIndex))
            If id_capacitàth > 0 Then
                CapacitàTh = CapTh.Trova(id_capacitàth)
            End If
        End If

    End Sub

    Private Sub ComboBox48_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox48.SelectedIndexChanged

    End Sub

    Private Sub ComboBox28_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox28.SelectedIndexChanged

    End Sub

    Private Sub ComboBox29_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox29.SelectedIndexChanged
        ' TextBox31 is emptied first. The first three burner types set a fixed 0.2 and hide the
        ' distance choice. The last two show ComboBox38 and leave TextBox31 empty until
        ' ComboBox38_SelectedIndexChanged fills it.
        TextBox31.Text = ""

        If ComboBox29.Text = "Bruciatori ad aria soffiata con chiusura all`aria comburente all`arresto" Then
            ComboBox38.Visible = False
            Label598.Visible = False
            ' The number is turned into text through implicit conversion, so the decimal separator
            ' shown follows the current culture.
            TextBox31.Text = 0.2
        ElseIf ComboBox29.Text = "Bruciatori soffiati a premiscelazione totale" Then
            ComboBox38.Visible = False
            Label598.Visible = False
            TextBox31.Text = 0.2
        ElseIf ComboBox29.Text = "Generatori con scarico a parete" Then
            ComboBox38.Visible = False
            Label598.Visible = False
            TextBox31.Text = 0.2
        ElseIf ComboBox29.Text = "Bruciatori ad aria soffiata senza chiusura all`aria comburente all`arresto" Then
            ComboBox38.Visible = True
            Label598.Visible = True
        ElseIf ComboBox29.Text = "Bruciatori atmosferici a gas" Then
            ComboBox38.Visible = True
            Label598.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Takes the value from the burner type in ComboBox29 and the distance band in ComboBox38.
    ''' Blown burners without closure give 1 for "&lt;10 m" and 1.2 for "&gt;10 m"; atmospheric gas
    ''' burners give 1.2 and 1.6. Any other combination leaves TextBox31 as it is.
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
    ''' Item 0 acts as an exclusive choice: while it is checked, items 1 to 7 are unchecked each
    ''' time the selection changes, so the list must hold at least eight entries. ClearSelected
    ''' removes the highlight so only the check marks show.
    ''' </summary>
    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        CheckedListBox1.ClearSelected()
        CheckedListBox1.CheckOnClick = True
        If CheckedListBox1.GetItemChecked(0) Then
            CheckedListBox1.SetItemChecked(1, False)
            CheckedListBox1.SetItemChecked(2, False)
            CheckedListBox1.SetItemChecked(3, False)
            CheckedListBox1.SetItemChecked(4, False)
            CheckedListBox1.SetItemChecked(5, False)
            CheckedListBox1.SetItemChecked(6, False)
            CheckedListBox1.SetItemChecked(7, False)

        End If
    End Sub

    ''' <summary>
    ''' Each radio button acts only when it becomes checked; the paired button's handler takes care
    ''' of the opposite state. This one enables TextBox29 and TextBox30 and disables TextBox25.
    ''' </summary>
    Private Sub RadioButton53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton53.CheckedChanged
        If RadioButton53.Checked = True Then
            TextBox25.Enabled = False
            TextBox29.Enabled = True
            TextBox30.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' RadioButton52 and RadioButton54 both enable TextBox25 and disable TextBox29 and TextBox30,
    ''' the reverse of RadioButton53.
    ''' </summary>
    Private Sub RadioButton52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton52.CheckedChanged
        If RadioButton52.Checked = True Then
            TextBox25.Enabled = True
            TextBox29.Enabled = False
            TextBox30.Enabled = False
        End If

    End Sub

    Private Sub RadioButton54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton54.CheckedChanged
        If RadioButton54.Checked = True Then
            TextBox25.Enabled = True
            TextBox29.Enabled = False
            TextBox30.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' RadioButton17 and RadioButton16 swap which of Label237 and Label238 is visible, so exactly
    ''' one is shown after either is checked.
    ''' </summary>
    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked = True Then
            Label238.Visible = False
            Label237.Visible = True

        End If

    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged

        If RadioButton16.Checked = True Then
            Label237.Visible = False
            Label238.Visible = True
        End If
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        t = TextBox1.Text
        ReplacePointtoComma()
        TextBox1.Text = t

    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        t = TextBox3.Text
        ReplacePointtoComma()
        TextBox3.Text = t
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        t = TextBox4.Text
        ReplacePointtoComma()
        TextBox4.Text = t
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        t = TextBox5.Text
        ReplacePointtoComma()
        TextBox5.Text = t
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        t = TextBox6.Text
        ReplacePointtoComma()
        TextBox6.Text = t
    End Sub

    Private Sub TextBox25_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.LostFocus
        t = TextBox25.Text
        ReplacePointtoComma()
        TextBox25.Text = t

        ' Assigning the number 0 stores the text "0", so an empty field never reaches later
        ' numeric conversions.
        If TextBox25.Text = "" Then TextBox25.Text = 0
    End Sub

    Private Sub TextBox29_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.LostFocus
        t = TextBox29.Text
        ReplacePointtoComma()
        TextBox29.Text = t

        If TextBox29.Text = "" Then TextBox29.Text = 0
    End Sub

    Private Sub TextBox30_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.LostFocus
        t = TextBox30.Text
        ReplacePointtoComma()
        TextBox30.Text = t

        If TextBox30.Text = "" Then TextBox30.Text = 0
    End Sub

    Private Sub TextBox20_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.LostFocus
        t = TextBox20.Text
        ReplacePointtoComma()
        TextBox20.Text = t
    End Sub

    Private Sub TextBox21_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.LostFocus
        t = TextBox21.Text
        ReplacePointtoComma()
        TextBox21.Text = t
    End Sub

    Private Sub TextBox22_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.LostFocus
        t = TextBox22.Text
        ReplacePointtoComma()
        TextBox22.Text = t
    End Sub


    Private Sub TextBox31_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.LostFocus
        t = TextBox31.Text
        ReplacePointtoComma()
        TextBox31.Text = t
    End Sub

    Private Sub TextBox34_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.LostFocus

        t = TextBox34.Text
        ReplacePointtoComma()
        TextBox34.Text = t
    End Sub

    Private Sub TextBox433_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox433.LostFocus
        t = TextBox433.Text
        ReplacePointtoComma()
        TextBox433.Text = t
    End Sub

    ''' <summary>
    ''' The text is compared with 1 through an implicit conversion to a number. For example, "1,5"
    ''' read as 1.5 gives the warning and a reset to 0, while "0,8" is kept. Empty or non-numeric
    ''' text makes the conversion throw, and the Catch sets the field to 0 without a message.
    ''' </summary>
    Private Sub TextBox13_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        Try
            t = TextBox13.Text
            ReplacePointtoComma()
            TextBox13.Text = t

            If TextBox13.Text > 1 Then

                MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", MsgBoxStyle.Exclamation, "Privetro")
                TextBox13.Text = 0
            End If
        Catch
            TextBox13.Text = 0
        End Try
    End Sub


    ''' <summary>
    ''' Applies the same limit as TextBox13: values above 1 give a warning and become 0, and text
    ''' that cannot be converted becomes 0 with no message.
    ''' </summary>
    Private Sub TextBox14_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.LostFocus
        Try
            t = TextBox14.Text
            ReplacePointtoComma()
            TextBox14.Text = t

            If TextBox14.Text > 1 Then

                MsgBox("ATTENZIONE! è stato inserito un valore superiore a 1", MsgBoxStyle.Exclamation, "Privetro")
                TextBox14.Text = 0
            End If
        Catch
            TextBox14.Text = 0
        End Try
    End Sub

End Class
