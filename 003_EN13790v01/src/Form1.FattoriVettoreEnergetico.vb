' Event handlers of the main form that move between wizard panels, record the heating and
' hot-water fuel choices of the selected building as numeric codes, and fill the primary-energy
' factor boxes from rows of AxMSFlexGrid15. Button45 prepares the fuel step by enabling or locking
' GroupBox34 and the three hot-water radios. Button38 then writes the heating fuel, fills
' TextBox395/398/402 and saves, and Button41 does the same for hot water into TextBox396/400/403.
' When ComboBox27 reads "Riscaldamento + ACS", Button41 copies the heating boxes, so Button38 must
' run first. Button4 stores the carrier and system names before opening Form8, and ComboBox53
' presets construction options by period.
Imports Microsoft.Office.Interop
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set True by Button38 after its fuel and factor steps succeed; Button38's Catch sets it back
    ''' to False.
    ''' </summary>
    Private flag101 As Boolean
    ''' <summary>
    ''' Set True by Button41 as soon as the hot-water fuel check passes or is skipped.
    ''' </summary>
    Private flag105 As Boolean
    Private flag3, flag15, flag106 As Boolean
    Dim apri, MemCassonetti, Personalizza_impianto As Boolean

    ''' <summary>
    ''' Shows Panel55 in place of Panel134 and leaves Button30 as the only enabled one of Button30,
    ''' Button156 and Button32. TextBox463 is shown instead of TextBox392 and TextBox464.
    ''' </summary>
    Private Sub Button167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button167.Click
        Me.Panel55.Visible = True
        Me.Panel134.Visible = False
        Me.Button30.Enabled = True
        Me.Button156.Enabled = False
        Me.Button32.Enabled = False
        Me.Button188.Visible = False
        Me.Label113.Visible = False
        Me.Button45.Visible = False
        Me.TextBox392.Visible = False
        Me.TextBox463.Visible = True
        Me.TextBox464.Visible = False
    End Sub

    ''' <summary>
    ''' Matches the period by its exact display text. Each period shows a subset of RadioButton1 to
    ''' RadioButton5 and checks one default. Before 1930 only RadioButton4 is offered and GroupBox7
    ''' is hidden. 1930–1945 checks RadioButton4, 1946–1960 checks RadioButton5, and 1961–2006
    ''' checks RadioButton2. The first three periods set ComboBox31 to "a vista" and the later three
    ''' to "nascoste".
    ''' </summary>
    Private Sub ComboBox53_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox53.SelectedIndexChanged

        If Me.ComboBox53.Text = "Prima del 1930" Then
            Me.RadioButton1.Visible = False
            Me.RadioButton2.Visible = False
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True
            Me.RadioButton5.Visible = False
            Me.RadioButton1.Checked = False
            Me.RadioButton2.Checked = False
            Me.RadioButton3.Checked = False
            Me.RadioButton4.Checked = True
            Me.RadioButton5.Checked = False

            Me.GroupBox7.Visible = False
            Me.GroupBox13.Visible = True

            Me.ComboBox31.Text = "a vista"


        ElseIf Me.ComboBox53.Text = "1930 - 1945" Then
            Me.RadioButton1.Visible = False
            Me.RadioButton2.Visible = False
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True
            Me.RadioButton5.Visible = True
            Me.RadioButton1.Checked = False
            Me.RadioButton2.Checked = False
            Me.RadioButton3.Checked = False
            Me.RadioButton4.Checked = True
            Me.RadioButton5.Checked = False
            Me.GroupBox7.Visible = True
            Me.GroupBox13.Visible = True

            Me.ComboBox31.Text = "a vista"

        ElseIf Me.ComboBox53.Text = "1946 - 1960" Then
            Me.RadioButton1.Visible = False
            Me.RadioButton2.Visible = False
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True
            Me.RadioButton5.Visible = True
            Me.RadioButton1.Checked = False
            Me.RadioButton2.Checked = False
            Me.RadioButton3.Checked = False
            Me.RadioButton4.Checked = False
            Me.RadioButton5.Checked = True
            Me.GroupBox7.Visible = True
            Me.GroupBox13.Visible = True

            Me.ComboBox31.Text = "a vista"


        ElseIf Me.ComboBox53.Text = "1961 - 1976" Then
            Me.RadioButton1.Visible = False
            Me.RadioButton2.Visible = True
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True
            Me.RadioButton5.Visible = True
            Me.RadioButton1.Checked = False
            Me.RadioButton2.Checked = True
            Me.RadioButton3.Checked = False
            Me.RadioButton4.Checked = False
            Me.RadioButton5.Checked = False
            Me.GroupBox7.Visible = True
            Me.GroupBox13.Visible = True

            Me.ComboBox31.Text = "nascoste"

        ElseIf Me.ComboBox53.Text = "1977 - 1992" Then
            Me.RadioButton1.Visible = False
            Me.RadioButton2.Visible = True
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True
            Me.RadioButton5.Visible = True
            Me.RadioButton1.Checked = False
            Me.RadioButton2.Checked = True
            Me.RadioButton3.Checked = False
            Me.RadioButton4.Checked = False
            Me.RadioButton5.Checked = False
            Me.GroupBox7.Visible = True
            Me.GroupBox13.Visible = True

            Me.ComboBox31.Text = "nascoste"

        ElseIf Me.ComboBox53.Text = "1993 - 2006" Then
            Me.RadioButton1.Visible = False
            Me.RadioButton2.Visible = True
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True
            Me.RadioButton5.Visible = True
            Me.RadioButton1.Checked = False
            Me.RadioButton2.Checked = True
            Me.RadioButton3.Checked = False
            Me.RadioButton4.Checked = False
            Me.RadioButton5.Checked = False
            Me.GroupBox7.Visible = True
            Me.GroupBox13.Visible = True


            Me.ComboBox31.Text = "nascoste"

        ElseIf Me.ComboBox53.Text = "Dopo il 2007" Then

            ' For "Dopo il 2007" both groups are hidden, and the radio buttons and ComboBox31 keep
            ' whatever state they had. Text matching no branch changes nothing in this chain.
            Me.GroupBox13.Visible = False
            Me.GroupBox7.Visible = False

        End If

        ' ComboBox33 is read as a list parallel to ComboBox53: the item at the same index must
        ' parse as an integer. For example, selecting the third period (index 2) takes
        ' CInt(ComboBox33.Items(2)). SelectedIndex is -1 when the text matches no item, and the
        ' guard then leaves idrangeanni unchanged.
        If Me.ComboBox53.SelectedIndex >= 0 Then
            idrangeanni = CInt(Me.ComboBox33.Items(Me.ComboBox53.SelectedIndex))
        End If

    End Sub

    ''' <summary>
    ''' Records the hot-water fuel and fills the three hot-water factor boxes from the grid, unless
    ''' one of two overrides applies. The codes are 1 for RadioButton44, 2 for RadioButton27 and 3
    ''' for RadioButton29.
    ''' </summary>
    Private Sub Button41_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click


        Try
            ' Button45 disables and unchecks the three radios for a combined heating and hot-water
            ' system or an electric storage boiler. In those cases the check is skipped and
            ' combustibile_acs is not written.
            If Me.RadioButton44.Enabled = True Then
                If RadioButton44.Checked = False And RadioButton27.Checked = False And RadioButton29.Checked = False Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                Else
                    If RadioButton44.Checked = True Then
                        edificio_selezionato.ImpiantoAcs.combustibile_acs = 1
                    ElseIf RadioButton27.Checked = True Then
                        edificio_selezionato.ImpiantoAcs.combustibile_acs = 2
                    ElseIf RadioButton29.Checked = True Then
                        edificio_selezionato.ImpiantoAcs.combustibile_acs = 3
                    End If
                End If
            End If
            flag105 = True              ' solo se tutto è andato bene!
            Me.Button46.Enabled = True
            Me.Button48.Enabled = False
            Me.Button50.Enabled = False
            Me.Panel73.Visible = False
            Me.Panel72.Visible = False
            ' Hides the two earlier panels and opens Panel81, with Button46 left as the only
            ' enabled one of Button46, Button48 and Button50.
            Me.Panel81.Visible = True
            '----------------------------------10
            If RadioButton44.Checked = True Then
                Me.TextBox396.Text = Me.AxMSFlexGrid15.TextMatrix(1, 1)

            ElseIf RadioButton27.Checked = True Then
                Me.TextBox396.Text = Me.AxMSFlexGrid15.TextMatrix(2, 1)

            ElseIf RadioButton29.Checked = True Then
                Me.TextBox396.Text = Me.AxMSFlexGrid15.TextMatrix(4, 1)
            End If

            ' Later assignments win. An electric storage boiler takes row 9, and "Riscaldamento +
            ' ACS" then replaces everything with the heating values. If neither override applies
            ' and no radio is checked, the box keeps its previous text.
            If Me.ComboBox56.Text = "Bollitore elettrico ad accumulo" Then
                Me.TextBox396.Text = Me.AxMSFlexGrid15.TextMatrix(9, 1)
            End If

            If Me.ComboBox27.Text = "Riscaldamento + ACS" Then
                Me.TextBox396.Text = Me.TextBox395.Text
            End If
            '----------------------------------

            '----------------------------------13
            If RadioButton44.Checked = True Then
                Me.TextBox400.Text = Me.AxMSFlexGrid15.TextMatrix(1, 2)

            ElseIf RadioButton27.Checked = True Then
                Me.TextBox400.Text = Me.AxMSFlexGrid15.TextMatrix(2, 2)

            ElseIf RadioButton29.Checked = True Then
                Me.TextBox400.Text = Me.AxMSFlexGrid15.TextMatrix(4, 2)
            End If

            If Me.ComboBox56.Text = "Bollitore elettrico ad accumulo" Then
                Me.TextBox400.Text = Me.AxMSFlexGrid15.TextMatrix(9, 2)
            End If

            ' TextBox398 holds the heating factor that Button38 wrote, so a combined system gets
            ' stale or empty values if Button38 has not been run.
            If Me.ComboBox27.Text = "Riscaldamento + ACS" Then
                Me.TextBox400.Text = Me.TextBox398.Text
            End If
            '----------------------------------

            '----------------------------------16
            If RadioButton44.Checked = True Then
                Me.TextBox403.Text = Me.AxMSFlexGrid15.TextMatrix(1, 3)

            ElseIf RadioButton27.Checked = True Then
                Me.TextBox403.Text = Me.AxMSFlexGrid15.TextMatrix(2, 3)

            ElseIf RadioButton29.Checked = True Then
                Me.TextBox403.Text = Me.AxMSFlexGrid15.TextMatrix(4, 3)
            End If

            If Me.ComboBox56.Text = "Bollitore elettrico ad accumulo" Then
                Me.TextBox403.Text = Me.AxMSFlexGrid15.TextMatrix(9, 3)
            End If

            If Me.ComboBox27.Text = "Riscaldamento + ACS" Then
                Me.TextBox403.Text = Me.TextBox402.Text
            End If
            '----------------------------------

            db.SalvaEdificio(edificio_selezionato)

            ' Shows TextBox467 and hides TextBox399 and TextBox466. Button38 shows TextBox466
            ' instead, so the visible box reflects which step ran last.
            Me.TextBox399.Visible = False
            Me.TextBox467.Visible = True
            Me.TextBox466.Visible = False
        Catch
            ' Any exception, including one from a grid read or from SalvaEdificio, lands here.
            ' Panels already switched above stay switched.
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
        End Try

    End Sub

    ''' <summary>
    ''' Validates the heating fuel, stores its code and fills TextBox395, TextBox398 and TextBox402
    ''' from columns 1 to 3 of AxMSFlexGrid15. A RadioButton26 system then has TextBox395 recomputed
    ''' and TextBox398 capped by it.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click

        Try

            ' For a heat pump GroupBox34 is disabled with nothing checked and combustibile is not
            ' written. A condensing boiler's fuel, chosen in Form13, is written though its group is locked.
            If Me.GroupBox34.Enabled = True Or Me.RadioButton45.Checked = True Then
                ' With none of the nine fuels checked, the handler exits before touching any
                ' state, so flag101 keeps its prior value.
                If RadioButton37.Checked = False And RadioButton42.Checked = False And RadioButton14.Checked = False And RadioButton15.Checked = False And RadioButton41.Checked = False And RadioButton36.Checked = False And RadioButton38.Checked = False And RadioButton6.Checked = False And RadioButton19.Checked = False Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                Else
                    If RadioButton37.Checked = True Then
                        ' Codes follow this branch order: RadioButton37=1, RadioButton42=2,
                        ' RadioButton14=3, RadioButton15=4, RadioButton19=5, RadioButton41=6,
                        ' RadioButton36=7, RadioButton38=8 and RadioButton6=9. Grid rows follow a
                        ' different mapping, shown below.
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 1
                    ElseIf RadioButton42.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 2
                    ElseIf RadioButton14.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 3
                    ElseIf RadioButton15.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 4
                    ElseIf RadioButton19.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 5
                    ElseIf RadioButton41.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 6
                    ElseIf RadioButton36.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 7
                    ElseIf RadioButton38.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 8
                    ElseIf RadioButton6.Checked = True Then
                        edificio_selezionato.ImpiantoRiscaldamento.combustibile = 9
                    End If
                End If
            End If

            ' Opens Panel73, the hot-water step, with Button48 left as the only enabled one of
            ' Button46, Button48 and Button50.
            Me.Button48.Enabled = True
            Me.Button50.Enabled = False
            Me.Button46.Enabled = False
            Me.Panel73.Visible = True
            Me.Panel72.Visible = False
            Me.Panel81.Visible = False
            Me.Button162.Visible = False
            '----------------------------------1
            If RadioButton37.Checked = True Then
                ' Grid rows for heating are RadioButton37→1, RadioButton42→2, RadioButton14→3,
                ' RadioButton15→4, RadioButton41→5, RadioButton36→6, RadioButton38→7 and
                ' RadioButton6→8. RadioButton19 has no row and uses fixed constants.
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(1, 1)

            ElseIf RadioButton42.Checked = True Then
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(2, 1)

            ElseIf RadioButton15.Checked = True Then
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(4, 1)

            ElseIf RadioButton14.Checked = True Then
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(3, 1)

            ElseIf RadioButton41.Checked = True Then
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(5, 1)

            ElseIf RadioButton36.Checked = True Then
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(6, 1)

            ElseIf RadioButton38.Checked = True Then
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(7, 1)
            ElseIf RadioButton6.Checked = True Then
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(8, 1)
            ElseIf RadioButton19.Checked = True Then
                ' The Double is turned into text using the current culture. The CDbl calls further
                ' down parse it back with the same culture.
                Me.TextBox395.Text = 1.1
            Else
                ' Reached when no fuel is checked, as when Button45 locked and cleared GroupBox34.
                ' Row 9 is then used for all three boxes.
                Me.TextBox395.Text = Me.AxMSFlexGrid15.TextMatrix(9, 1)


            End If
            '----------------------------------

            '---------------------------------- 3
            If RadioButton37.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(1, 2)

            ElseIf RadioButton42.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(2, 2)

            ElseIf RadioButton15.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(4, 2)

            ElseIf RadioButton14.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(3, 2)

            ElseIf RadioButton41.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(5, 2)

            ElseIf RadioButton36.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(6, 2)

            ElseIf RadioButton38.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(7, 2)
            ElseIf RadioButton6.Checked = True Then
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(8, 2)

            ElseIf RadioButton19.Checked = True Then
                Me.TextBox398.Text = 1.1
            Else
                Me.TextBox398.Text = Me.AxMSFlexGrid15.TextMatrix(9, 2)


            End If
            '----------------------------------

            '---------------------------------- 4
            If RadioButton37.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(1, 3)

            ElseIf RadioButton42.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(2, 3)

            ElseIf RadioButton15.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(4, 3)

            ElseIf RadioButton14.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(3, 3)

            ElseIf RadioButton41.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(5, 3)

            ElseIf RadioButton36.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(6, 3)

            ElseIf RadioButton38.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(7, 3)
            ElseIf RadioButton6.Checked = True Then
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(8, 3)

            ElseIf RadioButton19.Checked = True Then
                ' The third factor for RadioButton19 is 0.2704, while the first two both use 1.1.
                Me.TextBox402.Text = 0.2704
            Else
                Me.TextBox402.Text = Me.AxMSFlexGrid15.TextMatrix(9, 3)


            End If
            '----------------------------------

            If Me.RadioButton26.Checked = True Then
                Dim f_p_u, easy_u, alfa_p As Double
                alfa_p = 0.5
                easy_u = 0.85
                f_p_u = 0.9
                ' Int rounds toward negative infinity, so the result is cut to two decimals rather
                ' than rounded. Non-numeric text in any of the three boxes makes CDbl throw, and
                ' the Catch below handles it.
                Me.TextBox395.Text = (Int(((1 + alfa_p) / (f_p_u * easy_u) * CDbl(Me.TextBox395.Text) - alfa_p / f_p_u * (1 / (CDbl(Me.TextBox455.Text) / 100 * CDbl(Me.TextBox456.Text) / 100))) * 100)) / 100
                ' Caps TextBox398 at the new TextBox395 value. For example, a TextBox398 of 1.5
                ' becomes 1.31, while 1.2 stays 1.2.
                If CDbl(Me.TextBox398.Text) < CDbl(Me.TextBox395.Text) Then
                    Me.TextBox398.Text = Me.TextBox398.Text
                Else
                    Me.TextBox398.Text = Me.TextBox395.Text


                End If
            End If


            ' Set before SalvaEdificio, so a failed save still reaches the Catch, which clears it.
            flag101 = True                  ' solo se tutto è andato bene!

            db.SalvaEdificio(edificio_selezionato)

            Me.TextBox399.Visible = False
            Me.TextBox467.Visible = False
            Me.TextBox466.Visible = True
        Catch
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
            flag101 = False
        End Try

    End Sub

    ''' <summary>
    ''' Opens Panel33, the fuel step, and locks or unlocks the fuel groups that Button38 and
    ''' Button41 later check.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Me.Button3.Enabled = True
        Me.Button62.Enabled = False
        Me.Button16.Enabled = False
        Me.Button6.Enabled = False
        Me.Panel12.Visible = False
        Me.Panel13.Visible = False
        Me.Panel8.Visible = False
        Me.Panel33.Visible = True

        ' With both RadioButton9 and RadioButton17 checked, every heating fuel is cleared.
        ' Button38 then stores no code and reads grid row 9, and Button4 reports "Energia
        ' elettrica".
        If Me.RadioButton9.Checked = True And Me.RadioButton17.Checked = True Then

            Me.GroupBox34.Enabled = False

            Me.RadioButton37.Checked = False
            Me.RadioButton42.Checked = False
            Me.RadioButton14.Checked = False
            Me.RadioButton15.Checked = False
            Me.RadioButton19.Checked = False
            Me.RadioButton41.Checked = False
            Me.RadioButton36.Checked = False
            Me.RadioButton38.Checked = False
            Me.RadioButton6.Checked = False
        ElseIf Me.RadioButton45.Checked = True Then
            Me.GroupBox34.Enabled = False
        Else
            Me.GroupBox34.Enabled = True
        End If

        ' A combined system or an electric storage boiler disables and clears the hot-water fuels.
        ' Button41 then skips its check and takes row 9 or the heating values.
        If Me.ComboBox27.Text = "Riscaldamento + ACS" Then
            Me.RadioButton44.Checked = False
            Me.RadioButton27.Checked = False
            Me.RadioButton29.Checked = False
            Me.RadioButton44.Enabled = False
            Me.RadioButton27.Enabled = False
            Me.RadioButton29.Enabled = False
        Else
            If Me.ComboBox56.Text <> "Bollitore elettrico ad accumulo" Then
                Me.RadioButton44.Enabled = True
                Me.RadioButton27.Enabled = True
                Me.RadioButton29.Enabled = True
            Else
                Me.RadioButton44.Checked = False
                Me.RadioButton27.Checked = False
                Me.RadioButton29.Checked = False
                Me.RadioButton44.Enabled = False
                Me.RadioButton27.Enabled = False
                Me.RadioButton29.Enabled = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' Buttons 39, 42 and 157 switch among Panel32, Panel35 and Panel130, with one visible at a
    ''' time.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Me.Panel32.Visible = True
        Me.Panel130.Visible = False
        Me.Panel35.Visible = False

    End Sub

    Private Sub Button42_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Me.Panel35.Visible = True
        Me.Panel130.Visible = False
        Me.Panel32.Visible = False
    End Sub


    Private Sub Button157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button157.Click
        Me.Panel35.Visible = False
        Me.Panel130.Visible = True
        Me.Panel32.Visible = False
    End Sub

    ''' <summary>
    ''' Stores the names of the heating carrier and system on the building's certification data,
    ''' then shows Form8 modally and disposes it once it closes.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim f As New Form8

        ' Takes the caption of the checked fuel, and "Energia elettrica" when none is checked, for
        ' example after Button45 cleared the group.
        If RadioButton37.Checked = True Then
            vettore = Me.RadioButton37.Text
        ElseIf RadioButton42.Checked = True Then
            vettore = Me.RadioButton42.Text
        ElseIf RadioButton14.Checked = True Then
            vettore = Me.RadioButton14.Text
        ElseIf RadioButton15.Checked = True Then
            vettore = Me.RadioButton15.Text
        ElseIf RadioButton19.Checked = True Then
            vettore = Me.RadioButton19.Text
        ElseIf RadioButton41.Checked = True Then
            vettore = Me.RadioButton41.Text
        ElseIf RadioButton36.Checked = True Then
            vettore = Me.RadioButton36.Text
        ElseIf RadioButton38.Checked = True Then
            vettore = Me.RadioButton38.Text
        ElseIf RadioButton6.Checked = True Then
            vettore = Me.RadioButton6.Text
        Else
            vettore = "Energia elettrica"
        End If

        ' RadioButton24 and RadioButton25 map to fixed labels, and the other three use their
        ' captions. If none of the five is checked, impianto keeps its previous value, which is
        ' then stored.
        If RadioButton24.Checked = True Then
            impianto = "Gen. multistadio/modulante"
        ElseIf RadioButton45.Checked = True Then
            impianto = Me.RadioButton45.Text
        ElseIf RadioButton9.Checked = True Then
            impianto = Me.RadioButton9.Text
        ElseIf RadioButton25.Checked = True Then
            impianto = "Gen. a biomassa"
        ElseIf RadioButton26.Checked = True Then
            impianto = Me.RadioButton26.Text
        End If
        edificio_selezionato.Dati_certificazione.Vettore_energetico = vettore
        edificio_selezionato.Dati_certificazione.Tipologia_impianto_riscaldamento = impianto
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Buttons 70, 71, 31, 34 and 33 each show one of Panel78, Panel79, Panel53, Panel54 and
    ''' Panel52 and hide the rest. None of the five shows Panel37.
    ''' </summary>
    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Me.Panel78.Visible = True
        Me.Panel79.Visible = False
        Me.Panel53.Visible = False
        Me.Panel54.Visible = False
        Me.Panel52.Visible = False
        Me.Panel37.Visible = False
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Me.Panel78.Visible = False
        Me.Panel79.Visible = True
        Me.Panel53.Visible = False
        Me.Panel54.Visible = False
        Me.Panel52.Visible = False
        Me.Panel37.Visible = False
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Me.Panel78.Visible = False
        Me.Panel79.Visible = False
        Me.Panel53.Visible = True
        Me.Panel54.Visible = False
        Me.Panel52.Visible = False
        Me.Panel37.Visible = False
    End Sub

    Private Sub Button34_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Me.Panel78.Visible = False
        Me.Panel79.Visible = False
        Me.Panel53.Visible = False
        Me.Panel54.Visible = True
        Me.Panel52.Visible = False
        Me.Panel37.Visible = False
    End Sub

    Private Sub Button33_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Me.Panel78.Visible = False
        Me.Panel79.Visible = False
        Me.Panel53.Visible = False
        Me.Panel54.Visible = False
        Me.Panel52.Visible = True
        Me.Panel37.Visible = False
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Buttons 36, 37 and 51 switch among Panel61, Panel77 and Panel56, one visible at a time.
        Me.Panel61.Visible = True
        Me.Panel77.Visible = False
        Me.Panel56.Visible = False
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Me.Panel61.Visible = False
        Me.Panel77.Visible = True
        Me.Panel56.Visible = False
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Me.Panel61.Visible = False
        Me.Panel77.Visible = False
        Me.Panel56.Visible = True
    End Sub


End Class
