' Runs several parts of the form. Pairs of expand and collapse buttons drive two accordion groups
' of panels, and a compass-direction combo shows one of eight group boxes. A province combo fills
' a municipality combo from db, and a municipality pick loads its data into dc. Many text boxes
' pass their text through the shared field t and ReplacePointtoComma when they lose focus. The
' province and municipality steps must happen in that order, because the municipality handler
' reads the id list that the province handler builds.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Imports Microsoft.Office.Interop
Imports MySql.Data.MySqlClient
Imports Privetro.Privetro


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens Panel82 as the only expanded section of the five-panel accordion. Collapsed panels are
    ''' 16 high and stacked 16 apart from y=40 (86 at 40, 87 at 56, 88 at 72, 89 at 88). Growing
    ''' Panel82 from 16 to 224 adds 208, so every later panel shifts down by 208: 40→248, 56→264,
    ''' 72→280, 88→296. Each section has an expand button and a collapse button, and only one of the
    ''' pair is visible. Here every other section is reset to showing its expand button.
    ''' </summary>
    Private Sub Button76_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button76.Click
        Panel82.Height = 224
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Button76.Visible = False
        Button77.Visible = True
        Button78.Visible = True
        Button79.Visible = False
        Button80.Visible = True
        Button81.Visible = False
        Button82.Visible = True
        Button83.Visible = False
        Button84.Visible = True
        Button85.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 248)
        Panel87.Location = New System.Drawing.Point(8, 264)
        Panel88.Location = New System.Drawing.Point(8, 280)
        Panel89.Location = New System.Drawing.Point(8, 296)

    End Sub

    ''' <summary>
    ''' Collapses the accordion by setting all five heights back to 16 and restoring the 40/56/72/88
    ''' stack. Only the 76/77 pair is toggled, because an expand handler has already reset every
    ''' other pair.
    ''' </summary>
    Private Sub Button77_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button77.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Button76.Visible = True
        Button77.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 72)
        Panel89.Location = New System.Drawing.Point(8, 88)

    End Sub

    ''' <summary>
    ''' Expands Panel86 to 224 while it keeps its collapsed top of 40. Only the panels below it move
    ''' down by 208 (56→264, 72→280, 88→296), and Panel82 is collapsed so that one section stays
    ''' open.
    ''' </summary>
    Private Sub Button78_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button78.Click
        Panel82.Height = 16
        Panel86.Height = 224
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Button76.Visible = True
        Button77.Visible = False
        Button78.Visible = False
        Button79.Visible = True
        Button80.Visible = True
        Button81.Visible = False
        Button82.Visible = True
        Button83.Visible = False
        Button84.Visible = True
        Button85.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 264)
        Panel88.Location = New System.Drawing.Point(8, 280)
        Panel89.Location = New System.Drawing.Point(8, 296)

    End Sub

    ''' <summary>
    ''' Collapses Panel86, restoring the heights and stack positions used by every collapse handler
    ''' in this accordion.
    ''' </summary>
    Private Sub Button79_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button79.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Button78.Visible = True
        Button79.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 72)
        Panel89.Location = New System.Drawing.Point(8, 88)

    End Sub

    ''' <summary>
    ''' Expands Panel87 in place at y=56. Panel88 and Panel89 shift by 208 to 280 and 296, while
    ''' Panel86 returns to 40 because Panel82 above it is collapsed again.
    ''' </summary>
    Private Sub Button80_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button80.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 224
        Panel88.Height = 16
        Panel89.Height = 16
        Button76.Visible = True
        Button77.Visible = False
        Button78.Visible = True
        Button79.Visible = False
        Button80.Visible = False
        Button81.Visible = True
        Button82.Visible = True
        Button83.Visible = False
        Button84.Visible = True
        Button85.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 280)
        Panel89.Location = New System.Drawing.Point(8, 296)

    End Sub

    ''' <summary>
    ''' Collapses Panel87 and shows its expand button again. Heights and positions match the fully
    ''' collapsed layout.
    ''' </summary>
    Private Sub Button81_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button81.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Button80.Visible = True
        Button81.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 72)
        Panel89.Location = New System.Drawing.Point(8, 88)

    End Sub

    ''' <summary>
    ''' Expands Panel88 at its collapsed top of 72. Only Panel89, the single panel below it, moves,
    ''' from 88 to 88+208=296.
    ''' </summary>
    Private Sub Button82_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button82.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 224
        Panel89.Height = 16
        Button76.Visible = True
        Button77.Visible = False
        Button78.Visible = True
        Button79.Visible = False
        Button80.Visible = True
        Button81.Visible = False
        Button82.Visible = False
        Button83.Visible = True
        Button84.Visible = True
        Button85.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 72)
        Panel89.Location = New System.Drawing.Point(8, 296)

    End Sub

    ''' <summary>
    ''' Collapses Panel88 back to the 16-pixel stack.
    ''' </summary>
    Private Sub Button83_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button83.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Button82.Visible = True
        Button83.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 72)
        Panel89.Location = New System.Drawing.Point(8, 88)

    End Sub

    ''' <summary>
    ''' Expands Panel89, the last section, so no panel needs moving. All four positions are simply
    ''' the collapsed ones, and the other four sections are collapsed.
    ''' </summary>
    Private Sub Button84_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button84.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 224
        Button76.Visible = True
        Button77.Visible = False
        Button78.Visible = True
        Button79.Visible = False
        Button80.Visible = True
        Button81.Visible = False
        Button82.Visible = True
        Button83.Visible = False
        Button84.Visible = False
        Button85.Visible = True
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 72)
        Panel89.Location = New System.Drawing.Point(8, 88)

    End Sub

    ''' <summary>
    ''' Collapses Panel89. The reset of heights and positions is identical to the other collapse
    ''' handlers, so any of them leaves the same layout.
    ''' </summary>
    Private Sub Button85_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button85.Click
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Button84.Visible = True
        Button85.Visible = False
        Panel86.Location = New System.Drawing.Point(8, 40)
        Panel87.Location = New System.Drawing.Point(8, 56)
        Panel88.Location = New System.Drawing.Point(8, 72)
        Panel89.Location = New System.Drawing.Point(8, 88)

    End Sub

    ''' <summary>
    ''' Shows exactly one of eight group boxes for the chosen direction: Nord→GroupBox10,
    ''' Nord/Est→43, Est→44, Sud/Est→45, Sud→46, Sud/Ovest→47, Ovest→48, Nord/Ovest→49. The match is
    ''' on the combo's Text, so a value spelled differently from these literals selects no branch.
    ''' </summary>
    Private Sub ComboBox23_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox23.SelectedIndexChanged
        If ComboBox23.Text = "Nord" Then
            GroupBox10.Visible = True
            GroupBox43.Visible = False
            GroupBox44.Visible = False
            GroupBox45.Visible = False
            GroupBox46.Visible = False
            GroupBox47.Visible = False
            GroupBox48.Visible = False
            GroupBox49.Visible = False
        Else
            If ComboBox23.Text = "Nord/Est" Then
                GroupBox10.Visible = False
                GroupBox43.Visible = True
                GroupBox44.Visible = False
                GroupBox45.Visible = False
                GroupBox46.Visible = False
                GroupBox47.Visible = False
                GroupBox48.Visible = False
                GroupBox49.Visible = False
            Else
                If ComboBox23.Text = "Est" Then
                    GroupBox10.Visible = False
                    GroupBox43.Visible = False
                    GroupBox44.Visible = True
                    GroupBox45.Visible = False
                    GroupBox46.Visible = False
                    GroupBox47.Visible = False
                    GroupBox48.Visible = False
                    GroupBox49.Visible = False

                Else
                    If ComboBox23.Text = "Sud/Est" Then
                        GroupBox10.Visible = False
                        GroupBox43.Visible = False
                        GroupBox44.Visible = False
                        GroupBox45.Visible = True
                        GroupBox46.Visible = False
                        GroupBox47.Visible = False
                        GroupBox48.Visible = False
                        GroupBox49.Visible = False
                    Else
                        If ComboBox23.Text = "Sud" Then
                            GroupBox10.Visible = False
                            GroupBox43.Visible = False
                            GroupBox44.Visible = False
                            GroupBox45.Visible = False
                            GroupBox46.Visible = True
                            GroupBox47.Visible = False
                            GroupBox48.Visible = False
                            GroupBox49.Visible = False
                        Else
                            If ComboBox23.Text = "Sud/Ovest" Then
                                GroupBox10.Visible = False
                                GroupBox43.Visible = False
                                GroupBox44.Visible = False
                                GroupBox45.Visible = False
                                GroupBox46.Visible = False
                                GroupBox47.Visible = True
                                GroupBox48.Visible = False
                                GroupBox49.Visible = False
                            Else
                                If ComboBox23.Text = "Ovest" Then
                                    GroupBox10.Visible = False
                                    GroupBox43.Visible = False
                                    GroupBox44.Visible = False
                                    GroupBox45.Visible = False
                                    GroupBox46.Visible = False
                                    GroupBox47.Visible = False
                                    GroupBox48.Visible = True
                                    GroupBox49.Visible = False
                                Else
                                    ' This last branch has no Else. Text matching none of the
                                    ' eight names leaves every group box as it was rather than
                                    ' hiding them all.
                                    If ComboBox23.Text = "Nord/Ovest" Then
                                        GroupBox10.Visible = False
                                        GroupBox43.Visible = False
                                        GroupBox44.Visible = False
                                        GroupBox45.Visible = False
                                        GroupBox46.Visible = False
                                        GroupBox47.Visible = False
                                        GroupBox48.Visible = False
                                        GroupBox49.Visible = True

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens Panel84 to 280 in a second, two-panel accordion. Panel85 moves to 304, which is its
    ''' collapsed top of 40 plus the 264 pixels Panel84 grew. Panel85 is collapsed at the same time,
    ''' and its expand button is shown again.
    ''' </summary>
    Private Sub Button73_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button73.Click
        Panel84.Height = 280
        Panel85.Height = 16
        Button73.Visible = False
        Button54.Visible = True
        Button74.Visible = True
        Button75.Visible = False
        Panel85.Location = New System.Drawing.Point(16, 304)
    End Sub

    ''' <summary>
    ''' Collapses Panel84 and puts Panel85 back at its collapsed top of 40.
    ''' </summary>
    Private Sub Button54_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button54.Click
        Panel84.Height = 16
        Panel85.Height = 16
        Button73.Visible = True
        Button54.Visible = False
        Button74.Visible = True
        Button75.Visible = False
        Panel85.Location = New System.Drawing.Point(16, 40)
    End Sub

    ''' <summary>
    ''' Opens Panel85 to 320 and keeps it at y=40, because Panel84 above it is collapsed to 16 here.
    ''' The two sections are never open together.
    ''' </summary>
    Private Sub Button74_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button74.Click
        Panel84.Height = 16
        Panel85.Height = 320
        Button74.Visible = False
        Button75.Visible = True
        Button73.Visible = True
        Button54.Visible = False
        Panel85.Location = New System.Drawing.Point(16, 40)
    End Sub

    ''' <summary>
    ''' Collapses Panel85. Both panels end at height 16 with only the two expand buttons visible.
    ''' </summary>
    Private Sub Button75_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button75.Click
        Panel84.Height = 16
        Panel85.Height = 16
        Button74.Visible = True
        Button75.Visible = False
        Button73.Visible = True
        Button54.Visible = False
        Panel85.Location = New System.Drawing.Point(16, 40)
    End Sub

    ''' <summary>
    ''' Builds the municipality list for the chosen province. ComboBox4 is a parallel list whose
    ''' item at each index is the id matching ComboBox3's item at that index. The SelectedIndex
    ''' &gt;= 0 guard skips the event raised with -1 when the selection is cleared, which would
    ''' otherwise index ComboBox4 with -1.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim com As Privetro.Privetro.Comuni

        If ComboBox3.SelectedIndex >= 0 Then

            ' This needs ComboBox4 to hold at least as many items as ComboBox3, in the same order.
            ' Otherwise the lookup goes out of range or picks another province's id.
            id_provincia = ComboBox4.Items(ComboBox3.SelectedIndex)

            'carico i comuni della provincia selezionata
            com = db.CaricaComuni(id_provincia)

            'pulisco la comboBox
            ComboBox34.Items.Clear()
            ' ComboBox8 is cleared together with ComboBox34, and both are filled in one loop. This
            ' keeps index i of the visible names matched to index i of the hidden ids, which
            ' ComboBox34_SelectedIndexChanged depends on.
            ComboBox8.Items.Clear()
            ' Totale gives the loop bound. With 0 municipalities the loop body never runs and both
            ' lists stay empty. With 3, indices 0, 1 and 2 go into each list.
            For i As Integer = 0 To com.Totale - 1
                ComboBox34.Items.Add(com.TrovaIndice(i).Nome)
                ComboBox8.Items.Add(com.TrovaIndice(i).Id)
            Next
            ' Leaves no municipality selected after a province change. The -1 guard in
            ' ComboBox34's handler then ignores this change, so dc is only loaded when the user
            ' picks a municipality.
            ComboBox34.SelectedIndex = -1

        End If
    End Sub

    ''' <summary>
    ''' Resolves the picked municipality's id from ComboBox8 at the same index, then loads that
    ''' municipality's data into the shared field dc. Calls at index -1, raised when the list is
    ''' cleared or reset, are ignored by the guard.
    ''' </summary>
    Private Sub ComboBox34_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox34.SelectedIndexChanged
        If ComboBox34.SelectedIndex >= 0 Then

            id_comune = ComboBox8.Items(ComboBox34.SelectedIndex)

            'Carico i dati del comune selezionato
            dc = db.CaricaDatiComune(id_comune)

            'Visualizzazione della maschera di attesa
            Dim fmx As New Form2
            ' The Try covers only showing the wait form, setting the cursor and closing the form.
            ' The db call above sits outside it, so its exceptions are not handled by this Catch.
            Try
                fmx.Show()
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor 'disegna cursore attesa
                ' The wait form is shown and closed inside the same handler, so it stays up only
                ' while these statements run.
                fmx.Close()
            Catch
                ' On failure the wait form is still closed before the message box, so it is not
                ' left open behind the message. Exit Sub then ends the handler.
                fmx.Close()
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Every LostFocus handler below follows the same three steps: copy the box's text into the
    ''' shared field t, call ReplacePointtoComma, and write t back. Whatever that routine leaves in
    ''' t replaces the text. Because t is shared by all of them, nothing else may change t between
    ''' the call and the write-back.
    ''' </summary>
    Private Sub TextBox156_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox156.LostFocus
        t = TextBox156.Text
        ReplacePointtoComma()
        TextBox156.Text = t
    End Sub

    ''' <summary>
    ''' Same round trip through t as TextBox156. Order matters: t must be loaded before the call and
    ''' read after it.
    ''' </summary>
    Private Sub TextBox157_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox157.LostFocus
        t = TextBox157.Text
        ReplacePointtoComma()
        TextBox157.Text = t
    End Sub

    ''' <summary>
    ''' Normalises TextBox152 in the same way. Assigning Text back happens even when t is unchanged.
    ''' </summary>
    Private Sub TextBox152_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox152.LostFocus
        t = TextBox152.Text
        ReplacePointtoComma()
        TextBox152.Text = t
    End Sub

    Private Sub TextBox153_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox153.LostFocus
        t = TextBox153.Text
        ReplacePointtoComma()
        TextBox153.Text = t
    End Sub

    ''' <summary>
    ''' Same pattern. Each handler names its own box on both ends of the round trip, so copying one
    ''' to add a box means changing both references.
    ''' </summary>
    Private Sub TextBox154_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox154.LostFocus
        t = TextBox154.Text
        ReplacePointtoComma()
        TextBox154.Text = t
    End Sub

    Private Sub TextBox155_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox155.LostFocus
        t = TextBox155.Text
        ReplacePointtoComma()
        TextBox155.Text = t
    End Sub

    ''' <summary>
    ''' TextBox147 uses the shared t routine too. A missed rename in a copied handler would
    ''' overwrite a different box with this box's text.
    ''' </summary>
    Private Sub TextBox147_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox147.LostFocus
        t = TextBox147.Text
        ReplacePointtoComma()
        TextBox147.Text = t
    End Sub

    Private Sub TextBox148_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox148.LostFocus
        t = TextBox148.Text
        ReplacePointtoComma()
        TextBox148.Text = t
    End Sub

    Private Sub TextBox145_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox145.LostFocus
        t = TextBox145.Text
        ReplacePointtoComma()
        TextBox145.Text = t
    End Sub

    Private Sub TextBox146_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox146.LostFocus
        t = TextBox146.Text
        ReplacePointtoComma()
        TextBox146.Text = t
    End Sub

    ''' <summary>
    ''' Same handler shape for TextBox349. These handlers run on the UI thread one at a time, so
    ''' sharing t between them does not mix values from two boxes.
    ''' </summary>
    Private Sub TextBox349_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox349.LostFocus
        t = TextBox349.Text
        ReplacePointtoComma()
        TextBox349.Text = t
    End Sub

    Private Sub TextBox350_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox350.LostFocus
        t = TextBox350.Text
        ReplacePointtoComma()
        TextBox350.Text = t
    End Sub

    Private Sub TextBox250_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox250.LostFocus
        t = TextBox250.Text
        ReplacePointtoComma()
        TextBox250.Text = t
    End Sub

    ''' <summary>
    ''' TextBox251 gets the same round trip through t.
    ''' </summary>
    Private Sub TextBox251_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox251.LostFocus
        t = TextBox251.Text
        ReplacePointtoComma()
        TextBox251.Text = t
    End Sub

    Private Sub TextBox245_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox245.LostFocus
        t = TextBox245.Text
        ReplacePointtoComma()
        TextBox245.Text = t
    End Sub

    Private Sub TextBox247_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox247.LostFocus
        t = TextBox247.Text
        ReplacePointtoComma()
        TextBox247.Text = t
    End Sub

    Private Sub TextBox248_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox248.LostFocus
        t = TextBox248.Text
        ReplacePointtoComma()
        TextBox248.Text = t
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox174. Its text is replaced only with the value left in t after
    ''' ReplacePointtoComma returns.
    ''' </summary>
    Private Sub TextBox174_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox174.LostFocus
        t = TextBox174.Text
        ReplacePointtoComma()
        TextBox174.Text = t
    End Sub

    Private Sub TextBox176_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox176.LostFocus
        t = TextBox176.Text
        ReplacePointtoComma()
        TextBox176.Text = t
    End Sub

    Private Sub TextBox186_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox186.LostFocus
        t = TextBox186.Text
        ReplacePointtoComma()
        TextBox186.Text = t
    End Sub

    ''' <summary>
    ''' TextBox160 is normalised through t like the boxes above.
    ''' </summary>
    Private Sub TextBox160_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox160.LostFocus
        t = TextBox160.Text
        ReplacePointtoComma()
        TextBox160.Text = t
    End Sub

    Private Sub TextBox159_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox159.LostFocus
        t = TextBox159.Text
        ReplacePointtoComma()
        TextBox159.Text = t
    End Sub

    ''' <summary>
    ''' Same handler shape for TextBox351. The text is read once into t and written back once after
    ''' the call.
    ''' </summary>
    Private Sub TextBox351_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox351.LostFocus
        t = TextBox351.Text
        ReplacePointtoComma()
        TextBox351.Text = t
    End Sub

    Private Sub TextBox352_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox352.LostFocus
        t = TextBox352.Text
        ReplacePointtoComma()
        TextBox352.Text = t
    End Sub

    Private Sub TextBox353_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox353.LostFocus
        t = TextBox353.Text
        ReplacePointtoComma()
        TextBox353.Text = t
    End Sub

    Private Sub TextBox354_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox354.LostFocus
        t = TextBox354.Text
        ReplacePointtoComma()
        TextBox354.Text = t
    End Sub

    ''' <summary>
    ''' TextBox254 passes its text through t and ReplacePointtoComma, then takes back the result.
    ''' </summary>
    Private Sub TextBox254_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox254.LostFocus
        t = TextBox254.Text
        ReplacePointtoComma()
        TextBox254.Text = t
    End Sub

    Private Sub TextBox255_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox255.LostFocus
        t = TextBox255.Text
        ReplacePointtoComma()
        TextBox255.Text = t
    End Sub

    Private Sub TextBox257_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox257.LostFocus
        t = TextBox257.Text
        ReplacePointtoComma()
        TextBox257.Text = t
    End Sub

    ''' <summary>
    ''' Same round trip for TextBox258. Both of its references point at the same box.
    ''' </summary>
    Private Sub TextBox258_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox258.LostFocus
        t = TextBox258.Text
        ReplacePointtoComma()
        TextBox258.Text = t
    End Sub

    Private Sub TextBox260_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox260.LostFocus
        t = TextBox260.Text
        ReplacePointtoComma()
        TextBox260.Text = t
    End Sub

    Private Sub TextBox261_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox261.LostFocus
        t = TextBox261.Text
        ReplacePointtoComma()
        TextBox261.Text = t
    End Sub

    ''' <summary>
    ''' TextBox263 follows the same three steps when it loses focus.
    ''' </summary>
    Private Sub TextBox263_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox263.LostFocus
        t = TextBox263.Text
        ReplacePointtoComma()
        TextBox263.Text = t
    End Sub

    ''' <summary>
    ''' The last handler of the group, for TextBox264. It writes back whatever ReplacePointtoComma
    ''' left in the shared t.
    ''' </summary>
    Private Sub TextBox264_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox264.LostFocus
        t = TextBox264.Text
        ReplacePointtoComma()
        TextBox264.Text = t
    End Sub

End Class
