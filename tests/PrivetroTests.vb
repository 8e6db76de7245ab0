Imports System.IO
Imports System.Xml
Imports Xunit
Imports Privetro.Privetro

Public Class PrivetroTests

    Private cartella As String = Path.Combine(Path.GetTempPath(), "privetro_" & Guid.NewGuid().ToString("N"))
    Private sorgenti As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "003_EN13790v01", "src")

    ' A fresh database made from the shipped privetro.sql in a folder of its own, current
    ' directory there, connected as Form1_Load does.
    Private Function Apri() As Database
        Directory.CreateDirectory(cartella)
        File.Copy(Path.Combine(sorgenti, "privetro.sql"), Path.Combine(cartella, "privetro.sql"))
        Directory.SetCurrentDirectory(cartella)
        Dim db As New Database
        Assert.True(db.ConnettiAccess(cartella & "\privetro.mdb"))
        Return db
    End Function

    ' A building in Milano with one heated zone, one wall and one window.
    Private Function Casa(ByVal id As Integer) As Edificio
        Dim ed As New Edificio(id, "Casa Rossi")
        ed.Regione = "Lombardia" : ed.Provincia = "Milano" : ed.Comune = "Milano"
        ed.RangeAnni.Id = 1 : ed.DestinazioneUso.Id = 1 : ed.Struttura.Id = 1 : ed.Contesto.Id = 1
        ed.DatiAmministrativi.Intestatario = "Mario Rossi & figli, città"
        Dim zona As New Ambiente_riscaldato
        zona.SuperficieNetta = 80.5 : zona.VolumeLordo = 300 : zona.CapacitaTermica.Id = 1
        ed.Ambienti_riscaldati.Aggiungi(zona)
        Dim parete As New Involucro_opaco(0, "Parete nord")
        parete.Superficie = 25.5 : parete.U = 0.34 : parete.Esposizione = "N"
        parete.Tipologia.Id = 1 : parete.AmbienteCircostante.Id = 1 : parete.TipoComponente.Id = 1 : parete.DescrizioneParete.Id = 1
        ed.Involucri_opachi.Aggiungi(parete)
        Dim finestra As New Involucro_trasparente(0, "Finestra sud")
        finestra.Superficie_vetro = 1.2 : finestra.Uw = 1.8 : finestra.Esposizione = "S" : finestra.Psolare_Tr_gen_I = 12.25
        finestra.Tipologia.Id = 1 : finestra.AmbienteCircostante.Id = 1 : finestra.Telaio.Id = 1 : finestra.FattoreSolare.Id = 1
        ed.Involucri_trasparenti.Aggiungi(finestra)
        Return ed
    End Function

    Private Function XML(ByVal ed As Edificio, ByVal nome As String) As String
        Dim percorso As String = Path.Combine(cartella, nome)
        ed.EsportaXML(percorso)
        Return File.ReadAllText(percorso)
    End Function

    <Fact>
    Public Sub EsportaXMLPoiImportaXMLRestituisconoLoStessoEdificio()
        Directory.CreateDirectory(cartella)
        Dim copia As New Edificio(2, "Import")
        Assert.False(copia.ImportaXML(Path.Combine(cartella, "a.xml")))
        Dim originale As String = XML(Casa(1), "a.xml")
        Assert.True(copia.ImportaXML(Path.Combine(cartella, "a.xml")))
        Assert.Equal(originale, XML(copia, "b.xml"))
        Assert.Equal("Mario Rossi & figli, città", copia.DatiAmministrativi.Intestatario)
        Assert.Equal(12.25F, copia.Involucri_trasparenti.TrovaIndice(0).Psolare_Tr_gen_I)
        Dim schema As New XmlReaderSettings With {.ValidationType = ValidationType.Schema}
        schema.Schemas.Add(Nothing, Path.Combine(sorgenti, "Test.xsd"))
        Using lettore As XmlReader = XmlReader.Create(New StringReader(originale), schema)
            While lettore.Read()
            End While
        End Using
    End Sub

    <Fact>
    Public Sub EsportaPoiImportaCndRestituisconoLoStessoEdificio()
        Directory.CreateDirectory(cartella)
        Directory.SetCurrentDirectory(cartella)
        Dim ed As Edificio = Casa(1)
        Assert.True(ed.Esporta(Path.Combine(cartella, "casa.cnd")))
        Dim copia As New Edificio(2, "Import")
        Dim vecchio As Boolean
        Assert.True(copia.Importa(Path.Combine(cartella, "casa.cnd"), vecchio))
        Assert.False(vecchio)
        Assert.Equal(XML(ed, "a.xml"), XML(copia, "b.xml"))
    End Sub

End Class
