' Computes a thermal transmittance value from the form's inputs when Button4 is clicked and writes
' it into TextBox13, rounded to two decimals. Button4_Click first validates the inputs. It then
' splits the total in TextBox2 into 87 and 13 percent parts, picks a coefficient for TextBox8 from
' the three combo box texts, and divides a weighted sum, with an optional linear term, by
' TextBox2. The two LostFocus handlers tidy hand-edited text by passing it through the shared
' variable t, which ReplacePointtoComma works on, before writing it back.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each failed check shows the same message and leaves the outputs untouched. TextBox2,
    ''' TextBox3 and TextBox10 must be nonzero, while TextBox9 and a ComboBox3 choice are required
    ''' only when ComboBox3 is enabled.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Comparing the text with 0 converts it to a number, so non-numeric text raises an
            ' error that the Catch below reports as a failed calculation.
            If Me.TextBox2.Text = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                Exit Sub
            End If
            If Me.TextBox2.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                Exit Sub
            End If
            If Me.TextBox3.Text = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                Exit Sub
            End If
            If Me.TextBox10.Text = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                Exit Sub
            End If
            ' Blank is turned into 0 so that the numeric check and the formula can read it; with
            ' ComboBox3 disabled the value is then unused.
            If Me.TextBox9.Text = "" Then Me.TextBox9.Text = 0
            If Me.ComboBox3.Enabled = True Then
                If Me.TextBox9.Text = 0 Then
                    MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                    Exit Sub
                End If
                If Me.ComboBox3.SelectedIndex = -1 Then
                    MsgBox("Inserire tutti i dati correttamente!", vbCritical + vbOKOnly, "PRIVETRO")
                    Exit Sub
                End If
            End If
            ' Each part is rounded to two decimals on its own, e.g. 2 gives 0.26 here and 1.74
            ' below. CInt rounds halves to even, so the two parts need not add back exactly to the
            ' total.
            Me.TextBox4.Text = CInt(Me.TextBox2.Text * 0.13 * 100) / 100
            Me.TextBox12.Text = CInt(Me.TextBox2.Text * 0.87 * 100) / 100

            ' Coefficient table keyed by the exact texts of ComboBox1, ComboBox2 and ComboBox3; a
            ' combination not listed leaves TextBox8 with whatever it already held.
            If Me.ComboBox1.Text = "Legno" Or Me.ComboBox1.Text = "PVC" Then
                If Me.ComboBox2.Text = "Doppio" Or Me.ComboBox2.Text = "Triplo" Then
                    If Me.ComboBox3.Text = "Metallico" Then
                        Me.TextBox8.Text = 0.06
                    ElseIf Me.ComboBox3.Text = "Plastico" Then
                        Me.TextBox8.Text = 0.05
                    End If
                ElseIf Me.ComboBox2.Text = "Doppio con rivestimento selettivo pirolitico" Or Me.ComboBox2.Text = "Doppio con rivestimento selettivo catodico" Or Me.ComboBox2.Text = "Triplo con rivestimento selettivo pirolitico" Or Me.ComboBox2.Text = "Triplo con rivestimento selettivo catodico" Then
                    If Me.ComboBox3.Text = "Metallico" Then
                        Me.TextBox8.Text = 0.08
                    ElseIf Me.ComboBox3.Text = "Plastico" Then
                        Me.TextBox8.Text = 0.06
                    End If
                End If
            ElseIf Me.ComboBox1.Text = "Alluminio Taglio Termico" Then
                If Me.ComboBox2.Text = "Doppio" Or Me.ComboBox2.Text = "Triplo" Then
                    If Me.ComboBox3.Text = "Metallico" Then
                        Me.TextBox8.Text = 0.08
                    ElseIf Me.ComboBox3.Text = "Plastico" Then
                        Me.TextBox8.Text = 0.06
                    End If
                ElseIf Me.ComboBox2.Text = "Doppio con rivestimento selettivo pirolitico" Or Me.ComboBox2.Text = "Doppio con rivestimento selettivo catodico" Or Me.ComboBox2.Text = "Triplo con rivestimento selettivo pirolitico" Or Me.ComboBox2.Text = "Triplo con rivestimento selettivo catodico" Then
                    If Me.ComboBox3.Text = "Metallico" Then
                        Me.TextBox8.Text = 0.11
                    ElseIf Me.ComboBox3.Text = "Plastico" Then
                        Me.TextBox8.Text = 0.08
                    End If
                End If

            ElseIf Me.ComboBox1.Text = "Alluminio-Legno" Or Me.ComboBox1.Text = "Alluminio" Or Me.ComboBox1.Text = "Metallo" Then
                If Me.ComboBox2.Text = "Doppio" Or Me.ComboBox2.Text = "Triplo" Then
                    If Me.ComboBox3.Text = "Metallico" Then
                        Me.TextBox8.Text = 0.02
                    ElseIf Me.ComboBox3.Text = "Plastico" Then
                        Me.TextBox8.Text = 0.01
                    End If
                ElseIf Me.ComboBox2.Text = "Doppio con rivestimento selettivo pirolitico" Or Me.ComboBox2.Text = "Doppio con rivestimento selettivo catodico" Or Me.ComboBox2.Text = "Triplo con rivestimento selettivo pirolitico" Or Me.ComboBox2.Text = "Triplo con rivestimento selettivo catodico" Then
                    If Me.ComboBox3.Text = "Metallico" Then
                        Me.TextBox8.Text = 0.05
                    ElseIf Me.ComboBox3.Text = "Plastico" Then
                        Me.TextBox8.Text = 0.04
                    End If
                End If
            End If

            If Me.ComboBox3.Enabled = True Then
                ' With 2, 1.1, 1.5, 4 and 0.06 in TextBox2, 10, 3, 9 and 8: (1.74×1.1 + 0.26×1.5 +
                ' 4×0.06)/2 = 2.544/2 = 1.272, and the ×100, CInt, /100 step shows 1.27.
                Me.TextBox13.Text = CInt(((CDbl(Me.TextBox12.Text) * CDbl(Me.TextBox10.Text)) + (CDbl(Me.TextBox4.Text) * CDbl(Me.TextBox3.Text)) + (CDbl(Me.TextBox9.Text) * CDbl(Me.TextBox8.Text))) / CDbl(Me.TextBox2.Text) * 100) / 100
            Else
                ' Without the linear term the same inputs give (1.914 + 0.39)/2 = 1.152, shown as
                ' 1.15.
                Me.TextBox13.Text = CInt(((CDbl(Me.TextBox12.Text) * CDbl(Me.TextBox10.Text)) + (CDbl(Me.TextBox4.Text) * CDbl(Me.TextBox3.Text))) / CDbl(Me.TextBox2.Text) * 100) / 100
            End If

        Catch
            ' Any failure in the steps above, such as text that cannot convert to a number, ends
            ' here; outputs already written before the failure stay as they are.
            MsgBox("Impossibile calcolare la trasmittanza termica!", vbCritical + vbOKOnly, "PRIVETRO")
        End Try
    End Sub

    Private Sub TextBox13_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        ' The text is handed over through t so ReplacePointtoComma can rewrite it before it
        ' returns to the box.
        t = Me.TextBox13.Text
        ReplacePointtoComma()
        Me.TextBox13.Text = t
        ' Empty or not a number counts as 0, which Salva refuses; the result is kept within 0 to 10.
        If Not IsNumeric(Me.TextBox13.Text) Then Me.TextBox13.Text = 0
        If CDbl(Me.TextBox13.Text) < 0 Then Me.TextBox13.Text = 0
        If CDbl(Me.TextBox13.Text) > 10 Then Me.TextBox13.Text = 10
    End Sub

    Private Sub TextBox14_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.LostFocus
        t = Me.TextBox14.Text
        ReplacePointtoComma()
        Me.TextBox14.Text = t
        ' Only blank is replaced; unlike TextBox13 there is no numeric or range check here.
        If Me.TextBox14.Text = "" Then Me.TextBox14.Text = 0
    End Sub

End Class
