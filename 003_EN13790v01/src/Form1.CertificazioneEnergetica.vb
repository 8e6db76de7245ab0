' Finishes the energy calculation on Form1 and fills the energy certificate. Button72 turns the
' delivered energies into primary energy and CO2, using the conversion factors in row 9 of
' AxMSFlexGrid15, and then shows Button8. Button8 copies those results onto the certificate page,
' finds the energy class and stores the figures in the selected building's Dati_certificazione;
' Button53 undoes its panel and menu changes. All state passes through text boxes and form fields,
' so Button8 relies on a successful Button72 run. The other handlers switch panels, reset
' collapsible panel lists, and show or clear hover hints.
Imports System.Drawing.Printing
Imports System.IO.File
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports DbAccess
Imports Microsoft.Office.Core
Imports System.Globalization.CultureInfo
Imports System.IO.FileStream
Imports AxMSFlexGridLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Each result is truncated to one decimal, not rounded, by Int(x * 10) / 10: 123.47 becomes
    ''' 1234.7, Int gives 1234, so 123.4. Text boxes are multiplied directly, so VB converts their
    ''' strings to Double, and a non-numeric box throws into the Catch.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Try
            ' Grid row 9, columns 1 to 3, supplies three factors. TextBox404 (column 3) is used
            ' again below as the CO2 factor for the electric share.
            TextBox397.Text = AxMSFlexGrid15.TextMatrix(9, 1)
            TextBox401.Text = AxMSFlexGrid15.TextMatrix(9, 2)
            TextBox404.Text = AxMSFlexGrid15.TextMatrix(9, 3)

            Button36.Enabled = True

            Button37.Enabled = True
            Button51.Enabled = True
            Panel61.Visible = True

            ' Heating primary energy is TextBox2 times the factor in TextBox395, for example 50 ×
            ' 2.18 = 109.0.
            TextBox444.Text = Int(TextBox2.Text * TextBox395.Text * 10) / 10

            ' The electric factor (grid row 9, 1 / Rsen to two decimals) is replaced by 1: these
            ' energies are already primary, divided by Rsen.
            If TextBox395.Text = CInt(1 / Rsen * 100) / 100 Then
                TextBox444.Text = Int(TextBox2.Text * 1 * 10) / 10
            End If
            ' Hot water is TextBox47 times its factor, plus the solar thermal energy times
            ' TextBox447. The solar term keeps its own factor even when the main factor is
            ' replaced by 1.
            TextBox442.Text = Int((TextBox47.Text * TextBox396.Text + Energia_termica_fornita_pannelli_solari * TextBox447.Text) * 10) / 10
            ' The factor box is compared as a number with 1/Rsen rounded to two decimals by CInt,
            ' which rounds half to even. With Rsen = 0.4, 1/0.4 × 100 = 250, so a box holding 2.5
            ' matches and the multiplier becomes 1.
            If TextBox396.Text = CInt(1 / Rsen * 100) / 100 Then
                TextBox442.Text = Int((TextBox47.Text * 1 + Energia_termica_fornita_pannelli_solari * TextBox447.Text) * 10) / 10
            End If
            ' The electric share counts only when TextBox393 is non-zero. It uses multiplier 1,
            ' plus the photovoltaic energy weighted by TextBox450; otherwise the box is set to 0.
            If TextBox393.Text <> 0 Then
                TextBox443.Text = Int((TextBox393.Text * 1 + Energia_elettrica_fornita_Fotovoltaico * TextBox450.Text) * 10) / 10
            Else : TextBox443.Text = 0
            End If
            Dim EP_H_O_prec_estivo As Double
            ' The three parts are read back from the boxes, so the sum adds values that are
            ' already truncated and is then truncated again.
            EP_H_O_prec_estivo = Int((CDbl(TextBox444.Text) + CDbl(TextBox442.Text) + CDbl(TextBox443.Text)) * 10) / 10
            TextBox36.Text = EP_H_O_prec_estivo
            ' The same three terms are computed with the second set of factors (TextBox398,
            ' TextBox400, TextBox448, TextBox451) and summed into TextBox42.
            TextBox436.Text = Int(TextBox2.Text * TextBox398.Text * 10) / 10
            If TextBox398.Text = CInt(1 / Rsen * 100) / 100 Then
                TextBox436.Text = Int(TextBox2.Text * 1 * 10) / 10
            End If
            TextBox438.Text = Int((TextBox47.Text * TextBox400.Text + Energia_termica_fornita_pannelli_solari * TextBox448.Text) * 10) / 10
            If TextBox400.Text = CInt(1 / Rsen * 100) / 100 Then
                TextBox438.Text = Int((TextBox47.Text * 1 + Energia_termica_fornita_pannelli_solari * TextBox448.Text) * 10) / 10
            End If
            If TextBox393.Text <> 0 Then
                TextBox437.Text = Int((TextBox393.Text * 1 + Energia_elettrica_fornita_Fotovoltaico * TextBox451.Text) * 10) / 10
            Else : TextBox437.Text = 0
            End If
            Dim EP_H_O_prec_invernale As Double
            EP_H_O_prec_invernale = Int((CDbl(TextBox436.Text) + CDbl(TextBox438.Text) + CDbl(TextBox437.Text)) * 10) / 10
            TextBox42.Text = EP_H_O_prec_invernale
            TextBox452.Text = Int(TextBox2.Text * TextBox402.Text * 10) / 10
            ' Emissioni_CO2_risc starts as EPh times TextBox402. When TextBox393 is non-zero it is
            ' overwritten with EPh times the grid's column-3 factor in TextBox404.
            Emissioni_CO2_risc = Int(EPh * TextBox402.Text * 10) / 10
            TextBox454.Text = Int(TextBox47.Text * TextBox403.Text * 10) / 10
            If TextBox393.Text <> 0 Then
                TextBox453.Text = Int(TextBox393.Text * TextBox404.Text * 10) / 10
                Emissioni_CO2_risc = Int(EPh * TextBox404.Text * 10) / 10
            Else : TextBox453.Text = 0
            End If
            ' Total CO2 is the sum of the three truncated emission boxes, truncated once more.
            Emissioni_CO2 = Int((CDbl(TextBox452.Text) + CDbl(TextBox454.Text) + CDbl(TextBox453.Text)) * 10) / 10
            TextBox35.Text = Emissioni_CO2

            TextBox23.Text = TextBox107.Text

            ' Button8 becomes visible only after every step above has succeeded. Button8_Click
            ' therefore finds these boxes already filled.
            Button8.Visible = True
            Label571.Visible = True
            Label571.Text = "Premere il pulsante per passare a Certificazione Energetica"

        Catch ex As Exception

            ' Any exception stops the remaining steps, but boxes already written above keep their new values.
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "PRIVETRO")

        End Try
    End Sub

    ''' <summary>
    ''' Shows Panel73 in place of Panel72 and Panel81, and enables only Button48 of the three view
    ''' buttons. It also hides Button8 again, which stays hidden until Button72 shows it.
    ''' </summary>
    Private Sub Button164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button164.Click
        Try

            Button48.Enabled = True
            Panel73.Visible = True
            Panel72.Visible = False
            Panel81.Visible = False
            Button46.Enabled = False
            Button50.Enabled = False
            Button8.Visible = False
            Label571.Visible = True
            Label571.Text = ""
            TextBox399.Visible = False
            TextBox467.Visible = False
            TextBox466.Visible = True


        Catch ex As Exception

            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "PRIVETRO")

            ' Both Button164 and Button165 clear flag101 when their steps fail.
            flag101 = False

        End Try
    End Sub


    ''' <summary>
    ''' Mirrors Button164: it shows Panel72 with Button50 and Button162, and leaves only TextBox399
    ''' visible of the three boxes.
    ''' </summary>
    Private Sub Button165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button165.Click
        Try

            Button50.Enabled = True
            Panel72.Visible = True
            Panel73.Visible = False
            Panel81.Visible = False
            Button46.Enabled = False
            Button48.Enabled = False
            Button162.Visible = True

            TextBox399.Visible = True
            TextBox467.Visible = False
            TextBox466.Visible = False

        Catch ex As Exception

            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "PRIVETRO")

            flag101 = False

        End Try
    End Sub

    ''' <summary>
    ''' Hover hints follow one pattern: a button writes its label and the surrounding panels clear
    ''' it. Button1 writes Label114, which Panel12 and Panel34 clear. Label115 is paired with
    ''' Button53, Button4, Panel8 and Panel36, and Label571 with Panel20.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Label114.Visible = True
        Label114.Text = "Premere il pulsante per passare a Energia Primaria"
    End Sub

    Private Sub Panel12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel12.MouseMove
        Label114.Text = ""
        Label114.Visible = False
    End Sub

    ' The limits of EP_H of the classes A+, A, B, C, D, E and F (G from the last up) set by the
    ' Lombardia rule, DGR VIII/8745 of 2008, for climate zone E, the zone of every comune the
    ' program ships: kWh/m2 a year for residential uses, kWh/m3 a year for the others.
    Private Limiti_classe_residenziale() As Double = {14, 29, 58, 87, 116, 145, 175}
    ''' <summary>
    ''' Both tables hold seven ascending limits, one for each limit box filled in Button8_Click. The
    ''' class loop there depends on that length and that order.
    ''' </summary>
    Private Limiti_classe_altri_usi() As Double = {3, 6, 11, 27, 43, 54, 67}
    ''' <summary>
    ''' Index 0 stands for no class; indices 1 to 8 are the values the class loop can produce.
    ''' </summary>
    Private Nomi_classe() As String = {"", "A+", "A", "B", "C", "D", "E", "F", "G"}

    ''' <summary>
    ''' The inverse of Button53_Click: shows Panel8 and unlocks what it uses, the view buttons and
    ''' Panel78, GroupBox18 and the menu items (Attestato among them), then fills the certificate page,
    ''' the energy class and the building's Dati_certificazione.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        GroupBox18.Enabled = True

        Button70.Enabled = True
        Button71.Enabled = True
        Button31.Enabled = True
        Button34.Enabled = True
        Button33.Enabled = True
        Button159.Enabled = True

        Panel47.Visible = True
        Panel78.Visible = True

        Button3.Enabled = False
        Button6.Enabled = True

        Panel33.Visible = False

        Panel8.Visible = True

        MenuItem27.Enabled = True
        MenuItem29.Enabled = True

        MenuItem3.Enabled = True

        GroupBox18.Visible = True
        MenuItem16.Visible = True
        flag_Certificato = True

        ' The certificate page: climate, shape and the indicators of the earlier screens (per m2 or
        ' m3 as Superficie_Totale; Q_EP in kWh).
        TextBox75.Text = dc.zona_climatica
        TextBox74.Text = Superficie_disp_Volume_lordo
        TextBox409.Text = TextBox61.Text
        TextBox408.Text = TextBox70.Text
        TextBox430.Text = TextBox62.Text
        ' EP_H is the heating energy: for a heat pump it is delivered as electricity, in TextBox443.
        TextBox414.Text = Int((CDbl(TextBox444.Text) + CDbl(TextBox443.Text)) * 10) / 10
        TextBox413.Text = TextBox442.Text
        TextBox431.Text = TextBox36.Text
        ' Totals are the per-unit value times Superficie_Totale, truncated to a whole number, for
        ' example Int(87.4 × 120) = 10488.
        TextBox410.Text = Int(CDbl(TextBox414.Text) * Superficie_Totale)
        TextBox51.Text = Int(CDbl(TextBox442.Text) * Superficie_Totale)
        TextBox411.Text = TextBox165.Text
        TextBox52.Text = TextBox164.Text
        ' Both texts pass through CDbl, so TextBox54 gets their numeric sum, not the two strings
        ' joined.
        TextBox54.Text = CDbl(TextBox165.Text) + CDbl(TextBox164.Text)
        TextBox412.Text = TextBox35.Text
        TextBox109.Text = TextBox61.Text
        TextBox110.Text = TextBox70.Text
        TextBox445.Text = TextBox72.Text
        TextBox108.Text = TextBox62.Text
        TextBox129.Text = TextBox2.Text
        TextBox128.Text = TextBox47.Text
        TextBox446.Text = TextBox393.Text
        TextBox76.Text = TextBox36.Text
        TextBox77.Text = TextBox42.Text
        TextBox78.Text = TextBox35.Text

        ' The class of EP_H is the first whose limit EP_H stays under (Classe: A+ = 1 ... G = 8). The
        ' program holds the limits of zone E only: another zone gets neither limits nor class.
        Dim limiti() As Double = Limiti_classe_altri_usi
        ' Combo indices 0, 2, 3 and 4 select the residential table. Any other index, including -1
        ' when nothing is selected, keeps the other-uses table.
        If ComboBox11.SelectedIndex = 0 Or ComboBox11.SelectedIndex = 2 Or ComboBox11.SelectedIndex = 3 Or ComboBox11.SelectedIndex = 4 Then limiti = Limiti_classe_residenziale
        ' The seven boxes show the limits in the same order as the table, from A+ up to F.
        Dim caselle() As TextBox = {TextBox407, TextBox406, TextBox405, TextBox43, TextBox44, TextBox53, TextBox45}
        Classe = 0
        If dc.zona_climatica = "E" Then Classe = 1
        ' Trace with residential limits and EP_H = 60: 60 ≥ 14 gives 2, ≥ 29 gives 3 and ≥ 58
        ' gives 4. Since 60 < 87, and the later limits are higher still, nothing changes after
        ' that, so Classe 4 is C. A value equal to a limit falls into the next class, and 175 or
        ' more gives 8, which is G.
        For i As Integer = 0 To caselle.Length - 1
            caselle(i).Text = ""
            If Classe > 0 Then
                caselle(i).Text = limiti(i)
                ' TextBox414 is parsed again on every pass. The loop never breaks: ascending
                ' limits stop raising Classe once one exceeds EP_H.
                If CDbl(TextBox414.Text) >= limiti(i) Then Classe = i + 2
            End If
        Next
        TextBox416.Text = Nomi_classe(Classe)

        ' The stored figures are read from the page boxes just filled, so Dati_certificazione
        ' matches what the page shows. The class is stored as its name text, and the four mean
        ' transmittances come from form fields.
        With edificio_selezionato.Dati_certificazione
            .Zona_climatica = TextBox75.Text
            .Gradi_giorno = dc.gradi_giorno
            .Volume_lordo_riscaldato = TextBox5.Text
            .Superficie_utile_riscaldata = TextBox1.Text
            .Rendimento_globale = TextBox394.Text
            .Trasmittanza_media_involucro = Trasmittanza_media_involucro
            .Trasmittanza_media_copertura = Trasmittanza_media_copertura
            .Trasmittanza_media_basamento = Trasmittanza_media_basamento
            .Trasmittanza_media_serramenti = Trasmittanza_media_serramenti
            .E_H = TextBox409.Text
            .E_C = TextBox430.Text
            .EP_H = TextBox414.Text
            .EP_W = TextBox413.Text
            .EP_T = TextBox431.Text
            .E_FER = TextBox54.Text
            .CO2 = TextBox412.Text
            .Classe = TextBox416.Text
        End With

    End Sub

    ''' <summary>
    ''' "Diagnosi energetica": the recommendations ticked in GroupBox18 (walls, roof, floor, windows,
    ''' seasonal efficiency) become interventions 1 to 5 of the PDF and of the saved building.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' IIf maps each ticked box to 1 and each cleared box to 0, and the values are kept both in
        ' the form fields and on the building.
        opzione_intervento1 = IIf(CheckBox4.Checked, 1, 0)
        opzione_intervento2 = IIf(CheckBox5.Checked, 1, 0)
        opzione_intervento3 = IIf(CheckBox9.Checked, 1, 0)
        opzione_intervento4 = IIf(CheckBox10.Checked, 1, 0)
        opzione_intervento5 = IIf(CheckBox11.Checked, 1, 0)
        edificio_selezionato.intervento1 = opzione_intervento1
        edificio_selezionato.intervento2 = opzione_intervento2
        edificio_selezionato.intervento3 = opzione_intervento3
        edificio_selezionato.intervento4 = opzione_intervento4
        edificio_selezionato.intervento5 = opzione_intervento5
        ' Each click saves the whole selected building through db.SalvaEdificio, including any
        ' certificate data Button8 stored on it.
        db.SalvaEdificio(edificio_selezionato)
    End Sub

    ''' <summary>
    ''' Besides undoing Button8, it disables Button62 and Button16 and hides Panel12, Panel13 and
    ''' Button8. The user returns to Panel33 and has to run Button72 again to bring Button8 back.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click

        GroupBox18.Enabled = False

        Button70.Enabled = False
        Button71.Enabled = False
        Button31.Enabled = False
        Button34.Enabled = False
        Button33.Enabled = False
        Button159.Enabled = False

        Panel78.Visible = False

        Button3.Enabled = True

        Button62.Enabled = False
        Button16.Enabled = False
        Button6.Enabled = False

        Panel12.Visible = False

        Panel13.Visible = False

        Panel8.Visible = False

        Panel33.Visible = True

        Button8.Visible = False


        MenuItem27.Enabled = False
        MenuItem29.Enabled = False

        MenuItem3.Enabled = False
        MenuItem16.Visible = False


    End Sub

    Private Sub Button53_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button53.MouseMove
        Label115.Visible = True
        Label115.Text = "Premere il pulsante per tornare a Tipo di Approvvigionamento"
    End Sub

    Private Sub Button4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove
        Label115.Visible = True
        Label115.Text = "Premere il pulsante per Esportare"
    End Sub

    Private Sub Panel8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel8.MouseMove
        Label115.Text = ""
        Label115.Visible = False
    End Sub

    ''' <summary>
    ''' No Handles clause attaches this routine here. For each of eight groups of five panels, it
    ''' collapses every panel to 16 pixels and restacks the last four at y 40, 56, 72 and 88. It
    ''' then shows the first button of each pair and hides its partner.
    ''' </summary>
    Private Sub TabPage10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16
        Panel86.Location = New Point(8, 40)
        Panel87.Location = New Point(8, 56)
        Panel88.Location = New Point(8, 72)
        Panel89.Location = New Point(8, 88)

        Button76.Visible = True
        Button77.Visible = False
        Button78.Visible = True
        Button79.Visible = False
        Button80.Visible = True
        Button81.Visible = False
        Button82.Visible = True
        Button83.Visible = False
        Button84.Visible = True
        Button85.Visible = False

        Panel94.Height = 16
        Panel93.Height = 16
        Panel92.Height = 16
        Panel91.Height = 16
        Panel90.Height = 16
        Panel93.Location = New Point(8, 40)
        Panel92.Location = New Point(8, 56)
        Panel91.Location = New Point(8, 72)
        Panel90.Location = New Point(8, 88)

        Button94.Visible = True
        Button95.Visible = False
        Button92.Visible = True
        Button93.Visible = False
        Button90.Visible = True
        Button91.Visible = False
        Button88.Visible = True
        Button89.Visible = False
        Button86.Visible = True
        Button87.Visible = False

        Panel99.Height = 16
        Panel98.Height = 16
        Panel97.Height = 16
        Panel96.Height = 16
        Panel95.Height = 16
        Panel98.Location = New Point(8, 40)
        Panel97.Location = New Point(8, 56)
        Panel96.Location = New Point(8, 72)
        Panel95.Location = New Point(8, 88)

        Button104.Visible = True
        Button105.Visible = False
        Button102.Visible = True
        Button103.Visible = False
        Button100.Visible = True
        Button101.Visible = False
        Button98.Visible = True
        Button99.Visible = False
        Button96.Visible = True
        Button97.Visible = False

        Panel104.Height = 16
        Panel103.Height = 16
        Panel102.Height = 16
        Panel101.Height = 16
        Panel100.Height = 16
        Panel103.Location = New Point(8, 40)
        Panel102.Location = New Point(8, 56)
        Panel101.Location = New Point(8, 72)
        Panel100.Location = New Point(8, 88)

        Button114.Visible = True
        Button115.Visible = False
        Button112.Visible = True
        Button113.Visible = False
        Button110.Visible = True
        Button111.Visible = False
        Button108.Visible = True
        Button109.Visible = False
        Button106.Visible = True
        Button107.Visible = False

        Panel109.Height = 16
        Panel108.Height = 16
        Panel107.Height = 16
        Panel106.Height = 16
        Panel105.Height = 16
        Panel108.Location = New Point(8, 40)
        Panel107.Location = New Point(8, 56)
        Panel106.Location = New Point(8, 72)
        Panel105.Location = New Point(8, 88)

        Button124.Visible = True
        Button125.Visible = False
        Button122.Visible = True
        Button123.Visible = False
        Button120.Visible = True
        Button121.Visible = False
        Button118.Visible = True
        Button119.Visible = False
        Button116.Visible = True
        Button117.Visible = False

        Panel114.Height = 16
        Panel113.Height = 16
        Panel112.Height = 16
        Panel111.Height = 16
        Panel110.Height = 16
        Panel113.Location = New Point(8, 40)
        Panel112.Location = New Point(8, 56)
        Panel111.Location = New Point(8, 72)
        Panel110.Location = New Point(8, 88)

        Button134.Visible = True
        Button135.Visible = False
        Button132.Visible = True
        Button133.Visible = False
        Button130.Visible = True
        Button131.Visible = False
        Button128.Visible = True
        Button129.Visible = False
        Button126.Visible = True
        Button127.Visible = False

        Panel119.Height = 16
        Panel118.Height = 16
        Panel117.Height = 16
        Panel116.Height = 16
        Panel115.Height = 16
        Panel118.Location = New Point(8, 40)
        Panel117.Location = New Point(8, 56)
        Panel116.Location = New Point(8, 72)
        Panel115.Location = New Point(8, 88)

        Button144.Visible = True
        Button145.Visible = False
        Button142.Visible = True
        Button143.Visible = False
        Button140.Visible = True
        Button141.Visible = False
        Button138.Visible = True
        Button139.Visible = False
        Button136.Visible = True
        Button137.Visible = False

        Panel124.Height = 16
        Panel123.Height = 16
        Panel122.Height = 16
        Panel121.Height = 16
        Panel120.Height = 16
        Panel123.Location = New Point(8, 40)
        Panel122.Location = New Point(8, 56)
        Panel121.Location = New Point(8, 72)
        Panel120.Location = New Point(8, 88)

        Button154.Visible = True
        Button155.Visible = False
        Button152.Visible = True
        Button153.Visible = False
        Button150.Visible = True
        Button151.Visible = False
        Button148.Visible = True
        Button149.Visible = False
        Button146.Visible = True
        Button147.Visible = False


        ' Panel84 and Panel85 get the same reset, but Panel85 is placed at x 16 instead of 8.
        Panel84.Height = 16
        Panel85.Height = 16
        Panel85.Location = New Point(16, 40)

        Button73.Visible = True
        Button54.Visible = False
        Button74.Visible = True
        Button75.Visible = False
    End Sub

    ''' <summary>
    ''' Applies the same reset to six panels: 16 pixels high, with five of them stacked from y 24 to
    ''' 88 at 16-pixel steps, and the same button-pair visibility. No Handles clause attaches it
    ''' here either.
    ''' </summary>
    Private Sub TabPage9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel65.Height = 16
        Panel66.Height = 16
        Panel68.Height = 16
        Panel69.Height = 16
        Panel70.Height = 16
        Panel71.Height = 16
        Button55.Visible = True
        Button61.Visible = False
        Button57.Visible = True
        Button63.Visible = False
        Button58.Visible = True
        Button65.Visible = False
        Button59.Visible = True
        Button66.Visible = False
        Button60.Visible = True
        Button67.Visible = False
        Button68.Visible = True
        Button69.Visible = False
        Panel66.Location = New Point(8, 24)
        Panel68.Location = New Point(8, 40)
        Panel69.Location = New Point(8, 56)
        Panel70.Location = New Point(8, 72)
        Panel71.Location = New Point(8, 88)
    End Sub


    Private Sub Panel36_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel36.MouseMove

        Label115.Text = ""
        Label115.Visible = False

    End Sub


    Private Sub Panel20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel20.MouseMove
        Label571.Text = ""
        Label571.Visible = False
    End Sub

    Private Sub Panel22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel22.MouseMove

        Label113.Text = ""
        Label113.Visible = False

    End Sub

    Private Sub Panel34_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel34.MouseMove
        Label114.Text = ""
        Label114.Visible = False

    End Sub

    ''' <summary>
    ''' Hides Panel78 along with Panels 79, 53, 54 and 52, and shows Panel37 in their place.
    ''' </summary>
    Private Sub Button159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button159.Click


        Panel78.Visible = False
        Panel79.Visible = False
        Panel53.Visible = False
        Panel54.Visible = False
        Panel52.Visible = False
        Panel37.Visible = True


    End Sub
End Class
