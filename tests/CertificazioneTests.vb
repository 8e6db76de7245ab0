Imports EN_13790_v_01

''' <summary>
''' The certification panel (Panel8), the certificate pages, the technical report, Allegato E and the
''' PDF export, on the small Milano building of EdificioDiProva taken on through the plant screens.
''' </summary>
Public Class CertificazioneTests

    ''' <summary>
    ''' Runs azione, which opens dialogs over the one being handled, and hands each new one in turn to
    ''' the next gestore from a timer of its own: the harness's timer waits while its handler runs.
    ''' </summary>
    Private Shared Sub Pagina(ByVal azione As Action, ByVal ParamArray gestori() As Action(Of Form))
        ' coda hands the gestori out in order. aperte counts the forms open before azione, so only
        ' later forms qualify. The timer stops when azione returns, and any gestori left over go
        ' unused.
        Dim coda As New Queue(Of Action(Of Form))(gestori)
        Dim aperte As Integer = Application.OpenForms.Count
        Dim ultima As Form = Nothing
        Dim t As New Timer With {.Interval = 40}
        AddHandler t.Tick, Sub()
                               ' d is the form opened last. It receives a gestore only when it is
                               ' new, visible, not the one handled last and a gestore remains.
                               ' ultima keeps later ticks from handling the same form twice, and
                               ' Dialoghi records each form handled.
                               Dim d As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               If Application.OpenForms.Count > aperte AndAlso d.Visible AndAlso d IsNot ultima AndAlso coda.Count > 0 Then
                                   ultima = d
                                   Dialoghi.Add(d)
                                   coda.Dequeue()(d)
                               End If
                           End Sub
        t.Start()
        azione()
        t.Stop()
    End Sub

    ''' <summary>
    ''' The building calculated, then Energia Fornita (district heating, or an electric air-water heat
    ''' pump of COP 3.5 at 7 degrees; radiators, climatic control, own distribution; instantaneous gas
    ''' water heater), Tipo di Approvvigionamento and Button8.
    ''' </summary>
    Private Shared Function Certificato(Optional ByVal f As Form1 = Nothing, Optional ByVal pompaDiCalore As Boolean = False) As Form1
        ' Without f, a fresh form is started; ComeMain passes in its own form instead.
        If f Is Nothing Then f = Avvia()
        CalcolaEdificioMilano(f)
        Rispondi(Sub() f.Button1.PerformClick())
        f.RadioButton55.Checked = True
        f.ComboBox32.SelectedItem = "Climatica centralizzata"
        f.ComboBox45.SelectedItem = "Autonomo"
        f.ComboBox47.SelectedItem = "prima del 1976"
        If pompaDiCalore Then
            f.RadioButton9.Checked = True
            f.RadioButton53.Checked = True
            f.TextBox29.Text = "3.5"
            f.TextBox30.Text = "7"
        Else
            f.RadioButton26.Checked = True
        End If
        Rispondi(Sub() f.Button35.PerformClick())
        f.ComboBox56.SelectedItem = "Generatore a gas di tipo istantaneo"
        f.ComboBox52.SelectedItem = "Tipo C senza pilota"
        f.ComboBox59.SelectedItem = "Sistema autonomo con generatore combinato o dedicato con portata termica <35kW"
        Rispondi(Sub() f.Button49.PerformClick())
        Rispondi(Sub() f.Button168.PerformClick())
        Rispondi(Sub() f.Button45.PerformClick())
        Rispondi(Sub() f.Button38.PerformClick())
        Rispondi(Sub() f.Button41.PerformClick())
        Rispondi(Sub() f.Button72.PerformClick())
        ' Messaggi is cleared before Button8, so each test sees only the messages raised on the
        ' way to the certification panel.
        Messaggi.Clear()
        Rispondi(Sub() f.Button8.PerformClick())
        Return f
    End Function

    <Fact>
    Public Sub IlPannelloMostraGliIndicatoriERiempieIDatiDiCertificazione()
        Dim f As Form1 = Certificato()
        Assert.True(f.Panel8.Visible)
        Assert.Empty(Messaggi)
        Assert.Equal({"E", "2404", CStr(Superficie_disp_Volume_lordo)}, {f.TextBox75.Text, f.TextBox468.Text, f.TextBox74.Text})
        Assert.Equal({f.TextBox61.Text, f.TextBox70.Text, f.TextBox62.Text}, {f.TextBox409.Text, f.TextBox408.Text, f.TextBox430.Text})
        Assert.Equal({f.TextBox444.Text, f.TextBox442.Text, f.TextBox36.Text, f.TextBox35.Text}, {f.TextBox414.Text, f.TextBox413.Text, f.TextBox431.Text, f.TextBox412.Text})
        ' TextBox410 is TextBox444 times 100, truncated: 83.5 gives Int(8350) = 8350.
        Assert.Equal(Int(CDbl(f.TextBox444.Text) * 100), CDbl(f.TextBox410.Text))
        Dim dati = edificio_selezionato.Dati_certificazione
        Assert.Equal({"E", "2404", "100", "330"}, {dati.Zona_climatica, CStr(dati.Gradi_giorno), CStr(dati.Superficie_utile_riscaldata), CStr(dati.Volume_lordo_riscaldato)})
        Assert.Equal({CSng(f.TextBox409.Text), CSng(f.TextBox414.Text), CSng(f.TextBox431.Text), CSng(f.TextBox35.Text)}, {dati.E_H, dati.EP_H, dati.EP_T, dati.CO2})
        ' Residential in zone E: EP_H 83.5 kWh/m2 stays under the limit of C, the fourth class.
        Assert.Equal({"14", "29", "58", "87", "116", "145", "175"}, {f.TextBox407.Text, f.TextBox406.Text, f.TextBox405.Text, f.TextBox43.Text, f.TextBox44.Text, f.TextBox53.Text, f.TextBox45.Text})
        ' In this test and the heat-pump one, Classe is one more than the number of limits passed:
        ' 83.5 passes 14, 29 and 58, giving 4; 103.2 also passes 87, giving 5.
        Assert.Equal({"83.5", "C", "C", "4"}, {f.TextBox414.Text, f.TextBox416.Text, dati.Classe, CStr(Classe)})
        Dim file As String = IO.Path.GetFullPath("casa.xml")
        ' Button4 opens Form8. Inside its handler, a nested Pagina clicks the XML button and
        ' serves the windows opened over it: the first gets the file name, the next gets OK. The
        ' file must carry EP_T exactly as the panel shows it.
        Gestisci(Sub() f.Button4.PerformClick(),
                 Sub(d) Pagina(AddressOf CType(d, Form8).Button3.PerformClick,
                               Sub(s) ScegliFile(s, file),
                               Sub(m) m.DialogResult = DialogResult.OK))
        Assert.Contains("<EP_T>" & f.TextBox36.Text & "</EP_T>", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub UnaPompaDiCaloreHaLEP_HELaClasseDellaSuaEnergiaElettrica()
        Dim f As Form1 = Certificato(pompaDiCalore:=True)
        ' With the heat pump, TextBox444 reads 0, and the value in TextBox443 is the one that
        ' becomes EP_H and sets the class: 103.2 × 100 = 10320.
        Assert.Equal({"0", "103.2"}, {f.TextBox444.Text, f.TextBox443.Text})
        Dim dati = edificio_selezionato.Dati_certificazione
        ' Residential in zone E: 103.2 kWh/m2 passes the limit of C (87) and stays under that of D (116).
        Assert.Equal({"103.2", "10320", "D", "5"}, {f.TextBox414.Text, f.TextBox410.Text, f.TextBox416.Text, CStr(Classe)})
        Assert.Equal({"103.2", "D"}, {CStr(dati.EP_H), dati.Classe})
    End Sub

    <Fact>
    Public Sub IPulsantiDelRiepilogoMostranoOgniVista()
        Dim f As Form1 = Certificato()
        ' Each button must show its own panel and hide the other five; after every click the
        ' visible set is exactly that one panel.
        Dim viste As New Dictionary(Of Button, Panel) From {{f.Button71, f.Panel79}, {f.Button31, f.Panel53}, {f.Button34, f.Panel54}, {f.Button33, f.Panel52}, {f.Button159, f.Panel37}, {f.Button70, f.Panel78}}
        For Each v In viste
            v.Key.PerformClick()
            Assert.Equal({v.Value}, viste.Values.Where(Function(p) p.Visible))
        Next
        ' The summary boxes must repeat the values shown in the panel's indicator boxes.
        Assert.Equal({f.TextBox61.Text, f.TextBox2.Text, f.TextBox36.Text, f.TextBox42.Text, f.TextBox35.Text}, {f.TextBox109.Text, f.TextBox129.Text, f.TextBox76.Text, f.TextBox77.Text, f.TextBox78.Text})
    End Sub

    <Fact>
    Public Sub LeVisteELeRaccomandazioniStannoAccantoAlPannelloSenzaCoprirsi()
        Dim f As Form1 = Certificato()
        ' Each view must fit wholly inside Panel8's client area, and no other visible control of
        ' Panel8 may overlap it. The offending control's name goes into the failure message.
        For Each v As Control In {f.Panel47, f.Panel48, f.GroupBox18}
            Assert.True(f.Panel8.ClientRectangle.Contains(v.Bounds), v.Name)
            For Each c As Control In f.Panel8.Controls
                Assert.False(c IsNot v AndAlso c.Visible AndAlso c.Bounds.IntersectsWith(v.Bounds), c.Name & " copre " & v.Name)
            Next
        Next
        ' GroupBox21 is reached by scrolling Panel58, which must lie whole inside Panel57.
        Assert.True(f.Panel57.ClientRectangle.Contains(f.Panel58.Bounds))
    End Sub

    <Fact>
    Public Sub LaDiagnosiSalvaLeRaccomandazioniScelte()
        Dim f As Form1 = Certificato()
        Assert.True(f.GroupBox18.Visible AndAlso f.GroupBox18.Enabled)
        ' The asserts map CheckBox4 and CheckBox10 to the first and fourth options. After Button52
        ' saves, those options are 1, the rest are 0, and the stored building keeps the same first
        ' four flags.
        f.CheckBox4.Checked = True
        f.CheckBox10.Checked = True
        Rispondi(Sub() f.Button52.PerformClick())
        Assert.Equal({1, 0, 0, 1, 0}, {opzione_intervento1, opzione_intervento2, opzione_intervento3, opzione_intervento4, opzione_intervento5})
        Dim salvato = db.CaricaEdificio(edificio_selezionato.Id)
        Assert.Equal({1, 0, 0, 1}, {salvato.intervento1, salvato.intervento2, salvato.intervento3, salvato.intervento4})
    End Sub

    <Fact>
    Public Sub IDatiDellAttestatoRestanoDopoUnSalvataggio()
        Dim f As Form1 = Certificato()
        Rispondi(Sub() f.Button52.PerformClick())
        Dim dati = edificio_selezionato.Dati_certificazione
        ' The panel's EP_T text is passed through CSng and then CStr, so it is compared in the
        ' same form as the Single stored in the certification data.
        Assert.Equal({"E", CStr(CSng(f.TextBox36.Text)), "C"}, {dati.Zona_climatica, CStr(dati.EP_T), dati.Classe})
    End Sub

    <Fact>
    Public Sub EsportaCreaIlPdfDellAttestato()
        Dim f As Form1 = Certificato()
        ' The converter is started from the program's folder: under the test host that is the host's.
        Dim cartella As String = Application.StartupPath
        ' Both the converter and the DLL it loads are copied from the test output folder,
        ' overwriting any copies in the program folder. Finally deletes them together with
        ' temp.cnd and temp.pdf.
        Dim file() As String = {"PDFcreatorCND.exe", "FileZenrotia.dll"}
        Dim pdf As String = IO.Path.Combine(cartella, "temp.pdf")
        Try
            For Each n As String In file
                IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, n), IO.Path.Combine(cartella, n), True)
            Next
            ' A temp.pdf left from an earlier run would end the wait below at once, so it is
            ' removed first.
            IO.File.Delete(pdf)
            Gestisci(Sub() f.Button4.PerformClick(),
                     Sub(d) Clicca(CType(d, Form8).Button1))
            ' The converter runs as a separate process, so the test polls every 100 ms, up to 300
            ' times (about 30 s). The extra 500 ms wait then lets the file finish being written
            ' before it is read.
            Dim attesa As Integer = 0
            While Not IO.File.Exists(pdf) AndAlso attesa < 300
                Threading.Thread.Sleep(100)
                attesa += 1
            End While
            Threading.Thread.Sleep(500)
            Dim testo As String = IO.File.ReadAllText(pdf)
            Assert.StartsWith("%PDF-1.4", testo)
            ' StringaPDF escapes parentheses, so a line "X (Y)" appears in the page stream as (X
            ' \(Y\)) Tj.
            Assert.Contains("(" & f.ComboBox34.Text & " \(" & f.ComboBox3.Text & "\)) Tj", testo)
            Assert.Contains("(Teleriscaldamento) Tj", testo)
            Assert.Equal("Teleriscaldamento", edificio_selezionato.Dati_certificazione.Tipologia_impianto_riscaldamento)
        Finally
            For Each n As String In file.Concat({"temp.cnd", "temp.pdf"})
                IO.File.Delete(IO.Path.Combine(cartella, n))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub IndietroTornaATipoDiApprovvigionamento()
        Dim f As Form1 = Certificato()
        ' Going back must undo what Button8 enabled: the panel, the button, the recommendations
        ' and the certificate menus.
        f.Button53.PerformClick()
        Assert.True(f.Panel33.Visible)
        Assert.False(f.Panel8.Visible Or f.Button8.Visible Or f.GroupBox18.Enabled)
        Assert.False(f.MenuItem27.Enabled Or f.MenuItem29.Enabled Or f.MenuItem3.Enabled Or f.MenuItem16.Visible)
    End Sub

    ''' <summary>Started as Module1.main starts it: leafing 5, 6, 7, 6, 5 and closing leaves Form1 usable.</summary>
    <Fact>
    Public Sub LAttestatoMostraLEdificioESiSfogliaTraLePagine()
        ' Each page is modal over the previous one, so each Pagina is nested inside the previous
        ' page's handler. The last Form5 is closed through BeginInvoke so that the close runs
        ' after its handler returns, which unwinds every ShowDialog in turn.
        ComeMain(Sub(f)
                     Certificato(f)
                     Dim letti As New List(Of String)
                     Gestisci(Sub() f.MenuItem16.PerformClick(),
                              Sub(p1)
                                  letti.AddRange({CType(p1, Form5).Label18.Text, CType(p1, Form5).Label28.Text})
                                  Pagina(AddressOf CType(p1, Form5).Button1.PerformClick,
                                         Sub(p2)
                                             Dim f6 As Form6 = CType(p2, Form6)
                                             letti.AddRange({f6.Label61.Text, f6.Label75.Text, f6.Label101.Text, f6.Label103.Text})
                                             Pagina(AddressOf f6.Button1.PerformClick,
                                                    Sub(p3)
                                                        letti.Add(CType(p3, Form7).Label13.Text)
                                                        Pagina(AddressOf CType(p3, Form7).Button1.PerformClick,
                                                               Sub(p4) Pagina(AddressOf CType(p4, Form6).Button2.PerformClick,
                                                                              Sub(p5)
                                                                                  letti.Add(p5.Text)
                                                                                  p5.BeginInvoke(New MethodInvoker(AddressOf p5.Close))
                                                                              End Sub))
                                                    End Sub)
                                         End Sub)
                              End Sub)
                     ' letti lists the labels in the order the pages were visited, ending with the
                     ' title of the last page, which must be Form5's.
                     Assert.Equal({"E", f.TextBox36.Text, f.TextBox61.Text, f.TextBox36.Text, "Teleriscaldamento", f.RadioButton37.Text, edificio_selezionato.DatiAmministrativi.Certificatore, New Form5().Text}, letti)
                 End Sub)
    End Sub

    ''' <summary>Started as Module1.main starts it: after "Salva" Form1 is usable again.</summary>
    <Fact>
    Public Sub LaRelazioneTecnicaSalvaPagineEVerifiche()
        ComeMain(Sub(f)
                     Certificato(f)
                     ' The grid cells are edited after the tab switch and Button2, and Button1
                     ' then saves. Row 1 of AxMSFlexGrid2 becomes the first transmittance check,
                     ' keeping the typed text "0,34" with a comma, while the transmittance itself
                     ' reads "0.8".
                     Gestisci(Sub() f.MenuItem27.PerformClick(),
                              Sub(d)
                                  Dim r As Form15 = CType(d, Form15)
                                  r.TextBox1.Text = "Nuova costruzione"
                                  r.TabControl1.SelectedTab = r.TabPage4
                                  r.Button2.PerformClick()
                                  r.AxMSFlexGrid2.TextMatrix(1, 3) = "0,34"
                                  r.AxMSFlexGrid2.TextMatrix(1, 4) = "NO"
                                  r.AxMSFlexGrid1.TextMatrix(1, 2) = "Verificata"
                                  r.Button1.PerformClick()
                              End Sub)
                 End Sub)
        Dim salvato = db.CaricaEdificio(edificio_selezionato.Id)
        Assert.Equal("Nuova costruzione", salvato.Relazione_tecnica._1a)
        Dim t = salvato.Verifiche_Trasmittanze.TrovaIndice(0)
        Assert.Equal({"Pareti", "0.8", "0,34", "NO"}, {t.descrizione, t.trasmittanza, t.trasmittanza_limite, t.verifica})
        Assert.Equal("Verificata", salvato.Verifiche_Igrometriche.TrovaIndice(0).verifica_igrometrica)
        Assert.Equal(4, salvato.Verifiche_Trasmittanze.Totale)
    End Sub

    ''' <summary>Started as Module1.main starts it: after "Salva" Form1 is usable again.</summary>
    <Fact>
    Public Sub LAllegatoESiSalvaConLEdificio()
        ComeMain(Sub(f)
                     Certificato(f)
                     ' Button1 saves Form16's fields with the building: TextBox1 goes to _1aa and
                     ' CheckBox4 to _3d.
                     Gestisci(Sub() f.MenuItem29.PerformClick(),
                              Sub(d)
                                  CType(d, Form16).TextBox1.Text = "Mario Rossi"
                                  CType(d, Form16).CheckBox4.Checked = True
                                  CType(d, Form16).Button1.PerformClick()
                              End Sub)
                 End Sub)
        Dim salvato = db.CaricaEdificio(edificio_selezionato.Id)
        Assert.Equal("Mario Rossi", salvato.Allegato_E._1aa)
        Assert.True(salvato.Allegato_E._3d)
    End Sub

    <Fact>
    Public Sub PdfScriveICampiDellEdificioNellOrdine()
        Dim m As Form1 = Certificato()
        Dim file As String = IO.Path.GetFullPath("temp.cnd")
        ' FileDct is opened on temp.cnd in the working folder before PDF() writes to it and closed
        ' after, so the rows are flushed before they are read back.
        Assert.True(FileDct.OpenWrite(file))
        PDF()
        FileDct.Close()
        ' The expected rows follow PDF()'s writing order, including TextBox45 twice in a row;
        ' note, vettore and impianto are module values left by the certification.
        Dim attesi As New List(Of String) From {m.ComboBox39.Text, m.TextBox166.Text, m.TextBox48.Text & "-" & m.TextBox98.Text & "-" & m.TextBox113.Text,
            "Foglio " & m.TextBox134.Text & "; Part. " & m.TextBox120.Text & "; Sub. " & m.TextBox115.Text, m.ComboBox34.Text, m.TextBox487.Text,
            DestUso.Trova(id_DestUso).Codice, m.TextBox179.Text, m.TextBox490.Text, m.TextBox163.Text, m.TextBox162.Text, m.TextBox161.Text,
            m.TextBox491.Text & " (" & m.TextBox492.Text & ")", m.TextBox5.Text, m.TextBox1.Text, m.TextBox75.Text, m.TextBox468.Text, m.TextBox414.Text,
            m.TextBox409.Text, m.TextBox430.Text, m.TextBox413.Text, m.TextBox431.Text, m.TextBox54.Text, m.TextBox407.Text, m.TextBox406.Text, m.TextBox405.Text,
            m.TextBox43.Text, m.TextBox44.Text, m.TextBox53.Text, m.TextBox45.Text, m.TextBox45.Text, CStr(Classe), m.TextBox412.Text, note,
            m.TextBox492.Text, m.ComboBox34.Text & " (" & m.ComboBox3.Text & ")", vettore, impianto,
            CStr(Trasmittanza_media_serramenti), CStr(Trasmittanza_media_involucro), CStr(Trasmittanza_media_copertura), CStr(Trasmittanza_media_basamento),
            CStr(m.ComboBox11.SelectedItem), "PRIVETRO " & m.Label507.Text,
            CStr(opzione_intervento1), CStr(opzione_intervento2), CStr(opzione_intervento3), CStr(opzione_intervento4),
            CStr(opzione_intervento5), CStr(opzione_intervento6), CStr(opzione_intervento7), CStr(opzione_intervento8)}
        Dim letto As New FileZenrotia.File With {.RowSeparator = "¶", .ColumnSeparator = "~"c}
        Assert.True(letto.OpenRead(file))
        Dim righe As ArrayList = letto.Read(False)
        letto.Close()
        ' Each row ends with the separator: the piece after the last one is empty.
        Assert.Equal(attesi.Count + 1, righe.Count)
        ' Null fields are expected as empty rows, hence If(s, ""). Each row's columns are joined
        ' back with "~" so a row that splits into several pieces still matches its text.
        Assert.Equal(attesi.Select(Function(s) If(s, "")), righe.Cast(Of String()).Take(attesi.Count).Select(Function(r) String.Join("~", r)))
        ' Counting from 0 in attesi, row 15 is TextBox75, the climate zone, and row 42 is
        ' ComboBox11's selected item.
        Assert.Equal({"E", "Edifici residenziali"}, {righe(15)(0), righe(42)(0)})
    End Sub

End Class
