Imports EN_13790_v_01

''' <summary>
''' Form1's hint box, indicator views and way to the certificate, and the dialogs Form10, Form11,
''' Form16 (and Form6, Form15), through the program started as Module1.main does. PerformClick
''' acts only on what the user can see.
''' </summary>
Public Class FormsLayoutTests

    ' The first screen, Panel12, in place of the start page, as Button56 leaves it.
    Private Function Entra() As Form1
        Dim f As Form1 = Avvia()
        f.Panel128.Visible = False
        f.Panel12.Visible = True
        Return f
    End Function

    ' Panel33's last page with the energies and factors the earlier steps write, then Button72.
    Private Sub CalcolaIndicatori(ByVal f As Form1)
        f.Panel12.Visible = False
        f.Panel33.Visible = True
        f.Panel72.Visible = False
        f.Panel81.Visible = True
        For Each tb As TextBox In New TextBox() {f.TextBox2, f.TextBox47, f.TextBox393}
            tb.Text = "1000"
        Next
        For Each tb As TextBox In New TextBox() {f.TextBox395, f.TextBox396, f.TextBox398, f.TextBox400, f.TextBox402, f.TextBox403, f.TextBox447, f.TextBox448, f.TextBox450, f.TextBox451, f.TextBox1, f.TextBox5, f.TextBox61, f.TextBox62, f.TextBox70, f.TextBox164, f.TextBox165, f.TextBox394}
            tb.Text = "1"
        Next
        Rispondi(Sub() f.Button72.PerformClick())
        Assert.Empty(Messaggi)
    End Sub

    <Fact>
    Public Sub Button10ChiudeEButton9RiapreISuggerimenti()
        Dim f As Form1 = Entra()
        f.Button10.PerformClick()
        Assert.Equal(16, f.Panel83.Height)
        Assert.True(f.Button9.Visible)
        Assert.False(f.Button10.Visible)
        f.Button9.PerformClick()
        Assert.Equal(232, f.Panel83.Height)
        Assert.True(f.Button10.Visible)
    End Sub

    <Fact>
    Public Sub Button36_37_51MostranoUnIndicatoreAllaVolta()
        Dim f As Form1 = Entra()
        CalcolaIndicatori(f)
        Assert.True(f.Panel61.Visible)
        f.Button37.PerformClick()
        Assert.Equal({False, True, False}, {f.Panel61.Visible, f.Panel77.Visible, f.Panel56.Visible})
        f.Button51.PerformClick()
        Assert.Equal({False, False, True}, {f.Panel61.Visible, f.Panel77.Visible, f.Panel56.Visible})
        f.Button36.PerformClick()
        Assert.Equal({True, False, False}, {f.Panel61.Visible, f.Panel77.Visible, f.Panel56.Visible})
    End Sub

    <Fact>
    Public Sub Button8PortaACertificazioneDoveAllegatoESiApreEButton53Torna()
        Dim f As Form1 = Entra()
        edificio_selezionato = edifici.Aggiungi("Casa Rossi")
        CalcolaIndicatori(f)
        f.Button8.PerformClick()
        Assert.True(f.Panel8.Visible)
        Assert.False(f.Panel33.Visible)
        Assert.True(f.Panel47.Visible And f.Panel78.Visible And f.Button6.Enabled And f.GroupBox18.Enabled)
        Assert.True(f.MenuItem27.Enabled And f.MenuItem29.Enabled And f.MenuItem3.Enabled)
        Dim controlli As Integer
        Gestisci(Sub() f.MenuItem29.PerformClick(), Sub(d)
                                                        controlli = d.Controls.Count
                                                        d.Close()
                                                    End Sub)
        Assert.True(controlli > 0)
        f.Button53.PerformClick()
        Assert.True(f.Panel33.Visible)
        Assert.False(f.MenuItem29.Enabled)
    End Sub

    <Fact>
    Public Sub Form10SiApreDaButton26ECalcolaLaUDelSerramento()
        Dim f As Form1 = Entra()
        edificio_selezionato = edifici.Aggiungi("Casa Rossi")
        f.Panel40.Visible = True
        Dim elemento, psi, u As String
        Dim distanziatore As Boolean
        Gestisci(Sub() f.Button26.PerformClick(), Sub(d)
                                                      Dim f10 As Form10 = DirectCast(d, Form10)
                                                      elemento = f10.ComboBox6.Text
                                                      f10.ComboBox1.SelectedItem = "Legno"
                                                      f10.ComboBox2.SelectedItem = "Doppio"
                                                      f10.ComboBox3.SelectedItem = "Metallico"
                                                      f10.TextBox2.Text = "2"
                                                      f10.TextBox9.Text = "6"
                                                      f10.Button4.PerformClick()
                                                      psi = f10.TextBox8.Text
                                                      u = f10.TextBox13.Text
                                                      f10.ComboBox2.SelectedItem = "Singolo"
                                                      distanziatore = f10.ComboBox3.Enabled
                                                      f10.Button2.PerformClick()
                                                  End Sub)
        Assert.Equal("(Nuovo elemento)", elemento)
        Assert.Equal(0.06, CDbl(psi))
        Assert.Equal(3.26, CDbl(u))
        Assert.False(distanziatore)
    End Sub

    <Fact>
    Public Sub Form11SiApreDaButton29EForm6EForm15HannoILoroControlli()
        Dim f As Form1 = Entra()
        f.Panel40.Visible = True
        Dim visti As Boolean
        Gestisci(Sub() f.Button29.PerformClick(), Sub(d)
                                                      Dim f11 As Form11 = DirectCast(d, Form11)
                                                      visti = f11.Button1.Visible And f11.ComboBox11.Visible And f11.ComboBox6.Visible And f11.ComboBox10.Visible
                                                      d.Close()
                                                  End Sub)
        Assert.True(visti)
        Assert.True(f.CheckBox1.Checked)
        ' Form15 fills itself on Load from a calculated building; its layout is there once made.
        For Each altra As Form In New Form() {New Form6, New Form15}
            Assert.True(altra.Controls.Count > 0, altra.Name)
            altra.Dispose()
        Next
    End Sub

End Class
