Imports System.Xml
Imports System.Globalization
Imports System.Reflection

Partial Public Class Edificio

    Private Shared ReadOnly mesiXML() As String = {"gennaio", "febbraio", "marzo", "aprile", "maggio", "giugno", "luglio", "agosto", "settembre", "ottobre", "novembre", "dicembre"}

    ''' <summary>
    ''' Reads back into this building the XML that CreaDatiXML writes (EsportaXML, or Importa
    ''' through temp.xml). Each element fills the property of the same name; the tags written
    ''' under another name are mapped by NomeProprieta. Returns False on a file it can't read.
    ''' </summary>
    Public Function ImportaXML(ByVal nomefile As String, Optional ByVal withcrc As Boolean = False) As Boolean
        Try
            Dim doc As New XmlDocument
            ' The writers print through FileOpen, which writes UTF-8 here whatever the declaration
            ' says, so the text is read as UTF-8.
            doc.LoadXml(IO.File.ReadAllText(nomefile))
            Dim radice As XmlElement = doc.DocumentElement
            If withcrc AndAlso CalcolaCRC(nomefile) <> CLng(radice("crc").InnerText) Then
                Return False
            End If

            LeggiXML(Me, radice("edificio"))
            LeggiXML(_datiamministrativi, radice("datiamministrativi"))
            LeggiXML(_destinazione_uso, radice("destinazione_uso"))
            LeggiXML(_struttura, radice("struttura"))
            LeggiXML(_contesto, radice("contesto"))

            _ristrutturazioni.Svuota()
            For Each nodo As XmlNode In radice("ristrutturazioni").ChildNodes
                _ristrutturazioni.Aggiungi(CInt(nodo("id").InnerText), XML2String(nodo("Descrizione").InnerText))
            Next
            _involucri_opachi.Svuota()
            For Each nodo As XmlNode In radice("involucri_opachi").ChildNodes
                Dim opaco As New Involucro_opaco
                LeggiXML(opaco, nodo)
                _involucri_opachi.Aggiungi(opaco)
            Next
            _involucri_trasparenti.Svuota()
            For Each nodo As XmlNode In radice("involucri_trasparenti").ChildNodes
                Dim trasparente As New Involucro_trasparente
                LeggiXML(trasparente, nodo)
                _involucri_trasparenti.Aggiungi(trasparente)
            Next
            ' Only the first heated space is written, its fields directly under the element.
            _ambienti_riscaldati.Svuota()
            If radice("ambienti_riscaldati").HasChildNodes Then
                Dim ambiente As New Ambiente_riscaldato
                LeggiXML(ambiente, radice("ambienti_riscaldati"))
                _ambienti_riscaldati.Aggiungi(ambiente)
            End If
            If Not radice("serra_solare") Is Nothing Then
                _dati_serra_solare = New Dati_serra_solare
                LeggiXML(_dati_serra_solare, radice("serra_solare"))
            End If

            LeggiXML(_impianto_acs, radice("impianto_acs"))
            LeggiXML(_impianto_riscaldamento, radice("impianto_riscaldamento"))
            LeggiXML(_dati_riscaldamento, radice("Output_Qnh_Riscaldamento"))
            LeggiXML(_dati_raffrescamento, radice("Output_Qnh_Raffrescamento"))
            LeggiXML(_dati_certificazione, radice("Dati_certificazione"))
            LeggiXML(_relazione_tecnica, radice("Relazione_tecnica"))

            _verifiche_trasmittanze.Svuota()
            For Each nodo As XmlNode In radice("Verifiche_trasmittanze").ChildNodes
                Dim verifica As New Verifica_trasmittanza
                LeggiXML(verifica, nodo)
                _verifiche_trasmittanze.Aggiungi(verifica)
            Next
            _verifiche_igrometriche.Svuota()
            For Each nodo As XmlNode In radice("Verifiche_igrometriche").ChildNodes
                Dim verifica_igro As New Verifica_igrometrica
                LeggiXML(verifica_igro, nodo)
                _verifiche_igrometriche.Aggiungi(verifica_igro)
            Next
            LeggiXML(_allegato_E, radice("Allegato_E"))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets each property of obj named by a child element of nodo; an element holding elements
    ''' fills the object its property holds. Elements with no property (collections read apart,
    ''' computed values) are passed over.
    ''' </summary>
    Private Sub LeggiXML(ByVal obj As Object, ByVal nodo As XmlNode)
        Dim trova As BindingFlags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase
        For Each figlio As XmlNode In nodo.ChildNodes
            Dim p As PropertyInfo = obj.GetType().GetProperty(figlio.Name, trova)
            If p Is Nothing Then p = obj.GetType().GetProperty(NomeProprieta(figlio.Name), trova)
            If p Is Nothing Then Continue For
            If TypeOf figlio.FirstChild Is XmlElement Then
                LeggiXML(p.GetValue(obj, Nothing), figlio)
            ElseIf p.CanWrite Then
                p.SetValue(obj, ValoreXML(figlio.InnerText, p.PropertyType), Nothing)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Text goes back through XML2String (and ^ back to the degree sign). Numbers are read
    ''' whatever the culture: the writer puts a point, and a comma is taken as the same.
    ''' </summary>
    Private Function ValoreXML(ByVal testo As String, ByVal tipo As Type) As Object
        Dim numero As Double
        If tipo Is GetType(String) Then
            If testo = "" Then Return ""
            testo = Replace(XML2String(testo), "^", "°")
            If InStr(testo, ".") > 0 AndAlso Double.TryParse(testo, NumberStyles.Float, CultureInfo.InvariantCulture, numero) Then
                Return Replace(testo, ".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
            End If
            Return testo
        End If
        Return Convert.ChangeType(Replace(testo, ",", "."), tipo, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The property behind a tag that CreaDatiXML writes under another name.
    ''' </summary>
    Private Function NomeProprieta(ByVal tag As String) As String
        For Each mese As String In mesiXML
            If tag = StrConv(Left(mese, 3), VbStrConv.ProperCase) Then Return mese
            If tag = "Potenza_solare_" & mese Then Return "Psol_" & Left(mese, 3)
            If tag = "Potenza_solare_inverno_" & mese Then Return "Psolare_Tr_" & Left(mese, 3) & "_I"
            If tag = "Potenza_solare_estate_" & mese Then Return "Psolare_Tr_" & Left(mese, 3) & "_E"
        Next
        Select Case tag
            Case "Nome_edificio" : Return "Descrizione"
            Case "Particella" : Return "Parcella"
            Case "Appunti_involucro" : Return "Appunti"
            Case "Appunti_impianto" : Return "Appunti2"
            Case "Appunti_fonti_rinnovabili" : Return "Appunti3"
            Case "Anno_costruzione" : Return "Anno"
            Case "Tipo_Componente" : Return "TipoComponente"
            Case "Trasmittanza" : Return "Tramittanza"
            Case "Distanza_orizzontale" : Return "Dist_orizz"
            Case "Distanza_verticale" : Return "Dist_vert"
            Case "Profondita_orizzontale" : Return "Prof_orizz"
            Case "Profondita_verticale" : Return "Prof_vert"
            Case "Superficie_orizz_risc_serra" : Return "SupBalcone"
            Case "Exp_balcone" : Return "ExpBalcone"
            Case "Gradazione_orizz_serra_ext" : Return "Alfa_orizz_serra_ext"
            Case "sc1_1_eta_generatore" : Return "sc1_1_età_generatore"
            Case "Uf_1", "Ug_1", "Uf_2", "Ug_2" : Return Replace(tag, "_", "")
        End Select
        Return tag
    End Function

End Class
