Imports EN_13790_v_01

''' <summary>
''' A small building in Milano described through the real Form1 as a user does it (Panel12, steps 1-5)
''' and its monthly EN 13790 calculation (Button27). Shared by the job tests.
''' One storey, 10 x 10 m, 3 m high: walls 116 m2 to the north, flat roof 100 m2, floor on the ground
''' 100 m2, one double-glazed wooden window of 4 m2 facing south. Residential, one bathroom,
''' 0.5 air changes, thermal capacity "Media", context "Campagna". No wall description is chosen in
''' Form9, so no thermal-bridge share is added.
''' </summary>
Public Module EdificioDiProva

    ''' <summary>Start page: "Entra" with no key (Lombardia).</summary>
    Public Sub Entra(ByVal f As Form1)
        Rispondi(Sub() f.Button56.PerformClick())
    End Sub

    ''' <summary>Step 1: a new building in Milano, context Campagna, saved with Button14.</summary>
    Public Sub DatiEdificio(ByVal f As Form1, Optional ByVal nome As String = "Casa di prova")
        Rispondi(Sub()
                     f.ComboBox9.SelectedIndex = 0
                     f.TextBox107.Text = nome
                     f.ComboBox3.SelectedItem = "Milano"
                     f.ComboBox34.SelectedItem = "Milano"
                     f.ComboBox46.SelectedItem = "Campagna"
                     f.TextBox490.Text = "Mario Rossi"
                     f.TextBox487.Text = "Via Roma 1"
                     f.Button14.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>Step 2: built 1961-1976, masonry, no renovation, 3 m, one floor (Button13).</summary>
    Public Sub DatiCostruzione(ByVal f As Form1)
        Rispondi(Sub()
                     f.ComboBox53.SelectedItem = "1961 - 1976"
                     f.RadioButton4.Checked = True
                     f.TextBox6.Text = "3"
                     f.NumericUpDown1.Value = 1
                     f.Button13.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>Step 3: residential zone of 100 m2 net, 270 m3 net, air changes (Button184), crowding
    ''' (Button185), hot-water need of one 100 m2 flat (Button189), saved with Button15.</summary>
    Public Sub ZonaRiscaldata(ByVal f As Form1)
        Rispondi(Sub()
                     f.ComboBox11.SelectedItem = "Edifici residenziali"
                     f.ComboBox14.SelectedItem = "Media"
                     f.TextBox1.Text = "100"
                     f.TextBox3.Text = "110"
                     f.TextBox4.Text = "270"
                     f.TextBox5.Text = "330"
                     f.ComboBox51.SelectedItem = "1"
                     f.NumericUpDown10.Value = 1
                     f.NumericUpDown45.Value = 1
                     f.TextBox184.Text = "0"
                     f.TextBox185.Text = "1"
                     f.TextBox187.Text = "0"
                     f.TextBox188.Text = "0"
                  End Sub)
        Rispondi(Sub() f.Button185.PerformClick())
        Rispondi(Sub() f.Button184.PerformClick())
        Rispondi(Sub() f.Button189.PerformClick())
        Rispondi(Sub() f.Button15.PerformClick())
    End Sub

    Private WithEvents chiusura As New Timer With {.Interval = 40}

    ''' <summary>Clicks a button of a dialog (Form9, Form10) and answers OK to the message box it
    ''' shows, keeping its text in Messaggi (the harness's timer waits while it handles the dialog).</summary>
    Public Sub Clicca(ByVal b As Button)
        chiusura.Start()
        Try
            b.PerformClick()
        Finally
            chiusura.Stop()
        End Try
    End Sub

    Private Sub chiusura_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles chiusura.Tick
        For Each m As Form In Application.OpenForms
            If m.GetType().Name = "MessageBoxForm" AndAlso m.Visible Then
                Annota(m)
                m.DialogResult = DialogResult.OK
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Fills Form9 for one opaque component and clicks its "Salva".</summary>
    Public Function Opaco(ByVal nome As String, ByVal tipo As Integer, ByVal ambiente As Integer, ByVal esposizione As String,
                          ByVal superficie As Double, ByVal U As Double, Optional ByVal Ft As String = Nothing) As Action(Of Form)
        Return Sub(d As Form)
                   Dim f9 As Form9 = CType(d, Form9)
                   f9.ComboBox6.SelectedIndex = 0
                   f9.TextBox1.Text = nome
                   f9.ComboBox1.SelectedIndex = tipo - 1
                   For i As Integer = 0 To f9.ComboBox2.Items.Count - 1
                       If CStr(f9.ComboBox2.Items(i)).StartsWith(ambiente & ":") Then f9.ComboBox2.SelectedIndex = i
                   Next
                   If Ft IsNot Nothing Then f9.TextBox4.Text = Ft
                   f9.ComboBox4.SelectedItem = esposizione
                   f9.ComboBox5.SelectedItem = "Media"
                   f9.TextBox2.Text = CStr(superficie)
                   f9.TextBox3.Text = CStr(U)
                   f9.TextBox5.Text = "1"
                   Clicca(f9.Button1)
               End Sub
    End Function

    ''' <summary>Step 4: walls (U given), roof and floor through Form9, saved with Button170.</summary>
    Public Sub InvolucroOpaco(ByVal f As Form1, ByVal Uparete As Double)
        Gestisci(Sub() f.Button181.PerformClick(),
                 Opaco("Pareti", 1, 1, "Nord", 116, Uparete),
                 Opaco("Copertura", 2, 1, "Orizzontale", 100, 0.5),
                 Opaco("Pavimento", 4, 2, "", 100, 0.6),
                 Sub(d) d.Close())
        Rispondi(Sub() f.Button170.PerformClick())
    End Sub

    ''' <summary>Step 5: one wooden double-glazed window of 2 x 2 m facing south, through Form10 and its Chiudi.</summary>
    Public Sub InvolucroTrasparente(ByVal f As Form1)
        Gestisci(Sub() f.Button26.PerformClick(),
                 Sub(d As Form)
                     Dim f10 As Form10 = CType(d, Form10)
                     f10.TextBox15.Text = "Finestra sud"
                     f10.ComboBox1.SelectedItem = "Legno"
                     f10.ComboBox2.SelectedItem = "Doppio"
                     f10.ComboBox3.SelectedItem = "Metallico"
                     f10.TextBox9.Text = "7"
                     f10.TextBox2.Text = "4"
                     f10.NumericUpDown1.Value = 1
                     f10.ComboBox4.SelectedItem = "Sud"
                     f10.ComboBox7.SelectedIndex = -1
                     Clicca(f10.Button4)
                     Clicca(f10.Button1)
                     f10.Button2.PerformClick()
                 End Sub)
    End Sub

    ''' <summary>The whole small building, from the start page to the monthly calculation (Button27).</summary>
    Public Sub CalcolaEdificioMilano(ByVal f As Form1, Optional ByVal Uparete As Double = 0.8)
        Entra(f)
        DatiEdificio(f)
        DatiCostruzione(f)
        ZonaRiscaldata(f)
        InvolucroOpaco(f, Uparete)
        InvolucroTrasparente(f)
        Rispondi(Sub() f.Button27.PerformClick())
    End Sub

End Module
