' Saves the technical-report form when the Save button is clicked. It first rewrites the text
' boxes in place, then copies their text and the check-box states into
' edificio_selezionato.Relazione_tecnica. It also rebuilds the building's transmittance and
' hygrometric verification lists from the two flex grids. After that it hands the whole building
' to db.SalvaEdificio and closes the form. The order matters: the text clean-up must run before
' the copies, and every copy must finish before the save call, because each step reads what the
' step before it left behind.
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices.Marshal


Partial Public Class Form15
    Inherits System.Windows.Forms.Form

#Region "Bottone Salva"
    ''' <summary>
    ''' Runs the whole save in one pass with no validation or error handling. If any assignment or
    ''' the database call throws, the remaining steps do not run, and the form stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each listed box has its apostrophes turned into backticks, and the result is written
        ' back to the box itself. The user therefore sees the change on screen, and none of these
        ' values reach the record with an apostrophe. Boxes that are not in this list keep their
        ' text as typed.
        TextBox1.Text = Replace(TextBox1.Text, "'", "`")
        TextBox2.Text = Replace(TextBox2.Text, "'", "`")
        TextBox3.Text = Replace(TextBox3.Text, "'", "`")
        TextBox6.Text = Replace(TextBox6.Text, "'", "`")
        TextBox5.Text = Replace(TextBox5.Text, "'", "`")
        TextBox10.Text = Replace(TextBox10.Text, "'", "`")
        TextBox9.Text = Replace(TextBox9.Text, "'", "`")
        TextBox8.Text = Replace(TextBox8.Text, "'", "`")
        TextBox7.Text = Replace(TextBox7.Text, "'", "`")
        TextBox14.Text = Replace(TextBox14.Text, "'", "`")
        TextBox15.Text = Replace(TextBox15.Text, "'", "`")
        TextBox17.Text = Replace(TextBox17.Text, "'", "`")
        TextBox18.Text = Replace(TextBox18.Text, "'", "`")
        TextBox19.Text = Replace(TextBox19.Text, "'", "`")
        TextBox20.Text = Replace(TextBox20.Text, "'", "`")
        TextBox21.Text = Replace(TextBox21.Text, "'", "`")
        TextBox22.Text = Replace(TextBox22.Text, "'", "`")
        TextBox23.Text = Replace(TextBox23.Text, "'", "`")
        TextBox24.Text = Replace(TextBox24.Text, "'", "`")
        TextBox25.Text = Replace(TextBox25.Text, "'", "`")
        TextBox26.Text = Replace(TextBox26.Text, "'", "`")
        TextBox27.Text = Replace(TextBox27.Text, "'", "`")
        TextBox28.Text = Replace(TextBox28.Text, "'", "`")
        TextBox29.Text = Replace(TextBox29.Text, "'", "`")
        TextBox30.Text = Replace(TextBox30.Text, "'", "`")
        TextBox31.Text = Replace(TextBox31.Text, "'", "`")
        TextBox32.Text = Replace(TextBox32.Text, "'", "`")
        TextBox33.Text = Replace(TextBox33.Text, "'", "`")
        TextBox34.Text = Replace(TextBox34.Text, "'", "`")
        TextBox35.Text = Replace(TextBox35.Text, "'", "`")
        TextBox36.Text = Replace(TextBox36.Text, "'", "`")
        TextBox37.Text = Replace(TextBox37.Text, "'", "`")
        TextBox38.Text = Replace(TextBox38.Text, "'", "`")
        TextBox39.Text = Replace(TextBox39.Text, "'", "`")
        TextBox40.Text = Replace(TextBox40.Text, "'", "`")
        TextBox41.Text = Replace(TextBox41.Text, "'", "`")
        TextBox42.Text = Replace(TextBox42.Text, "'", "`")
        TextBox43.Text = Replace(TextBox43.Text, "'", "`")
        TextBox44.Text = Replace(TextBox44.Text, "'", "`")
        TextBox45.Text = Replace(TextBox45.Text, "'", "`")
        TextBox46.Text = Replace(TextBox46.Text, "'", "`")
        TextBox47.Text = Replace(TextBox47.Text, "'", "`")
        TextBox48.Text = Replace(TextBox48.Text, "'", "`")
        TextBox49.Text = Replace(TextBox49.Text, "'", "`")
        TextBox50.Text = Replace(TextBox50.Text, "'", "`")
        TextBox51.Text = Replace(TextBox51.Text, "'", "`")
        TextBox52.Text = Replace(TextBox52.Text, "'", "`")
        TextBox53.Text = Replace(TextBox53.Text, "'", "`")
        TextBox54.Text = Replace(TextBox54.Text, "'", "`")
        TextBox55.Text = Replace(TextBox55.Text, "'", "`")
        TextBox56.Text = Replace(TextBox56.Text, "'", "`")
        TextBox57.Text = Replace(TextBox57.Text, "'", "`")
        TextBox58.Text = Replace(TextBox58.Text, "'", "`")
        TextBox59.Text = Replace(TextBox59.Text, "'", "`")
        TextBox60.Text = Replace(TextBox60.Text, "'", "`")
        TextBox62.Text = Replace(TextBox62.Text, "'", "`")
        TextBox63.Text = Replace(TextBox63.Text, "'", "`")
        TextBox64.Text = Replace(TextBox64.Text, "'", "`")
        TextBox65.Text = Replace(TextBox65.Text, "'", "`")
        TextBox66.Text = Replace(TextBox66.Text, "'", "`")
        TextBox67.Text = Replace(TextBox67.Text, "'", "`")
        TextBox68.Text = Replace(TextBox68.Text, "'", "`")
        TextBox69.Text = Replace(TextBox69.Text, "'", "`")
        TextBox70.Text = Replace(TextBox70.Text, "'", "`")
        TextBox71.Text = Replace(TextBox71.Text, "'", "`")
        TextBox73.Text = Replace(TextBox73.Text, "'", "`")
        TextBox77.Text = Replace(TextBox77.Text, "'", "`")
        TextBox78.Text = Replace(TextBox78.Text, "'", "`")
        TextBox79.Text = Replace(TextBox79.Text, "'", "`")
        TextBox80.Text = Replace(TextBox80.Text, "'", "`")
        TextBox81.Text = Replace(TextBox81.Text, "'", "`")
        TextBox82.Text = Replace(TextBox82.Text, "'", "`")
        TextBox83.Text = Replace(TextBox83.Text, "'", "`")
        TextBox84.Text = Replace(TextBox84.Text, "'", "`")
        TextBox85.Text = Replace(TextBox85.Text, "'", "`")
        TextBox86.Text = Replace(TextBox86.Text, "'", "`")
        TextBox87.Text = Replace(TextBox87.Text, "'", "`")
        TextBox88.Text = Replace(TextBox88.Text, "'", "`")
        TextBox89.Text = Replace(TextBox89.Text, "'", "`")
        TextBox90.Text = Replace(TextBox90.Text, "'", "`")
        TextBox91.Text = Replace(TextBox91.Text, "'", "`")
        TextBox92.Text = Replace(TextBox92.Text, "'", "`")
        TextBox93.Text = Replace(TextBox93.Text, "'", "`")
        TextBox94.Text = Replace(TextBox94.Text, "'", "`")
        TextBox95.Text = Replace(TextBox95.Text, "'", "`")
        TextBox96.Text = Replace(TextBox96.Text, "'", "`")
        TextBox97.Text = Replace(TextBox97.Text, "'", "`")
        TextBox98.Text = Replace(TextBox98.Text, "'", "`")
        TextBox99.Text = Replace(TextBox99.Text, "'", "`")
        TextBox100.Text = Replace(TextBox100.Text, "'", "`")
        TextBox101.Text = Replace(TextBox101.Text, "'", "`")
        TextBox102.Text = Replace(TextBox102.Text, "'", "`")
        ' Only these three boxes have carriage returns replaced, and only vbCr is matched. A line
        ' break typed as vbCrLf becomes ";" followed by a bare vbLf. For example, "a" & vbCrLf &
        ' "b" becomes "a;" & vbLf & "b", so the line feed survives in the stored text.
        TextBox90.Text = Replace(TextBox90.Text, vbCr, ";")
        TextBox89.Text = Replace(TextBox89.Text, vbCr, ";")
        TextBox97.Text = Replace(TextBox97.Text, vbCr, ";")
        ' The mapping from box to field does not follow the box numbers. For example, _1e reads
        ' TextBox6 while _1ebis reads TextBox5, so check each pairing before reordering or adding
        ' controls.
        edificio_selezionato.Relazione_tecnica._1a = TextBox1.Text
        edificio_selezionato.Relazione_tecnica._1c = TextBox2.Text
        edificio_selezionato.Relazione_tecnica._1d = TextBox3.Text
        edificio_selezionato.Relazione_tecnica._1e = TextBox6.Text
        edificio_selezionato.Relazione_tecnica._1ebis = TextBox5.Text
        edificio_selezionato.Relazione_tecnica._1g = TextBox10.Text
        edificio_selezionato.Relazione_tecnica._1h = TextBox9.Text
        edificio_selezionato.Relazione_tecnica._1i = TextBox8.Text
        edificio_selezionato.Relazione_tecnica._1j = TextBox7.Text
        ' Each check box is stored as a plain Boolean that mirrors its Checked state. The If/Else
        ' has the same effect as assigning Checked directly.
        If CheckBox1.Checked Then
            edificio_selezionato.Relazione_tecnica._1k = True
        Else
            edificio_selezionato.Relazione_tecnica._1k = False
        End If
        If CheckBox2.Checked Then
            edificio_selezionato.Relazione_tecnica._2a = True
        Else
            edificio_selezionato.Relazione_tecnica._2a = False
        End If
        If CheckBox3.Checked Then
            edificio_selezionato.Relazione_tecnica._2b = True
        Else
            edificio_selezionato.Relazione_tecnica._2b = False
        End If
        If CheckBox4.Checked Then
            edificio_selezionato.Relazione_tecnica._2c = True
        Else
            edificio_selezionato.Relazione_tecnica._2c = False
        End If
        edificio_selezionato.Relazione_tecnica._4b = TextBox14.Text
        edificio_selezionato.Relazione_tecnica._4c = TextBox15.Text
        edificio_selezionato.Relazione_tecnica._4e = TextBox17.Text
        edificio_selezionato.Relazione_tecnica._4f = TextBox18.Text
        ' The _5_1_a* fields read TextBox19 through TextBox27 in rising order.
        edificio_selezionato.Relazione_tecnica._5_1_aa = TextBox19.Text
        edificio_selezionato.Relazione_tecnica._5_1_ab = TextBox20.Text
        edificio_selezionato.Relazione_tecnica._5_1_ac = TextBox21.Text
        edificio_selezionato.Relazione_tecnica._5_1_ad = TextBox22.Text
        edificio_selezionato.Relazione_tecnica._5_1_ae = TextBox23.Text
        edificio_selezionato.Relazione_tecnica._5_1_af = TextBox24.Text
        edificio_selezionato.Relazione_tecnica._5_1_ag = TextBox25.Text
        edificio_selezionato.Relazione_tecnica._5_1_ah = TextBox26.Text
        edificio_selezionato.Relazione_tecnica._5_1_ai = TextBox27.Text
        ' The _5_1_b* fields read the boxes in falling order: _5_1_ba takes TextBox36 and _5_1_bi
        ' takes TextBox28. A box renumbered on the form would silently land in a different field.
        edificio_selezionato.Relazione_tecnica._5_1_ba = TextBox36.Text
        edificio_selezionato.Relazione_tecnica._5_1_bb = TextBox35.Text
        edificio_selezionato.Relazione_tecnica._5_1_bc = TextBox34.Text
        edificio_selezionato.Relazione_tecnica._5_1_bd = TextBox33.Text
        edificio_selezionato.Relazione_tecnica._5_1_be = TextBox32.Text
        edificio_selezionato.Relazione_tecnica._5_1_bf = TextBox31.Text
        edificio_selezionato.Relazione_tecnica._5_1_bg = TextBox30.Text
        edificio_selezionato.Relazione_tecnica._5_1_bh = TextBox29.Text
        edificio_selezionato.Relazione_tecnica._5_1_bi = TextBox28.Text
        ' _5_1_ca and _5_1_cb sit in the middle of the _5_1_c* block as Booleans taken from check
        ' boxes, while _5_1_cc onward are text. These text fields also run from TextBox43 down to
        ' TextBox37.
        If CheckBox5.Checked Then
            edificio_selezionato.Relazione_tecnica._5_1_ca = True
        Else
            edificio_selezionato.Relazione_tecnica._5_1_ca = False
        End If
        If CheckBox6.Checked Then
            edificio_selezionato.Relazione_tecnica._5_1_cb = True
        Else
            edificio_selezionato.Relazione_tecnica._5_1_cb = False
        End If
        edificio_selezionato.Relazione_tecnica._5_1_cc = TextBox43.Text
        edificio_selezionato.Relazione_tecnica._5_1_cd = TextBox42.Text
        edificio_selezionato.Relazione_tecnica._5_1_ce = TextBox41.Text
        edificio_selezionato.Relazione_tecnica._5_1_cf = TextBox40.Text
        edificio_selezionato.Relazione_tecnica._5_1_cg = TextBox39.Text
        edificio_selezionato.Relazione_tecnica._5_1_ch = TextBox38.Text
        edificio_selezionato.Relazione_tecnica._5_1_ci = TextBox37.Text
        ' From here on the pairing jumps around: _5_1_fa reads TextBox51, _5_1_ga reads TextBox49,
        ' and _5_1_hc reads TextBox50. Treat each line as an independent mapping.
        edificio_selezionato.Relazione_tecnica._5_1_da = TextBox45.Text
        edificio_selezionato.Relazione_tecnica._5_1_db = TextBox44.Text
        edificio_selezionato.Relazione_tecnica._5_1_ea = TextBox47.Text
        edificio_selezionato.Relazione_tecnica._5_1_eb = TextBox46.Text
        edificio_selezionato.Relazione_tecnica._5_1_ec = TextBox48.Text
        edificio_selezionato.Relazione_tecnica._5_1_fa = TextBox51.Text
        edificio_selezionato.Relazione_tecnica._5_1_ga = TextBox49.Text
        edificio_selezionato.Relazione_tecnica._5_1_ha = TextBox53.Text
        edificio_selezionato.Relazione_tecnica._5_1_hb = TextBox52.Text
        edificio_selezionato.Relazione_tecnica._5_1_hc = TextBox50.Text
        edificio_selezionato.Relazione_tecnica._5_1_ia = TextBox56.Text
        edificio_selezionato.Relazione_tecnica._5_1_ib = TextBox55.Text
        edificio_selezionato.Relazione_tecnica._5_1_ic = TextBox54.Text
        edificio_selezionato.Relazione_tecnica._5_1_id = TextBox58.Text
        edificio_selezionato.Relazione_tecnica._5_1_ie = TextBox57.Text
        edificio_selezionato.Relazione_tecnica._5_1_ja = TextBox59.Text
        edificio_selezionato.Relazione_tecnica._5_1_ka = TextBox60.Text
        edificio_selezionato.Relazione_tecnica._5_2_a = TextBox64.Text
        edificio_selezionato.Relazione_tecnica._5_2_b = TextBox63.Text
        edificio_selezionato.Relazione_tecnica._5_2_c = TextBox62.Text
        edificio_selezionato.Relazione_tecnica._5_3_a = TextBox67.Text

        ' The stored transmittance list is emptied before it is rebuilt. The grid is therefore the
        ' only source of truth, and saving twice does not duplicate entries.
        edificio_selezionato.Verifiche_Trasmittanze.Svuota()

        ' The loop starts at row 1, so row 0 of the grid is never read. If the grid has only one
        ' row, the loop body never runs and the list stays empty.
        For i As Integer = 1 To AxMSFlexGrid2.Rows - 1
            ' A row counts as present only when its column 1 (the description) is non-empty. A row
            ' that has a code in column 0 but no description ends the scan.
            If Not (AxMSFlexGrid2.TextMatrix(i, 1) = "") Then
                Dim verifica As New Privetro.Privetro.Verifica_trasmittanza
                ' Columns 0 to 4 map in order to cod, descrizione, trasmittanza,
                ' trasmittanza_limite and verifica. The grid cells are read as text.
                verifica.cod = AxMSFlexGrid2.TextMatrix(i, 0)
                verifica.descrizione = AxMSFlexGrid2.TextMatrix(i, 1)
                verifica.trasmittanza = AxMSFlexGrid2.TextMatrix(i, 2)
                verifica.trasmittanza_limite = AxMSFlexGrid2.TextMatrix(i, 3)
                verifica.verifica = AxMSFlexGrid2.TextMatrix(i, 4)
                edificio_selezionato.Verifiche_Trasmittanze.Aggiungi(verifica)
            Else
                ' Scanning stops at the first row with an empty description, and nothing below it
                ' is saved. For example, if rows 1 and 2 are filled, row 3 is blank and row 4 is
                ' filled, only rows 1 and 2 end up in Verifiche_Trasmittanze.
                Exit For
            End If
        Next

        ' The hygrometric list follows the same rules from AxMSFlexGrid1. It is emptied first,
        ' reading starts at row 1, and the scan stops at the first empty description in column 1.
        edificio_selezionato.Verifiche_Igrometriche.Svuota()
        For i As Integer = 1 To AxMSFlexGrid1.Rows - 1
            If Not (AxMSFlexGrid1.TextMatrix(i, 1) = "") Then
                Dim verifica As New Privetro.Privetro.Verifica_igrometrica
                verifica.cod = AxMSFlexGrid1.TextMatrix(i, 0)
                verifica.descrizione = AxMSFlexGrid1.TextMatrix(i, 1)
                ' For this grid, column 2 goes to verifica_igrometrica, column 3 to
                ' massa_superficiale and column 4 to verifica. The column layout differs from the
                ' transmittance grid even though both loops look alike.
                verifica.verifica_igrometrica = AxMSFlexGrid1.TextMatrix(i, 2)
                verifica.massa_superficiale = AxMSFlexGrid1.TextMatrix(i, 3)
                verifica.verifica = AxMSFlexGrid1.TextMatrix(i, 4)
                edificio_selezionato.Verifiche_Igrometriche.Aggiungi(verifica)
            Else
                Exit For
            End If
        Next


        ' The section 6 fields are filled after the grids are read. Their position relative to the
        ' grid loops does not matter, because neither step reads what the other writes.
        edificio_selezionato.Relazione_tecnica._6_aa = TextBox68.Text
        edificio_selezionato.Relazione_tecnica._6_ab = TextBox66.Text
        edificio_selezionato.Relazione_tecnica._6_ac = TextBox65.Text
        edificio_selezionato.Relazione_tecnica._6_ad = TextBox71.Text
        edificio_selezionato.Relazione_tecnica._6_ae = TextBox70.Text
        edificio_selezionato.Relazione_tecnica._6_af = TextBox69.Text
        edificio_selezionato.Relazione_tecnica._6_ba = TextBox77.Text
        edificio_selezionato.Relazione_tecnica._6_be = TextBox73.Text
        edificio_selezionato.Relazione_tecnica._6_ca = TextBox82.Text
        edificio_selezionato.Relazione_tecnica._6_cb = TextBox81.Text
        edificio_selezionato.Relazione_tecnica._6_cc = TextBox80.Text
        edificio_selezionato.Relazione_tecnica._6_cd = TextBox79.Text
        edificio_selezionato.Relazione_tecnica._6_ce = TextBox78.Text
        edificio_selezionato.Relazione_tecnica._6_da = TextBox88.Text
        edificio_selezionato.Relazione_tecnica._6_ea = TextBox87.Text
        edificio_selezionato.Relazione_tecnica._6_eb = TextBox86.Text
        edificio_selezionato.Relazione_tecnica._6_ec = TextBox85.Text
        edificio_selezionato.Relazione_tecnica._6_fa = TextBox83.Text
        edificio_selezionato.Relazione_tecnica._6_ga = TextBox84.Text
        ' _7a, _8a and _9g take the three boxes whose carriage returns were turned into semicolons
        ' above. These are the only fields stored with that substitution.
        edificio_selezionato.Relazione_tecnica._7a = TextBox90.Text
        edificio_selezionato.Relazione_tecnica._8a = TextBox89.Text
        edificio_selezionato.Relazione_tecnica._9a = TextBox91.Text
        edificio_selezionato.Relazione_tecnica._9b = TextBox92.Text
        edificio_selezionato.Relazione_tecnica._9c = TextBox93.Text
        edificio_selezionato.Relazione_tecnica._9d = TextBox94.Text
        edificio_selezionato.Relazione_tecnica._9e = TextBox95.Text
        edificio_selezionato.Relazione_tecnica._9f = TextBox96.Text
        edificio_selezionato.Relazione_tecnica._9g = TextBox97.Text
        ' _10a to _10e come from TextBox98 to TextBox102 in rising order.
        edificio_selezionato.Relazione_tecnica._10a = TextBox98.Text
        edificio_selezionato.Relazione_tecnica._10b = TextBox99.Text
        edificio_selezionato.Relazione_tecnica._10c = TextBox100.Text
        edificio_selezionato.Relazione_tecnica._10d = TextBox101.Text
        edificio_selezionato.Relazione_tecnica._10e = TextBox102.Text
        ' The record is persisted only here, after every field and both lists on
        ' edificio_selezionato are set. Any assignment moved below this call would not be included
        ' in the save.
        db.SalvaEdificio(edificio_selezionato)

        ' Closing ends the dialog, so the main window works again.
        Me.Close()
        ' The handler keeps running after Close returns, so this line still executes and makes
        ' mainform visible again once the report form is gone.
        mainform.Visible = True
    End Sub
#End Region
End Class
