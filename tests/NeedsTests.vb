Imports EN_13790_v_01

''' <summary>
''' The jobs of the needs screen (Panel12, issue 12) through the real Form1, on the small building of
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
        Rispondi(Sub() f.Button170.PerformClick())
        Assert.True(f.Panel40.Visible)
        Dim e As Privetro.Privetro.Edificio = Riapri(f)
        Assert.Equal(2, e.Involucri_opachi.Totale)
        Assert.Equal(0.4, e.Involucri_opachi.TrovaIndice(0).U)
        Assert.Equal("Copertura", f.AxMSFlexGrid17.TextMatrix(2, 1))
        Assert.Equal("", f.AxMSFlexGrid17.TextMatrix(3, 1))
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
    End Sub

End Class
