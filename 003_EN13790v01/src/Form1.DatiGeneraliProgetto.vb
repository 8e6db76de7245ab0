' Drives the building-project input steps of the main form by toggling which panels, group boxes,
' buttons and menu items are visible or enabled, copying control values into the shared
' edificio_selezionato object and saving it through db.SalvaEdificio. Button14 creates or updates
' the building and its administrative data, reloads the building list with RefreshEdifici and
' makes sure a heating-system object exists. Button13 then writes the height, floors, renovations,
' structure and construction range into that object, saves again, and creates or loads the first
' heated environment into the shared ar. Button184 computes the air changes for that environment,
' and Button1 picks the distribution group box from the height.
Imports System.Data.OleDb
Imports System.Object

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True only when every step of Button14 succeeds and to False when any step throws.
    ''' </summary>
    Dim flag1 As Boolean
    ''' <summary>
    ''' Set to False when Button1 cannot convert the height in TextBox6.
    ''' </summary>
    Dim flag11 As Boolean

    'form generale di input dati progetto
#Region "Form0"
#Region "FORM INPUT DATI GENERALI DI PROGETTO"





    ''' <summary>
    ''' The panel and button changes run before the Try, so they take effect even when the height
    ''' cannot be parsed. Only the group box choice and flag_distribuzione depend on the height.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button62.Enabled = True
        Button16.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = False
        Panel13.Visible = True
        Panel12.Visible = False
        Panel8.Visible = False
        Panel33.Visible = False
        Try
            ' Reset first so that a height above 4 clears a True left by an earlier click.
            flag_distribuzione = False
            ' The three upper branches do the same thing, so the only threshold that matters is 4.
            ' For example, 5 shows GroupBox6, while 4 or 3.5 shows GroupBox30 and sets
            ' flag_distribuzione. Empty or non-numeric text makes CDbl throw, which leads to the
            ' Catch.
            If CDbl(TextBox6.Text) > 10 Then
                GroupBox6.Visible = True
                GroupBox30.Visible = False
            ElseIf CDbl(TextBox6.Text) > 6 Then
                GroupBox6.Visible = True
                GroupBox30.Visible = False
            ElseIf CDbl(TextBox6.Text) > 4 Then
                GroupBox6.Visible = True
                GroupBox30.Visible = False
            Else
                GroupBox30.Visible = True
                GroupBox6.Visible = False
                flag_distribuzione = True
            End If
        Catch
            MsgBox("Inserire tutti i dati correttamente!", vbCritical, "PRIVETRO")
            flag11 = False
        End Try
    End Sub

#End Region

#Region "FORM INPUT INVOLUCRO TRASPARENTE_TIPOLOGIE"

    ''' <summary>
    ''' Button18, 20, 19, 17, 2 and 7 work as tabs. Each shows one of Panel21, 3, 4, 5, 6 and 28 and
    ''' hides the other five, so after any of these clicks only one of the six is visible.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.Click
        Panel21.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel28.Visible = False
    End Sub

    Private Sub Button20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.Click
        Panel3.Visible = True
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel21.Visible = False
        Panel28.Visible = False

    End Sub

    Private Sub Button19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.Click
        Panel4.Visible = True
        Panel3.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel21.Visible = False
        Panel28.Visible = False
    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.Click
        Panel5.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel6.Visible = False
        Panel21.Visible = False
        Panel28.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel6.Visible = True
        Panel3.Visible = False
        Panel5.Visible = False
        Panel4.Visible = False
        Panel21.Visible = False
        Panel28.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Panel28.Visible = True
        Panel3.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
        Panel21.Visible = False
        Panel4.Visible = False

    End Sub
#End Region

#Region "FORM INPUT DATI SPECIFICI AMBIENTE_RISCALDATO"
    ''' <summary>
    ''' Validates the height, then fills edificio_selezionato from this step's controls, saves it,
    ''' and prepares the first heated environment in ar. It relies on Button14 having set
    ''' edificio_selezionato and its ImpiantoRiscaldamento.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click

        Dim Form2 As New Form2
        ' The height must be present, a number and non-zero before anything on the form or the building is
        ' changed.
        If TextBox6.Text = "" Then
            MsgBox("Inserire tutti i dati correttamente!", vbCritical, "PRIVETRO")
            Exit Sub
        End If
        ' OrElse keeps CDbl from running on non-numeric text, so text such as "abc" gets the
        ' message instead of an exception.
        If Not IsNumeric(TextBox6.Text) OrElse CDbl(TextBox6.Text) = 0 Then
            MsgBox("Inserire tutti i dati correttamente!", vbCritical, "PRIVETRO")
            Exit Sub
        End If

        Form2.Show()
        Cursor.Current = Cursors.WaitCursor
        ' When none of items 1 to 7 is checked, item 0 is checked so that at least one renovation
        ' is always recorded. The list needs at least eight items for these calls.
        If Not CheckedListBox1.GetItemChecked(1) And Not CheckedListBox1.GetItemChecked(2) And Not _
        CheckedListBox1.GetItemChecked(3) And Not CheckedListBox1.GetItemChecked(4) And Not _
        CheckedListBox1.GetItemChecked(5) And Not CheckedListBox1.GetItemChecked(6) And Not CheckedListBox1.GetItemChecked(7) Then
            CheckedListBox1.SetItemChecked(0, True)
        End If

        'ristrutturazioni parziali
        idristrutturazioni.Clear()
        ' Both the id list and the building's collection are emptied before being rebuilt, so
        ' repeated clicks do not add duplicates.
        edificio_selezionato.Ristrutturazioni.Svuota()
        Dim i As Int16
        Dim x As Int32
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1
            ' ComboBox37 runs parallel to CheckedListBox1 and holds ids. If items 0 and 3 are
            ' checked, the ids added are ComboBox37 items 0 and 3, each paired with its checked
            ' text.
            x = CInt(ComboBox37.Items.Item(CheckedListBox1.CheckedIndices.Item(i)))
            idristrutturazioni.Add(x)
            edificio_selezionato.Ristrutturazioni.Aggiungi(x, CStr(CheckedListBox1.CheckedItems.Item(i)))
        Next
        'struttura (noti o incogniti)
        If RadioButton4.Checked Then
            idstruttura = 1
        ElseIf RadioButton5.Checked Then
            idstruttura = 2
        ElseIf RadioButton2.Checked Then
            idstruttura = 3
        End If
        edificio_selezionato.Struttura.Id = idstruttura
        'intervallo costruzione edificio
        If ComboBox53.SelectedIndex <> -1 Then
            ' ComboBox33 holds the ids for ComboBox53's entries at matching indices. With no
            ' selection the building's range id is left unchanged.
            edificio_selezionato.RangeAnni.Id = CInt(ComboBox33.Items.Item(ComboBox53.SelectedIndex))
        End If
        'altezza
        edificio_selezionato.ImpiantoRiscaldamento.altezza = CDbl(TextBox6.Text)
        edificio_selezionato.ImpiantoRiscaldamento.numero_piani = Convert.ToInt32(NumericUpDown1.Value)


        Panel19.Visible = False
        Panel18.Visible = False
        Panel16.Visible = True
        Button24.Enabled = False
        Button25.Enabled = True
        Me.Refresh()

        TextBox46.Visible = False
        TextBox24.Visible = False
        TextBox49.Visible = True
        TextBox50.Visible = False
        TextBox462.Visible = False
        TextBox465.Visible = False

        ' The save happens before the first heated environment is created below, so that
        ' environment is added to the building after this call.
        db.SalvaEdificio(edificio_selezionato)

        ' A building with no heated environments gets a new one. Otherwise the first one is loaded
        ' into the environment controls.
        If edificio_selezionato.Ambienti_riscaldati.Totale = 0 Then
            'primo ambiente riscaldato
            ar = New Privetro.Privetro.Ambiente_riscaldato
            edificio_selezionato.Ambienti_riscaldati.Aggiungi(ar)
        Else
            'carica informazioni ambiente riscaldato
            ar = edificio_selezionato.Ambienti_riscaldati.TrovaIndice(0)

            ComboBox14.SelectedItem = ar.CapacitaTermica.Descrizione
            TextBox1.Text = CStr(ar.SuperficieNetta)
            TextBox3.Text = CStr(ar.SuperficieLorda)
            TextBox4.Text = CStr(ar.VolumeNetto)
            TextBox5.Text = CStr(ar.VolumeLordo)
            ' NumeroServizi counts from 1 and the combo index from 0, so 2 services selects index
            ' 1.
            ComboBox51.SelectedIndex = CInt(ar.NumeroServizi - 1)
            CheckBox2.Checked = ar.Ventilazione_meccanica
            TextBox170.Text = CStr(ar.Ricambi)
        End If

        Form2.Close()

    End Sub

#End Region

#Region "Form Selezione Edificio"


    ''' <summary>
    ''' Runs only when the placeholder at index 0 is selected or always is True. It rebuilds
    ''' ComboBox9 with the placeholder followed by the descriptions, and ComboBox50 with 0 followed
    ''' by the ids in the same order, so index k (k ≥ 1) in both lists refers to edifici item k-1.
    ''' </summary>
    Private Sub RefreshEdifici(Optional ByVal always As Boolean = False, Optional ByVal restorevalues As Boolean = False)
        If ComboBox9.SelectedIndex = 0 Or always Then
            If restorevalues Then
                edifici = db.CaricaEdifici()
            End If
            ' Captured before Clear, because clearing the items resets SelectedIndex to -1.
            Dim index As Integer = ComboBox9.SelectedIndex
            ComboBox9.Items.Clear()
            ComboBox9.Items.Add("(Nuovo Edificio)")

            ComboBox50.Items.Clear()
            ComboBox50.Items.Add(0)

            For i As Integer = 0 To edifici.Totale - 1
                Dim e As Privetro.Privetro.Edificio = edifici.TrovaIndice(i)
                ComboBox9.Items.Add(e.Descrizione)
                ComboBox50.Items.Add(e.Id.ToString())
            Next

            ' With restorevalues the list is reloaded from the database and the previous position
            ' is kept. Otherwise the last entry is selected, so with three stored buildings index
            ' 3 is chosen.
            If restorevalues Then
                ComboBox9.SelectedIndex = index
            Else
                ComboBox9.SelectedIndex = ComboBox9.Items.Count - 1
            End If
        End If
    End Sub
#End Region

#Region "Form Dati Generali Edificio"
    ''' <summary>
    ''' Validates the selection and the location fields, creates the building when the placeholder
    ''' is selected, copies the general and administrative fields, saves, and prepares the
    ''' heating-system data used by Button13. Both validation exits happen before Form2 is shown, so
    ''' there is nothing to close on those paths.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim Form2 As New Form2
        Try
            TextBox107.Text = Replace(TextBox107.Text, "'", "`")

            If ComboBox9.SelectedIndex = -1 Then
                MsgBox("Selezionare un edificio!", vbExclamation, "PRIVETRO")
                Exit Sub
            End If

            If ComboBox3.Text = "" Or ComboBox34.Text = "" Or ComboBox46.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", vbCritical, "PRIVETRO")
                Exit Sub
            End If
            Form2.Show()
            Cursor.Current = Cursors.WaitCursor

            ' RefreshEdifici below sees index 0 still selected, so it rebuilds the list and moves
            ' the selection to the last entry.
            If ComboBox9.SelectedIndex = 0 Then ' nuovo edificio
                'aggiunge edificio
                edificio_selezionato = edifici.Aggiungi(TextBox107.Text)

                'primo ambiente riscaldato
                ar = New Privetro.Privetro.Ambiente_riscaldato
                edificio_selezionato.Ambienti_riscaldati.Aggiungi(ar)

                RefreshEdifici()
            End If

            ' An empty year is stored as "-" in Anno further down.
            If TextBox179.Text = "" Then TextBox179.Text = "-"

            Me.Text = "PRIVETRO - " & TextBox107.Text
            If Not flag_PRIVETRO Then
                Me.Text = "PRIVETRO IT - " & TextBox107.Text
            End If

            edificio_selezionato.Descrizione = TextBox107.Text
            edificio_selezionato.Regione = ComboBox2.Text
            edificio_selezionato.Provincia = CStr(ComboBox3.SelectedItem)
            edificio_selezionato.Comune = CStr(ComboBox34.SelectedItem)

            edificio_selezionato.Contesto = cntst.Trova(id_contesti)

            If ComboBox39.SelectedItem Is Nothing Then
                edificio_selezionato.DatiAmministrativi.Oggetto_intervento = ""
            Else
                edificio_selezionato.DatiAmministrativi.Oggetto_intervento = CStr(ComboBox39.SelectedItem)
            End If
            edificio_selezionato.DatiAmministrativi.Tipologia_intervento = Replace(TextBox166.Text, "'", "`")
            edificio_selezionato.DatiAmministrativi.Protocollo_istat = TextBox48.Text
            edificio_selezionato.DatiAmministrativi.Protocollo_progr = TextBox98.Text
            edificio_selezionato.DatiAmministrativi.Protocollo_anno = TextBox113.Text
            edificio_selezionato.DatiAmministrativi.Intestatario = Replace(TextBox490.Text, "'", "`")
            edificio_selezionato.DatiAmministrativi.Indirizzo = Replace(TextBox487.Text, "'", "`")
            edificio_selezionato.DatiAmministrativi.Foglio = TextBox134.Text
            edificio_selezionato.DatiAmministrativi.Parcella = TextBox120.Text
            edificio_selezionato.DatiAmministrativi.Subalterno = TextBox115.Text
            edificio_selezionato.DatiAmministrativi.Progettista = Replace(TextBox163.Text, "'", "`")
            edificio_selezionato.DatiAmministrativi.Direttore_lavori = Replace(TextBox162.Text, "'", "`")
            edificio_selezionato.DatiAmministrativi.Costruttore = Replace(TextBox161.Text, "'", "`")
            edificio_selezionato.DatiAmministrativi.Certificatore = Replace(TextBox491.Text, "'", "`")
            edificio_selezionato.DatiAmministrativi.Num_albo = TextBox492.Text
            edificio_selezionato.DatiAmministrativi.Anno = TextBox179.Text

            db.SalvaEdificio(edificio_selezionato)
            ' Reloads from the database while keeping the current selection, so an edited
            ' description shows up in ComboBox9.
            RefreshEdifici(True, True)

            ' Guarantees the heating-system object that Button13 writes height and floors into.
            ' When it already exists, its stored values are put back into the controls.
            If edificio_selezionato.ImpiantoRiscaldamento Is Nothing Then
                edificio_selezionato.ImpiantoRiscaldamento = New Privetro.Privetro.Impianto_riscaldamento
            Else
                TextBox6.Text = CStr(edificio_selezionato.ImpiantoRiscaldamento.altezza)
                NumericUpDown1.Value = edificio_selezionato.ImpiantoRiscaldamento.numero_piani

            End If


            Panel19.Visible = False
            Panel18.Visible = True
            Panel16.Visible = False

            Button24.Enabled = True
            Button21.Enabled = False
            Me.Refresh()

            TextBox46.Visible = True
            TextBox24.Visible = False
            TextBox49.Visible = False
            TextBox50.Visible = False
            TextBox462.Visible = False
            TextBox465.Visible = False

            flag1 = True
            ' Province data keyed by id_provincia supplies the design outdoor temperature.
            dp = db.CaricaDatiProvincia(id_provincia)
            TemperaturaProgetto = dp.temp_ext_prog
            ZonaClimaticaCertificato = dc.zona_climatica


            MenuItem12.Enabled = False
            MenuItem2.Enabled = False
            MenuItem23.Enabled = False
            MenuItem22.Enabled = False
            MenuItem26.Enabled = False
            MenuItem21.Enabled = False
            Form2.Close()

        Catch
            MsgBox("Inserire tutti i dati correttamente!", vbCritical, "PRIVETRO")
            flag1 = False
            Form2.Close()
        End Try

    End Sub
#End Region

#Region "FORM INPUT NUOVO_LOCALE"


    ''' <summary>
    ''' Computes air changes as Portata_aria_vop × TextBox172 × net area (TextBox1) ÷ net volume
    ''' (TextBox4), kept to two decimals by ×100, CInt and ÷100. For example, with 1.5, 2, 100 and
    ''' 270 the result is 1.111, which is stored as 1.11.
    ''' </summary>
    Private Sub Button184_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button184.Click
        Try
            Dim dest_uso As Privetro.Privetro.DestinazioneUso = DestUso.Trova(id_DestUso)
            ' With ComboBox11 at index 0, the formula is used only when mechanical ventilation
            ' (CheckBox2, loaded from Ventilazione_meccanica) is checked. Otherwise a fixed 0.5 is
            ' used.
            If ComboBox11.SelectedIndex = 0 Then
                If CheckBox2.CheckState = CheckState.Checked Then
                    TextBox170.Text = CStr(CInt(dest_uso.Portata_aria_vop * CDbl(TextBox172.Text) * CDbl(TextBox1.Text) / CDbl(TextBox4.Text) * 100) / 100)
                Else
                    TextBox170.Text = CStr(0.5)
                End If
            Else
                TextBox170.Text = CStr(CInt(dest_uso.Portata_aria_vop * CDbl(TextBox172.Text) * CDbl(TextBox1.Text) / CDbl(TextBox4.Text) * 100) / 100)
            End If

            ' Applies lower bounds: 0.3 with index 0 and mechanical ventilation, and 0.5 in every
            ' other case. A computed 0.2 therefore becomes 0.3 or 0.5.
            If ComboBox11.SelectedIndex = 0 Then
                If CheckBox2.CheckState = CheckState.Checked Then
                    If CDbl(TextBox170.Text) < 0.3 Then
                        TextBox170.Text = CStr(0.3)
                    End If
                Else
                    If CDbl(TextBox170.Text) < 0.5 Then
                        TextBox170.Text = CStr(0.5)
                    End If
                End If
            Else
                If CDbl(TextBox170.Text) < 0.5 Then
                    TextBox170.Text = CStr(0.5)
                End If
            End If
        Catch
            MsgBox("Impossibile calcolare i ricambi d'aria, assicurarsi di aver inserito tutti i dati correttamente!", vbCritical, "PRIVETRO")
        End Try
    End Sub

#End Region
#End Region

    'designer controls
#Region "Controls"
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox

#End Region
    Dim f As Integer 'scelta regione per tipo_costruzione
    Dim d As Integer 'id destinazione uso
    Dim i As Integer 'scelta fornitura
    ''' <summary>
    ''' Set by Button1: True when the height is 4 or less, False otherwise.
    ''' </summary>
    Dim flag_distribuzione As Boolean
End Class
