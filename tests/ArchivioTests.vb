Imports EN_13790_v_01

''' <summary>
''' The start page, the menus and the building archive through the real Form1.
''' </summary>
Public Class ArchivioTests

    ''' <summary>
    ''' Avvia starts the form and Entra runs the entry step; Messaggi is cleared only after both, so
    ''' a calling test's assertions see only the messages raised by its own actions, not those from
    ''' start-up.
    ''' </summary>
    Private Shared Function Avviato() As Form1
        Dim f As Form1 = Avvia()
        Entra(f)
        Messaggi.Clear()
        Return f
    End Function

    ''' <summary>Step 1 of a new building, then back to it, where the File menu is enabled again.</summary>
    Private Shared Sub NuovoEdificio(ByVal f As Form1, ByVal nome As String)
        ' DatiEdificio fills step 1 under the given name, and Button161 is clicked through
        ' Rispondi so that any message box it raises is answered. Messaggi is cleared last, so the
        ' caller starts with an empty list.
        DatiEdificio(f, nome)
        Rispondi(Sub() f.Button161.PerformClick())
        Messaggi.Clear()
    End Sub

    ''' <summary>From step 5 back to step 1.</summary>
    Private Shared Sub PrimoPasso(ByVal f As Form1)
        ' Four clicks for four steps back, one step per button, so the order of the array matters.
        ' Any messages raised on the way are answered by Rispondi and then discarded.
        For Each b As Button In {f.Button171, f.Button169, f.Button160, f.Button161}
            Rispondi(Sub() b.PerformClick())
        Next
        Messaggi.Clear()
    End Sub

    ''' <summary>Picks an entry of the archive combo as the user does (SelectionChangeCommitted).</summary>
    Private Shared Sub Scegli(ByVal f As Form1, ByVal nome As String)
        ' WinForms raises SelectionChangeCommitted only for user input, never when SelectedItem is
        ' set in code. The protected OnSelectionChangeCommitted is therefore invoked by
        ' reflection, so the form's handler runs as it would for a real pick.
        f.ComboBox9.SelectedItem = nome
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ComboBox9, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>What a window manager does to a window that opens: activates it (Xvfb runs none).</summary>
    Private Shared Sub Attiva(ByVal d As Form)
        ' OnActivated is protected, so reflection is the only way to raise Activated here; any
        ' Activated handler of d then runs as it would when a window manager activates the window.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Control.OnClick is protected; invoking it by reflection raises Click on controls such as
    ''' PictureBox and LinkLabel, which have no PerformClick.
    ''' </summary>
    Private Shared Sub Clic(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Handles the topmost dialog: the one a dialog opens over itself.</summary>
    Private Shared Function Sopra(ByVal azione As Action(Of Form)) As Action(Of Form)
        ' The d handed in is ignored: azione receives the last form in Application.OpenForms, the
        ' one opened most recently, so it reaches a window opened over d rather than d itself.
        Return Sub(d) azione(Application.OpenForms(Application.OpenForms.Count - 1))
    End Function

    ''' <summary>
    ''' Reads rows 1 to Rows - 1 of column c, leaving row 0 out. Empty cells are kept in place,
    ''' which is why callers filter out "" themselves.
    ''' </summary>
    Private Shared Function Colonna(ByVal g As AxMSFlexGridLib.AxMSFlexGrid, ByVal c As Integer) As List(Of String)
        Dim l As New List(Of String)
        For r As Integer = 1 To g.Rows - 1
            l.Add(g.get_TextMatrix(r, c))
        Next
        Return l
    End Function

    <Fact>
    Public Sub EntraCompattaIlDatabaseEApreIlPrimoPasso()
        Dim f As Form1 = Avvia()
        ' The write time is read before entering, and the 20 ms sleep gives a rewrite during the
        ' click the chance of a later timestamp than prima; a later time afterwards shows
        ' privetro.mdb was rewritten.
        Dim prima As Date = IO.File.GetLastWriteTimeUtc("privetro.mdb")
        Threading.Thread.Sleep(20)
        Rispondi(Sub() f.Button56.PerformClick())
        Assert.Empty(Messaggi)
        Assert.True(IO.File.GetLastWriteTimeUtc("privetro.mdb") > prima)
        Assert.False(IO.File.Exists("privetro_compattato.mdb"))
        Assert.True(db.CaricaRegioni().Totale > 0)
        Assert.True(f.Panel12.Visible And f.Panel19.Visible)
        Assert.False(f.Panel128.Visible)
        Assert.True(f.MenuItem1.Enabled And f.MenuItem13.Enabled And f.MenuItem24.Enabled)
        Assert.True(flag_PRIVETRO)
        Assert.Equal("Lombardia", f.ComboBox2.Text)
    End Sub

    <Fact>
    Public Sub EsciDalMenuOChiudendoLaFinestraConNoResta()
        Dim f As Form1 = Avviato()
        ' Both ways out, the menu item and closing the window, ask the same question. A No to each
        ' leaves exactly two identical messages and Form1 still visible.
        Rispondi(Sub() f.MenuItem4.PerformClick(), DialogResult.No)
        Rispondi(Sub() f.Close(), DialogResult.No)
        Assert.Equal({"Sei sicuro di voler uscire?", "Sei sicuro di voler uscire?"}, Messaggi)
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub ICollegamentiNonApronoNullaEDiconoPerche()
        ' Avvia alone is used, because the links are on the start page. Each of the four clicks
        ' must open nothing and leave exactly one message, in click order: three about web pages,
        ' then the e-mail one.
        Dim f As Form1 = Avvia()
        Rispondi(Sub() Clic(f.PictureBox97))
        Rispondi(Sub() Clic(f.PictureBox98))
        Rispondi(Sub() Clic(f.LinkLabel1))
        Rispondi(Sub() Clic(f.LinkLabel2))
        Assert.Equal({"Impossibile aprire la pagina web", "Impossibile aprire la pagina web", "Impossibile aprire la pagina web", "Impossibile creare un e-mail"}, Messaggi)
    End Sub

    <Fact>
    Public Sub NuovoPulisceIlModulo()
        Dim f As Form1 = Avviato()
        NuovoEdificio(f, "Casa")
        ' MenuItem2 on a building that was just saved must reset ComboBox9 to index 0, the "(Nuovo
        ' Edificio)" entry, and empty the name and owner boxes.
        Rispondi(Sub() f.MenuItem2.PerformClick())
        Assert.Equal(0, f.ComboBox9.SelectedIndex)
        Assert.Equal("", f.TextBox107.Text)
        Assert.Equal("", f.TextBox490.Text)
    End Sub

    <Fact>
    Public Sub UnEdificioSalvatoTornaDallArchivio()
        Dim f As Form1 = Avvia()
        ' CalcolaEdificioMilano leaves "Casa di prova" in the archive. PrimoPasso and MenuItem2
        ' then clear the form, so every value asserted below has to come back from the archive
        ' when Scegli picks it.
        CalcolaEdificioMilano(f)
        PrimoPasso(f)
        Rispondi(Sub() f.MenuItem2.PerformClick())
        Rispondi(Sub() Scegli(f, "Casa di prova"))
        Assert.Equal("Edificio caricato!     ", Messaggi.Single())
        Assert.Equal("Casa di prova", f.TextBox107.Text)
        Assert.Equal("Milano", f.ComboBox34.Text)
        Assert.Equal("Campagna", f.ComboBox46.Text)
        Assert.Equal("Mario Rossi", f.TextBox490.Text)
        Assert.Equal("1961 - 1976", f.ComboBox53.Text)
        Assert.Equal("3", f.TextBox6.Text)
        Assert.Equal("Edifici residenziali", f.ComboBox11.Text)
        Assert.Equal("270", f.TextBox4.Text)
        ' the components come back in the grids of steps 4 and 5 as the user goes on
        For Each b As Button In {f.Button14, f.Button13, f.Button15}
            Rispondi(Sub() b.PerformClick())
        Next
        ' The grid holds more rows than components, so blank rows are dropped before the names are
        ' compared in order.
        Assert.Equal({"Pareti", "Copertura", "Pavimento"}, Colonna(f.AxMSFlexGrid17, 1).Where(Function(t) t <> ""))
        Rispondi(Sub() f.Button170.PerformClick())
        Assert.Equal({"Finestra sud"}, Colonna(f.AxMSFlexGrid1, 1).Where(Function(t) t <> ""))
    End Sub

    <Fact>
    Public Sub EliminaToglieLEdificioDallArchivio()
        Dim f As Form1 = Avviato()
        NuovoEdificio(f, "Casa")
        ' Yes answers the confirmation, and the second message follows the deletion. The combo
        ' keeps only its fixed first entry, and the database is left with no buildings.
        Rispondi(Sub() f.MenuItem21.PerformClick(), DialogResult.Yes)
        Assert.Equal({"Eliminare l'edificio corrente?", "Edificio eliminato!"}, Messaggi)
        Assert.Equal({"(Nuovo Edificio)"}, f.ComboBox9.Items.Cast(Of String)())
        Assert.Equal(0, db.CaricaEdifici().Totale)
    End Sub

    <Fact>
    Public Sub CopiaDuplicaLEdificio()
        Dim f As Form1 = Avviato()
        NuovoEdificio(f, "Casa")
        ' Copying leaves edificio.cnd in the program's folder, which here is the test host's
        ' folder. Finally removes it even if the assertion fails, so later tests don't find it.
        Try
            Rispondi(Sub() f.MenuItem23.PerformClick())
            Assert.Equal("Duplicazione effettuata con successo!", Messaggi.Last())
        Finally
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, "edificio.cnd"))
        End Try
        ' The copy is added after the original with the suffix _copia. In the archive list, which
        ' has no "(Nuovo Edificio)" entry, the copy is therefore the second entry, at index 1.
        Assert.Equal({"(Nuovo Edificio)", "Casa", "Casa_copia"}, f.ComboBox9.Items.Cast(Of String)())
        Dim copia = db.CaricaEdifici().TrovaIndice(1)
        Assert.Equal("Casa_copia", copia.Descrizione)
        Assert.Equal("Mario Rossi", db.CaricaEdificio(copia.Id).DatiAmministrativi.Intestatario)
    End Sub

    ''' <summary>The export dialog (Form8, opened by the certification screen's "Esporta") writes the
    ''' building through one of its buttons into the file chosen in its save dialog.</summary>
    Private Shared Sub Esporta(ByVal bottone As Func(Of Form8, Button), ByVal file As String)
        ' There is one handler per window, in opening order. Form8 has its button clicked through
        ' BeginInvoke, so the click runs inside ShowDialog's loop after this handler has returned.
        ' The window opened over Form8 gets the file name, and the one after that is dismissed
        ' with OK. Form8 is opened directly here, not through the certification screen.
        Gestisci(Sub() Call New Form8().ShowDialog(),
                 Sub(d) d.BeginInvoke(New MethodInvoker(AddressOf bottone(CType(d, Form8)).PerformClick)),
                 Sopra(Sub(d) ScegliFile(d, file)),
                 Sopra(Sub(d) d.DialogResult = DialogResult.OK))
    End Sub

    <Fact>
    Public Sub EsportaEImportaUnFileCnd()
        Dim f As Form1 = Avviato()
        NuovoEdificio(f, "Casa")
        Dim file As String = IO.Path.GetFullPath("casa.cnd")
        ' a file that is not a building leaves the archive and the selection as they were
        Dim prima = edificio_selezionato, quanti As Integer = edifici.Totale
        ' An empty .cnd file is the case of a file that is not a building.
        IO.File.WriteAllText("vuoto.cnd", "")
        Gestisci(Sub() f.MenuItem22.PerformClick(), Sub(d) ScegliFile(d, IO.Path.GetFullPath("vuoto.cnd")))
        Assert.Equal("Importazione NON effettuata", Messaggi.Single())
        Assert.Same(prima, edificio_selezionato)
        Assert.Equal(quanti, edifici.Totale)
        Messaggi.Clear()
        ' Form8's Button2 writes the building as a .cnd file at the full path given.
        Esporta(Function(f8) f8.Button2, file)
        Assert.True(IO.File.Exists(file))
        Gestisci(Sub() f.MenuItem22.PerformClick(), Sub(d) ScegliFile(d, file))
        Assert.Equal("Importazione effettuata con successo", Messaggi.Single())
        ' Unlike a copy, an import adds a second entry under the original name with no suffix.
        ' Archive index 1 is that import and must hold the exported data.
        Assert.Equal({"(Nuovo Edificio)", "Casa", "Casa"}, f.ComboBox9.Items.Cast(Of String)())
        Dim importato = db.CaricaEdificio(db.CaricaEdifici().TrovaIndice(1).Id)
        Assert.Equal("Milano", importato.Comune)
        Assert.Equal("Mario Rossi", importato.DatiAmministrativi.Intestatario)
    End Sub

    <Fact>
    Public Sub ImportaXmlLeggeIlFileESiFermaAlControlloDelloSchema()
        Dim f As Form1 = Avviato()
        NuovoEdificio(f, "Casa")
        Dim file As String = IO.Path.GetFullPath("casa.xml")
        ' Button3 of Form8 writes the building as XML.
        Esporta(Function(f8) f8.Button3, file)
        Dim prima = edificio_selezionato, quanti As Integer = edifici.Totale
        ' Test.xsd ships beside the program; here the program's folder is the test host's
        Dim xsd As String = IO.Path.Combine(Application.StartupPath, "Test.xsd")
        Dim copiato As Boolean = Not IO.File.Exists(xsd)
        ' copiato records whether this test put Test.xsd there, so Finally deletes only a file the
        ' test added and never one that was already present.
        If copiato Then IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Test.xsd"), xsd)
        Try
            Gestisci(Sub() f.MenuItem26.PerformClick(), Sub(d) ScegliFile(d, file))
        Finally
            If copiato Then IO.File.Delete(xsd)
        End Try
        ' The import reads the file but stops at schema validation with exactly this message. The
        ' selection, the archive and the owner stay as they were, with one building in the
        ' database.
        Assert.Equal("Errore di validazione xml: File XML Schema (XSD) non valido", Messaggi.Single())
        Assert.Same(prima, edificio_selezionato)
        Assert.Equal(quanti, edifici.Totale)
        Assert.Equal("Mario Rossi", edificio_selezionato.DatiAmministrativi.Intestatario)
        Assert.Equal(1, db.CaricaEdifici().Totale)
    End Sub

    <Fact>
    Public Sub IlReportDelFabbisognoMostraTabelleEGraficiEdEsportaIlCsv()
        Dim f As Form1 = Avvia()
        CalcolaEdificioMilano(f)
        Dim report As Form3 = Nothing
        Dim relazioni As String = IO.Path.Combine(Application.StartupPath, "Relazioni")
        ' Relazioni is removed at the end only if this test created it. Directory.Delete without
        ' recursion also requires the folder to be empty, which it is once the csv is deleted.
        Dim nuova As Boolean = Not IO.Directory.Exists(relazioni)
        Dim csv As String = IO.Path.Combine(relazioni, "Casa di prova_Qh.csv")
        Dim righe() As String
        Try
            ' There are four handlers in order. Form3 is activated by hand, and its Button1 is
            ' clicked after ShowDialog is running. The window opened over it is answered with OK,
            ' and the next window handed over is closed.
            Gestisci(Sub() f.Button174.PerformClick(),
                     Sub(d)
                         report = CType(d, Form3)
                         Attiva(report)
                         report.BeginInvoke(New MethodInvoker(AddressOf report.Button1.PerformClick))
                     End Sub,
                     Sopra(Sub(d) d.DialogResult = DialogResult.OK),
                     Sub(d) d.Close())
            righe = IO.File.ReadAllLines(csv)
        Finally
            If IO.File.Exists(csv) Then IO.File.Delete(csv)
            If nuova And IO.Directory.Exists(relazioni) Then IO.Directory.Delete(relazioni)
        End Try
        ' Int(x * 10) / 10 truncates to one decimal: Qtotale1 = 1234.567 gives Int(12345.67) =
        ' 12345, so 1234.5. CStr follows the current culture, hence the comma replaced by a dot
        ' for the csv check.
        Dim netto As String = CStr(Int(Qtotale1 * 10) / 10)
        Assert.Equal(netto, report.AxMSFlexGrid1.get_TextMatrix(7, 1))
        ' Chart cell (1, 1) holds the net need divided by the total surface.
        Assert.Equal(CDbl(netto) / Superficie_Totale, CType(report.AxMSChart1.ChartData, Object(,))(1, 1))
        Assert.Equal("Raffrescamento", CType(report.AxMSChart2.ChartData, Object(,))(0, 1))
        Assert.Equal({"Riscaldamento", ";Gennaio;Febbraio;Marzo;Aprile;Maggio;Giugno;Luglio;Agosto;Settembre;Ottobre;Novembre;Dicembre"}, righe.Take(2))
        Assert.StartsWith("Fabbisogno netto;" & netto.Replace(",", ".") & ";", righe(8))
        Assert.Contains("Raffrescamento", righe)
    End Sub

    <Fact>
    Public Sub NoteDelCertificatoreSalvateConLEdificio()
        Dim f As Form1 = Avviato()
        NuovoEdificio(f, "Casa")
        Gestisci(Sub() f.MenuItem25.PerformClick(),
                 Sub(d)
                     ' The note is typed into Form12 and saved with Button1.
                     CType(d, Form12).TextBox1.Text = "Sopralluogo del 3 marzo"
                     CType(d, Form12).Button1.PerformClick()
                 End Sub)
        ' The building id is taken from ComboBox50 at the index selected in ComboBox9; the two
        ' combos are read as parallel lists.
        Dim id As Integer = f.ComboBox50.Items(f.ComboBox9.SelectedIndex)
        Assert.Equal("Sopralluogo del 3 marzo", db.CaricaEdificio(id).DatiAmministrativi.Note)
    End Sub

End Class
