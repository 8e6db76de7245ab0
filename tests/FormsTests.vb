Imports EN_13790_v_01

Public Class FormsTests

    <Fact>
    Public Sub IComponentiOpachiAggiuntiConForm9VannoNellEdificioENellaGriglia()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        ' Form9 as Button181 makes it, shown without blocking so that the test can fill it.
        Dim d As New Form9
        d.Show()
        d.TextBox1.Text = "Parete sud"
        d.ComboBox1.SelectedItem = "1:Parete verso esterno"
        d.ComboBox2.SelectedItem = "1:Esterno"
        d.ComboBox4.SelectedItem = "Sud"
        d.ComboBox5.SelectedItem = "Scura"
        d.TextBox2.Text = "20"
        d.TextBox3.Text = CStr(0.5)
        Rispondi(Sub() d.Button1.PerformClick())
        ' A floor on the ground: its Ft comes from the surroundings, and with no exposure it has no
        ' solar gains.
        d.ComboBox6.SelectedIndex = 0
        d.TextBox1.Text = "Pavimento"
        d.ComboBox1.SelectedItem = "4:Pavimento verso terreno o esterno"
        d.ComboBox2.SelectedItem = "2:Terreno"
        d.TextBox2.Text = "40"
        d.TextBox3.Text = "1"
        Rispondi(Sub() d.Button1.PerformClick())
        Assert.Equal({"Creato nuovo elemento opaco", "Creato nuovo elemento opaco"}, Messaggi)
        Assert.Equal("2:Pavimento", d.ComboBox6.Text)
        d.Close()

        Assert.Equal(2, edificio_selezionato.Involucri_opachi.Totale)
        Dim parete As Privetro.Privetro.Involucro_opaco = edificio_selezionato.Involucri_opachi.TrovaIndice(0)
        Dim pavimento As Privetro.Privetro.Involucro_opaco = edificio_selezionato.Involucri_opachi.TrovaIndice(1)
        Assert.Equal(0.45F, pavimento.Ft)
        Assert.Equal(18.0, pavimento.Ht, 4)
        Assert.Equal(0.0F, pavimento.Psol_Gen)
        Dim g As AxMSFlexGridLib.AxMSFlexGrid = f.AxMSFlexGrid17
        Assert.Equal({parete.Id.ToString(), "Parete sud", "Parete verso esterno", "Sud", CStr(10), "1"},
                     {g.TextMatrix(1, 0), g.TextMatrix(1, 1), g.TextMatrix(1, 2), g.TextMatrix(1, 5), g.TextMatrix(1, 11), g.TextMatrix(1, 24)})
        Assert.Equal({"Pavimento", "Pavimento verso terreno o esterno", CStr(18), "4"}, {g.TextMatrix(2, 1), g.TextMatrix(2, 2), g.TextMatrix(2, 11), g.TextMatrix(2, 24)})
        ' The totals the needs calculation reads: Ht of both, and in January the sun on the dark
        ' south wall less its loss to the sky (EN ISO 13790 11.3).
        Assert.Equal(28.0, HtO)
        Dim sole As Double = 0.9 * 0.04 * 0.5 * 20 * dp.IrrV_S_Gen / 0.0864 - 0.5 * 0.04 * 4.5 * 11 * 0.5 * 20
        Assert.Equal(CInt(sole), Ps1totO)
        Assert.True(Ps1totO > 0)
    End Sub

    <Fact>
    Public Sub Form14RiusatoDaForm1MostraOgniVoltaIValoriDellUltimoCalcolo()
        Dim f As Form1 = Avvia()
        Dim letti As New List(Of String)
        For Each gennaio As Double In {12.5, 40.25}
            ' What the primary-energy calculation leaves: the monthly need before and after the
            ' photovoltaic share and the yearly totals.
            For m As Integer = 1 To 12
                EPh_mensili_totale(m) = gennaio / m
                EPh_mensili(m) = gennaio / m - 2
            Next
            EPh_totale = gennaio * 3
            EPh = gennaio * 3 - 24
            ' Button188 shows on the plant screen after that calculation; its Click runs as the
            ' user's click does.
            Gestisci(Sub() GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Button188, {EventArgs.Empty}),
                     Sub(r)
                         Dim g As AxMSFlexGridLib.AxMSFlexGrid = CType(r, Form14).AxMSFlexGrid1
                         letti.Add(String.Join("|", g.TextMatrix(0, 1), g.TextMatrix(1, 1), g.TextMatrix(2, 1), g.TextMatrix(1, 5), g.TextMatrix(1, 13), g.TextMatrix(2, 13)))
                         r.DialogResult = DialogResult.OK
                     End Sub)
        Next
        Assert.Equal({String.Join("|", "Gennaio", CStr(12.5), CStr(10.5), CStr(2.5), CStr(37.5), CStr(13.5)),
                      String.Join("|", "Gennaio", CStr(40.25), CStr(38.25), CStr(8.05), CStr(120.75), CStr(96.75))}, letti)
    End Sub

End Class
