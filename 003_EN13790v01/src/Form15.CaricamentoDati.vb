' Loads the selected building's report data into this form and lets the user type directly into
' two flex grids. Form15_Load copies values from the main form's controls, from shared values such
' as edificio_selezionato, dc, ar and rendimento_produzione, and from the building's
' Relazione_tecnica record into text boxes and check boxes. It then fills AxMSFlexGrid2 with
' transmittance checks and AxMSFlexGrid1 with hygrometric checks and writes their headers. Each
' grid has its own edit buffer, txt for AxMSFlexGrid2 and txt2 for AxMSFlexGrid1. SelChange seeds
' the buffer from the selected cell's text, and KeyPress edits the buffer and writes it back into
' the current cell.
Imports Privetro


Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seeding the buffer with the cell's existing text makes later keystrokes extend or trim that
    ''' value instead of replacing it; a cell showing "0.3" becomes "0.35" after typing 5.
    ''' </summary>
    Private Sub AxMSFlexGrid1_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxMSFlexGrid1.SelChange
        txt2 = AxMSFlexGrid1.Text
    End Sub
    Private Sub AxMSFlexGrid2_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxMSFlexGrid2.SelChange
        txt = AxMSFlexGrid2.Text
    End Sub

    ''' <summary>
    ''' Each keystroke rewrites the whole current cell from txt2, so the cell always equals the
    ''' buffer after any key except Enter.
    ''' </summary>
    Private Sub AxMSFlexGrid1_KeyPressEvent(ByVal sender As System.Object, ByVal e As AxMSFlexGridLib.DMSFlexGridEvents_KeyPressEvent) Handles AxMSFlexGrid1.KeyPressEvent
        Select Case e.keyAscii
            Case 13 'Invio
                ' The last row index is Rows - 1; on that row Enter leaves the selection where it
                ' is but still empties the buffer.
                If AxMSFlexGrid1.Row <> AxMSFlexGrid1.Rows - 1 Then AxMSFlexGrid1.Row = AxMSFlexGrid1.Row + 1
                ' With the buffer empty, the next typed character starts a fresh value in
                ' whichever cell is current, unless a selection change seeds the buffer again
                ' first.
                txt2 = ""
            Case 8 'backspace
                ' Backspace on an empty buffer changes nothing, cell included; otherwise one
                ' character is dropped, so "12.5" becomes "12.".
                If txt2.Length > 0 Then
                    txt2 = txt2.Substring(0, txt2.Length - 1)
                    AxMSFlexGrid1.TextMatrix(AxMSFlexGrid1.Row, AxMSFlexGrid1.Col) = txt2
                End If
            Case Else
                ' Every other key code, including control characters other than 13 and 8, is
                ' appended through Chr without filtering.
                txt2 = txt2 & Chr(e.keyAscii)
                AxMSFlexGrid1.TextMatrix(AxMSFlexGrid1.Row, AxMSFlexGrid1.Col) = txt2
        End Select
    End Sub

    ''' <summary>
    ''' Same editing scheme as AxMSFlexGrid1, but using the txt buffer.
    ''' </summary>
    Private Sub AxMSFlexGrid2_KeyPressEvent(ByVal sender As System.Object, ByVal e As AxMSFlexGridLib.DMSFlexGridEvents_KeyPressEvent) Handles AxMSFlexGrid2.KeyPressEvent
        Select Case e.keyAscii
            Case 13 'Invio
                If AxMSFlexGrid2.Row <> AxMSFlexGrid2.Rows - 1 Then AxMSFlexGrid2.Row = AxMSFlexGrid2.Row + 1
                txt = ""
            Case 8 'backspace
                If txt.Length > 0 Then
                    txt = txt.Substring(0, txt.Length - 1)
                    AxMSFlexGrid2.TextMatrix(AxMSFlexGrid2.Row, AxMSFlexGrid2.Col) = txt
                End If
            Case Else
                txt = txt & Chr(e.keyAscii)
                AxMSFlexGrid2.TextMatrix(AxMSFlexGrid2.Row, AxMSFlexGrid2.Col) = txt
        End Select
    End Sub

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Indices 0, 2, 3 and 4 give 2; index 1, any higher index, or -1 when nothing is selected
        ' gives 3.
        If mainform.ComboBox11.SelectedIndex = 0 Or mainform.ComboBox11.SelectedIndex = 2 Or mainform.ComboBox11.SelectedIndex = 3 Or mainform.ComboBox11.SelectedIndex = 4 Then
            Label170.Text = 2
            Label172.Text = 2
        Else
            Label170.Text = 3
            Label172.Text = 3
        End If

        ' Each radio button decides which of two alternative label sets is shown; the sets always
        ' have opposite visibility.
        If mainform.RadioButton37.Checked = True Then
            Label174.Visible = False
            Label175.Visible = True
            Label176.Visible = True
        Else
            Label174.Visible = True
            Label175.Visible = False
            Label176.Visible = False
        End If
        If mainform.RadioButton44.Checked = True Then
            Label185.Visible = False
            Label184.Visible = True
            Label183.Visible = True
        Else
            Label185.Visible = True
            Label184.Visible = False
            Label183.Visible = False
        End If
        ' The lookup result is dereferenced at once, so Trova must find an entry for id_DestUso.
        Dim desc_dc As Privetro.Privetro.DestinazioneUso = DestUso.Trova(id_DestUso)
        TextBox4.Text = desc_dc.Codice

        TextBox11.Text = dc.gradi_giorno
        TextBox12.Text = ar.VolumeLordo
        TextBox13.Text = TemperaturaProgetto
        TextBox14.Text = Superficie_disperdente
        TextBox15.Text = Superficie_disp_Volume_lordo
        TextBox16.Text = ar.SuperficieNetta
        TextBox72.Text = edificio_selezionato.ImpiantoRiscaldamento.sc2_1_efficienza_recuperatore_calore
        ' CInt(x * 100) / 100 rounds to two decimals with banker's rounding: 0.8567 gives 85.67,
        ' then 86, then 0.86, while 0.125 gives 12.5, then 12, then 0.12.
        TextBox77.Text = CInt(rendimento_produzione * 100) / 100
        ' These fields mirror text already on the main form, so that form must be populated before
        ' this one loads.
        TextBox76.Text = mainform.TextBox14.Text
        TextBox75.Text = mainform.TextBox15.Text
        TextBox74.Text = mainform.TextBox13.Text
        TextBox73.Text = mainform.TextBox394.Text
        TextBox1.Text = edificio_selezionato.Relazione_tecnica._1a
        TextBox2.Text = edificio_selezionato.Relazione_tecnica._1c
        TextBox3.Text = edificio_selezionato.Relazione_tecnica._1d
        TextBox6.Text = edificio_selezionato.Relazione_tecnica._1e
        TextBox5.Text = edificio_selezionato.Relazione_tecnica._1ebis
        TextBox10.Text = edificio_selezionato.Relazione_tecnica._1g
        TextBox9.Text = edificio_selezionato.Relazione_tecnica._1h
        TextBox8.Text = edificio_selezionato.Relazione_tecnica._1i
        TextBox7.Text = edificio_selezionato.Relazione_tecnica._1j
        ' Boolean report fields are mapped one to one onto check boxes.
        If edificio_selezionato.Relazione_tecnica._1k Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If

        If edificio_selezionato.Relazione_tecnica._2a = True Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If edificio_selezionato.Relazione_tecnica._2b = True Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If edificio_selezionato.Relazione_tecnica._2c = True Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        ' A blank, single-space or "0" value shows the default "50". A Nothing value also matches,
        ' because VB string equality treats Nothing as "".
        If edificio_selezionato.Relazione_tecnica._4f = " " Or edificio_selezionato.Relazione_tecnica._4f = "" Or edificio_selezionato.Relazione_tecnica._4f = "0" Then
            TextBox18.Text() = "50"
        Else
            TextBox18.Text() = edificio_selezionato.Relazione_tecnica._4f
        End If

        ' Text box numbers do not follow field order; for example TextBox36 down to TextBox28 hold
        ' _5_1_ba through _5_1_bi. Match controls to fields by these assignments, not by number.
        TextBox19.Text = edificio_selezionato.Relazione_tecnica._5_1_aa
        TextBox20.Text = edificio_selezionato.Relazione_tecnica._5_1_ab
        TextBox21.Text = edificio_selezionato.Relazione_tecnica._5_1_ac
        TextBox22.Text = edificio_selezionato.Relazione_tecnica._5_1_ad
        TextBox23.Text = edificio_selezionato.Relazione_tecnica._5_1_ae
        TextBox24.Text = edificio_selezionato.Relazione_tecnica._5_1_af
        TextBox25.Text = edificio_selezionato.Relazione_tecnica._5_1_ag
        TextBox26.Text = edificio_selezionato.Relazione_tecnica._5_1_ah
        TextBox27.Text = edificio_selezionato.Relazione_tecnica._5_1_ai
        TextBox36.Text = edificio_selezionato.Relazione_tecnica._5_1_ba
        TextBox35.Text = edificio_selezionato.Relazione_tecnica._5_1_bb
        TextBox34.Text = edificio_selezionato.Relazione_tecnica._5_1_bc
        TextBox33.Text = edificio_selezionato.Relazione_tecnica._5_1_bd
        TextBox32.Text = edificio_selezionato.Relazione_tecnica._5_1_be
        TextBox31.Text = edificio_selezionato.Relazione_tecnica._5_1_bf
        TextBox30.Text = edificio_selezionato.Relazione_tecnica._5_1_bg
        TextBox29.Text = edificio_selezionato.Relazione_tecnica._5_1_bh
        TextBox28.Text = edificio_selezionato.Relazione_tecnica._5_1_bi
        If edificio_selezionato.Relazione_tecnica._5_1_ca = True Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If edificio_selezionato.Relazione_tecnica._5_1_cb = True Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False

        End If

        TextBox43.Text = edificio_selezionato.Relazione_tecnica._5_1_cc
        TextBox42.Text = edificio_selezionato.Relazione_tecnica._5_1_cd
        TextBox41.Text = edificio_selezionato.Relazione_tecnica._5_1_ce
        TextBox40.Text = edificio_selezionato.Relazione_tecnica._5_1_cf
        TextBox39.Text = edificio_selezionato.Relazione_tecnica._5_1_cg
        TextBox38.Text = edificio_selezionato.Relazione_tecnica._5_1_ch
        TextBox37.Text = edificio_selezionato.Relazione_tecnica._5_1_ci
        TextBox45.Text = edificio_selezionato.Relazione_tecnica._5_1_da
        TextBox44.Text = edificio_selezionato.Relazione_tecnica._5_1_db

        TextBox47.Text = edificio_selezionato.Relazione_tecnica._5_1_ea
        TextBox46.Text = edificio_selezionato.Relazione_tecnica._5_1_eb
        TextBox48.Text = edificio_selezionato.Relazione_tecnica._5_1_ec

        TextBox51.Text = edificio_selezionato.Relazione_tecnica._5_1_fa
        TextBox49.Text = edificio_selezionato.Relazione_tecnica._5_1_ga

        TextBox53.Text = edificio_selezionato.Relazione_tecnica._5_1_ha
        TextBox52.Text = edificio_selezionato.Relazione_tecnica._5_1_hb
        TextBox50.Text = edificio_selezionato.Relazione_tecnica._5_1_hc

        TextBox56.Text = edificio_selezionato.Relazione_tecnica._5_1_ia
        TextBox55.Text = edificio_selezionato.Relazione_tecnica._5_1_ib
        TextBox54.Text = edificio_selezionato.Relazione_tecnica._5_1_ic

        TextBox58.Text = edificio_selezionato.Relazione_tecnica._5_1_id
        TextBox57.Text = edificio_selezionato.Relazione_tecnica._5_1_ie
        TextBox59.Text = edificio_selezionato.Relazione_tecnica._5_1_ja
        TextBox60.Text = edificio_selezionato.Relazione_tecnica._5_1_ka
        TextBox64.Text = edificio_selezionato.Relazione_tecnica._5_2_a
        TextBox63.Text = edificio_selezionato.Relazione_tecnica._5_2_b
        TextBox62.Text = edificio_selezionato.Relazione_tecnica._5_2_c
        TextBox67.Text = edificio_selezionato.Relazione_tecnica._5_3_a
        TextBox68.Text = edificio_selezionato.Relazione_tecnica._6_aa
        TextBox66.Text = edificio_selezionato.Relazione_tecnica._6_ab
        TextBox65.Text = edificio_selezionato.Relazione_tecnica._6_ac
        TextBox71.Text = edificio_selezionato.Relazione_tecnica._6_ad
        TextBox70.Text = edificio_selezionato.Relazione_tecnica._6_ae
        TextBox69.Text = edificio_selezionato.Relazione_tecnica._6_af
        ' These two boxes are fed from the main form and from GG_y_2010 rather than from the
        ' stored report, even though they sit among the section 6 fields.
        TextBox82.Text = mainform.TextBox414.Text
        ' Rounds to one decimal: 2345.67 gives 23456.7, then 23457, then 2345.7.
        TextBox81.Text = CInt(GG_y_2010 * 10) / 10
        TextBox80.Text = edificio_selezionato.Relazione_tecnica._6_cc
        TextBox79.Text = edificio_selezionato.Relazione_tecnica._6_cd
        TextBox78.Text = edificio_selezionato.Relazione_tecnica._6_ce

        TextBox88.Text = edificio_selezionato.Relazione_tecnica._6_da
        TextBox87.Text = edificio_selezionato.Relazione_tecnica._6_ea
        TextBox86.Text = edificio_selezionato.Relazione_tecnica._6_eb
        TextBox85.Text = edificio_selezionato.Relazione_tecnica._6_ec
        TextBox83.Text = edificio_selezionato.Relazione_tecnica._6_fa
        TextBox84.Text = edificio_selezionato.Relazione_tecnica._6_ga

        TextBox90.Text = edificio_selezionato.Relazione_tecnica._7a
        TextBox89.Text = edificio_selezionato.Relazione_tecnica._8a

        TextBox91.Text = edificio_selezionato.Relazione_tecnica._9a
        TextBox92.Text = edificio_selezionato.Relazione_tecnica._9b
        TextBox93.Text = edificio_selezionato.Relazione_tecnica._9c
        TextBox94.Text = edificio_selezionato.Relazione_tecnica._9d
        TextBox95.Text = edificio_selezionato.Relazione_tecnica._9e
        TextBox96.Text = edificio_selezionato.Relazione_tecnica._9f
        TextBox97.Text = edificio_selezionato.Relazione_tecnica._9g

        TextBox98.Text = edificio_selezionato.Relazione_tecnica._10a
        TextBox99.Text = edificio_selezionato.Relazione_tecnica._10b
        TextBox100.Text = edificio_selezionato.Relazione_tecnica._10c
        TextBox101.Text = edificio_selezionato.Relazione_tecnica._10d
        TextBox102.Text = edificio_selezionato.Relazione_tecnica._10e

        ' Clear wipes all cell text, including the header row, without changing the row or column
        ' count. The grid must therefore already have at least Totale + 1 rows, because row 0 is
        ' the header and data starts at row 1.
        AxMSFlexGrid2.Clear()
        Dim l As Integer = 1
        ' TrovaIndice is zero-based, so grid row i shows item i - 1; when Totale is 0 the loop is
        ' skipped and only headers end up in the grid.
        For i As Integer = l To edificio_selezionato.Verifiche_Trasmittanze.Totale
            Dim T As Privetro.Privetro.Verifica_trasmittanza = edificio_selezionato.Verifiche_Trasmittanze.TrovaIndice(i - 1)
            ' Column layout: 0 code, 1 description, 2 transmittance, 3 limit transmittance, 4
            ' check result.
            AxMSFlexGrid2.TextMatrix(i, 0) = T.cod.ToString
            AxMSFlexGrid2.TextMatrix(i, 1) = T.descrizione.ToString
            AxMSFlexGrid2.TextMatrix(i, 2) = T.trasmittanza.ToString
            AxMSFlexGrid2.TextMatrix(i, 3) = T.trasmittanza_limite.ToString
            AxMSFlexGrid2.TextMatrix(i, 4) = T.verifica.ToString
        Next
        AxMSFlexGrid1.Clear()
        Dim m As Integer = 1
        ' Same row mapping as the transmittance grid: grid row i shows hygrometric item i - 1,
        ' starting at row 1.
        For i As Integer = m To edificio_selezionato.Verifiche_Igrometriche.Totale
            Dim Ver_Igro As Privetro.Privetro.Verifica_igrometrica = edificio_selezionato.Verifiche_Igrometriche.TrovaIndice(i - 1)
            ' Columns: 0 code, 1 description, 2 hygrometric result, 3 surface mass, 4 mass check
            ' result.
            AxMSFlexGrid1.TextMatrix(i, 0) = Ver_Igro.cod.ToString
            AxMSFlexGrid1.TextMatrix(i, 1) = Ver_Igro.descrizione.ToString
            AxMSFlexGrid1.TextMatrix(i, 2) = Ver_Igro.verifica_igrometrica.ToString
            AxMSFlexGrid1.TextMatrix(i, 3) = Ver_Igro.massa_superficiale.ToString
            AxMSFlexGrid1.TextMatrix(i, 4) = Ver_Igro.verifica.ToString
        Next
        ' ColWidth values are in twips; the widths are sized to the header texts written below.
        AxMSFlexGrid1.ColWidth(0) = 400
        AxMSFlexGrid1.ColWidth(1) = 4000
        AxMSFlexGrid1.ColWidth(2) = 1500
        AxMSFlexGrid1.ColWidth(3) = 2150
        AxMSFlexGrid1.ColWidth(4) = 1000

        ' Headers are written after the data loops because Clear also erased row 0.
        AxMSFlexGrid1.TextMatrix(0, 0) = "Cod."
        AxMSFlexGrid1.TextMatrix(0, 1) = "Descrizione"
        AxMSFlexGrid1.TextMatrix(0, 2) = "Verifica igrometrica"
        AxMSFlexGrid1.TextMatrix(0, 3) = "Massa superficiale [kg/m2]"
        AxMSFlexGrid1.TextMatrix(0, 4) = "Verifica massa"

        AxMSFlexGrid2.ColWidth(0) = 450
        AxMSFlexGrid2.ColWidth(1) = 4000
        AxMSFlexGrid2.ColWidth(2) = 1750
        AxMSFlexGrid2.ColWidth(3) = 2150
        AxMSFlexGrid2.ColWidth(4) = 700

        AxMSFlexGrid2.TextMatrix(0, 0) = "Cod."
        AxMSFlexGrid2.TextMatrix(0, 1) = "Descrizione"
        AxMSFlexGrid2.TextMatrix(0, 2) = "Trasmittanza [W/m2K]"
        AxMSFlexGrid2.TextMatrix(0, 3) = "Trasmittanza limite [W/m2K]"
        AxMSFlexGrid2.TextMatrix(0, 4) = "Verifica"
        ' Only the width is forced to 744; the height set in the designer is kept.
        Me.Size = New System.Drawing.Size(744, Size.Height)

    End Sub

End Class
