Imports System.IO
Imports System.Xml
Imports Xunit
Imports Privetro.Privetro

''' <summary>
''' Tests the Privetro data layer and building model against a private temporary folder. Database
''' tests call Apri first, because it prepares that folder and connects there; the export tests only
''' create the folder and use no database. Casa builds the same small Milano building each time, so
''' values read back after saving, reloading or importing can be checked against its literals. XML
''' exports a building and returns the file's text, so two buildings can be compared as whole
''' strings.
''' </summary>
Public Class PrivetroTests

    ''' <summary>
    ''' xUnit makes a new class instance for each test, so the GUID gives every test its own folder.
    ''' </summary>
    Private cartella As String = Path.Combine(Path.GetTempPath(), "privetro_" & Guid.NewGuid().ToString("N"))

    ' A fresh database made from the shipped privetro.sql in a folder of its own, current
    ' directory there, connected as Form1_Load does.
    Private Function Apri() As Database
        Directory.CreateDirectory(cartella)
        ' File.Copy fails if the target already exists, so Apri can run only once per instance.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "privetro.sql"), Path.Combine(cartella, "privetro.sql"))
        Directory.SetCurrentDirectory(cartella)
        Dim db As New Database
        ' The connection result is asserted, so a failed connection stops the test here rather
        ' than at a later load.
        Assert.True(db.ConnettiAccess(cartella & "\privetro.mdb"))
        Return db
    End Function

    ' A building in Milano with one heated zone, one wall and one window.
    Private Function Casa(ByVal id As Integer) As Edificio
        Dim ed As New Edificio(id, "Casa Rossi")
        ed.Regione = "Lombardia" : ed.Provincia = "Milano" : ed.Comune = "Milano"
        ' These ids point at lookup rows; the save and load test expects Contesto 3 to read back
        ' as "Periferia".
        ed.RangeAnni.Id = 2 : ed.DestinazioneUso.Id = 1 : ed.Struttura.Id = 1 : ed.Contesto.Id = 3
        ' The ampersand, comma and accented letter check that the database and the XML round trips
        ' keep such characters intact.
        ed.DatiAmministrativi.Intestatario = "Mario Rossi & figli, città"
        Dim zona As New Ambiente_riscaldato
        ' The save and load test expects CapacitaTermica 2 to read back with Valore 10.2.
        zona.SuperficieNetta = 80.5 : zona.VolumeLordo = 300 : zona.CapacitaTermica.Id = 2
        ed.Ambienti_riscaldati.Aggiungi(zona)
        Dim parete As New Involucro_opaco(0, "Parete nord")
        parete.Superficie = 25.5 : parete.U = 0.34 : parete.Esposizione = "N"
        parete.AmbienteCircostante.Id = 1 : parete.TipoComponente.Id = 1 : parete.DescrizioneParete.Id = 2
        ed.Involucri_opachi.Aggiungi(parete)
        Dim finestra As New Involucro_trasparente(0, "Finestra sud")
        ' Psolare_Tr_gen_I is set so the XML test can check that this computed field survives an
        ' import.
        finestra.Superficie_vetro = 1.2 : finestra.Uw = 1.8 : finestra.Esposizione = "S" : finestra.Psolare_Tr_gen_I = 12.25
        finestra.AmbienteCircostante.Id = 1 : finestra.Telaio.Id = 3 : finestra.FattoreSolare.Id = 3
        ed.Involucri_trasparenti.Aggiungi(finestra)
        Return ed
    End Function

    Private Function XML(ByVal ed As Edificio, ByVal nome As String) As String
        Dim percorso As String = Path.Combine(cartella, nome)
        ' A second call with the same name overwrites the earlier file.
        ed.EsportaXML(percorso)
        Return File.ReadAllText(percorso)
    End Function

    <Fact>
    Public Sub DopoConnettiAccessILoaderDiForm1DannoIDatiClimaticiDiMilano()
        Dim db As Database = Apri()
        ' Each loader takes the id of the first item found by the one before: region, then
        ' province, then comune.
        Dim rgn As Regioni = db.CaricaRegioni()
        Assert.Equal("Lombardia", rgn.TrovaIndice(0).Nome)
        Dim prv As Province = db.CaricaProvince(rgn.TrovaIndice(0).Id)
        Assert.Equal("Milano", prv.TrovaIndice(0).Nome)
        Dim com As Comuni = db.CaricaComuni(prv.TrovaIndice(0).Id)
        Assert.Equal("Milano", com.TrovaIndice(0).Nome)
        Dim dp As DatiProvincia = db.CaricaDatiProvincia(prv.TrovaIndice(0).Id)
        Assert.Equal("E", dp.zona_climatica)
        Assert.Equal(-5, dp.temp_ext_prog)
        Assert.Equal(13.7F, dp.temp_m_ext)
        Assert.Equal(45.47F, dp.latitudine)
        Dim dc As DatiComune = db.CaricaDatiComune(com.TrovaIndice(0).Id)
        Assert.Equal(2404, dc.gradi_giorno)
        Assert.Equal(122, dc.altitudine)
        ' The cached lists follow the id they are read for.
        Assert.Equal("Milano", db.ListaComuni(1).TrovaIndice(0).Nome)
        Assert.Equal("Bergamo", db.ListaComuni(2).TrovaIndice(0).Nome)
        ' The default indexer gives two items for id 1 and none for id 2.
        Assert.Equal(2, db(1).Totale)
        Assert.Equal(0, db(2).Totale)
    End Sub

    <Fact>
    Public Sub SalvaEdificioPoiCaricaEdificioRestituisconoZoneEComponenti()
        Dim db As Database = Apri()
        Dim ed As Edificio = Casa(1)
        Assert.True(db.SalvaEdificio(ed))
        Dim letto As Edificio = db.CaricaEdificio(1)
        Assert.Equal("Casa Rossi", letto.Descrizione)
        Assert.Equal("Casa Rossi", db.ListaEdifici.Trova(1).Nome)
        Assert.Equal("Periferia", letto.Contesto.Descrizione)
        Assert.Equal("Mario Rossi & figli, città", letto.DatiAmministrativi.Intestatario)
        Assert.Equal(80.5F, letto.Ambienti_riscaldati.TrovaIndice(0).SuperficieNetta)
        Assert.Equal(10.2F, letto.Ambienti_riscaldati.TrovaIndice(0).CapacitaTermica.Valore)
        Dim parete As Involucro_opaco = letto.Involucri_opachi.TrovaIndice(0)
        Assert.Equal("Parete nord", parete.Descrizione)
        Assert.Equal(0.34F, parete.U)
        Assert.Equal("Esterno", parete.AmbienteCircostante.Descrizione)
        Dim finestra As Involucro_trasparente = letto.Involucri_trasparenti.TrovaIndice(0)
        Assert.Equal("Finestra sud", finestra.Descrizione)
        Assert.Equal(1.8F, finestra.Uw)
        Assert.Equal("PVC", finestra.Telaio.Descrizione)
    End Sub

    <Fact>
    Public Sub EliminaEdificioLoTogliePerIntero()
        Dim db As Database = Apri()
        db.SalvaEdificio(Casa(1))
        ' Ottieni_campo takes a table, a column and a where clause; the assertions below expect
        ' the text "<ERROR>" once no row matches.
        Assert.Equal("Parete nord", db.Ottieni_campo("involucro_opaco", "descrizione", "id_edificio=1"))
        Assert.True(db.EliminaEdificio(1))
        Assert.Null(db.CaricaEdificio(1))
        Assert.Equal("<ERROR>", db.Ottieni_campo("involucro_opaco", "descrizione", "id_edificio=1"))
        Assert.Equal("<ERROR>", db.Ottieni_campo("ambienti_riscaldati", "id", "id_edificio=1"))
    End Sub

    <Fact>
    Public Sub CreaRelazioneSostituisceISegnapostoConIValoriDellEdificio()
        Dim db As Database = Apri()
        db.SalvaEdificio(Casa(1))
        ' Placeholders have the form ~table.column~; serra_solare is expected to print as "c" and
        ' an unknown column to stay as written.
        File.WriteAllLines(Path.Combine(cartella, "modello.txt"), {"~edifici.descrizione~ a ~comuni.nome~: ~comuni.gradi_giorno~ GG", "serra ~edifici.serra_solare~ ~edifici.nessuno~"})
        Assert.True(db.CreaRelazione(db.CaricaEdificio(1), Path.Combine(cartella, "modello.txt"), Path.Combine(cartella, "relazione.txt")))
        Assert.Equal({"Casa Rossi a Milano: 2404 GG", "serra c ~edifici.nessuno~"}, File.ReadAllLines(Path.Combine(cartella, "relazione.txt")))
    End Sub

    <Fact>
    Public Sub CompattaDbAccessLasciaUnDatabaseCheFunziona()
        Dim db As Database = Apri()
        db.SalvaEdificio(Casa(1))
        Assert.True(db.CompattaDbAccess(cartella))
        Assert.Equal("Casa Rossi", db.CaricaEdificio(1).Descrizione)
        ' Besides still loading, the compacted database must leave no privetro_compattato.mdb
        ' behind.
        Assert.False(File.Exists(Path.Combine(cartella, "privetro_compattato.mdb")))
    End Sub

    <Fact>
    Public Sub EsportaXMLPoiImportaXMLRestituisconoLoStessoEdificio()
        Directory.CreateDirectory(cartella)
        Dim copia As New Edificio(2, "Import")
        ' The folder exists but the file does not, so ImportaXML must return False rather than
        ' throw.
        Assert.False(copia.ImportaXML(Path.Combine(cartella, "a.xml")))
        Dim ed As Edificio = Casa(1)
        ' The ampersand and angle brackets check escaping in both export and import.
        ed.Descrizione = "Casa Rossi & Bianchi <2>"
        Dim originale As String = XML(ed, "a.xml")
        Assert.True(copia.ImportaXML(Path.Combine(cartella, "a.xml")))
        ' Comparing the two whole exports shows any field that the import lost or changed.
        Assert.Equal(originale, XML(copia, "b.xml"))
        Assert.Equal("Casa Rossi & Bianchi <2>", copia.Descrizione)
        Assert.Equal("Mario Rossi & figli, città", copia.DatiAmministrativi.Intestatario)
        Assert.Equal(12.25F, copia.Involucri_trasparenti.TrovaIndice(0).Psolare_Tr_gen_I)
        Dim schema As New XmlReaderSettings With {.ValidationType = ValidationType.Schema}
        schema.Schemas.Add(Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Test.xsd"))
        ' With schema validation on, reading the document to its end raises an error on any part
        ' that does not match Test.xsd; the empty loop only drives the reader.
        Using lettore As XmlReader = XmlReader.Create(New StringReader(originale), schema)
            While lettore.Read()
            End While
        End Using
    End Sub

    <Fact>
    Public Sub EsportaPoiImportaCndRestituisconoLoStessoEdificio()
        Directory.CreateDirectory(cartella)
        ' Unlike the XML test, this one sets the current directory before calling Esporta and
        ' Importa.
        Directory.SetCurrentDirectory(cartella)
        Dim ed As Edificio = Casa(1)
        Assert.True(ed.Esporta(Path.Combine(cartella, "casa.cnd")))
        Dim copia As New Edificio(2, "Import")
        Dim vecchio As Boolean
        ' vecchio is filled by Importa and must be False for a file that Esporta has just written.
        Assert.True(copia.Importa(Path.Combine(cartella, "casa.cnd"), vecchio))
        Assert.False(vecchio)
        Assert.Equal(XML(ed, "a.xml"), XML(copia, "b.xml"))
    End Sub

End Class
