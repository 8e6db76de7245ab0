' Checks a heat recovery efficiency against monthly values, fills in a usage figure from the
' selected building category, and opens secondary dialogs and external links. The efficiency
' button stores the entered value in a field and tests each of twelve month pairs of form-level
' values, reporting every month where the recovered amount exceeds the total. Several numeric text
' boxes are normalised on losing focus through the shared field t and ReplacePointtoComma. An
' empty box becomes 0, which CSng in the usage calculation can convert where empty text would
' throw. Option Strict Off allows the implicit number and text conversions used throughout.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private ETArcv As Double 'Variabile in cui inserisco il valore dell'efficienza del recuperatore di calore

    ''' <summary>
    ''' Checks the input, stores it in ETArcv, then tests each month n with Qtotale_n - Qv_n *
    ''' ETArcv &lt; 0. It shows one message per failing month, and a summary only when no month
    ''' fails. The twelve blocks differ only in month index and name, so a change to the rule must
    ''' be repeated in all of them.
    ''' </summary>
    Private Sub Button186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button186.Click
        ' With Option Strict Off the text is converted to a number for this test. Text that is
        ' empty or not numeric shows the same message.
        If Not IsNumeric(TextBox18.Text) OrElse TextBox18.Text = 0 Then
            MsgBox("Inserire l'efficienza del recuperatore di calore!", MsgBoxStyle.Critical, "PRIVETRO")
        Else
            ' Any failing month sets this, and it stays False only if all twelve checks pass,
            ' which selects the final summary message.
            Dim controllo As Boolean = False
            ' The field is overwritten only when the input passes the test above, so a rejected
            ' entry leaves the previous efficiency in place.
            ETArcv = TextBox18.Text

            ' Example: Qtotale1 = 100, Qv1 = 150, ETArcv = 0.8 gives 100 - 120 = -20, so January
            ' is reported; a difference of exactly 0 is not.
            If Qtotale1 - Qv1 * ETArcv < 0 Then
                ' CInt(x * 10) / 10 shows one decimal: 123.456 becomes 1234.56, CInt gives 1235,
                ' shown as 123.5. CInt rounds halves to even, so 123.45 gives 1234.5, then 1234,
                ' shown as 123.4.
                MsgBox("Informazione: Nel mese di Gennaio il recupero di calore (" & CInt(Qv1 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale1 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale2 - Qv2 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Febbraio il recupero di calore (" & CInt(Qv2 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale2 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale3 - Qv3 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Marzo il recupero di calore (" & CInt(Qv3 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale3 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale4 - Qv4 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Aprile il recupero di calore (" & CInt(Qv4 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale4 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale5 - Qv5 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Maggio il recupero di calore (" & CInt(Qv5 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale5 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale6 - Qv6 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Giugno il recupero di calore (" & CInt(Qv6 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale6 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale7 - Qv7 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Luglio il recupero di calore (" & CInt(Qv7 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale7 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale8 - Qv8 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Agosto il recupero di calore (" & CInt(Qv8 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale8 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale9 - Qv9 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Settembre il recupero di calore (" & CInt(Qv9 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale9 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale10 - Qv10 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Ottobre il recupero di calore (" & CInt(Qv10 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale10 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale11 - Qv11 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Novembre il recupero di calore (" & CInt(Qv11 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale11 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            If Qtotale12 - Qv12 * ETArcv < 0 Then
                MsgBox("Informazione: Nel mese di Dicembre il recupero di calore (" & CInt(Qv12 * ETArcv * 10) / 10 & " kWh) è maggiore del fabbisogno mensile (" & CInt(Qtotale12 * 10) / 10 & " kWh) e quindi Qnh_r del relativo mese è pari a 0!", MsgBoxStyle.Information, "PRIVETRO")
                controllo = True
            End If
            ' Runs after all twelve checks, so any month messages always appear before this one.
            If controllo = False Then
                MsgBox("Informazione: In nessun mese il recupero di calore è maggiore del fabbisogno!", MsgBoxStyle.Information, "PRIVETRO")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates a fresh Form13 on each click, passes it a reference to this form, shows it modally
    ''' and disposes it after it closes.
    ''' </summary>
    Private Sub Button187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button187.Click
        Dim Aform13 As New Form13
        ' Must be set before ShowDialog, because the dialog runs to completion inside that call.
        Aform13.aform1 = Me
        Aform13.ShowDialog()
        ' A form shown with ShowDialog is not disposed when closed, so it is released here; the
        ' instance is never reused.
        Aform13.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the text into the shared field t, calls ReplacePointtoComma, and writes t back. The
    ''' order matters because the result is read from t after the call.
    ''' </summary>
    Private Sub TextBox182_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox182.LostFocus
        t = TextBox182.Text
        ReplacePointtoComma()
        TextBox182.Text = t

        ' A cleared box is set to 0 instead of being left blank.
        If TextBox182.Text = "" Then
            TextBox182.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Shows the existing form14 instance rather than a new one, so the same object is displayed on
    ''' every click.
    ''' </summary>
    Private Sub Button188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button188.Click
        form14.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens a new Form15 modally and disposes it once closed.
    ''' </summary>
    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim Aform15 As New Form15
        Aform15.ShowDialog()
        Aform15.Dispose()
    End Sub

    ''' <summary>
    ''' Fills TextBox171 from the exact text of ComboBox11. Only "Edifici residenziali" computes a
    ''' value, from four text boxes; every other listed category writes a fixed number. Text
    ''' matching no branch leaves TextBox171 unchanged.
    ''' </summary>
    Private Sub Button189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button189.Click
        Try
            If ComboBox11.Text = "Edifici residenziali" Then
                ' Weighted sum of four CSng inputs. Example: TextBox184 = 2, TextBox185 = 1 and
                ' the other two 0 give 87*2 + 72*1 = 246, converted to text on assignment.
                TextBox171.Text = 87 * CSng(TextBox184.Text) + 72 * CSng(TextBox185.Text) + 58 * CSng(TextBox187.Text) + 43 * CSng(TextBox188.Text)
            ElseIf ComboBox11.Text = "Collegi, luoghi di ricovero, case di pena, caserme, conventi" Then
                TextBox171.Text = 1455
            ElseIf ComboBox11.Text = "Alberghi, pensioni con servizi per ogni camera con bagno" Then
                TextBox171.Text = 3500
            ElseIf ComboBox11.Text = "Alberghi, pensioni con doccia ogni camera" Then
                TextBox171.Text = 1745
            ElseIf ComboBox11.Text = "Alberghi, pensioni con servizi comuni" Then
                TextBox171.Text = 1455
            ElseIf ComboBox11.Text = "Ospedali, cliniche, case di cura e assimilabili con servizi comuni" Then
                TextBox171.Text = 1455
            ElseIf ComboBox11.Text = "Ospedali, cliniche, case di cura e assimilabili con servizi in ogni stanza" Then
                TextBox171.Text = 3500
            ElseIf ComboBox11.Text = "Edifici adibiti ad attività ricreative, associative e di culto" Then
                TextBox171.Text = 580
            ElseIf ComboBox11.Text = "Edifici adibiti ad attività industriali, commerciali e assimilabili" Then
                TextBox171.Text = 580
            ElseIf ComboBox11.Text = "Edifici adibiti ad attività sportive" Then
                TextBox171.Text = 1165
            ElseIf ComboBox11.Text = "Edifici adibiti ad attività scolastiche" Then
                TextBox171.Text = 580
            ElseIf ComboBox11.Text = "Edifici per uffici e assimilabili" Then
                TextBox171.Text = 580
            End If
        Catch
            ' Reached when CSng cannot convert a residential input, such as non-numeric text.
            ' TextBox171 keeps its old value, because the failing expression is evaluated before
            ' the assignment.
            MsgBox("Impossibile calcolare il tipo di fruizione degli ambienti, assicurarsi di aver inserito tutti i dati correttamente!", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub


    ''' <summary>
    ''' Opens a new Form16 modally and disposes it once closed.
    ''' </summary>
    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
        Dim Aform16 As New Form16
        Aform16.ShowDialog()
        Aform16.Dispose()
    End Sub

    ''' <summary>
    ''' Process.Start passes the mail URI to the system's default handler; if it cannot be started,
    ''' the exception is caught and a message shown.
    ''' </summary>
    Private Sub LinkLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.Click
        Try
            System.Diagnostics.Process.Start("mailto:info@certificazione-energetica.example")
        Catch
            MsgBox("Impossibile creare un e-mail", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the web address, which opens in the default browser.
    ''' </summary>
    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Try
            System.Diagnostics.Process.Start("http://www.certificazione-energetica.example")
        Catch
            MsgBox("Impossibile aprire la pagina web", MsgBoxStyle.Critical, "PRIVETRO")
        End Try
    End Sub

    ''' <summary>
    ''' Same normalisation as TextBox182. This box feeds the first term (factor 87) of the
    ''' residential formula in Button189_Click.
    ''' </summary>
    Private Sub TextBox184_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox184.LostFocus
        t = TextBox184.Text
        ReplacePointtoComma()
        TextBox184.Text = t

        If TextBox184.Text = "" Then
            TextBox184.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation, for the second term (factor 72) of the residential formula.
    ''' </summary>
    Private Sub TextBox185_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox185.LostFocus
        t = TextBox185.Text
        Call ReplacePointtoComma()
        TextBox185.Text = t

        If TextBox185.Text = "" Then
            TextBox185.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Same normalisation, for the third term (factor 58) of the residential formula.
    ''' </summary>
    Private Sub TextBox187_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox187.LostFocus
        t = TextBox187.Text
        Call ReplacePointtoComma()
        TextBox187.Text = t

        If TextBox187.Text = "" Then
            TextBox187.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation, for the fourth term (factor 43) of the residential formula.
    ''' </summary>
    Private Sub TextBox188_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox188.LostFocus
        t = TextBox188.Text
        Call ReplacePointtoComma()
        TextBox188.Text = t

        If TextBox188.Text = "" Then
            TextBox188.Text = 0
        End If
    End Sub

#Region " Windows Form Designer generated code "

#End Region

End Class
