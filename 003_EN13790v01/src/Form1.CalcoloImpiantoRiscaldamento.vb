' Validates the heating-plant inputs on the form, runs the plant calculation chain and shows its
' monthly results in AxMSFlexGrid2. The calculation is a series of form members that share
' module-level state. Sistema_Recuperatore runs once, then Sistema_Emissione,
' Sistema_Distribuzione, Sistema_Accumulo and Sistema_Generazione run in that order, and
' Generazione can stop the run by returning False. For the generator choices behind RadioButton24
' and RadioButton45, that chain repeats until each month's FC_fittizio is within 0.01 of FC, then
' runs once more before the grid is filled; the other three generator choices run it a single
' time. Every path past the calculation saves the plant data and switches the visible panels and
' buttons, and any exception ends in one generic error message.
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel
Imports MySql.Data.MySqlClient
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles Button35. The order matters: text boxes are checked first and blanks set to 0, so
    ''' the CDbl calls in later checks see numbers. Generator fields are validated next, then the
    ''' calculation runs, and the UI changes and the save come last, only if nothing earlier exited.
    ''' Each failed check shows a message and leaves with Exit Sub, so panels, buttons and saved
    ''' data stay as they were.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Created before the Try so every exit path, including the Catch, can call f2.Close. It is
        ' shown only in the iterative branch, as a wait window during the loop.
        Dim f2 As New Form2
        Try
            ' Hours are capped at 24, one day. A blank TextBox181 is written back as 0. A
            ' non-numeric one makes CDbl throw here, before any other check, and ends in the
            ' generic message.
            If TextBox181.Text = "" Then
                TextBox181.Text = 0
            End If
            If CDbl(TextBox181.Text) > 24 Then
                TextBox181.Text = 24
            End If

            ' TextBox13, TextBox14 and TextBox15 are mandatory: each must be non-blank and
            ' non-zero. A blank box is caught before CDbl runs. Text that is not a number makes
            ' CDbl throw and reaches the same message through the Catch.
            If TextBox13.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If
            If TextBox14.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            If CDbl(TextBox13.Text) = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If
            If CDbl(TextBox14.Text) = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            If TextBox15.Text = "" Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If
            If CDbl(TextBox15.Text) = 0 Then
                MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
                Exit Sub
            End If

            ' A blank becomes 0 so the CDbl below cannot throw on an empty box; the value is
            ' mandatory only when RadioButton76 is selected.
            If TextBox19.Text = "" Then
                TextBox19.Text = 0
            End If

            ' With RadioButton76 on, a zero in TextBox19 stops the run with its own message
            ' instead of the generic one.
            If RadioButton76.Checked = True Then
                If CDbl(TextBox19.Text) = 0 Then
                    MsgBox("In presenza di Resistenza di backup, inserire la potenza degli ausiliari per il sistema di accumulo!", MsgBoxStyle.Critical, "PRIVETRO")

                    Exit Sub
                End If
            End If

            ' Optional values: blanks are written back into the form as 0 rather than rejected.
            If TextBox16.Text = "" Then
                TextBox16.Text = 0
            End If
            If TextBox17.Text = "" Then
                TextBox17.Text = 0
            End If
            If TextBox18.Text = "" Then
                TextBox18.Text = 0
            End If
            ' A non-zero TextBox18 requires non-zero hours in TextBox181. This relies on the
            ' earlier step, which turned a blank TextBox181 into 0 and capped it at 24, so the
            ' value tested here lies between 0 and 24.
            If CDbl(TextBox18.Text) <> 0 Then
                If CDbl(TextBox181.Text) = 0 Then
                    MsgBox("In presenza di sistema di recupero, inserire le ore di funzionamento!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
            End If

            ' More optional boxes set to 0 when blank; after this point none of the text boxes
            ' handled above is blank.
            If TextBox25.Text = "" Then
                TextBox25.Text = 0
            End If

            If TextBox29.Text = "" Then
                TextBox29.Text = 0
            End If
            If TextBox30.Text = "" Then
                TextBox30.Text = 0
            End If
            If TextBox180.Text = "" Then
                TextBox180.Text = 0
            End If

            ' Sum of the twelve monthly rri values. The same per-month values decide further down
            ' whether a month's grid cell shows a computed value or 0.
            giorni_totali = rri.Gennaio + rri.Febbraio + rri.Marzo + rri.Aprile + rri.Maggio + rri.Giugno + rri.Luglio + rri.Agosto + rri.Settembre + rri.Ottobre + rri.Novembre + rri.Dicembre

            'Codice relativo al sistema di generazione a trasmissione di Tabella 10, con calcolo e1=1 front-end

            If RadioButton24.Checked = True Or RadioButton45.Checked = True Then

                ' Branch for RadioButton24 or RadioButton45, the only branch that iterates. Every
                ' generator field must be filled first: numeric fields non-zero, string fields
                ' non-empty. Each failure exits before f2 is shown or the grid is touched.
                If Peso_gen_CALDAIA = 0 Then
                    MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
                If Tipo_gen_CALDAIA = "" Then
                    MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If

                ' The fuel field is required only with RadioButton45; with RadioButton24 a zero
                ' value passes.
                If RadioButton45.Checked = True Then
                    If Combustibile_CALDAIA = 0 Then
                        MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                        Exit Sub
                    End If
                End If

                If Installazione_CALDAIA = "" Then
                    MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If

                If Ubicazione_CALDAIA = 0 Then
                    MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If

                If Potenza_Focolare_CALDAIA = 0 Then
                    MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If
                If Età_CALDAIA = "" Then
                    MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                    Exit Sub
                End If

                ' Rendimento_tu_CALDAIA is required only when Personalizza_C_CALDAIA is set;
                ' otherwise a zero value passes.
                If Personalizza_C_CALDAIA = True Then
                    If Rendimento_tu_CALDAIA = 0 Then
                        MsgBox("Inserire correttamente i dati relativi al generatore!", MsgBoxStyle.Critical, "PRIVETRO")
                        Exit Sub
                    End If
                End If


                ' Shows f2 non-modally as a wait window and sets the wait cursor; every later exit
                ' in this branch closes f2.
                f2.Show()
                Cursor.Current = Cursors.WaitCursor

                ' Sets rows 1 to 6, columns 1 to 12, to 0 before any result is written. Rows this
                ' run does not fill, such as row 6 with RadioButton24, then show 0 instead of
                ' values from an earlier run.
                For i_riepilogo = 1 To 6
                    For j_riepilogo = 1 To 12
                        AxMSFlexGrid2.set_TextMatrix(i_riepilogo, j_riepilogo, 0)
                    Next
                Next

                'teta_gn=specifica per la tipologia del generatore 
                teta_gntest_CALDAIA = 70
                ' Both values are set again on every click before the calculation, so whatever
                ' they held from an earlier run becomes 70 and 20.
                teta_atest_CALDAIA = 20

                ' Starting hours per month: 0 when that month's Qnh_r is 0, otherwise a full 24.
                ' Index 1 is January and index 12 is December, matching the grid columns.
                If Qnh_r(1) = 0 Then
                    t_on_gen(1) = 0
                Else
                    t_on_gen(1) = 24
                End If

                If Qnh_r(2) = 0 Then
                    t_on_gen(2) = 0
                Else
                    t_on_gen(2) = 24
                End If

                If Qnh_r(3) = 0 Then
                    t_on_gen(3) = 0
                Else
                    t_on_gen(3) = 24
                End If

                If Qnh_r(4) = 0 Then
                    t_on_gen(4) = 0
                Else
                    t_on_gen(4) = 24
                End If

                If Qnh_r(5) = 0 Then
                    t_on_gen(5) = 0
                Else
                    t_on_gen(5) = 24
                End If

                If Qnh_r(6) = 0 Then
                    t_on_gen(6) = 0
                Else
                    t_on_gen(6) = 24
                End If

                If Qnh_r(7) = 0 Then
                    t_on_gen(7) = 0
                Else
                    t_on_gen(7) = 24
                End If

                If Qnh_r(8) = 0 Then
                    t_on_gen(8) = 0
                Else
                    t_on_gen(8) = 24
                End If

                If Qnh_r(9) = 0 Then
                    t_on_gen(9) = 0
                Else
                    t_on_gen(9) = 24
                End If

                If Qnh_r(10) = 0 Then
                    t_on_gen(10) = 0
                Else
                    t_on_gen(10) = 24
                End If

                If Qnh_r(11) = 0 Then
                    t_on_gen(11) = 0
                Else
                    t_on_gen(11) = 24
                End If

                If Qnh_r(12) = 0 Then
                    t_on_gen(12) = 0
                Else
                    t_on_gen(12) = 24
                End If

                ' Turns hours into a fraction of the day. Because t_on_gen is only 0 or 24 here,
                ' each FC starts at 0 or 1, e.g. 24 / 24 = 1.
                FC(1) = t_on_gen(1) / 24
                FC(2) = t_on_gen(2) / 24
                FC(3) = t_on_gen(3) / 24
                FC(4) = t_on_gen(4) / 24
                FC(5) = t_on_gen(5) / 24
                FC(6) = t_on_gen(6) / 24
                FC(7) = t_on_gen(7) / 24
                FC(8) = t_on_gen(8) / 24
                FC(9) = t_on_gen(9) / 24
                FC(10) = t_on_gen(10) / 24
                FC(11) = t_on_gen(11) / 24
                FC(12) = t_on_gen(12) / 24

                ' FC_fittizio starts at 0 for every month, so before the first comparison each gap
                ' equals FC: 1 for a month with non-zero Qnh_r, 0 otherwise.
                FC_fittizio(1) = 0
                FC_fittizio(2) = 0
                FC_fittizio(3) = 0
                FC_fittizio(4) = 0
                FC_fittizio(5) = 0
                FC_fittizio(6) = 0
                FC_fittizio(7) = 0
                FC_fittizio(8) = 0
                FC_fittizio(9) = 0
                FC_fittizio(10) = 0
                FC_fittizio(11) = 0
                FC_fittizio(12) = 0


                ' Called once before the loop, not on each pass. A False result closes f2 and ends
                ' the click with no grid output.
                If Sistema_Recuperatore() = False Then
                    f2.Close()
                    Exit Sub
                End If
                ' Declared with upper bound 12, so indices 0 to 12 exist; only 1 to 12 are used,
                ' one per month.
                Dim DELTA_for(12) As Single

                Dim iterazioni As Integer
                ' Repeats the chain until the months settle. The check for 10000 comes before the
                ' pass runs, so at most 9999 passes are made. Reaching 10000 means no convergence:
                ' that path closes f2, shows two messages and exits without filling the grid.
                For iterazioni = 1 To 10000
                    ' Tolerance on each month's gap between FC_fittizio and FC.
                    Dim Delta As Single = 0.01
                    If iterazioni = 10000 Then
                        f2.Close()
                        MsgBox("L'iterazione NON è andata a buon fine!", MsgBoxStyle.Critical, "PRIVETRO")
                        MsgBox("Assicurarsi di aver inserito correttamente le potenze termiche ed elettriche dell'impianto!", MsgBoxStyle.Critical, "PRIVETRO")
                        Exit Sub
                    End If
                    ' One pass of the chain in fixed order: emission, distribution, storage,
                    ' generation. A False from Sistema_Generazione ends the whole click and closes
                    ' f2.
                    Sistema_Emissione()
                    Sistema_Distribuzione()
                    Sistema_Accumulo()
                    If Sistema_Generazione() = False Then
                        f2.Close()
                        Exit Sub
                    End If

                    ' Nothing in this handler changes FC or FC_fittizio inside the loop, so any
                    ' movement toward convergence comes from the four calls above. If every Qnh_r
                    ' is 0 and those calls leave both arrays unchanged, all gaps are 0 and the
                    ' loop stops after the first pass.
                    DELTA_for(1) = FC_fittizio(1) - FC(1)
                    DELTA_for(2) = FC_fittizio(2) - FC(2)
                    DELTA_for(3) = FC_fittizio(3) - FC(3)
                    DELTA_for(4) = FC_fittizio(4) - FC(4)
                    DELTA_for(5) = FC_fittizio(5) - FC(5)
                    DELTA_for(6) = FC_fittizio(6) - FC(6)
                    DELTA_for(7) = FC_fittizio(7) - FC(7)
                    DELTA_for(8) = FC_fittizio(8) - FC(8)
                    DELTA_for(9) = FC_fittizio(9) - FC(9)
                    DELTA_for(10) = FC_fittizio(10) - FC(10)
                    DELTA_for(11) = FC_fittizio(11) - FC(11)
                    DELTA_for(12) = FC_fittizio(12) - FC(12)

                    ' Absolute value of each gap. Example: FC_fittizio(1) = 0.985 and FC(1) = 1
                    ' give -0.015, which becomes 0.015; that is above 0.01, so the loop continues.
                    If DELTA_for(1) < 0 Then DELTA_for(1) = DELTA_for(1) * (-1)
                    If DELTA_for(2) < 0 Then DELTA_for(2) = DELTA_for(2) * (-1)
                    If DELTA_for(3) < 0 Then DELTA_for(3) = DELTA_for(3) * (-1)
                    If DELTA_for(4) < 0 Then DELTA_for(4) = DELTA_for(4) * (-1)
                    If DELTA_for(5) < 0 Then DELTA_for(5) = DELTA_for(5) * (-1)
                    If DELTA_for(6) < 0 Then DELTA_for(6) = DELTA_for(6) * (-1)
                    If DELTA_for(7) < 0 Then DELTA_for(7) = DELTA_for(7) * (-1)
                    If DELTA_for(8) < 0 Then DELTA_for(8) = DELTA_for(8) * (-1)
                    If DELTA_for(9) < 0 Then DELTA_for(9) = DELTA_for(9) * (-1)
                    If DELTA_for(10) < 0 Then DELTA_for(10) = DELTA_for(10) * (-1)
                    If DELTA_for(11) < 0 Then DELTA_for(11) = DELTA_for(11) * (-1)
                    If DELTA_for(12) < 0 Then DELTA_for(12) = DELTA_for(12) * (-1)

                    ' Counts the months still outside the tolerance, starting from 0 on each pass.
                    ' A gap of exactly 0.01 counts as converged because the test is strictly
                    ' greater than.
                    Dim conta_iterazioni As Integer = 0
                    If DELTA_for(1) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(2) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(3) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(4) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(5) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(6) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(7) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(8) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(9) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(10) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(11) > Delta Then
                        conta_iterazioni += 1
                    End If
                    If DELTA_for(12) > Delta Then
                        conta_iterazioni += 1
                    End If

                    ' Converged only when all twelve months are within tolerance. Exit For leaves
                    ' iterazioni at the number of the pass that converged, which the message below
                    ' reports.
                    If conta_iterazioni = 0 Then
                        Exit For
                    End If

                Next

                'Codice di output per i risultati delle procedure di calcolo

                'Quinto passaggio
                Sistema_Emissione()
                ' With the Sistema_Emissione call just above, this runs the full chain once more
                ' after convergence. The values written to the grid come from this extra pass, not
                ' from the last pass of the loop, and a False from Sistema_Generazione still ends
                ' the click.
                Sistema_Distribuzione()
                Sistema_Accumulo()
                If Sistema_Generazione() = False Then
                    f2.Close()
                    Exit Sub
                End If

                'Sesto passaggio
                If rri.Gennaio = 0 Then
                    ' Row 1 holds Pch_on_mensili, rounded to two decimals by CInt(x * 100) / 100:
                    ' 3.14159 becomes 314.159, CInt gives 314, and the division gives 3.14. CInt
                    ' rounds halves to the even integer, and a product outside the Integer range
                    ' throws, which lands in the Catch. A month whose rri value is 0 shows 0
                    ' instead.
                    AxMSFlexGrid2.set_TextMatrix(1, 1, 0) 'Mensile Gennaio
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 1, CInt(Pch_on_mensili(1) * 100) / 100)
                End If
                If rri.Febbraio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 2, 0) 'Mensile Febbraio
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 2, CInt(Pch_on_mensili(2) * 100) / 100)
                End If
                If rri.Marzo = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 3, 0) 'Mensile Marzo
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 3, CInt(Pch_on_mensili(3) * 100) / 100)
                End If
                If rri.Aprile = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 4, 0) 'Mensile Aprile
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 4, CInt(Pch_on_mensili(4) * 100) / 100)
                End If
                If rri.Maggio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 5, 0) 'Mensile Maggio
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 5, CInt(Pch_on_mensili(5) * 100) / 100)
                End If
                If rri.Giugno = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 6, 0) 'Mensile Giugno
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 6, CInt(Pch_on_mensili(6) * 100) / 100)
                End If
                If rri.Luglio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 7, 0) 'Mensile Luglio
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 7, CInt(Pch_on_mensili(7) * 100) / 100)
                End If
                If rri.Agosto = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 8, 0) 'Mensile Agosto
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 8, CInt(Pch_on_mensili(8) * 100) / 100)
                End If
                If rri.Settembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 9, 0) 'Mensile Settembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 9, CInt(Pch_on_mensili(9) * 100) / 100)
                End If
                If rri.Ottobre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 10, 0) 'Mensile Ottobre
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 10, CInt(Pch_on_mensili(10) * 100) / 100)
                End If
                If rri.Novembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 11, 0) 'Mensile Novembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 11, CInt(Pch_on_mensili(11) * 100) / 100)
                End If
                If rri.Dicembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(1, 12, 0) 'Mensile Dicembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(1, 12, CInt(Pch_on_mensili(12) * 100) / 100)
                End If

                ' Row 2 holds Pch_off_mensili, with the same rounding and the same 0 for months
                ' whose rri value is 0.
                If rri.Gennaio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 1, 0) 'Mensile Gennaio
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 1, CInt(Pch_off_mensili(1) * 100) / 100)
                End If
                If rri.Febbraio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 2, 0) 'Mensile Febbraio
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 2, CInt(Pch_off_mensili(2) * 100) / 100)
                End If
                If rri.Marzo = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 3, 0) 'Mensile Marzo
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 3, CInt(Pch_off_mensili(3) * 100) / 100)
                End If
                If rri.Aprile = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 4, 0) 'Mensile Aprile
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 4, CInt(Pch_off_mensili(4) * 100) / 100)
                End If
                If rri.Maggio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 5, 0) 'Mensile Maggio
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 5, CInt(Pch_off_mensili(5) * 100) / 100)
                End If
                If rri.Giugno = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 6, 0) 'Mensile Giugno
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 6, CInt(Pch_off_mensili(6) * 100) / 100)
                End If
                If rri.Luglio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 7, 0) 'Mensile Luglio
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 7, CInt(Pch_off_mensili(7) * 100) / 100)
                End If
                If rri.Agosto = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 8, 0) 'Mensile Agosto
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 8, CInt(Pch_off_mensili(8) * 100) / 100)
                End If
                If rri.Settembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 9, 0) 'Mensile Settembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 9, CInt(Pch_off_mensili(9) * 100) / 100)
                End If
                If rri.Ottobre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 10, 0) 'Mensile Ottobre
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 10, CInt(Pch_off_mensili(10) * 100) / 100)
                End If
                If rri.Novembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 11, 0) 'Mensile Novembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 11, CInt(Pch_off_mensili(11) * 100) / 100)
                End If
                If rri.Dicembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(2, 12, 0) 'Mensile Dicembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(2, 12, CInt(Pch_off_mensili(12) * 100) / 100)
                End If

                ' Row 3 holds Pgn_env_mensili, handled like rows 1 and 2.
                If rri.Gennaio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 1, 0) 'Mensile Gennaio
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 1, CInt(Pgn_env_mensili(1) * 100) / 100)
                End If
                If rri.Febbraio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 2, 0) 'Mensile Febbraio
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 2, CInt(Pgn_env_mensili(2) * 100) / 100)
                End If
                If rri.Marzo = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 3, 0) 'Mensile Marzo
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 3, CInt(Pgn_env_mensili(3) * 100) / 100)
                End If
                If rri.Aprile = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 4, 0) 'Mensile Aprile
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 4, CInt(Pgn_env_mensili(4) * 100) / 100)
                End If
                If rri.Maggio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 5, 0) 'Mensile Maggio
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 5, CInt(Pgn_env_mensili(5) * 100) / 100)
                End If
                If rri.Giugno = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 6, 0) 'Mensile Giugno
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 6, CInt(Pgn_env_mensili(6) * 100) / 100)
                End If
                If rri.Luglio = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 7, 0) 'Mensile Luglio
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 7, CInt(Pgn_env_mensili(7) * 100) / 100)
                End If
                If rri.Agosto = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 8, 0) 'Mensile Agosto
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 8, CInt(Pgn_env_mensili(8) * 100) / 100)
                End If
                If rri.Settembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 9, 0) 'Mensile Settembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 9, CInt(Pgn_env_mensili(9) * 100) / 100)
                End If
                If rri.Ottobre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 10, 0) 'Mensile Ottobre
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 10, CInt(Pgn_env_mensili(10) * 100) / 100)
                End If
                If rri.Novembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 11, 0) 'Mensile Novembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 11, CInt(Pgn_env_mensili(11) * 100) / 100)
                End If
                If rri.Dicembre = 0 Then
                    AxMSFlexGrid2.set_TextMatrix(3, 12, 0) 'Mensile Dicembre
                Else
                    AxMSFlexGrid2.set_TextMatrix(3, 12, CInt(Pgn_env_mensili(12) * 100) / 100)
                End If

                ' Row 4 shows FC for all twelve months without the rri month check, so a month
                ' with rri 0 still shows its FC value.
                AxMSFlexGrid2.set_TextMatrix(4, 1, CInt(FC(1) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 2, CInt(FC(2) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 3, CInt(FC(3) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 4, CInt(FC(4) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 5, CInt(FC(5) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 6, CInt(FC(6) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 7, CInt(FC(7) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 8, CInt(FC(8) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 9, CInt(FC(9) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 10, CInt(FC(10) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 11, CInt(FC(11) * 100) / 100)
                AxMSFlexGrid2.set_TextMatrix(4, 12, CInt(FC(12) * 100) / 100)

                ' Row 5 shows t_on_gen rounded to one decimal by CInt(x * 10) / 10: 23.46 becomes
                ' 234.6, then 235, then 23.5.
                AxMSFlexGrid2.set_TextMatrix(5, 1, CInt(t_on_gen(1) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 2, CInt(t_on_gen(2) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 3, CInt(t_on_gen(3) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 4, CInt(t_on_gen(4) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 5, CInt(t_on_gen(5) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 6, CInt(t_on_gen(6) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 7, CInt(t_on_gen(7) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 8, CInt(t_on_gen(8) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 9, CInt(t_on_gen(9) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 10, CInt(t_on_gen(10) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 11, CInt(t_on_gen(11) * 10) / 10)
                AxMSFlexGrid2.set_TextMatrix(5, 12, CInt(t_on_gen(12) * 10) / 10)

                ' Row 6 holds R_mensili only for RadioButton45; with RadioButton24 it keeps the 0
                ' written by the clearing loop.
                If RadioButton45.Checked = True Then

                    If rri.Gennaio = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 1, 0) 'Mensile Gennaio
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 1, CInt(R_mensili(1) * 10) / 10)
                    End If
                    If rri.Febbraio = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 2, 0) 'Mensile Febbraio
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 2, CInt(R_mensili(2) * 10) / 10)
                    End If
                    If rri.Marzo = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 3, 0) 'Mensile Marzo
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 3, CInt(R_mensili(3) * 10) / 10)
                    End If
                    If rri.Aprile = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 4, 0) 'Mensile Aprile
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 4, CInt(R_mensili(4) * 10) / 10)
                    End If
                    If rri.Maggio = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 5, 0) 'Mensile Maggio
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 5, CInt(R_mensili(5) * 10) / 10)
                    End If
                    If rri.Giugno = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 6, 0) 'Mensile Giugno
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 6, CInt(R_mensili(6) * 10) / 10)
                    End If
                    If rri.Luglio = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 7, 0) 'Mensile Luglio
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 7, CInt(R_mensili(7) * 10) / 10)
                    End If
                    If rri.Agosto = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 8, 0) 'Mensile Agosto
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 8, CInt(R_mensili(8) * 10) / 10)
                    End If
                    If rri.Settembre = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 9, 0) 'Mensile Settembre
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 9, CInt(R_mensili(9) * 10) / 10)
                    End If
                    If rri.Ottobre = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 10, 0) 'Mensile Ottobre
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 10, CInt(R_mensili(10) * 10) / 10)
                    End If
                    If rri.Novembre = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 11, 0) 'Mensile Novembre
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 11, CInt(R_mensili(11) * 10) / 10)
                    End If
                    If rri.Dicembre = 0 Then
                        AxMSFlexGrid2.set_TextMatrix(6, 12, 0) 'Mensile Dicembre
                    Else
                        AxMSFlexGrid2.set_TextMatrix(6, 12, CInt(R_mensili(12) * 10) / 10)
                    End If
                End If

                'Chiudo la finestra della sessione avviata per la risoluzione iterativa
                f2.Close()
                ' iterazioni is the pass count at Exit For, so a run that converged on the first
                ' pass reports 1.
                MsgBox("La soluzione, dopo " & iterazioni & " iterazioni, è andata a convergenza!", MsgBoxStyle.Information, "PRIVETRO")
                ' MsgBox is modal, so the form is repainted with the new grid after the message is
                ' dismissed.
                Me.Refresh()

                'Codice relativo al sistema di generazione dell'impianto di Tabella 11
            ElseIf RadioButton9.Checked = True Then
                ' Branch for RadioButton9: a single pass of the chain with no iteration, no wait
                ' window and no grid output. A False from either check closes f2 and exits.
                If Sistema_Recuperatore() = False Then
                    f2.Close()
                    Exit Sub
                End If
                Sistema_Emissione()
                Sistema_Distribuzione()
                Sistema_Accumulo()
                If Sistema_Generazione() = False Then
                    f2.Close()
                    Exit Sub
                End If


                'Codice relativo al sistema di generazione dell'impianto di Tabella 12
            ElseIf RadioButton25.Checked = True Then
                ' RadioButton25 runs the same single pass as the RadioButton9 branch.
                If Sistema_Recuperatore() = False Then
                    f2.Close()
                    Exit Sub
                End If
                Sistema_Emissione()
                Sistema_Distribuzione()
                Sistema_Accumulo()
                If Sistema_Generazione() = False Then
                    f2.Close()
                    Exit Sub
                End If


                'Codice relativo al sistema di generazione dell'impianto di Tabella 13
            ElseIf RadioButton26.Checked = True Then
                ' RadioButton26 also runs one pass with no iteration or grid output.
                If Sistema_Recuperatore() = False Then
                    f2.Close()
                    Exit Sub
                End If
                Sistema_Emissione()
                Sistema_Distribuzione()
                Sistema_Accumulo()
                If Sistema_Generazione() = False Then
                    f2.Close()
                    Exit Sub
                End If


            End If

            ' Runs after every branch, including when no generator option is checked and no
            ' calculation ran. Comparing the text with 0 converts it to a number, so non-numeric
            ' text throws into the Catch even though the calculation has already run. A zero
            ' disables these controls; any other number enables them.
            If TextBox171.Text = 0 Then
                GroupBox26.Enabled = False
                GroupBox76.Enabled = False
                GroupBox77.Enabled = False
                TextBox86.Enabled = False
                ComboBox52.Enabled = False
                ComboBox56.Enabled = False
                GroupBox25.Enabled = False
            Else
                GroupBox26.Enabled = True
                GroupBox76.Enabled = True
                GroupBox77.Enabled = True
                TextBox86.Enabled = True
                ComboBox52.Enabled = True
                ComboBox56.Enabled = True
                ' When ComboBox27 reads exactly "Riscaldamento + ACS", GroupBox25 stays disabled
                ' even though the other controls are enabled.
                If ComboBox27.Text = "Riscaldamento + ACS" Then
                    GroupBox25.Enabled = False
                Else
                    GroupBox25.Enabled = True
                End If


            End If

            'Comando che salva i dati dell'impianto nella stringa di definizione del progetto 
            Salva_impianto_Riscaldamento()

            ' Reached only when no check or calculation exited, so the changes below mark a
            ' completed run: Panel55 replaces Panel29, Button30 becomes usable, and Button156 and
            ' Button32 are disabled.
            Panel29.Visible = False
            Panel55.Visible = True


            Button30.Enabled = True

            Button156.Enabled = False
            Button32.Enabled = False

            Button163.Visible = False
            TextBox392.Visible = False

            TextBox463.Visible = True
            TextBox464.Visible = False

        Catch ex As Exception
            ' Any exception in the Try ends here with the generic input message, whether from CDbl
            ' on non-numeric text, an Integer overflow while rounding, or an error inside the
            ' calculation calls.
            MsgBox("Inserire tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
            ' flag11 is set to False only on this path; the other exits in this handler leave it
            ' unchanged.
            flag11 = False
            ' Closes f2 whether or not it was shown, then leaves without the save or the UI
            ' changes.
            f2.Close()
            Exit Sub
        End Try


    End Sub


End Class
