' Lists the transparent envelope elements of edificio_selezionato, loads the chosen one into the
' form's fields, presets thermal values from the frame and glazing choices, tidies numeric text
' when a box loses focus, and supports copying an element. ComboBox6 holds descriptions and
' ComboBox12 holds Ids as parallel lists. Index 0 of both is the new-element entry, and choosing
' entry k in ComboBox6 looks up the Id at index k in ComboBox12. The copia2 flag links the copy
' button to the selection handler. When loading an element, the frame and glazing combos must be
' set before the stored values, because their handlers overwrite the same boxes.
Imports Privetro.Privetro

Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses below can bind their
    ''' events.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Holds the element last loaded by the ComboBox6 handler; choosing the new-element entry does
    ''' not clear it.
    ''' </summary>
    Dim it_selezionato As Involucro_trasparente
    ''' <summary>
    ''' Set by Button3_Click and read and reset by the ComboBox6 handler; while True, choosing index
    ''' 0 keeps the current field values instead of blanking them.
    ''' </summary>
    Private copia2 As Boolean

    ''' <summary>
    ''' Rebuilds both lists in step, but only when the new-element entry is selected or always is
    ''' True, so a user viewing an existing element is not moved off it.
    ''' </summary>
    Private Sub RefreshElencoInvolucriTrasparenti(Optional ByVal always As Boolean = False)
        If ComboBox6.SelectedIndex = 0 Or always = True Then
            ComboBox6.Items.Clear()
            ComboBox6.Items.Add("(Nuovo elemento)")
            ComboBox12.Items.Clear()
            ' A placeholder 0 matches "(Nuovo elemento)", so each element's Id sits at the same
            ' index as its description.
            ComboBox12.Items.Add(0)
            Dim ii As Integer
            Dim elemento As Involucro_trasparente
            For ii = 0 To edificio_selezionato.Involucri_trasparenti.Totale - 1
                elemento = edificio_selezionato.Involucri_trasparenti.TrovaIndice(ii)
                ComboBox6.Items.Add(elemento.Descrizione)
                ' Ids are added as strings here but as integers in Form10_Load; the CInt at the
                ' lookup accepts both.
                ComboBox12.Items.Add(elemento.Id.ToString)
            Next ii
            ' Selects the entry at the highest index, or the new entry when there are no elements;
            ' the ComboBox6 handler loads fields only when that combo has focus, so this selection
            ' alone may load nothing.
            ComboBox6.SelectedIndex = ComboBox6.Items.Count - 1
        End If
    End Sub

    ''' <summary>
    ''' The text goes through t around ReplacePointtoComma, and whatever t holds afterwards is
    ''' written back; empty text then becomes "0" so later numeric reads get a number. The handlers
    ''' below follow the same pattern, and only those for TextBox10, TextBox3 and TextBox8 leave
    ''' empty text empty.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        t = TextBox1.Text
        ReplacePointtoComma()
        TextBox1.Text = t
        If TextBox1.Text = "" Then
            TextBox1.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Empty stays empty here, matching the blank value that the new-element reset writes into this
    ''' box.
    ''' </summary>
    Private Sub TextBox10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.LostFocus
        t = TextBox10.Text
        ReplacePointtoComma()
        TextBox10.Text = t
    End Sub

    Private Sub TextBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.LostFocus
        t = TextBox11.Text
        ReplacePointtoComma()
        TextBox11.Text = t
        If TextBox11.Text = "" Then
            TextBox11.Text = 0
        End If
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        t = TextBox2.Text
        ReplacePointtoComma()
        TextBox2.Text = t
        If TextBox2.Text = "" Then
            TextBox2.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Left blank when empty, as the new-element reset also leaves this box.
    ''' </summary>
    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        t = TextBox3.Text
        ReplacePointtoComma()
        TextBox3.Text = t
    End Sub

    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        t = TextBox9.Text
        ReplacePointtoComma()
        TextBox9.Text = t
        If TextBox9.Text = "" Then
            TextBox9.Text = 0
        End If
    End Sub

    Private Sub TextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus
        t = TextBox8.Text
        ReplacePointtoComma()
        TextBox8.Text = t
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        t = TextBox7.Text
        ReplacePointtoComma()
        TextBox7.Text = t
        If TextBox7.Text = "" Then
            TextBox7.Text = 0
        End If
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        t = TextBox6.Text
        ReplacePointtoComma()
        TextBox6.Text = t
        If TextBox6.Text = "" Then
            TextBox6.Text = 0
        End If
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        t = TextBox5.Text
        ReplacePointtoComma()
        TextBox5.Text = t
        If TextBox5.Text = "" Then
            TextBox5.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' The frame type presets TextBox3, the box later loaded from Uf; for example "PVC" writes 1.7,
    ''' and unmatched text leaves the box unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Legno" Then
            TextBox3.Text = 1.6
        ElseIf ComboBox1.Text = "Metallo" Then
            TextBox3.Text = 5.9
        ElseIf ComboBox1.Text = "PVC" Then
            TextBox3.Text = 1.7
        ElseIf ComboBox1.Text = "Alluminio" Then
            TextBox3.Text = 5.5
        ElseIf ComboBox1.Text = "Alluminio-Legno" Then
            TextBox3.Text = 3.3
        ElseIf ComboBox1.Text = "Alluminio Taglio Termico" Then
            TextBox3.Text = 3.1
        End If
    End Sub

    ''' <summary>
    ''' The glazing type presets TextBox10 (loaded from Ug) and TextBox14 (loaded from g); for
    ''' example "Doppio" gives 3.3 and 0.7, and unmatched text changes neither.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If (ComboBox2.Text = "Singolo") Then
            TextBox10.Text = 5.9
            TextBox14.Text = 0.82
        ElseIf (ComboBox2.Text = "Singolo selettivo") Then
            TextBox10.Text = 3.2
            TextBox14.Text = 0.66
        ElseIf (ComboBox2.Text = "Doppio") Then
            TextBox10.Text = 3.3
            TextBox14.Text = 0.7
        ElseIf (ComboBox2.Text = "Doppio con rivestimento selettivo pirolitico") Then
            TextBox10.Text = 2
            TextBox14.Text = 0.64
        ElseIf (ComboBox2.Text = "Doppio con rivestimento selettivo catodico") Then
            TextBox10.Text = 2
            TextBox14.Text = 0.62
        ElseIf (ComboBox2.Text = "Triplo") Then
            TextBox10.Text = 1.8
            TextBox14.Text = 0.6
        ElseIf (ComboBox2.Text = "Triplo con rivestimento selettivo pirolitico") Then
            TextBox10.Text = 1.4
            TextBox14.Text = 0.55
        ElseIf (ComboBox2.Text = "Triplo con rivestimento selettivo catodico") Then
            TextBox10.Text = 1.4
            TextBox14.Text = 0.53
        End If
        ' Single glazings clear and disable the spacer combo and TextBox9, the box loaded from
        ' Perimetro_vetro; any other text, empty included, enables them again.
        If (ComboBox2.Text = "Singolo" Or ComboBox2.Text = "Singolo selettivo") Then
            ComboBox3.SelectedIndex = -1
            ComboBox3.Enabled = False
            TextBox9.Enabled = False
        Else
            ComboBox3.Enabled = True
            TextBox9.Enabled = True
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing ends the dialog, so the main window works again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The body runs only while ComboBox6 has focus, so selections made by code in load, refresh or
    ''' copy neither blank nor reload the fields. Index 0 blanks the fields unless a copy is
    ''' pending, and any other index loads the matching element.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Try
            If Me.ActiveControl Is ComboBox6 Then
                If (ComboBox6.SelectedIndex = 0) Then
                    If Not copia2 Then
                        TextBox1.Text = 0
                        TextBox2.Text = 0
                        TextBox3.Text = ""
                        TextBox5.Text = 0
                        TextBox6.Text = 0
                        TextBox7.Text = 0
                        TextBox9.Text = 0
                        TextBox10.Text = ""
                        TextBox11.Text = 0
                        TextBox13.Text = ""
                        TextBox15.Text = ""
                        ComboBox1.SelectedIndex = -1
                        ComboBox2.SelectedIndex = -1
                        ComboBox7.SelectedIndex = -1
                        ComboBox4.SelectedIndex = -1
                        ComboBox3.Enabled = True
                        ComboBox3.SelectedIndex = -1
                    End If
                Else
                    ' Depends on ComboBox12 being built in the same order as ComboBox6, so that
                    ' the Id at this index belongs to the chosen description.
                    it_selezionato = edificio_selezionato.Involucri_trasparenti.Trova(CInt(ComboBox12.Items(ComboBox6.SelectedIndex)))

                    ' Setting these combos fires their handlers, which overwrite TextBox3,
                    ' TextBox10 and TextBox14 with presets and may disable the spacer; the stored
                    ' Uf, Ug and g are written below, after them, so the stored values win.
                    ComboBox1.SelectedItem = it_selezionato.Telaio.Descrizione
                    ComboBox2.SelectedItem = it_selezionato.FattoreSolare.Tipo_vetratura
                    If (it_selezionato.Distanziatore = "") Then
                        ComboBox3.SelectedIndex = -1
                    Else
                        ComboBox3.SelectedItem = it_selezionato.Distanziatore
                    End If
                    TextBox15.Text = it_selezionato.Descrizione
                    TextBox2.Text = it_selezionato.Superficie_totale
                    TextBox9.Text = it_selezionato.Perimetro_vetro
                    TextBox8.Text = it_selezionato.PSIg
                    TextBox3.Text = it_selezionato.Uf
                    TextBox10.Text = it_selezionato.Ug
                    TextBox14.Text = it_selezionato.g
                    TextBox13.Text = it_selezionato.Uw
                    NumericUpDown1.Value = it_selezionato.n_serramenti

                    ' Shows Ht_cassonetto divided by U_cassonetto and by the window count, rounded
                    ' to one decimal through CInt of ten times the value, which rounds halves to
                    ' even. For example Ht 10, U 6 and count 1 give 1.666, which times ten is
                    ' 16.67, rounded to 17 and shown as 1.7. A zero Ht or U shows 0 without
                    ' dividing.
                    If it_selezionato.Ht_cassonetto = 0 Then
                        TextBox11.Text = "0"
                    Else
                        If (it_selezionato.U_cassonetto = 0) Then
                            TextBox11.Text = "0"
                        Else
                            TextBox11.Text = CDbl(CInt((it_selezionato.Ht_cassonetto / it_selezionato.U_cassonetto / Convert.ToSingle(NumericUpDown1.Value) * 10))) / 10
                        End If
                    End If

                    TextBox5.Text = it_selezionato.Dist_orizz
                    TextBox1.Text = it_selezionato.Prof_orizz
                    TextBox7.Text = it_selezionato.Dist_vert
                    TextBox6.Text = it_selezionato.Prof_vert
                    ComboBox4.SelectedItem = it_selezionato.Esposizione

                    ' Only 1 and 6 map to ComboBox7 entries; any other value leaves the previous
                    ' selection in place.
                    Select Case it_selezionato.U_cassonetto
                        Case 1
                            ComboBox7.SelectedIndex = 0
                        Case 6
                            ComboBox7.SelectedIndex = 1
                    End Select

                    ' Infers the spacer type from the stored PSIg for each frame and glazing
                    ' group. Comparing TextBox8 text with a number converts the text to Double, so
                    ' non-numeric text throws and ends in the Catch. For example Legno with Doppio
                    ' and 0.06 gives Metallico, and Alluminio with a coated triple and 0.04 gives
                    ' Plastico. When nothing matches, the spacer set above stays.
                    If (ComboBox1.Text = "Legno" Or ComboBox1.Text = "PVC") Then
                        If (ComboBox2.Text = "Doppio" Or ComboBox2.Text = "Triplo") Then
                            If (TextBox8.Text = 0.06) Then
                                ComboBox3.Text = "Metallico"
                            ElseIf (TextBox8.Text = 0.05) Then
                                ComboBox3.Text = "Plastico"
                            End If
                        ElseIf (ComboBox2.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox2.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox2.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox2.Text = "Triplo con rivestimento selettivo catodico") Then
                            If (TextBox8.Text = 0.08) Then
                                ComboBox3.Text = "Metallico"
                            ElseIf (TextBox8.Text = 0.06) Then
                                ComboBox3.Text = "Plastico"
                            End If
                        End If
                    ElseIf (ComboBox1.Text = "Alluminio Taglio Termico") Then
                        If (ComboBox2.Text = "Doppio" Or ComboBox2.Text = "Triplo") Then
                            If (TextBox8.Text = 0.08) Then
                                ComboBox3.Text = "Metallico"
                            ElseIf (TextBox8.Text = 0.06) Then
                                ComboBox3.Text = "Plastico"
                            End If
                        ElseIf (ComboBox2.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox2.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox2.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox2.Text = "Triplo con rivestimento selettivo catodico") Then
                            If (TextBox8.Text = 0.11) Then
                                ComboBox3.Text = "Metallico"
                            ElseIf (TextBox8.Text = 0.08) Then
                                ComboBox3.Text = "Plastico"
                            End If
                        End If
                    ElseIf (ComboBox1.Text = "Alluminio-Legno" Or ComboBox1.Text = "Alluminio" Or ComboBox1.Text = "Metallo") Then
                        If (ComboBox2.Text = "Doppio" Or ComboBox2.Text = "Triplo") Then
                            If (TextBox8.Text = 0.02) Then
                                ComboBox3.Text = "Metallico"
                            ElseIf (TextBox8.Text = 0.01) Then
                                ComboBox3.Text = "Plastico"
                            End If
                        ElseIf (ComboBox2.Text = "Doppio con rivestimento selettivo pirolitico" Or ComboBox2.Text = "Doppio con rivestimento selettivo catodico" Or ComboBox2.Text = "Triplo con rivestimento selettivo pirolitico" Or ComboBox2.Text = "Triplo con rivestimento selettivo catodico") Then
                            If (TextBox8.Text = 0.05) Then
                                ComboBox3.Text = "Metallico"
                            ElseIf (TextBox8.Text = 0.04) Then
                                ComboBox3.Text = "Plastico"
                            End If
                        End If
                    End If
                End If
                ' Cleared after every focused run, so a copy affects at most one selection.
                copia2 = False
            End If
        Catch
            copia2 = False
            MsgBox("Errore nel caricamento dell'elemento selezionato!", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

    ''' <summary>
    ''' Builds both lists with the new-element entry first; with zero elements the loop does not run
    ''' and only that entry remains.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ii As Integer
        Dim elemento As Involucro_trasparente
        ComboBox6.Items.Clear()
        ComboBox12.Items.Clear()

        ComboBox6.Items.Add("(Nuovo elemento)")
        ' Whether this selection does anything depends on focus, since the handler body runs only
        ' while ComboBox6 is the active control.
        ComboBox6.SelectedIndex = 0
        ComboBox12.Items.Add(0)

        For ii = 1 To edificio_selezionato.Involucri_trasparenti.Totale
            elemento = edificio_selezionato.Involucri_trasparenti.TrovaIndice(ii - 1)
            ComboBox6.Items.Add(elemento.Descrizione)
            ComboBox12.Items.Add(elemento.Id)
        Next ii
    End Sub

    ''' <summary>
    ''' Marks a copy and moves to the new-element entry. Because Button3 has focus, the ComboBox6
    ''' handler skips its body, so the fields keep the copied element's values and copia2 stays True
    ''' until the next focused selection in ComboBox6.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            copia2 = True
            ComboBox6.SelectedIndex = 0
            ' The description gets "/copia" appended so the copy can be told apart from its
            ' source.
            TextBox15.Text = TextBox15.Text + "/copia"
        Catch
            MsgBox("Impossibile copiare l'elemento selezionato!", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub
End Class
