Imports Privetro.Privetro

''' <summary>
''' Opaque-component editor (Button181 of step 4), the counterpart of Form10 for walls, roofs and
''' floors. It adds a component to edificio_selezionato.Involucri_opachi or updates the one picked
''' in ComboBox6, then rebuilds AxMSFlexGrid17 and the opaque totals HtO and Ps1totO..Ps12totO.
''' Button170 saves the building afterwards. The lists hold "id:descrizione" items (GetItemId).
''' </summary>
Public Class Form9

    Private elenco_ambienti As Ambienti_circostanti
    Private elenco_tipologie As Tipologie
    ''' <summary>
    ''' Month suffixes of the DatiProvincia irradiations and of the Psol_ properties.
    ''' </summary>
    Private mesi() As String = {"Gen", "Feb", "Mar", "Apr", "Mag", "Giu", "Lug", "Ago", "Set", "Ott", "Nov", "Dic"}
    ''' <summary>
    ''' Irradiation table of each ComboBox4 exposure, in its item order. As in Form10, opposite
    ''' orientations share a table.
    ''' </summary>
    Private irraggiamenti() As String = {"IrrO_", "IrrV_N_", "IrrV_NO_NE_", "IrrV_O_E_", "IrrV_SO_SE_", "IrrV_S_", "IrrV_SO_SE_", "IrrV_O_E_", "IrrV_NO_NE_"}

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To tipo_comp.Totale - 1
            ComboBox1.Items.Add(tipo_comp.TrovaIndice(i).Id & ":" & tipo_comp.TrovaIndice(i).Descrizione)
        Next
        For i = 0 To desc_pareti.Totale - 1
            ComboBox3.Items.Add(desc_pareti.TrovaIndice(i).Id & ":" & desc_pareti.TrovaIndice(i).Descrizione)
        Next
        RefreshElenco(0)
    End Sub

    ''' <summary>
    ''' Lists the building's components after "(Nuovo elemento)" and selects the one with this id,
    ''' or "(Nuovo elemento)" for id 0.
    ''' </summary>
    Private Sub RefreshElenco(ByVal id As Integer)
        Dim i As Integer
        Dim iop As Involucro_opaco
        ComboBox6.Items.Clear()
        ComboBox6.Items.Add("(Nuovo elemento)")
        For i = 0 To edificio_selezionato.Involucri_opachi.Totale - 1
            iop = edificio_selezionato.Involucri_opachi.TrovaIndice(i)
            ComboBox6.Items.Add(iop.Id & ":" & iop.Descrizione)
        Next
        Seleziona(ComboBox6, id)
        If ComboBox6.SelectedIndex = -1 Then ComboBox6.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Selects the item of this id, or none when no item has it.
    ''' </summary>
    Private Sub Seleziona(ByVal combo As ComboBox, ByVal id As Integer)
        Dim i As Integer
        combo.SelectedIndex = -1
        For i = 0 To combo.Items.Count - 1
            If GetItemId(combo.Items(i)) = id Then combo.SelectedIndex = i
        Next
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedIndex <= 0 Then
            TextBox1.Text = ""
            ComboBox1.SelectedIndex = -1
            ComboBox2.SelectedIndex = -1
            ComboBox3.SelectedIndex = -1
            ComboBox4.SelectedIndex = -1
            ComboBox5.SelectedIndex = -1
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = 1
            Exit Sub
        End If
        Dim iop As Involucro_opaco = edificio_selezionato.Involucri_opachi.Trova(GetItemId(ComboBox6.Text))
        TextBox1.Text = iop.Descrizione
        ' The type refills the surroundings and typologies; the lists' own values (Ft, U) are then
        ' replaced by the stored ones below.
        Seleziona(ComboBox1, iop.TipoComponente.Id)
        Seleziona(ComboBox2, iop.AmbienteCircostante.Id)
        Seleziona(ComboBox7, iop.Tipologia.Id)
        Seleziona(ComboBox3, iop.DescrizioneParete.Id)
        ComboBox4.SelectedIndex = ComboBox4.Items.IndexOf(iop.Esposizione)
        ' Chiara 0.3, Media 0.6, Scura 0.9; 0 (no colour) selects nothing.
        ComboBox5.SelectedIndex = CInt(iop.Assorbimento / 0.3) - 1
        TextBox2.Text = iop.Superficie
        TextBox3.Text = iop.U
        TextBox4.Text = iop.Ft
        TextBox5.Text = iop.Fo
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim i As Integer
        Dim id_tipo As Integer = GetItemId(ComboBox1.Text)
        ' The surroundings linked to the type; all of them when none is linked.
        elenco_ambienti = db.CaricaAmbientiCircostanti(id_tipo)
        If elenco_ambienti.Totale = 0 Then elenco_ambienti = db.CaricaAmbientiCircostanti()
        ComboBox2.Items.Clear()
        For i = 0 To elenco_ambienti.Totale - 1
            ComboBox2.Items.Add(elenco_ambienti.TrovaIndice(i).Id & ":" & elenco_ambienti.TrovaIndice(i).Descrizione)
        Next
        ' The typical constructions of the type for the period, structure and renovations of step 2.
        elenco_tipologie = db.CaricaTipologie(idrangeanni, idstruttura, id_tipo, idristrutturazioni)
        ComboBox7.Items.Clear()
        For i = 0 To elenco_tipologie.Totale - 1
            ComboBox7.Items.Add(elenco_tipologie.TrovaIndice(i).Id & ":" & elenco_tipologie.TrovaIndice(i).Descrizione)
        Next
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex >= 0 Then TextBox4.Text = elenco_ambienti.Trova(GetItemId(ComboBox2.Text)).Ft
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.SelectedIndex >= 0 Then
            Dim tipologia As Tipologia = elenco_tipologie.Trova(GetItemId(ComboBox7.Text))
            TextBox3.Text = tipologia.Tramittanza
            Seleziona(ComboBox3, tipologia.Id_Descrizione_Parete)
        End If
    End Sub

    ''' <summary>
    ''' ReplacePointtoComma works on the shared t: set it, call, read it back.
    ''' </summary>
    Private Sub TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus, TextBox3.LostFocus, TextBox4.LostFocus, TextBox5.LostFocus
        t = CType(sender, TextBox).Text
        ReplacePointtoComma()
        CType(sender, TextBox).Text = t
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A number box that does not convert lands in the Catch.
        Try
            TextBox1.Text = Replace(TextBox1.Text, "'", "`")
            Dim superficie As Double = TextBox2.Text
            Dim U As Double = TextBox3.Text
            Dim Ft As Double = TextBox4.Text
            Dim Fo As Double = TextBox5.Text
            If TextBox1.Text = "" Or ComboBox1.SelectedIndex = -1 Or ComboBox2.SelectedIndex = -1 Or superficie <= 0 Or U <= 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            Dim iop As Involucro_opaco
            If ComboBox6.SelectedIndex > 0 Then
                iop = edificio_selezionato.Involucri_opachi.Trova(GetItemId(ComboBox6.Text))
            Else
                iop = New Involucro_opaco
            End If
            iop.Descrizione = TextBox1.Text
            iop.TipoComponente = New Tipo_Componente(GetItemId(ComboBox1.Text), tipo_comp.Trova(GetItemId(ComboBox1.Text)).Descrizione)
            Dim ambiente As Ambiente_circostante = elenco_ambienti.Trova(GetItemId(ComboBox2.Text))
            iop.AmbienteCircostante = New Ambiente_circostante(ambiente.Id, ambiente.Descrizione)
            iop.AmbienteCircostante.Ft = ambiente.Ft
            If ComboBox7.SelectedIndex >= 0 Then
                Dim tipologia As Tipologia = elenco_tipologie.Trova(GetItemId(ComboBox7.Text))
                iop.Tipologia = New Tipologia(tipologia.Id, tipologia.Descrizione)
                iop.Tipologia.Tramittanza = tipologia.Tramittanza
                iop.Tipologia.Id_Descrizione_Parete = tipologia.Id_Descrizione_Parete
            Else
                iop.Tipologia = New Tipologia(0, "")
            End If
            If ComboBox3.SelectedIndex >= 0 Then
                Dim parete As Descrizione_parete = desc_pareti.Trova(GetItemId(ComboBox3.Text))
                iop.DescrizioneParete = New Descrizione_parete(parete.Id, parete.Descrizione)
                iop.DescrizioneParete.Fpt = parete.Fpt
            Else
                iop.DescrizioneParete = New Descrizione_parete(0, "")
            End If
            iop.Codice = iop.TipoComponente.Id
            iop.Superficie = superficie
            iop.U = U
            iop.Ft = Ft
            iop.Fo = Fo
            iop.Esposizione = ComboBox4.Text
            ' Ht = U A Ft, so that Button170's mean U, the sum of Ht / Ft over the sum of A, is the
            ' area-weighted U.
            iop.Ht = U * superficie * Ft

            ' Solar gains (EN ISO 13790, 11.3): collecting area a = alpha Rse U A with Rse 0.04
            ' m2K/W; the loss to the sky is Fer Rse U A hr dTer with hr 4.5 W/m2K and dTer 11 K, Fer
            ' being 1 for a horizontal element and 0.5 for a vertical one. Without an exposure
            ' (ground, unheated rooms) there is neither.
            iop.Assorbimento = (ComboBox5.SelectedIndex + 1) * 0.3
            iop.a = iop.Assorbimento * 0.04 * U * superficie
            If ComboBox4.SelectedIndex = 0 Then
                iop.Fer = 1
            ElseIf ComboBox4.SelectedIndex > 0 Then
                iop.Fer = 0.5
            Else
                iop.Fer = 0
            End If
            Dim m As Integer
            Dim psol As Double
            For m = 0 To 11
                psol = 0
                ' The irradiations are daily MJ/m2; 1000000 / (24 * 3600) turns them into W/m2.
                If ComboBox4.SelectedIndex >= 0 Then
                    psol = Fo * iop.a * CallByName(dp, irraggiamenti(ComboBox4.SelectedIndex) & mesi(m), CallType.Get) * 1000000 / (24 * 3600) - iop.Fer * 0.04 * U * superficie * 4.5 * 11
                End If
                CallByName(iop, "Psol_" & mesi(m), CallType.Let, CInt(psol))
            Next

            ' Only a new component goes through Aggiungi, which gives it its id.
            Dim nuovo As Boolean = ComboBox6.SelectedIndex <= 0
            If nuovo Then edificio_selezionato.Involucri_opachi.Aggiungi(iop)
            RefreshInvolucriOpachi_elimina(mainform.AxMSFlexGrid17)
            RefreshElenco(iop.Id)
            If nuovo Then
                MsgBox("Creato nuovo elemento opaco", MsgBoxStyle.Information, "PRIVETRO")
            Else
                MsgBox("L'elemento selezionato è stato modificato!", MsgBoxStyle.Information, "PRIVETRO")
            End If
        Catch
            MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

End Class
