Imports EN_13790_v_01

''' <summary>
''' The jobs of the plant screen (Panel13, "Energia fornita") and of the supply screen (Panel33,
''' "Tipo di approvvigionamento"), through the real Form1 on the building of EdificioDiProva.
''' </summary>
Public Class ImpiantiTests

    ''' <summary>The building calculated on the needs screen, then Button1 to the plant screen.</summary>
    Private Shared Function SchermoImpianti() As Form1
        ' The needs are calculated before Button1, which every plant test relies on.
        Dim f As Form1 = Avvia()
        CalcolaEdificioMilano(f)
        Rispondi(Sub() f.Button1.PerformClick())
        ' The messages from building the house are dropped, so each test asserts only on the
        ' messages it causes.
        Messaggi.Clear()
        Return f
    End Function

    ''' <summary>Form13 for a 20 kW steel boiler in a boiler room, burner 0.1 kW, pumps 0.05 kW.</summary>
    Private Shared Function Caldaia(ByVal eta As String, Optional ByVal combustibile As String = Nothing) As Action(Of Form)
        ' The returned action is given to Gestisci, which runs it on the Form13 opened by
        ' Button187.
        Return Sub(d As Form)
                   Dim c As Form13 = DirectCast(d, Form13)
                   c.ComboBox1.SelectedItem = "Generatore di acciaio"
                   c.ComboBox28.SelectedItem = "installato in centrale termica"
                   c.ComboBox29.SelectedItem = "Generatori con scarico a parete"
                   ' ComboBox2 is chosen by position, not by text.
                   c.ComboBox2.SelectedIndex = 2
                   c.TextBox433.Text = "20"
                   ' Two tests compare the same boiler with eta "fino a 5 anni" and with
                   ' "superiore a 12 anni".
                   c.ComboBox49.SelectedItem = eta
                   c.TextBox20.Text = "2"
                   c.TextBox21.Text = "0.1"
                   c.TextBox22.Text = "0.05"
                   c.TextBox1.Text = "60"
                   ' A fuel is chosen in Form13 only for the condensing boiler; the multistage one
                   ' leaves ComboBox41 as it is.
                   If combustibile IsNot Nothing Then c.ComboBox41.SelectedItem = combustibile
                   ' Clicca answers OK to any message box that Button1 shows, so saving does not
                   ' block the test.
                   Clicca(c.Button1)
               End Sub
    End Function

    ''' <summary>Heating only, tab by tab: radiators on inner walls, climatic control, own distribution
    ''' after 1976.</summary>
    Private Shared Sub Sottosistemi(ByVal f As Form1)
        ' Each tab is selected before its controls are set, as a user does, and in the same order
        ' every time.
        f.ComboBox27.SelectedItem = "Riscaldamento"
        f.TabControl3.SelectedTab = f.TabPage1
        f.RadioButton55.Checked = True
        f.TabControl3.SelectedTab = f.TabPage9
        f.ComboBox32.SelectedItem = "Climatica centralizzata"
        f.TabControl3.SelectedTab = f.TabPage5
        f.ComboBox45.SelectedItem = "Autonomo"
        f.ComboBox47.SelectedItem = "dopo il 1976"
    End Sub

    ''' <summary>The subsystems, a multistage boiler (or a condensing one burning combustibile) described
    ''' in Form13 from Button187, then Button35.</summary>
    Private Shared Sub Riscaldamento(ByVal f As Form1, Optional ByVal eta As String = "fino a 5 anni", Optional ByVal combustibile As String = Nothing)
        Sottosistemi(f)
        ' RadioButton24 selects the multistage boiler and RadioButton45 the condensing one burning
        ' combustibile.
        If combustibile Is Nothing Then f.RadioButton24.Checked = True Else f.RadioButton45.Checked = True
        f.TabControl3.SelectedTab = f.TabPage8
        ' The boiler is described in Form13 before Button35 calculates the heating plant.
        Gestisci(Sub() f.Button187.PerformClick(), Caldaia(eta, combustibile))
        Rispondi(Sub() f.Button35.PerformClick())
    End Sub

    ''' <summary>Hot water from an instantaneous type C gas heater (or generatore), own distribution; optionally 4 m2 of
    ''' glazed collectors at 30 degrees south (Button180); then Button49.</summary>
    Private Shared Sub AcquaCalda(ByVal f As Form1, Optional ByVal solare As Boolean = False, Optional ByVal generatore As String = "Generatore a gas di tipo istantaneo")
        f.TabControl1.SelectedTab = f.TabPage17
        f.ComboBox59.SelectedItem = "Sistema autonomo con generatore combinato o dedicato con portata termica <35kW"
        f.TabControl1.SelectedTab = f.TabPage7
        f.ComboBox56.SelectedItem = generatore
        f.ComboBox52.SelectedItem = "Tipo C senza pilota"
        ' The collectors are calculated with Button180 before Button49, so the hot-water
        ' calculation can use them.
        If solare Then
            f.CheckBox52.Checked = True
            f.ComboBox30.SelectedItem = "vetrato"
            f.ComboBox22.SelectedItem = "30° Sud"
            f.TextBox440.Text = "4"
            Rispondi(Sub() f.Button180.PerformClick())
        End If
        Rispondi(Sub() f.Button49.PerformClick())
    End Sub

    ''' <summary>Grid electricity, optionally 10 m2 of polycrystalline panels at 30 degrees south; Button168.</summary>
    Private Shared Sub Elettrico(ByVal f As Form1, Optional ByVal fotovoltaico As Boolean = False)
        If fotovoltaico Then
            f.CheckBox53.Checked = True
            f.ComboBox36.SelectedItem = "Silicio poli-cristallino"
            f.ComboBox35.SelectedItem = "30° Sud"
            f.TextBox441.Text = "10"
        End If
        Rispondi(Sub() f.Button168.PerformClick())
    End Sub

    ''' <summary>The three plants calculated, then Button45 to the supply screen.</summary>
    Private Shared Function SchermoApprovvigionamento(Optional ByVal eta As String = "fino a 5 anni") As Form1
        ' The three plants are calculated in this order before Button45 opens the supply screen.
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f, eta)
        AcquaCalda(f)
        Elettrico(f)
        Rispondi(Sub() f.Button45.PerformClick())
        Messaggi.Clear()
        Return f
    End Function

    ''' <summary>Methane for heating (Button38) and hot water (Button41), then the indicators (Button72).</summary>
    Private Shared Sub Indicatori(ByVal f As Form1)
        ' RadioButton37 selects methane for heating before Button38, and RadioButton44 selects it
        ' for hot water before Button41. Button72 comes last and uses both choices.
        f.RadioButton37.Checked = True
        Rispondi(Sub() f.Button38.PerformClick())
        f.RadioButton44.Checked = True
        Rispondi(Sub() f.Button41.PerformClick())
        Rispondi(Sub() f.Button72.PerformClick())
    End Sub

    <Fact>
    Public Sub ImpiantoDiRiscaldamentoConvergeRiempieLaGrigliaMensileESalva()
        Dim f As Form1 = SchermoImpianti()
        f.TabControl3.SelectedTab = f.TabPage4
        ' An empty heat-recovery efficiency is refused with one message.
        f.TextBox18.Text = ""
        Rispondi(Sub() f.Button186.PerformClick())
        Assert.Equal("Inserire l'efficienza del recuperatore di calore!", Messaggi.Single())
        Messaggi.Clear()
        ' With efficiency 0.5 and 0.03 in TextBox180, the calculation runs but reports that
        ' recovery exceeds the need in no month.
        f.TextBox18.Text = "0.5"
        f.TextBox180.Text = "0.03"
        Rispondi(Sub() f.Button186.PerformClick())
        Assert.Equal("Informazione: In nessun mese il recupero di calore è maggiore del fabbisogno!", Messaggi.Single())
        Messaggi.Clear()
        Riscaldamento(f)
        ' Exactly one message is shown, and it reports convergence after any number of iterations.
        Assert.Matches("^La soluzione, dopo \d+ iterazioni, è andata a convergenza!$", Messaggi.Single())
        Assert.True(f.Panel55.Visible)
        ' Rows 4 and 5 of AxMSFlexGrid2 hold the load factor and the hours on, and column 1 is
        ' January.
        Assert.InRange(CDbl(f.AxMSFlexGrid2.get_TextMatrix(4, 1)), 0.01, 1)     ' load factor, January
        Assert.InRange(CDbl(f.AxMSFlexGrid2.get_TextMatrix(5, 1)), 0.1, 24)     ' hours on, January
        Assert.Equal(0.0, CDbl(f.AxMSFlexGrid2.get_TextMatrix(4, 7)))           ' no heating in July
        ' The building is loaded again by its Id to check what Button35 saved, not only what the
        ' form shows.
        Dim ir = db.CaricaEdificio(edificio_selezionato.Id).ImpiantoRiscaldamento
        Assert.Equal(1, CInt(ir.impianto_riscaldamento))
        Assert.Equal(0.95, CDbl(ir.sc3_1_rendimento_terminali_erogazione), 3)
        Assert.Equal(0.88, CDbl(ir.sc6_1_rendimento_sistema_controllo), 3)
        ' 0.969 is the distribution efficiency saved for the "Autonomo" system "dopo il 1976" that
        ' Sottosistemi selects.
        Assert.Equal(0.969, CDbl(ir.sc4_1_rendimento_distribuzione), 3)
        Assert.Equal(0.5, CDbl(ir.sc2_1_efficienza_recuperatore_calore), 3)
        Assert.Equal("fino a 5 anni", ir.sc1_1_età_generatore)
    End Sub

    <Fact>
    Public Sub DatiDellaCaldaiaSiConservanoSenzaAzzerareIlProgramma()
        Dim f As Form1 = SchermoImpianti()
        ' flag_Report is checked before and after the boiler is saved, to show that saving it does
        ' not reset the program.
        Assert.True(flag_Report)
        f.RadioButton24.Checked = True
        f.TabControl3.SelectedTab = f.TabPage8
        Gestisci(Sub() f.Button187.PerformClick(), Caldaia("superiore a 12 anni"))
        Assert.Empty(Messaggi)
        Assert.True(flag_Report)
        Assert.Equal(20.0F, Potenza_Focolare_CALDAIA)
        ' Worked: log10(20) is about 1.301 and 2.64 × 1.301 is about 3.435, so 10.35 − 3.435 is
        ' about 6.915, which is stored as 6.9.
        Assert.Equal(6.9F, P1gnenv_CALDAIA)      ' 10.35 - 2.64 log10(20)
        Assert.Equal("installato in centrale termica", Installazione_CALDAIA)
        Dim letti As String = ""
        ' Opening Form13 again shows the saved power and age; the dialog is closed without being
        ' saved again.
        Gestisci(Sub() f.Button187.PerformClick(), Sub(d)
                                                       Dim c As Form13 = DirectCast(d, Form13)
                                                       letti = c.TextBox433.Text & " " & c.ComboBox49.Text
                                                       d.Close()
                                                   End Sub)
        Assert.Equal("20 superiore a 12 anni", letti)
    End Sub

    <Fact>
    Public Sub AcquaCaldaEPannelliSolariSiCalcolanoESalvano()
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f)
        Messaggi.Clear()
        AcquaCalda(f, solare:=True)
        Assert.Empty(Messaggi)
        ' TextBox173, TextBox175 and TextBox177 hold 0.78, 3.2 and 0.015 after Button49.
        Assert.Equal({0.78, 3.2, 0.015}, {CDbl(f.TextBox173.Text), CDbl(f.TextBox175.Text), CDbl(f.TextBox177.Text)})
        Assert.True(f.Panel134.Visible)
        Assert.True(Energia_termica_fornita_ACS > QW)
        ' 4 m2 of collectors cover this small need: the solar share is capped at it.
        Assert.Equal(Energia_termica_fornita_ACS, Energia_termica_fornita_pannelli_solari)
        ' The collectors cover the whole hot-water energy, so no non-renewable share is left.
        Assert.Equal(0.0, Quota_parte_non_rinn_ACS)
        Dim ia = db.CaricaEdificio(edificio_selezionato.Id).ImpiantoAcs
        Assert.Equal(0.8, CDbl(ia.sc1_rendimento_sistema_generazione), 3)
        Assert.Equal(0.85, CDbl(ia.sc3_rendimento_distribuzione), 3)
        Assert.Equal(1, CInt(ia.sc1t_solare_termico))
        Assert.Equal("30° Sud", ia.sc1t_inclinazione_orientamento)
        Assert.Equal(4.0, CDbl(ia.sc1t_superficie_captante))
    End Sub

    <Fact>
    Public Sub EnergiaPrimariaDiTuttiIServiziColFotovoltaico()
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f)
        AcquaCalda(f)
        Messaggi.Clear()
        Elettrico(f, fotovoltaico:=True)
        Assert.Empty(Messaggi)
        Assert.True(CDbl(f.TextBox164.Text) > 0)
        ' The panels offset the boiler's auxiliaries: the net need is below the gross one.
        Assert.InRange(EPh, 1, EPh_totale - 0.01)
        ' CInt(x × 100) / 100 rounds to the nearest hundredth, ties to even. For example, 12.345
        ' gives 1234.5, which CInt makes 1234, so the result is 12.34.
        Assert.Equal(CInt(EPh * 100) / 100, CDbl(f.TextBox2.Text))
        Assert.Equal(CInt(Quota_parte_non_rinn_ACS * 100) / 100, CDbl(f.TextBox47.Text))
        ' TextBox393 stays 0 for this building.
        Assert.Equal(0.0, CDbl(f.TextBox393.Text))
        ' TextBox394 is Qnh divided by Superficie_Totale and then by EPh_totale, rounded in the
        ' same way.
        Assert.Equal(CInt(Qnh / Superficie_Totale / EPh_totale * 100) / 100, CDbl(f.TextBox394.Text))
        ' All three conditions must hold together once the electric calculation has run.
        Assert.True(f.Button45.Visible And f.Button188.Visible And f.Button39.Enabled)
        Dim ia = db.CaricaEdificio(edificio_selezionato.Id).ImpiantoAcs
        Assert.Equal(1, CInt(ia.sc5fv_fotovoltaico))
        Assert.Equal("Silicio poli-cristallino", ia.sc5fv_tipo_celle)
        Assert.Equal(10.0, CDbl(ia.sc5fv_superficie_captante))
        Assert.Equal(0.12, CDbl(ia.sc5fv_efficienza), 3)
    End Sub

    <Fact>
    Public Sub Button42_157_39MostranoUnaVistaAllaVolta()
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f)
        AcquaCalda(f)
        Elettrico(f)
        ' Each of the three buttons shows its own panel and hides the other two, whatever was
        ' shown before.
        f.Button42.PerformClick()
        Assert.Equal({False, True, False}, {f.Panel32.Visible, f.Panel35.Visible, f.Panel130.Visible})
        f.Button157.PerformClick()
        Assert.Equal({False, False, True}, {f.Panel32.Visible, f.Panel35.Visible, f.Panel130.Visible})
        f.Button39.PerformClick()
        Assert.Equal({True, False, False}, {f.Panel32.Visible, f.Panel35.Visible, f.Panel130.Visible})
    End Sub

    <Fact>
    Public Sub Button188MostraIlRapportoMensileDellEnergiaPrimaria()
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f)
        AcquaCalda(f)
        Elettrico(f, fotovoltaico:=True)
        Dim righe As New List(Of Double)
        Gestisci(Sub() f.Button188.PerformClick(), Sub(d)
                                                       Dim g = DirectCast(d, Form14).AxMSFlexGrid1
                                                       righe.AddRange({CDbl(g.TextMatrix(1, 1)), CDbl(g.TextMatrix(2, 1)), CDbl(g.TextMatrix(1, 13)), CDbl(g.TextMatrix(2, 13))})
                                                       d.Close()
                                                   End Sub)
        ' In Form14 the cells (1, 1) and (2, 1) hold the January total and net values, and (1, 13)
        ' and (2, 13) the yearly ones, each rounded to two decimals.
        Assert.Equal({CInt(EPh_mensili_totale(1) * 100) / 100, CInt(EPh_mensili(1) * 100) / 100, CInt(EPh_totale * 100) / 100, CInt(EPh * 100) / 100}, righe)
        ' With photovoltaic panels, the net January value is below the total.
        Assert.True(righe(1) < righe(0))
    End Sub

    <Fact>
    Public Sub Button43ChiudeEButton44RiapreISuggerimenti()
        Dim f As Form1 = SchermoImpianti()
        ' Button43 shrinks Panel132 to 16 pixels and shows Button44; Button44 restores 232 pixels
        ' and shows Button43.
        f.Button43.PerformClick()
        Assert.Equal(16, f.Panel132.Height)
        Assert.True(f.Button44.Visible)
        f.Button44.PerformClick()
        Assert.Equal(232, f.Panel132.Height)
        Assert.True(f.Button43.Visible)
    End Sub

    <Fact>
    Public Sub Button45PortaAlTipoDiApprovvigionamento()
        Dim f As Form1 = SchermoApprovvigionamento()
        ' Button45 shows the supply panels and hides the plant screen, with the hot-water fuel
        ' choice enabled.
        Assert.True(f.Panel33.Visible And f.Panel72.Visible)
        Assert.False(f.Panel13.Visible)
        Assert.True(f.GroupBox34.Enabled And f.RadioButton44.Enabled)
    End Sub

    <Fact>
    Public Sub Button38PrendeIFattoriDelCombustibileESalva()
        Dim f As Form1 = SchermoApprovvigionamento()
        ' RadioButton42 gives the factors 1, 1 and 0.2642 and is saved as fuel code 2.
        f.RadioButton42.Checked = True
        Rispondi(Sub() f.Button38.PerformClick())
        Assert.Empty(Messaggi)
        Assert.Equal({1.0, 1.0, 0.2642}, {CDbl(f.TextBox395.Text), CDbl(f.TextBox398.Text), CDbl(f.TextBox402.Text)})
        Assert.True(f.Panel73.Visible)
        Assert.Equal(2, CInt(db.CaricaEdificio(edificio_selezionato.Id).ImpiantoRiscaldamento.combustibile))
    End Sub

    <Fact>
    Public Sub Button41PrendeIFattoriDelCombustibileDellAcquaCalda()
        Dim f As Form1 = SchermoApprovvigionamento()
        f.RadioButton37.Checked = True
        ' The heating fuel is set with Button38 before the hot-water fuel is chosen.
        Rispondi(Sub() f.Button38.PerformClick())
        f.RadioButton29.Checked = True
        Rispondi(Sub() f.Button41.PerformClick())
        Assert.Empty(Messaggi)
        ' RadioButton29 gives the hot-water factors 1, 1 and 0.2254 and is saved as
        ' combustibile_acs 3.
        Assert.Equal({1.0, 1.0, 0.2254}, {CDbl(f.TextBox396.Text), CDbl(f.TextBox400.Text), CDbl(f.TextBox403.Text)})
        Assert.True(f.Panel81.Visible)
        Assert.Equal(3, CInt(db.CaricaEdificio(edificio_selezionato.Id).ImpiantoAcs.combustibile_acs))
    End Sub

    <Fact>
    Public Sub Button72CalcolaGliIndicatoriEButton37_51LiMostrano()
        Dim f As Form1 = SchermoApprovvigionamento()
        Indicatori(f)
        Assert.Empty(Messaggi)
        Dim fornita As Double = CDbl(f.TextBox2.Text) + CDbl(f.TextBox47.Text)
        Assert.True(CDbl(f.TextBox47.Text) > 0)
        ' Methane: fEP = fEPnR = 1, so the indicators are the delivered energy cut to one decimal.
        Assert.Equal(Int(CDbl(f.TextBox2.Text) * 10) / 10, CDbl(f.TextBox444.Text))
        Assert.Equal(Int(fornita * 10) / 10, CDbl(f.TextBox36.Text), 1)
        Assert.Equal(CDbl(f.TextBox36.Text), CDbl(f.TextBox42.Text))
        ' TextBox452 is TextBox2 multiplied by 0.1998, cut to one decimal.
        Assert.Equal(Int(CDbl(f.TextBox2.Text) * 0.1998 * 10) / 10, CDbl(f.TextBox452.Text))
        ' TextBox35 is the sum of TextBox452 and TextBox454, within one decimal.
        Assert.Equal(CDbl(f.TextBox452.Text) + CDbl(f.TextBox454.Text), CDbl(f.TextBox35.Text), 1)
        Assert.True(f.Panel61.Visible And f.Button8.Visible)
        ' Button37 and then Button51 each move to the next panel and hide the one before.
        f.Button37.PerformClick()
        Assert.True(f.Panel77.Visible And Not f.Panel61.Visible)
        f.Button51.PerformClick()
        Assert.True(f.Panel56.Visible And Not f.Panel77.Visible)
    End Sub

    <Fact>
    Public Sub Button28RiapreEButton12ChiudeISuggerimenti()
        Dim f As Form1 = SchermoApprovvigionamento()
        ' On the supply screen Button28 opens Panel131 to 232 pixels and Button12 closes it to 16.
        f.Button28.PerformClick()
        Assert.Equal(232, f.Panel131.Height)
        Assert.True(f.Button12.Visible)
        f.Button12.PerformClick()
        Assert.Equal(16, f.Panel131.Height)
        Assert.True(f.Button28.Visible)
    End Sub

    <Fact>
    Public Sub Button8PortaAllaCertificazioneEnergetica()
        Dim f As Form1 = SchermoApprovvigionamento()
        Indicatori(f)
        ' Button8 is used after the indicators have been calculated, and it opens the
        ' certification panel with its controls enabled.
        f.Button8.PerformClick()
        Assert.True(f.Panel8.Visible)
        Assert.False(f.Panel33.Visible)
        Assert.True(f.Button6.Enabled And f.GroupBox18.Enabled)
    End Sub

    <Fact>
    Public Sub IlBollitoreElettricoNonConverteDueVolteInEnergiaPrimaria()
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f)
        AcquaCalda(f, generatore:="Bollitore elettrico ad accumulo")
        Elettrico(f)
        Rispondi(Sub() f.Button45.PerformClick())
        ' With the electric boiler, the hot-water fuel choice is disabled on the supply screen.
        Assert.False(f.RadioButton44.Enabled)
        Messaggi.Clear()
        f.RadioButton37.Checked = True
        Rispondi(Sub() f.Button38.PerformClick())
        Rispondi(Sub() f.Button41.PerformClick())
        Rispondi(Sub() f.Button72.PerformClick())
        Assert.Empty(Messaggi)
        ' TextBox396 takes the value in row 9, column 1 of AxMSFlexGrid15.
        Assert.Equal(CDbl(f.AxMSFlexGrid15.TextMatrix(9, 1)), CDbl(f.TextBox396.Text))
        ' Button49 already divided the boiler's energy by Rsen: the electric factor is not applied again.
        Assert.Equal(Int(CDbl(f.TextBox47.Text) * 10) / 10, CDbl(f.TextBox442.Text))
        Assert.Equal(Int(CDbl(f.TextBox47.Text) * 10) / 10, CDbl(f.TextBox438.Text))
    End Sub

    <Fact>
    Public Sub UnaCaldaiaPiuEfficienteAbbassaEnergiaFornitaEPrimaria()
        Dim f As Form1 = SchermoApprovvigionamento("superiore a 12 anni")
        Indicatori(f)
        Dim fornita As Double = CDbl(f.TextBox2.Text), primaria As Double = CDbl(f.TextBox36.Text)
        ' These five buttons lead back to the plant screen, which Panel29 being visible confirms.
        For Each b As Button In {f.Button164, f.Button165, f.Button162, f.Button167, f.Button166}
            b.PerformClick()
        Next
        Assert.True(f.Panel29.Visible)
        f.TabControl3.SelectedTab = f.TabPage8
        ' Only the boiler's age changes. Button35, Button49, Button168 and Button45 are then run
        ' again in the order SchermoApprovvigionamento uses.
        Gestisci(Sub() f.Button187.PerformClick(), Caldaia("fino a 5 anni"))
        Rispondi(Sub() f.Button35.PerformClick())
        Rispondi(Sub() f.Button49.PerformClick())
        Rispondi(Sub() f.Button168.PerformClick())
        Rispondi(Sub() f.Button45.PerformClick())
        Messaggi.Clear()
        Indicatori(f)
        Assert.Empty(Messaggi)
        ' Both the delivered and the primary energy must drop by at least 1 with the newer boiler.
        Assert.InRange(CDbl(f.TextBox2.Text), 1, fornita - 1)
        Assert.InRange(CDbl(f.TextBox36.Text), 1, primaria - 1)
    End Sub

    <Fact>
    Public Sub LaBiomassaNonRisenteDellaCaldaiaCalcolataPrima()
        ' biomassa switches the heating to the radio buttons 25 and 21 with 0.1 in TextBox182,
        ' calculates it with Button35, then calculates hot water and electricity again.
        Dim biomassa As Action(Of Form1) = Sub(g)
                                               g.RadioButton25.Checked = True
                                               g.RadioButton21.Checked = True
                                               g.TextBox182.Text = "0.1"
                                               Rispondi(Sub() g.Button35.PerformClick())
                                               AcquaCalda(g)
                                               Elettrico(g)
                                           End Sub
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f, "superiore a 12 anni")
        AcquaCalda(f)
        Elettrico(f)
        ' Button167 and Button166 return from the calculated boiler to the heating inputs before
        ' biomassa runs.
        f.Button167.PerformClick()
        f.Button166.PerformClick()
        biomassa(f)
        ' EPh is shared state, so its value is saved before the fresh form overwrites it.
        Dim dopoLaCaldaia As Double = EPh
        ' A second form that never had a boiler calculated gets the same biomass inputs. Equal EPh
        ' values show that nothing from the first boiler carries over.
        f = SchermoImpianti()
        Sottosistemi(f)
        biomassa(f)
        Assert.Empty(Messaggi)
        Assert.Equal(EPh, dopoLaCaldaia)
    End Sub

    <Fact>
    Public Sub LaCaldaiaACondensazioneSalvaIlCombustibileSceltoInForm13()
        Dim f As Form1 = SchermoImpianti()
        Riscaldamento(f, combustibile:="Gasolio")
        ' Choosing Gasolio in Form13 selects RadioButton42 on the supply screen, and Button45
        ' disables GroupBox34 so the fuel cannot be changed.
        Assert.True(f.RadioButton42.Checked)
        AcquaCalda(f)
        Elettrico(f)
        Rispondi(Sub() f.Button45.PerformClick())
        Assert.False(f.GroupBox34.Enabled)
        Messaggi.Clear()
        Rispondi(Sub() f.Button38.PerformClick())
        Assert.Empty(Messaggi)
        ' The factor 0.2642 and fuel code 2 are the same as when RadioButton42 is chosen by hand.
        Assert.Equal(0.2642, CDbl(f.TextBox402.Text))
        Assert.Equal(2, CInt(db.CaricaEdificio(edificio_selezionato.Id).ImpiantoRiscaldamento.combustibile))
    End Sub

    <Fact>
    Public Sub UnCampoLasciatoVuotoERifiutatoColMessaggioDelProgramma()
        Dim f As Form1 = SchermoImpianti()
        f.RadioButton24.Checked = True
        f.TabControl3.SelectedTab = f.TabPage8
        Gestisci(Sub() f.Button187.PerformClick(), Sub(d)
                                                       Dim c As Form13 = DirectCast(d, Form13)
                                                       ' Every combo box is filled by position, and only
                                                       ' the rated power is left empty.
                                                       c.ComboBox1.SelectedIndex = 1
                                                       c.ComboBox28.SelectedIndex = 2
                                                       c.ComboBox29.SelectedIndex = 2
                                                       c.ComboBox2.SelectedIndex = 2
                                                       c.TextBox1.Text = "60"
                                                       c.TextBox433.Text = ""
                                                       Clicca(c.Button1)      ' no rated power
                                                       d.Close()
                                                   End Sub)
        Assert.Equal("Inserire tutti i dati correttamente!", Messaggi.Single())
        Messaggi.Clear()
        ' Sottosistemi has not run on this form, so the emitter data is missing and Button35 shows
        ' the same message.
        Rispondi(Sub() f.Button35.PerformClick())       ' no emitter efficiency
        Assert.Equal("Inserire tutti i dati correttamente!", Messaggi.Single())
        ' After the refusal the plant panel stays in place.
        Assert.True(f.Panel29.Visible)
        ' Once the heating is complete, Button49 is clicked with the hot-water fields still empty.
        Riscaldamento(f)
        Messaggi.Clear()
        Rispondi(Sub() f.Button49.PerformClick())       ' no hot-water distribution
        Assert.Equal("Inserire tutti i dati correttamente!", Messaggi.Single())
        Assert.True(f.Panel55.Visible)
    End Sub

End Class
