Imports EN_13790_v_01

''' <summary>
''' The jobs of the needs screen (Panel12) through the real Form1, on the small building of
''' EdificioDiProva.
''' </summary>
Public Class NeedsTests

    ''' <summary>Goes back to step 1, loads the building again from the archive choosing it in ComboBox9,
    ''' and walks the steps forward to step 5 as the user does (each step saves).</summary>
    Private Shared Function Riapri(ByVal f As Form1) As Privetro.Privetro.Edificio
        Dim id As Integer = edificio_selezionato.Id
        For Each b As Button In {f.Button171, f.Button169, f.Button160, f.Button161}
            b.PerformClick()
        Next
        Rispondi(Sub()
                     f.ComboBox9.SelectedIndex = f.ComboBox50.Items.IndexOf(id.ToString())
                     GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ComboBox9, {EventArgs.Empty})
                 End Sub)
        Dim e As Privetro.Privetro.Edificio = edificio_selezionato
        For Each b As Button In {f.Button14, f.Button13, f.Button15, f.Button170}
            Rispondi(Sub() b.PerformClick())
        Next
        Assert.True(f.Panel40.Visible)
        Return e
    End Function

    <Fact>
    Public Sub DatiEdificioCreanoESalvanoLEdificio()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        Assert.Empty(Messaggi)
        Assert.Equal("PRIVETRO - Casa di prova", f.Text)
        Assert.True(f.Panel18.Visible)
        Assert.Contains("Casa di prova", f.ComboBox9.Items.Cast(Of Object).Select(Function(o) CStr(o)))
        Dim e As Privetro.Privetro.Edificio = db.CaricaEdificio(edificio_selezionato.Id)
        Assert.Equal("Milano", e.Comune)
        Assert.Equal("Mario Rossi", e.DatiAmministrativi.Intestatario)
        Assert.Equal(-5, TemperaturaProgetto)
    End Sub

    <Fact>
    Public Sub DatiCostruzioneSalvanoPeriodoStrutturaEAltezza()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        DatiCostruzione(f)
        Assert.Empty(Messaggi)
        Assert.True(f.Panel16.Visible)
        Dim e As Privetro.Privetro.Edificio = db.CaricaEdificio(edificio_selezionato.Id)
        Assert.Equal(4, e.RangeAnni.Id)
        Assert.Equal(1, e.Struttura.Id)
        Assert.Equal(1, e.Ristrutturazioni.Totale)
        Assert.Equal(3.0, e.ImpiantoRiscaldamento.altezza)
    End Sub

    <Fact>
    Public Sub ZonaRiscaldataCalcolaRicambiApportiEAcquaCaldaESalva()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        DatiCostruzione(f)
        ZonaRiscaldata(f)
        Assert.Empty(Messaggi)
        Assert.Equal(0.5, CDbl(f.TextBox170.Text))
        Assert.Equal(0.04, CDbl(f.TextBox172.Text))
        Assert.Equal(72.0, CDbl(f.TextBox171.Text))
        Assert.True(f.Panel38.Visible)
        Dim ar As Privetro.Privetro.Ambiente_riscaldato = db.CaricaEdificio(edificio_selezionato.Id).Ambienti_riscaldati.TrovaIndice(0)
        Assert.Equal(100.0, ar.SuperficieNetta)
        Assert.Equal(330.0, ar.VolumeLordo)
        Assert.Equal(0.5, ar.Ricambi)
        Assert.Equal(72.0, ar.Q1w)
    End Sub

    <Fact>
    Public Sub ComponentiOpachiSiAggiungonoModificanoEliminanoESalvano()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        DatiCostruzione(f)
        ZonaRiscaldata(f)
        InvolucroOpaco(f, 0.8)
        Assert.Equal({"Creato nuovo elemento opaco", "Creato nuovo elemento opaco", "Creato nuovo elemento opaco"}, Messaggi)
        Assert.Equal("Pavimento", f.AxMSFlexGrid17.TextMatrix(3, 1))
        ' back to step 4, the wall's U from 0.8 to 0.4 through Form9
        f.Button171.PerformClick()
        Gestisci(Sub() f.Button181.PerformClick(),
                 Sub(d As Form)
                     Dim f9 As Form9 = CType(d, Form9)
                     f9.ComboBox6.SelectedIndex = 1
                     f9.TextBox3.Text = "0.4"
                     Clicca(f9.Button1)
                 End Sub, Sub(d) d.Close())
        Assert.Equal("L'elemento selezionato è stato modificato!", Messaggi.Last())
        Assert.Equal("0.4", f.AxMSFlexGrid17.TextMatrix(1, 6))
        ' the floor away
        f.AxMSFlexGrid17.Row = 3
        Rispondi(Sub() f.Button182.PerformClick(), DialogResult.Yes)
        Assert.Equal("L'elemento selezionato è stato eliminato!", Messaggi.Last())
        Assert.Equal("", f.AxMSFlexGrid17.TextMatrix(3, 1))
        Assert.Equal(2, edificio_selezionato.Involucri_opachi.Totale)
        ' a wall towards a heated stairwell, Ft 0: its area counts in the walls' mean U, with no loss
        Gestisci(Sub() f.Button181.PerformClick(), Opaco("Vano scala", 1, 1, "Nord", 44, 1, "0"), Sub(d) d.Close())
        Rispondi(Sub() f.Button170.PerformClick())
        Assert.True(f.Panel40.Visible)
        Assert.Equal(0.29, Trasmittanza_media_involucro)
        Dim e As Privetro.Privetro.Edificio = Riapri(f)
        Assert.Equal(3, e.Involucri_opachi.Totale)
        Assert.Equal(0.4, e.Involucri_opachi.TrovaIndice(0).U)
        Assert.Equal("Copertura", f.AxMSFlexGrid17.TextMatrix(2, 1))
        Assert.Equal("Vano scala", f.AxMSFlexGrid17.TextMatrix(3, 1))
    End Sub

    <Fact>
    Public Sub ComponentiTrasparentiSiAggiungonoModificanoEdEliminano()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        DatiCostruzione(f)
        ZonaRiscaldata(f)
        InvolucroOpaco(f, 0.8)
        InvolucroTrasparente(f)
        InvolucroTrasparente(f)
        Assert.Equal("Creato nuovo elemento trasparente", Messaggi.Last())
        Assert.Equal("Finestra sud", f.AxMSFlexGrid1.TextMatrix(2, 1))
        Assert.Equal("3.18", f.AxMSFlexGrid1.TextMatrix(1, 17))
        ' the first window becomes 2 m2
        Gestisci(Sub() f.Button26.PerformClick(),
                 Sub(d As Form)
                     Dim f10 As Form10 = CType(d, Form10)
                     f10.ComboBox6.Focus()
                     f10.ComboBox6.SelectedIndex = 1
                     f10.TextBox2.Text = "2"
                     Clicca(f10.Button4)
                     Clicca(f10.Button1)
                 End Sub, Sub(d) d.Close())
        Assert.Equal("L'elemento selezionato è stato modificato!", Messaggi.Last())
        Assert.Equal(2.0, edificio_selezionato.Involucri_trasparenti.TrovaIndice(0).Superficie_totale)
        ' the second one away
        f.AxMSFlexGrid1.Row = 2
        Rispondi(Sub() f.Button23.PerformClick(), DialogResult.Yes)
        Assert.Equal("L'elemento selezionato è stato eliminato!", Messaggi.Last())
        Assert.Equal("", f.AxMSFlexGrid1.TextMatrix(2, 1))
        Rispondi(Sub() f.Button27.PerformClick())
        Dim e As Privetro.Privetro.Edificio = Riapri(f)
        Assert.Equal(1, e.Involucri_trasparenti.Totale)
        Assert.Equal(2.0, e.Involucri_trasparenti.TrovaIndice(0).Superficie_totale)
        Assert.Equal("Finestra sud", f.AxMSFlexGrid1.TextMatrix(1, 1))
        Assert.Equal("", f.AxMSFlexGrid1.TextMatrix(2, 1))
    End Sub

    ''' <summary>
    ''' EN ISO 13790 monthly method, heating at 20 °C, worked out for the building of EdificioDiProva from
    ''' the Milano data of privetro.sql (zone E heating days, monthly mean θe, daily irradiation in
    ''' MJ/m2 on the south face):
    '''   H_tr = Σ b U A, window U by EN ISO 10077-1 from Ug 3.3, Uf 1.6, ψ 0.06 on 7 m, frame 13 %
    '''   H_ve = ρa ca n V = 0.34 · 0.5 · 270;  Φint = (5.294 - 0.02 · 110) · 110 W (residential, 110 m2, one flat)
    '''   Φsol = A_sol I of the window, A_sol = F_w g A_glass = 0.85 · 0.7 · 3.48 (for heating the program
    '''     counts the windows' solar gains; the opaque components' enter the cooling need)
    '''   Q_ht = (H_tr + H_ve)(20 - θe) t;  Q_gn = (Φint + ΣΦsol) t;  γ = Q_gn / Q_ht
    '''   τ = C_m / (H_tr + H_ve), C_m = 15.3 Wh/(m3 K) · 330 m3;  a = 1 + τ / 15 h
    '''   η = (1 - γ^a) / (1 - γ^(a+1));  Q_H,nd = Q_ht - η Q_gn  (kWh)
    ''' </summary>
    Private Shared Function FabbisognoAMano(ByVal Uparete As Double) As Double()
        Dim giorni() As Double = {31, 28, 31, 15, 0, 0, 0, 0, 0, 17, 30, 31}
        Dim te() As Double = {1.7, 4.2, 9.2, 14, 17.9, 22.5, 25.1, 24.1, 20.4, 14, 7.9, 3.1}
        Dim iSud() As Double = {4.12, 6.13, 7.99, 8.12, 7.98, 8.05, 8.72, 8.78, 9.04, 7.82, 4.88, 4.01}
        Dim Uw As Double = (3.48 * 3.3 + 0.52 * 1.6 + 7 * 0.06) / 4
        Dim Htr As Double = Uparete * 116 + 0.5 * 100 + 0.45 * 0.6 * 100 + Uw * 4
        Dim Hve As Double = 0.34 * 0.5 * 270
        Dim a As Double = 1 + 15.3 * 330 / (Htr + Hve) / 15
        Dim Q(11) As Double
        For m As Integer = 0 To 11
            Dim t As Double = giorni(m) * 24 / 1000
            ' MJ/m2 a day / 0.0864 = W/m2
            Dim sole As Double = 0.85 * 0.7 * 3.48 * iSud(m) / 0.0864
            Dim Qgn As Double = ((5.294 - 0.02 * 110) * 110 + sole) * t
            Dim Qht As Double = (Htr + Hve) * (20 - te(m)) * t
            If Qht > 0 Then
                Dim g As Double = Qgn / Qht
                Q(m) = Qht - (1 - g ^ a) / (1 - g ^ (a + 1)) * Qgn
            End If
        Next
        Return Q
    End Function

    <Fact>
    Public Sub IlCalcoloMensileSegueLaNormaEUnaUPiuBassaAbbassaIlFabbisogno()
        Dim f As Form1 = Avvia()
        CalcolaEdificioMilano(f, 0.8)
        Assert.DoesNotContain("Inserire tutti i dati correttamente!", Messaggi)
        Dim atteso() As Double = FabbisognoAMano(0.8)
        Dim calcolato() As Double = {Qtotale1, Qtotale2, Qtotale3, Qtotale4, Qtotale5, Qtotale6, Qtotale7, Qtotale8, Qtotale9, Qtotale10, Qtotale11, Qtotale12}
        For m As Integer = 0 To 11
            Assert.InRange(calcolato(m), atteso(m) - 1, atteso(m) + 1)
        Next
        Assert.Equal(atteso.Sum() / 100, CDbl(f.TextBox61.Text), 1)
        Dim fabbisogno As Double = CDbl(f.TextBox61.Text)
        ' the result views: cooling, hot water, heating (ventilation, lighting, other loads stay off)
        f.Button20.PerformClick()
        Assert.True(f.Panel3.Visible)
        f.Button2.PerformClick()
        Assert.True(f.Panel6.Visible)
        f.Button18.PerformClick()
        Assert.True(f.Panel21.Visible And Not f.Panel3.Visible And Not f.Panel6.Visible)
        Assert.False(f.Button19.Enabled Or f.Button17.Enabled Or f.Button7.Enabled)
        ' the same building with walls of U 0.4 instead of 0.8
        f = Avvia()
        CalcolaEdificioMilano(f, 0.4)
        Assert.InRange(Qtotale1, FabbisognoAMano(0.4)(0) - 1, FabbisognoAMano(0.4)(0) + 1)
        Assert.True(CDbl(f.TextBox61.Text) < fabbisogno - 20)
    End Sub

    <Fact>
    Public Sub LaSerraSolareSiDefinisceSiSalvaEEntraNelCalcolo()
        Dim f As Form1 = Avvia()
        CalcolaEdificioMilano(f)
        Dim senza As Double = Qtotale1
        ' a sunspace on the south: boundary wall 10 m2 and a 4 m2 window, single-glazed skin of 12 m2
        Gestisci(Sub() f.Button29.PerformClick(),
                 Sub(d As Form)
                     Dim s As Form11 = CType(d, Form11)
                     s.TextBox4.Text = "10" : s.TextBox7.Text = "1" : s.ComboBox4.SelectedItem = "Sud" : s.ComboBox6.SelectedItem = "Media"
                     s.TextBox5.Text = "0.5" : s.ComboBox10.SelectedItem = "Media" : s.TextBox29.Text = "30"
                     s.TextBox6.Text = "6" : s.ComboBox7.SelectedItem = "Est" : s.TextBox1.Text = "6" : s.ComboBox8.SelectedItem = "Ovest"
                     s.TextBox28.Text = "10" : s.TextBox27.Text = "0.5" : s.ComboBox14.SelectedItem = "Media"
                     s.TextBox10.Text = "4" : s.ComboBox2.SelectedItem = "Alluminio" : s.TextBox12.Text = "5.5" : s.ComboBox5.SelectedItem = "Doppio"
                     s.TextBox3.Text = "3.3" : s.TextBox17.Text = "0.7" : s.ComboBox11.SelectedItem = "Metallico" : s.TextBox14.Text = "7"
                     s.TextBox13.Text = "12" : s.ComboBox1.SelectedItem = "PVC" : s.TextBox8.Text = "1.7" : s.ComboBox3.SelectedItem = "Singolo" : s.TextBox9.Text = "10"
                     Clicca(s.Button1)
                 End Sub)
        Assert.Equal("La serra è stata creata correttamente!", Messaggi.Last())
        Assert.True(f.CheckBox1.Checked)
        Dim serra As Privetro.Privetro.Dati_serra_solare = db.CaricaEdificio(edificio_selezionato.Id).Dati_serra_solare
        Assert.True(serra.Hts > 0)
        ' frames and glass come back from the archive as chosen
        Assert.Equal({"Alluminio", "Doppio", "PVC", "Singolo"}, {serra.telaio_risc_serra.Descrizione, serra.fattore_solare_risc_serra.Tipo_vetratura, serra.telaio_serra_ext.Descrizione, serra.fattore_solare_serra_ext.Tipo_vetratura})
        ' the direct gains follow the south irradiation of each month (November above December)
        Assert.True(serra.Pss11_serra > serra.Pss12_serra)
        Rispondi(Sub() f.Button27.PerformClick())
        Assert.True(edificio_selezionato.SerraSolare)
        Assert.NotEqual(senza, Qtotale1)
    End Sub

    <Fact>
    Public Sub IlRiquadroSuggerimentiSiChiudeESiRiapre()
        Dim f As Form1 = Avvia()
        Entra(f)
        f.Button10.PerformClick()
        Assert.Equal(16, f.Panel83.Height)
        Assert.True(f.Button9.Visible)
        f.Button9.PerformClick()
        Assert.Equal(232, f.Panel83.Height)
        Assert.True(f.Button10.Visible)
    End Sub

    <Fact>
    Public Sub DopoIlCalcoloSiPassaAEnergiaFornita()
        Dim f As Form1 = Avvia()
        CalcolaEdificioMilano(f)
        Rispondi(Sub() f.Button1.PerformClick())
        Assert.True(f.Panel13.Visible)
        Assert.False(f.Panel12.Visible)
        Assert.True(CBool(GetType(Form1).GetField("flag_distribuzione", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
    End Sub

    Private Shared Sub EsceDa(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub UnCampoVuotoONonNumericoERifiutatoColMessaggioDelProgramma()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        f.TextBox6.Text = ""
        Rispondi(Sub() f.Button13.PerformClick())
        f.TextBox6.Text = "tre"
        Rispondi(Sub() f.Button13.PerformClick())
        Assert.Equal({"Inserire tutti i dati correttamente!", "Inserire tutti i dati correttamente!"}, Messaggi)
        Assert.True(f.Panel18.Visible)
        DatiCostruzione(f)
        ZonaRiscaldata(f)
        ' back to step 3: air changes that are not a number become the minimum, a net area that is not
        ' a number is refused
        f.Button169.PerformClick()
        f.TextBox170.Text = "mezzo"
        EsceDa(f.TextBox170)
        Assert.Equal(0.5, CDbl(f.TextBox170.Text))
        f.TextBox1.Text = "cento"
        Rispondi(Sub() f.Button15.PerformClick())
        Assert.Equal("Inserire tutti i dati correttamente!", Messaggi.Last())
        Assert.True(f.Panel16.Visible)
    End Sub

    <Fact>
    Public Sub UnaTrasmittanzaDelSerramentoNonNumericaERifiutata()
        Dim f As Form1 = Avvia()
        Entra(f)
        DatiEdificio(f)
        DatiCostruzione(f)
        ZonaRiscaldata(f)
        InvolucroOpaco(f, 0.8)
        InvolucroTrasparente(f)
        Gestisci(Sub() f.Button26.PerformClick(),
                 Sub(d As Form)
                     Dim f10 As Form10 = CType(d, Form10)
                     f10.TextBox15.Text = "Finestra"
                     f10.ComboBox1.SelectedItem = "Legno"
                     f10.ComboBox2.SelectedItem = "Singolo"
                     f10.TextBox2.Text = "4"
                     f10.ComboBox4.SelectedItem = "Sud"
                     f10.TextBox13.Text = "tre"
                     EsceDa(f10.TextBox13)
                     Clicca(f10.Button1)
                     Assert.Equal("Inserire tutti i dati correttamente!", Messaggi.Last())
                     f10.TextBox13.Text = "2"
                     f10.TextBox8.Text = "x"
                     Clicca(f10.Button1)
                 End Sub, Sub(d) d.Close())
        Assert.Equal("Inserire correttamente tutti i dati!", Messaggi.Last())
        Assert.Equal("", f.AxMSFlexGrid1.TextMatrix(2, 1))
        Assert.Equal(1, edificio_selezionato.Involucri_trasparenti.Totale)
    End Sub

End Class
