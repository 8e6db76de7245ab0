' Takes the data for one group of identical windows from this form, checks it, and turns it into
' derived values: frame and glass areas, shading angles and factors, heat transfer for the window
' and its roller-shutter box, and twelve monthly solar gains. When ComboBox6 is on its first
' entry, the result is written as a new row in the main form's grid. When ComboBox6 is on any
' later entry, the existing element is edited instead. In both cases the building-wide totals are
' rebuilt from every grid row, and the element object in the selected building's collection is
' filled from the same values. Everything runs inside one handler, and a single Catch turns any
' conversion or lookup failure into one error message.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices.Marshal
Imports Privetro.Privetro
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    Public aform1 As Form1

    ''' <summary>
    ''' Handles the save button. The order matters. Validation runs first, then the derived text
    ''' boxes are written, then shading and gains are computed, then the grid rows are summed. Only
    ''' after that is the element object filled, and the list views are refreshed last. Later steps
    ''' read text boxes that earlier steps have just overwritten.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Apostrophes in the description are swapped for backticks before the empty check. The
            ' altered text therefore stays in the box even when validation then stops the save.
            TextBox15.Text = Replace(TextBox15.Text, "'", "`")

            ' The first failing check shows the message and leaves. Comparing a text box with 0
            ' makes the text be read as a number, so text that cannot be read as a number throws
            ' and ends in the Catch below instead of in this message.
            If TextBox2.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            ElseIf TextBox2.Text = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            ElseIf TextBox3.Text = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            ElseIf TextBox10.Text = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub

            ElseIf TextBox15.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub

            ElseIf TextBox13.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub

            ElseIf TextBox13.Text = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub

            ElseIf ComboBox4.SelectedIndex = -1 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub

            End If
            ' An empty perimeter becomes 0 so the numeric comparison below and the conversion for
            ' grid column 12 have a number to work with. A nonzero perimeter and a spacer choice
            ' are demanded only while ComboBox3 is enabled.
            If TextBox9.Text = "" Then TextBox9.Text = 0

            If ComboBox3.Enabled = True Then
                If TextBox9.Text = 0 Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                ElseIf ComboBox3.SelectedIndex = -1 Then
                    MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
            End If

            ' The values that are converted only when the element is stored are tried here first,
            ' so a bad entry reaches the Catch before the grid and the totals are touched.
            Dim prova As New Involucro_trasparente
            prova.PSIg = CType(TextBox8.Text, Double)
            prova.Dist_orizz = TextBox5.Text
            prova.Prof_orizz = TextBox1.Text
            prova.Dist_vert = TextBox7.Text
            prova.Prof_vert = TextBox6.Text

            Dim Ht_assonetto As Single

            Dim Ht_componente As Single

            Ht_componente = NumericUpDown1.Value * TextBox2.Text

            Ht_assonetto = NumericUpDown1.Value * TextBox9.Text


            'calcolo della superficie del vetro e del telaio
            TextBox4.Text = CInt(TextBox2.Text * 0.13 * 100) / 100

            ' The total area in TextBox2 is split 13% frame (TextBox4) and 87% glass (TextBox12),
            ' each rounded to two decimals through CInt(x*100)/100. For example, TextBox2 = 2
            ' gives 0.26 and 1.74. Both boxes are read back later as inputs for the gains, the
            ' grid and the element, so this split must happen first.
            TextBox12.Text = CInt(TextBox2.Text * 0.87 * 100) / 100

            Dim dist_w, prof_w, theta_w As Double
            Dim dist_d, prof_d, theta_d As Double
            Dim Fo, Ff, fattore_ombra_laterale, fattore_ombra_frontale As Double
            'calcolo dei parametri geometrici
            If TextBox5.Text = "" Or TextBox5.Text = "0" Or TextBox1.Text = "0" Or TextBox1.Text = "" Then
                prof_w = 0
                dist_w = 1
            Else
                prof_w = TextBox1.Text
                dist_w = TextBox5.Text
            End If
            ' Front overhang angle is the arctangent of depth over distance. When either value is
            ' empty or zero, depth 0 over distance 1 gives an angle of 0 and avoids dividing by
            ' zero.
            theta_w = Math.Atan(prof_w / dist_w)

            ' Converts radians to degrees so the thresholds at 30, 45 and 60 below can be
            ' compared. For example, depth 1 and distance 2 give atan(0.5) ≈ 0.4636 rad ≈ 26.57°.
            fattore_ombra_frontale = theta_w / (Math.PI / 180)


            If TextBox7.Text = "" Or TextBox7.Text = "0" Then
                dist_d = 1
            Else
                dist_d = TextBox7.Text
            End If
            ' Side fin geometry uses the same rule as the front. Both distance and depth must be
            ' present and nonzero, or else the angle is forced to 0.
            If TextBox7.Text = "" Or TextBox7.Text = "0" Or TextBox6.Text = "0" Or TextBox6.Text = "" Then
                prof_d = 0
                dist_d = 1
            Else
                prof_d = TextBox6.Text
                dist_d = TextBox7.Text
            End If

            theta_d = Math.Atan(prof_d / dist_d)
            ' Side angle in degrees. For example, depth 2 and distance 1 give atan(2) ≈ 63.43°.
            fattore_ombra_laterale = theta_d / (Math.PI / 180)


            Dim Irr_Gen, Irr_Feb, Irr_Mar, Irr_Apr, Irr_Mag, Irr_Giu, Irr_Lug, Irr_Ago, Irr_Set, Irr_Ott, Irr_Nov, Irr_Dic As Double

            ' Selects the twelve monthly irradiance values for the chosen exposure from dp.
            ' Mirrored exposures read the same fields: Nord/Est and Nord/Ovest, Est and Ovest,
            ' Sud/Est and Sud/Ovest. Text matching none of these strings leaves every month at 0,
            ' so every gain below becomes 0.
            If ComboBox4.Text = "Orizzontale" Then
                Irr_Gen = dp.IrrO_Gen
                Irr_Feb = dp.IrrO_Feb
                Irr_Mar = dp.IrrO_Mar
                Irr_Apr = dp.IrrO_Apr
                Irr_Mag = dp.IrrO_Mag
                Irr_Giu = dp.IrrO_Giu
                Irr_Lug = dp.IrrO_Lug
                Irr_Ago = dp.IrrO_Ago
                Irr_Set = dp.IrrO_Set
                Irr_Ott = dp.IrrO_Ott
                Irr_Nov = dp.IrrO_Nov
                Irr_Dic = dp.IrrO_Dic

            ElseIf ComboBox4.Text = "Nord" Then
                Irr_Gen = dp.IrrV_N_Gen
                Irr_Feb = dp.IrrV_N_Feb
                Irr_Mar = dp.IrrV_N_Mar
                Irr_Apr = dp.IrrV_N_Apr
                Irr_Mag = dp.IrrV_N_Mag
                Irr_Giu = dp.IrrV_N_Giu
                Irr_Lug = dp.IrrV_N_Lug
                Irr_Ago = dp.IrrV_N_Ago
                Irr_Set = dp.IrrV_N_Set
                Irr_Ott = dp.IrrV_N_Ott
                Irr_Nov = dp.IrrV_N_Nov
                Irr_Dic = dp.IrrV_N_Dic

            ElseIf ComboBox4.Text = "Nord/Est" Then
                Irr_Gen = dp.IrrV_NO_NE_Gen
                Irr_Feb = dp.IrrV_NO_NE_Feb
                Irr_Mar = dp.IrrV_NO_NE_Mar
                Irr_Apr = dp.IrrV_NO_NE_Apr
                Irr_Mag = dp.IrrV_NO_NE_Mag
                Irr_Giu = dp.IrrV_NO_NE_Giu
                Irr_Lug = dp.IrrV_NO_NE_Lug
                Irr_Ago = dp.IrrV_NO_NE_Ago
                Irr_Set = dp.IrrV_NO_NE_Set
                Irr_Ott = dp.IrrV_NO_NE_Ott
                Irr_Nov = dp.IrrV_NO_NE_Nov
                Irr_Dic = dp.IrrV_NO_NE_Dic

            ElseIf ComboBox4.Text = "Est" Then
                Irr_Gen = dp.IrrV_O_E_Gen
                Irr_Feb = dp.IrrV_O_E_Feb
                Irr_Mar = dp.IrrV_O_E_Mar
                Irr_Apr = dp.IrrV_O_E_Apr
                Irr_Mag = dp.IrrV_O_E_Mag
                Irr_Giu = dp.IrrV_O_E_Giu
                Irr_Lug = dp.IrrV_O_E_Lug
                Irr_Ago = dp.IrrV_O_E_Ago
                Irr_Set = dp.IrrV_O_E_Set
                Irr_Ott = dp.IrrV_O_E_Ott
                Irr_Nov = dp.IrrV_O_E_Nov
                Irr_Dic = dp.IrrV_O_E_Dic

            ElseIf ComboBox4.Text = "Sud/Est" Then
                Irr_Gen = dp.IrrV_SO_SE_Gen
                Irr_Feb = dp.IrrV_SO_SE_Feb
                Irr_Mar = dp.IrrV_SO_SE_Mar
                Irr_Apr = dp.IrrV_SO_SE_Apr
                Irr_Mag = dp.IrrV_SO_SE_Mag
                Irr_Giu = dp.IrrV_SO_SE_Giu
                Irr_Lug = dp.IrrV_SO_SE_Lug
                Irr_Ago = dp.IrrV_SO_SE_Ago
                Irr_Set = dp.IrrV_SO_SE_Set
                Irr_Ott = dp.IrrV_SO_SE_Ott
                Irr_Nov = dp.IrrV_SO_SE_Nov
                Irr_Dic = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox4.Text = "Sud" Then
                Irr_Gen = dp.IrrV_S_Gen
                Irr_Feb = dp.IrrV_S_Feb
                Irr_Mar = dp.IrrV_S_Mar
                Irr_Apr = dp.IrrV_S_Apr
                Irr_Mag = dp.IrrV_S_Mag
                Irr_Giu = dp.IrrV_S_Giu
                Irr_Lug = dp.IrrV_S_Lug
                Irr_Ago = dp.IrrV_S_Ago
                Irr_Set = dp.IrrV_S_Set
                Irr_Ott = dp.IrrV_S_Ott
                Irr_Nov = dp.IrrV_S_Nov
                Irr_Dic = dp.IrrV_S_Dic

            ElseIf ComboBox4.Text = "Sud/Ovest" Then
                Irr_Gen = dp.IrrV_SO_SE_Gen
                Irr_Feb = dp.IrrV_SO_SE_Feb
                Irr_Mar = dp.IrrV_SO_SE_Mar
                Irr_Apr = dp.IrrV_SO_SE_Apr
                Irr_Mag = dp.IrrV_SO_SE_Mag
                Irr_Giu = dp.IrrV_SO_SE_Giu
                Irr_Lug = dp.IrrV_SO_SE_Lug
                Irr_Ago = dp.IrrV_SO_SE_Ago
                Irr_Set = dp.IrrV_SO_SE_Set
                Irr_Ott = dp.IrrV_SO_SE_Ott
                Irr_Nov = dp.IrrV_SO_SE_Nov
                Irr_Dic = dp.IrrV_SO_SE_Dic

            ElseIf ComboBox4.Text = "Ovest" Then
                Irr_Gen = dp.IrrV_O_E_Gen
                Irr_Feb = dp.IrrV_O_E_Feb
                Irr_Mar = dp.IrrV_O_E_Mar
                Irr_Apr = dp.IrrV_O_E_Apr
                Irr_Mag = dp.IrrV_O_E_Mag
                Irr_Giu = dp.IrrV_O_E_Giu
                Irr_Lug = dp.IrrV_O_E_Lug
                Irr_Ago = dp.IrrV_O_E_Ago
                Irr_Set = dp.IrrV_O_E_Set
                Irr_Ott = dp.IrrV_O_E_Ott
                Irr_Nov = dp.IrrV_O_E_Nov
                Irr_Dic = dp.IrrV_O_E_Dic


            ElseIf ComboBox4.Text = "Nord/Ovest" Then
                Irr_Gen = dp.IrrV_NO_NE_Gen
                Irr_Feb = dp.IrrV_NO_NE_Feb
                Irr_Mar = dp.IrrV_NO_NE_Mar
                Irr_Apr = dp.IrrV_NO_NE_Apr
                Irr_Mag = dp.IrrV_NO_NE_Mag
                Irr_Giu = dp.IrrV_NO_NE_Giu
                Irr_Lug = dp.IrrV_NO_NE_Lug
                Irr_Ago = dp.IrrV_NO_NE_Ago
                Irr_Set = dp.IrrV_NO_NE_Set
                Irr_Ott = dp.IrrV_NO_NE_Ott
                Irr_Nov = dp.IrrV_NO_NE_Nov
                Irr_Dic = dp.IrrV_NO_NE_Dic
            End If


            ' Gets the context record for the current id_contesti. Each non-horizontal exposure
            ' reads its own field of this record as the external obstruction factor F_sc, so a
            ' failed lookup surfaces in the Catch.
            Dim contesto_s As Contesto
            contesto_s = cntst.Trova(id_contesti)

            Dim F_sc, F_h1, F_h2 As Double

            'F_sc = schermatura vetro esterno (c.s. ombreggiatura esterna)
            'F_h1 = schermatura verso cielo visibile

            'calcolo della schermatura esterna
            If ComboBox4.Text = "Orizzontale" Then
                ' A horizontal element is given no obstruction and no overhang or fin reduction;
                ' all three factors are 1.
                F_sc = 1
                F_h1 = 1
                F_h2 = 1

            ElseIf ComboBox4.Text = "Nord" Then
                ' Each exposure maps the front angle to F_h1 by bands: under 30° gives 1, under
                ' 45° the first reduction, under 60° the second, above 60° the strongest. For
                ' Nord, an angle of 50° gives 0.8. Nord keeps F_h2 at 1 whatever the side angle.
                F_sc = contesto_s.N
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.91
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.8
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.66
                End If
                F_h2 = 1

            ElseIf ComboBox4.Text = "Nord/Est" Then
                F_sc = contesto_s.NE
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.9
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.78
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.62
                End If
                ' The side angle is banded the same way into F_h2. For Nord/Est, 63.43° gives
                ' 0.875 and 40° gives 0.96.
                If fattore_ombra_laterale < 30 Then
                    F_h2 = 1
                ElseIf fattore_ombra_laterale < 45 Then
                    F_h2 = 0.96
                ElseIf fattore_ombra_laterale < 60 Then
                    F_h2 = 0.92
                ElseIf fattore_ombra_laterale > 60 Then
                    F_h2 = 0.875
                End If

            ElseIf ComboBox4.Text = "Est" Then
                F_sc = contesto_s.E
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.89
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.76
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.58
                End If
                If fattore_ombra_laterale < 30 Then
                    F_h2 = 1
                ElseIf fattore_ombra_laterale < 45 Then
                    F_h2 = 0.92
                ElseIf fattore_ombra_laterale < 60 Then
                    F_h2 = 0.84
                ElseIf fattore_ombra_laterale > 60 Then
                    F_h2 = 0.75
                End If

            ElseIf ComboBox4.Text = "Sud/Est" Then
                F_sc = contesto_s.SE
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.895
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.75
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.54
                End If
                If fattore_ombra_laterale < 30 Then
                    F_h2 = 1
                ElseIf fattore_ombra_laterale < 45 Then
                    F_h2 = 0.93
                ElseIf fattore_ombra_laterale < 60 Then
                    F_h2 = 0.84
                ElseIf fattore_ombra_laterale > 60 Then
                    F_h2 = 0.735
                End If

            ElseIf ComboBox4.Text = "Sud" Then
                ' Sud has the steepest front reduction of these tables. For example, an overhang
                ' angle of 63.43° gives F_h1 = 0.5, against 0.66 for Nord at the same angle.
                F_sc = contesto_s.S
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.9
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.74
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.5
                End If
                If fattore_ombra_laterale < 30 Then
                    F_h2 = 1
                ElseIf fattore_ombra_laterale < 45 Then
                    F_h2 = 0.94
                ElseIf fattore_ombra_laterale < 60 Then
                    F_h2 = 0.84
                ElseIf fattore_ombra_laterale > 60 Then
                    F_h2 = 0.72
                End If

            ElseIf ComboBox4.Text = "Sud/Ovest" Then
                ' Sud/Ovest uses the same band values as Sud/Est but reads its own obstruction
                ' field SO.
                F_sc = contesto_s.SO
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.895
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.75
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.54
                End If
                If fattore_ombra_laterale < 30 Then
                    F_h2 = 1
                ElseIf fattore_ombra_laterale < 45 Then
                    F_h2 = 0.93
                ElseIf fattore_ombra_laterale < 60 Then
                    F_h2 = 0.84
                ElseIf fattore_ombra_laterale > 60 Then
                    F_h2 = 0.735
                End If

            ElseIf ComboBox4.Text = "Ovest" Then
                ' Ovest repeats the Est bands, with obstruction from field O.
                F_sc = contesto_s.O
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.89
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.76
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.58
                End If
                If fattore_ombra_laterale < 30 Then
                    F_h2 = 1
                ElseIf fattore_ombra_laterale < 45 Then
                    F_h2 = 0.92
                ElseIf fattore_ombra_laterale < 60 Then
                    F_h2 = 0.84
                ElseIf fattore_ombra_laterale > 60 Then
                    F_h2 = 0.75
                End If

            ElseIf ComboBox4.Text = "Nord/Ovest" Then
                ' Nord/Ovest repeats the Nord/Est bands, with obstruction from field NO.
                F_sc = contesto_s.NO
                If fattore_ombra_frontale < 30 Then
                    F_h1 = 1
                ElseIf fattore_ombra_frontale < 45 Then
                    F_h1 = 0.9
                ElseIf fattore_ombra_frontale < 60 Then
                    F_h1 = 0.78
                ElseIf fattore_ombra_frontale > 60 Then
                    F_h1 = 0.62
                End If
                If fattore_ombra_laterale < 30 Then
                    F_h2 = 1
                ElseIf fattore_ombra_laterale < 45 Then
                    F_h2 = 0.96
                ElseIf fattore_ombra_laterale < 60 Then
                    F_h2 = 0.92
                ElseIf fattore_ombra_laterale > 60 Then
                    F_h2 = 0.875
                End If

            End If
            '---------------------------------------------------------------------------------------------------


            HtcomponenteT = TextBox2.Text * TextBox13.Text * NumericUpDown1.Value

            ' HtcomponenteT, set just above, is total area × Uw × number of windows. Ucass is 1
            ' for an insulated box and 6 for a non-insulated one. Any other text leaves it at 0,
            ' so the box then adds no heat transfer.
            Dim Ucass As Integer

            If ComboBox7.Text = "Isolato" Then
                Ucass = 1
            ElseIf ComboBox7.Text = "Non Isolato" Then
                Ucass = 6
            End If

            ' Box heat transfer is box area × Ucass × count. For example, 2 m² of non-insulated
            ' box on 3 windows gives 2 × 6 × 3 = 36.
            Htcassonetto = TextBox11.Text * Ucass * NumericUpDown1.Value

            ' Monthly gain: the irradiance is multiplied by 1,000,000 and divided by the 86,400
            ' seconds of a day. That result is then multiplied by glass area, count, g value
            ' (TextBox14), the three shading factors and a fixed 0.85. For example, Irr = 8.64,
            ' glass 1.74, one window, g = 0.6 and all factors 1 give 100 × 1.74 × 0.6 × 0.85 =
            ' 88.74.
            Ps1T = Irr_Gen * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps2T = Irr_Feb * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps3T = Irr_Mar * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps4T = Irr_Apr * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps5T = Irr_Mag * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps6T = Irr_Giu * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps7T = Irr_Lug * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps8T = Irr_Ago * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps9T = Irr_Set * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps10T = Irr_Ott * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps11T = Irr_Nov * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps12T = Irr_Dic * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85

            ' The second monthly set uses exactly the same expression, so for the element being
            ' saved it equals the first set. It is still stored in its own grid columns and
            ' element fields.
            Ps1TE = Irr_Gen * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps2TE = Irr_Feb * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps3TE = Irr_Mar * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps4TE = Irr_Apr * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps5TE = Irr_Mag * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps6TE = Irr_Giu * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps7TE = Irr_Lug * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps8TE = Irr_Ago * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps9TE = Irr_Set * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps10TE = Irr_Ott * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps11TE = Irr_Nov * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85
            Ps12TE = Irr_Dic * 1000000 / (24 * 3600) * TextBox12.Text * NumericUpDown1.Value * TextBox14.Text * F_h2 * F_h1 * F_sc * 0.85


            Dim superficie_vetro_totale As Double
            ' The building totals are cleared and rebuilt from scratch on each save. The loop
            ' below adds every filled grid row, so the totals always describe the whole grid
            ' rather than adding onto the previous result.
            Ps1totT = 0
            Ps2totT = 0
            Ps3totT = 0
            Ps4totT = 0
            Ps5totT = 0
            Ps6totT = 0
            Ps7totT = 0
            Ps8totT = 0
            Ps9totT = 0
            Ps10totT = 0
            Ps11totT = 0
            Ps12totT = 0

            superficie_serramenti_totale = 0

            Ps1totTE = 0
            Ps2totTE = 0
            Ps3totTE = 0
            Ps4totTE = 0
            Ps5totTE = 0
            Ps6totTE = 0
            Ps7totTE = 0
            Ps8totTE = 0
            Ps9totTE = 0
            Ps10totTE = 0
            Ps11totTE = 0
            Ps12totTE = 0




            ' The total window-plus-box heat transfer and the window-only heat transfer are
            ' cleared here for the same rebuild.
            HtT = 0
            Ht_serr = 0


            Dim i, j As Integer
            Dim superficie_singolo_serramento As Double

            ' Scans down the grid until the first row whose column 0 is empty. In create mode j
            ' ends one row past the last filled row, which is the slot for the new element. In
            ' edit mode j ends on the last filled row. If row 1 is already empty, j keeps its
            ' starting value of 0.
            For i = 1 To mainform.AxMSFlexGrid1.Rows
                If mainform.AxMSFlexGrid1.TextMatrix(i, 0) <> "" Then
                    If ComboBox6.SelectedIndex = 0 Then
                        j = i + 1
                    Else
                        j = i
                    End If
                Else
                    Exit For
                End If
            Next

            ' Walks rows 1 to j. Filled rows only add their stored values to the totals. An empty
            ' row is reached only in create mode, where it receives the new element and the loop
            ' stops.
            For i = 1 To j
                If mainform.AxMSFlexGrid1.TextMatrix(i, 0) = "" Then

                    If ComboBox6.SelectedIndex = 0 Then

                        superficie_singolo_serramento = 0
                        ' Grid column layout for this row: 0 row number, 1 description, 2–3 frame
                        ' and glazing names, 4 g, 5–7 F_sc, F_h2, F_h1, 8 the fixed 0.87, 9
                        ' exposure, 10–12 frame area, glass area and perimeter times count, 13–15
                        ' Uf, Ug, PSIg, 16 Ucass, 17 Uw. Column 18 holds the box Ht and 19 the
                        ' window Ht. Columns 20–31 and 32–43 hold the two monthly gain sets, and
                        ' 44 the box area times count. The summing branch reads columns 10, 11 and
                        ' 18–43 back by position.
                        mainform.AxMSFlexGrid1.TextMatrix(i, 0) = i
                        mainform.AxMSFlexGrid1.TextMatrix(i, 1) = TextBox15.Text
                        mainform.AxMSFlexGrid1.TextMatrix(i, 2) = ComboBox1.Text
                        mainform.AxMSFlexGrid1.TextMatrix(i, 3) = ComboBox2.Text
                        mainform.AxMSFlexGrid1.TextMatrix(i, 4) = CType(TextBox14.Text, Double)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 5) = CInt(F_sc * 100) / 100
                        mainform.AxMSFlexGrid1.TextMatrix(i, 6) = CInt(F_h2 * 100) / 100
                        mainform.AxMSFlexGrid1.TextMatrix(i, 7) = CInt(F_h1 * 100) / 100
                        mainform.AxMSFlexGrid1.TextMatrix(i, 8) = 0.87
                        mainform.AxMSFlexGrid1.TextMatrix(i, 9) = ComboBox4.Text
                        mainform.AxMSFlexGrid1.TextMatrix(i, 10) = CType(TextBox4.Text, Double) * NumericUpDown1.Value
                        mainform.AxMSFlexGrid1.TextMatrix(i, 11) = CType(TextBox12.Text, Double) * NumericUpDown1.Value
                        mainform.AxMSFlexGrid1.TextMatrix(i, 12) = CType(TextBox9.Text, Double) * NumericUpDown1.Value
                        mainform.AxMSFlexGrid1.TextMatrix(i, 13) = CType(TextBox3.Text, Double)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 14) = CType(TextBox10.Text, Double)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 15) = CInt(CType(TextBox8.Text, Double) * 100) / 100

                        mainform.AxMSFlexGrid1.TextMatrix(i, 16) = Ucass
                        mainform.AxMSFlexGrid1.TextMatrix(i, 17) = CInt(CType(TextBox13.Text, Double) * 100) / 100


                        mainform.AxMSFlexGrid1.TextMatrix(i, 18) = CInt(Htcassonetto * 100) / 100
                        mainform.AxMSFlexGrid1.TextMatrix(i, 19) = CInt(HtcomponenteT * 100) / 100
                        ' Gains are stored in the grid rounded to whole numbers by CInt. Later
                        ' saves sum these rounded values, not the exact ones.
                        mainform.AxMSFlexGrid1.TextMatrix(i, 20) = CInt(Ps1T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 21) = CInt(Ps2T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 22) = CInt(Ps3T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 23) = CInt(Ps4T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 24) = CInt(Ps5T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 25) = CInt(Ps6T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 26) = CInt(Ps7T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 27) = CInt(Ps8T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 28) = CInt(Ps9T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 29) = CInt(Ps10T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 30) = CInt(Ps11T)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 31) = CInt(Ps12T)

                        mainform.AxMSFlexGrid1.TextMatrix(i, 32) = CInt(Ps1TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 33) = CInt(Ps2TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 34) = CInt(Ps3TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 35) = CInt(Ps4TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 36) = CInt(Ps5TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 37) = CInt(Ps6TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 38) = CInt(Ps7TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 39) = CInt(Ps8TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 40) = CInt(Ps9TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 41) = CInt(Ps10TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 42) = CInt(Ps11TE)
                        mainform.AxMSFlexGrid1.TextMatrix(i, 43) = CInt(Ps12TE)

                        mainform.AxMSFlexGrid1.TextMatrix(i, 44) = CType(TextBox11.Text, Double) * NumericUpDown1.Value


                        ' The new element's heat transfer goes into both totals, but the box part
                        ' goes only into HtT. This matches the existing rows, which add columns 18
                        ' and 19 to HtT and only column 19 to Ht_serr.
                        HtT = HtT + HtcomponenteT + Htcassonetto
                        Ht_serr = Ht_serr + HtcomponenteT
                        ' Element area is (frame + glass) × count, rounded to two decimals. For
                        ' example, (0.26 + 1.74) × 3 = 6.
                        superficie_singolo_serramento = CType((CType(TextBox4.Text, Double) + CType(TextBox12.Text, Double)) * NumericUpDown1.Value * 100, Integer) / 100
                        superficie_serramenti_totale = superficie_serramenti_totale + superficie_singolo_serramento

                        ' The new element adds its unrounded monthly gains. Rows saved earlier
                        ' contribute their rounded integers from the grid.
                        Ps1totT = Ps1totT + Ps1T
                        Ps2totT = Ps2totT + Ps2T
                        Ps3totT = Ps3totT + Ps3T
                        Ps4totT = Ps4totT + Ps4T
                        Ps5totT = Ps5totT + Ps5T
                        Ps6totT = Ps6totT + Ps6T
                        Ps7totT = Ps7totT + Ps7T
                        Ps8totT = Ps8totT + Ps8T
                        Ps9totT = Ps9totT + Ps9T
                        Ps10totT = Ps10totT + Ps10T
                        Ps11totT = Ps11totT + Ps11T
                        Ps12totT = Ps12totT + Ps12T

                        Ps1totTE = Ps1totTE + Ps1TE
                        Ps2totTE = Ps2totTE + Ps2TE
                        Ps3totTE = Ps3totTE + Ps3TE
                        Ps4totTE = Ps4totTE + Ps4TE
                        Ps5totTE = Ps5totTE + Ps5TE
                        Ps6totTE = Ps6totTE + Ps6TE
                        Ps7totTE = Ps7totTE + Ps7TE
                        Ps8totTE = Ps8totTE + Ps8TE
                        Ps9totTE = Ps9totTE + Ps9TE
                        Ps10totTE = Ps10totTE + Ps10TE
                        Ps11totTE = Ps11totTE + Ps11TE
                        Ps12totTE = Ps12totTE + Ps12TE

                        ' Stops after the first empty row, so exactly one row is written per save.
                        Exit For

                    End If
                Else

                    ' Existing rows add back what was stored when they were saved: box plus window
                    ' Ht into HtT, and window Ht alone into Ht_serr. The Catch takes any cell that
                    ' does not convert to a number.
                    HtT = HtT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 18), Double) + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 19), Double)
                    Ht_serr = Ht_serr + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 19), Double)
                    ' The running area is rounded to two decimals after each row is added, not
                    ' only at the end.
                    superficie_serramenti_totale = CInt((superficie_serramenti_totale + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 10), Double) + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 11), Double)) * 100) / 100
                    Ps1totT = Ps1totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 20), Double)
                    Ps2totT = Ps2totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 21), Double)
                    Ps3totT = Ps3totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 22), Double)
                    Ps4totT = Ps4totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 23), Double)
                    Ps5totT = Ps5totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 24), Double)
                    Ps6totT = Ps6totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 25), Double)
                    Ps7totT = Ps7totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 26), Double)
                    Ps8totT = Ps8totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 27), Double)
                    Ps9totT = Ps9totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 28), Double)
                    Ps10totT = Ps10totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 29), Double)
                    Ps11totT = Ps11totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 30), Double)
                    Ps12totT = Ps12totT + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 31), Double)

                    Ps1totTE = Ps1totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 32), Double)
                    Ps2totTE = Ps2totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 33), Double)
                    Ps3totTE = Ps3totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 34), Double)
                    Ps4totTE = Ps4totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 35), Double)
                    Ps5totTE = Ps5totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 36), Double)
                    Ps6totTE = Ps6totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 37), Double)
                    Ps7totTE = Ps7totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 38), Double)
                    Ps8totTE = Ps8totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 39), Double)
                    Ps9totTE = Ps9totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 40), Double)
                    Ps10totTE = Ps10totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 41), Double)
                    Ps11totTE = Ps11totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 42), Double)
                    Ps12totTE = Ps12totTE + CType(mainform.AxMSFlexGrid1.TextMatrix(i, 43), Double)

                End If

            Next


            Dim ita As Involucro_trasparente
            '-----------------------------------------------------------------------------------------------
            '.................................AGGIUNGI COMPONENTE..........................................
            '-----------------------------------------------------------------------------------------------


            If ComboBox6.SelectedIndex > 0 Then
                ' In edit mode the key for the element is the entry at the same index in
                ' ComboBox12. ComboBox6 and ComboBox12 must therefore list the same elements in
                ' the same order.
                ita = edificio_selezionato.Involucri_trasparenti.Trova(ComboBox12.Items(ComboBox6.SelectedIndex))
            Else
                ita = New Involucro_trasparente
            End If
            ita.Descrizione = TextBox15.Text
            ' Frame and glazing ids are the combo position plus 1, so these ids follow the order
            ' of the items in each combo box.
            ita.Telaio.Id = ComboBox1.SelectedIndex + 1
            ita.Telaio.Descrizione = ComboBox1.Text
            ita.Uf = CType(TextBox3.Text, Double)
            ita.FattoreSolare.Id = ComboBox2.SelectedIndex + 1
            ita.FattoreSolare.Tipo_vetratura = ComboBox2.Text
            ita.Ug = CType(TextBox10.Text, Double)
            ita.g = CType(TextBox14.Text, Double)
            ita.Superficie_totale = CType(TextBox2.Text, Double)
            ita.Superficie_vetro = CType(TextBox12.Text, Double)
            ita.Superficie_telaio = CType(TextBox4.Text, Double)
            ita.Perimetro_vetro = CType(TextBox9.Text, Double)
            ita.n_serramenti = NumericUpDown1.Value
            ita.Esposizione = ComboBox4.Text
            ita.PSIg = CType(TextBox8.Text, Double)
            ita.U_cassonetto = Ucass
            ita.SuperficieCassonetti = CType(TextBox11.Text, Double)
            ita.FattoreSolare.Valore = CType(TextBox14.Text, Double)
            ' The fixed 0.87 here is the same value written to grid column 8.
            ita.Fattore_riduzione = 0.87
            ' The obstruction factor goes to Ostruzioni, the front overhang factor F_h1 to Fo, and
            ' the side fin factor F_h2 to Ff.
            ita.Ostruzioni = F_sc
            ita.Fo = F_h1
            ita.Ff = F_h2
            ' The overhang and fin inputs are assigned as raw text. These are the same assignments
            ' tried earlier on prova, so a value that fails here has already stopped the save.
            ita.Dist_orizz = TextBox5.Text
            ita.Prof_orizz = TextBox1.Text
            ita.Dist_vert = TextBox7.Text
            ita.Prof_vert = TextBox6.Text
            ita.Distanziatore = ComboBox3.Text
            ' Uw and the two heat transfer values are stored rounded to two decimals, the same as
            ' grid columns 17–19.
            ita.Uw = CInt(CType(TextBox13.Text, Double) * 100) / 100
            ita.Ht_cassonetto = CInt(Htcassonetto * 100) / 100
            ita.Ht_serramento = CInt(HtcomponenteT * 100) / 100

            ' Unlike the grid, the element keeps the unrounded monthly gains.
            ita.Psolare_Tr_gen_I = Ps1T
            ita.Psolare_Tr_feb_I = Ps2T
            ita.Psolare_Tr_mar_I = Ps3T
            ita.Psolare_Tr_apr_I = Ps4T
            ita.Psolare_Tr_mag_I = Ps5T
            ita.Psolare_Tr_giu_I = Ps6T
            ita.Psolare_Tr_lug_I = Ps7T
            ita.Psolare_Tr_ago_I = Ps8T
            ita.Psolare_Tr_set_I = Ps9T
            ita.Psolare_Tr_ott_I = Ps10T
            ita.Psolare_Tr_nov_I = Ps11T
            ita.Psolare_Tr_dic_I = Ps12T

            ita.Psolare_Tr_gen_E = Ps1TE
            ita.Psolare_Tr_feb_E = Ps2TE
            ita.Psolare_Tr_mar_E = Ps3TE
            ita.Psolare_Tr_apr_E = Ps4TE
            ita.Psolare_Tr_mag_E = Ps5TE
            ita.Psolare_Tr_giu_E = Ps6TE
            ita.Psolare_Tr_lug_E = Ps7TE
            ita.Psolare_Tr_ago_E = Ps8TE
            ita.Psolare_Tr_set_E = Ps9TE
            ita.Psolare_Tr_ott_E = Ps10TE
            ita.Psolare_Tr_nov_E = Ps11TE
            ita.Psolare_Tr_dic_E = Ps12TE

            ' Only a new element is added to the building's collection. In edit mode the object
            ' returned by Trova is filled and not added again.
            If ComboBox6.SelectedIndex = 0 Then edificio_selezionato.Involucri_trasparenti.Aggiungi(ita)
            ' The transparent-element views are refreshed after every successful save. The element
            ' list is rebuilt only when a new element was created.
            RefreshInvolucriTrasparenti()


            If ComboBox6.SelectedIndex = 0 Then
                RefreshElencoInvolucriTrasparenti(False)
                MsgBox("Creato nuovo elemento trasparente", MsgBoxStyle.Information, "PRIVETRO")
            Else
                MsgBox("L'elemento selezionato è stato modificato!", MsgBoxStyle.Information, "PRIVETRO")
            End If
            ' copia2 is cleared only when the whole save succeeds. Any exception skips this line.
            copia2 = False
        Catch

            ' Every exception in the block ends here with the same message, including failed
            ' number conversions, unreadable grid cells and a failed context or element lookup.
            MsgBox("Inserire correttamente tutti i dati!", MsgBoxStyle.Critical, "PRIVETRO")

        End Try

    End Sub

End Class
