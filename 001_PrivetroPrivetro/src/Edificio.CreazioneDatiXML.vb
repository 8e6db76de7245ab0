Imports Privetro.Privetro.DllTermo.Environment
Imports System.Math
Imports System.Text
Imports System.io
Imports Privetro.File


Partial Public Class Edificio


#Region "Funzioni xml"

    ''' <summary>
    ''' Builds the whole certificate as a list of text lines, one element tag or value per item,
    ''' in a fixed order. The order is: declaration, dataroot, the optional versione, building,
    ''' administrative data, intended use, structure, context, renovations, opaque and
    ''' transparent envelope, heated space, the optional sunspace, hot-water and heating plant,
    ''' heating and cooling monthly results, certificate values, technical report, the two check
    ''' lists, Allegato_E, the optional crc, and the closing dataroot tag. Items carry no line
    ''' terminator, so how they are joined and written is up to the caller. With withcrc False
    ''' and version empty, neither the crc nor the versione element appears.
    ''' </summary>
    Private Function CreaDatiXML(Optional ByVal withcrc As Boolean = False, Optional ByVal version As String = "") As ArrayList
        ' str, nomecrc and crc are used only when withcrc is True. i is shared by the two
        ' check-list loops and the checksum loop.
        Dim strWriterList As New ArrayList
        ' Only ever used as a For counter. No code reads its Integer default of 0 outside a loop,
        ' so the declaration carries no starting state that later code depends on.
        Dim i As Integer
        ' Holds one trimmed line at a time inside the checksum loop and is overwritten on every
        ' pass. It is never added back to the list, so the stored lines keep their indentation and
        ' only the text handed to GetCRC is trimmed.
        Dim str As String
        ' Given its value only inside the withcrc branch. With withcrc False it stays Nothing and
        ' nothing reads it, so a call without a checksum never touches it.
        Dim nomecrc As String
        ' A Long accumulator that is set to 0 inside the withcrc branch just before summing
        ' starts. The total therefore never depends on the default value, and each call starts its
        ' sum from nothing.
        Dim crc As Long

        ' The declaration promises ISO-8859-1. Whatever writes these lines out has to encode
        ' them in that character set, or characters outside plain ASCII will be read back as
        ' something else.
        strWriterList.Add("<?xml version=""1.0"" encoding=""ISO-8859-1""?>")
        ' The declaration sits at index 0 and this opening tag at index 1. The checksum loop
        ' starts at 2 because of exactly these two positions. Adding another line before or
        ' between them would move a content line out of the sum and leave one of these two tags
        ' inside it.
        strWriterList.Add("<dataroot>")
        ' An empty version omits the versione element altogether rather than writing it empty,
        ' so readers must accept that it may be absent. When it is present, it sits at index 2
        ' and is therefore included in the checksum.
        If version <> "" Then
            ' version is inserted exactly as the caller passed it, with no String2XML call and no
            ' character replacement. Whatever text the caller supplies is what the file and, when
            ' present, the checksum contain.
            strWriterList.Add("    <versione>" & version & "</versione>")
        End If
        ' This opening tag is the first summed line when version is empty, at index 2. With a
        ' version it moves to index 3. Every line from here down to the closing Allegato_E tag is
        ' counted whenever withcrc is True.
        strWriterList.Add("    <edificio>")
        ' The building name goes through String2XML with True, like the other free-text fields
        ' further down. Values that skip that call, such as several Descrizione tags below, are
        ' written exactly as they are held, so the two groups can differ in how the same
        ' characters come out.
        strWriterList.Add("        <Nome_edificio>" & String2XML(_descrizione, True) & "</Nome_edificio>")

        ' regione, provincia and comune are joined with the & operator. That operator turns a
        ' number into its text and a Nothing string into empty text. An unset string value
        ' therefore gives an element with nothing between its tags rather than an exception.
        strWriterList.Add("        <regione>" & _regione & "</regione>")
        strWriterList.Add("        <provincia>" & _provincia & "</provincia>")
        strWriterList.Add("        <comune>" & _comune & "</comune>")
        strWriterList.Add("        <serrasolare>" & _serrasolare & "</serrasolare>")
        ' The eight intervention values are written one per tag, numbered 1 to 8 in the tag names
        ' and in that order. Each is joined with & and gets no comma replacement and no
        ' String2XML, so any text they hold reaches the file unchanged.
        strWriterList.Add("        <intervento1>" & _intervento1 & "</intervento1>")
        strWriterList.Add("        <intervento2>" & _intervento2 & "</intervento2>")
        strWriterList.Add("        <intervento3>" & _intervento3 & "</intervento3>")
        strWriterList.Add("        <intervento4>" & _intervento4 & "</intervento4>")
        strWriterList.Add("        <intervento5>" & _intervento5 & "</intervento5>")
        strWriterList.Add("        <intervento6>" & _intervento6 & "</intervento6>")
        strWriterList.Add("        <intervento7>" & _intervento7 & "</intervento7>")
        strWriterList.Add("        <intervento8>" & _intervento8 & "</intervento8>")
        ' Only Id and Descrizione of _rangeanni are exported, nested under rangeanni inside
        ' edificio. No other member of that object appears in the file.
        strWriterList.Add("        <rangeanni>")
        ' _rangeanni, _destinazione_uso, _struttura and _contesto are read without a check and
        ' must be set by the time the XML is built.
        strWriterList.Add("            <id>" & _rangeanni.Id.ToString & "</id>")
        ' This Descrizione is joined directly and does not pass through String2XML as the building
        ' name does, so its text reaches the file exactly as held.
        strWriterList.Add("            <Descrizione>" & _rangeanni.Descrizione & "</Descrizione>")
        strWriterList.Add("        </rangeanni>")

        ' edificio closes after rangeanni. The name, place, sunspace flag, interventions and age
        ' range therefore sit under one element, and the administrative data follows as a sibling
        ' directly under dataroot.
        strWriterList.Add("    </edificio>")

        ' The administrative tags run in alphabetical order from Certificatore to
        ' Tipologia_intervento, followed by the three Appunti tags and the construction year.
        ' Every value is read from _datiamministrativi with no check on that object, so it has to
        ' exist before this method runs.
        strWriterList.Add("    <datiamministrativi>")

        ' Free-text administrative fields pass through String2XML with True. Codes and numbers
        ' such as Foglio, Num_albo and the protocol parts are concatenated directly, with no
        ' comma replacement.
        strWriterList.Add("        <Certificatore>" & String2XML(_datiamministrativi.Certificatore, True) & "</Certificatore>")
        strWriterList.Add("        <Costruttore>" & String2XML(_datiamministrativi.Costruttore, True) & "</Costruttore>")
        strWriterList.Add("        <Direttore_lavori>" & String2XML(_datiamministrativi.Direttore_lavori, True) & "</Direttore_lavori>")
        strWriterList.Add("        <Foglio>" & _datiamministrativi.Foglio & "</Foglio>")
        strWriterList.Add("        <Indirizzo>" & String2XML(_datiamministrativi.Indirizzo, True) & "</Indirizzo>")
        strWriterList.Add("        <Intestatario>" & String2XML(_datiamministrativi.Intestatario, True) & "</Intestatario>")
        strWriterList.Add("        <Note>" & String2XML(_datiamministrativi.Note, True) & "</Note>")
        strWriterList.Add("        <Num_albo>" & _datiamministrativi.Num_albo & "</Num_albo>")
        strWriterList.Add("        <Oggetto_intervento>" & String2XML(_datiamministrativi.Oggetto_intervento, True) & "</Oggetto_intervento>")
        ' The Particella tag takes its value from the Parcella property. The file format
        ' follows the tag name, not the property name.
        strWriterList.Add("        <Particella>" & _datiamministrativi.Parcella & "</Particella>")
        strWriterList.Add("        <Progettista>" & String2XML(_datiamministrativi.Progettista, True) & "</Progettista>")
        ' Protocollo_anno, Protocollo_istat and Protocollo_progr are written as three separate
        ' sibling tags in that order. Nothing here joins them into a single value, so a reader
        ' that needs the whole protocol has to put the parts together itself.
        strWriterList.Add("        <Protocollo_anno>" & _datiamministrativi.Protocollo_anno & "</Protocollo_anno>")
        strWriterList.Add("        <Protocollo_istat>" & _datiamministrativi.Protocollo_istat & "</Protocollo_istat>")
        strWriterList.Add("        <Protocollo_progr>" & _datiamministrativi.Protocollo_progr & "</Protocollo_progr>")
        strWriterList.Add("        <Subalterno>" & _datiamministrativi.Subalterno & "</Subalterno>")
        strWriterList.Add("        <Tipologia_intervento>" & String2XML(_datiamministrativi.Tipologia_intervento, True) & "</Tipologia_intervento>")
        ' Appunti, Appunti2 and Appunti3 fill the envelope, plant and renewable-source notes,
        ' in that order. Swapping the properties would swap what those three tags contain.
        strWriterList.Add("        <Appunti_involucro>" & String2XML(_datiamministrativi.Appunti, True) & "</Appunti_involucro>")
        strWriterList.Add("        <Appunti_impianto>" & String2XML(_datiamministrativi.Appunti2, True) & "</Appunti_impianto>")
        strWriterList.Add("        <Appunti_fonti_rinnovabili>" & String2XML(_datiamministrativi.Appunti3, True) & "</Appunti_fonti_rinnovabili>")
        ' The construction year is handled as text through String2XML rather than with the
        ' comma replacement used for numbers.
        strWriterList.Add("        <Anno_costruzione>" & String2XML(_datiamministrativi.Anno, True) & "</Anno_costruzione>")
        strWriterList.Add("    </datiamministrativi>")


        ' The properties read in this block match those of the DestinazioneUso class. After id,
        ' the tags follow alphabetical order, Affollamento_ns to Portata_aria_vop, and not the
        ' order in which the class declares its fields.
        strWriterList.Add("    <destinazione_uso>")
        ' Integer.ToString gives plain digits with no grouping, so an id of 1200 is written as
        ' 1200, in the same form as the & conversion used for other ids further down.
        strWriterList.Add("        <id>" & _destinazione_uso.Id.ToString & "</id>")
        ' If the value is a number, turning it into text follows the current culture, so under
        ' a comma-decimal culture 0.85 would come out as "0,85". Replace turns every comma
        ' into a point, so the file holds "0.85" whatever the machine's settings. Every comma
        ' in the text is replaced, not only a decimal separator. The same pattern is used for
        ' the decimal fields throughout the method.
        strWriterList.Add("        <Affollamento_ns>" & Replace(_destinazione_uso.Affollamento_ns, ",", ".") & "</Affollamento_ns>")
        strWriterList.Add("        <Apporti_interni>" & Replace(_destinazione_uso.Apporti_interni, ",", ".") & "</Apporti_interni>")
        ' A DestinazioneUso built by either of its constructors leaves Codice as Nothing until it
        ' is assigned. The & operator treats Nothing as empty text, so an unset code is written as
        ' an empty Codice element and raises no exception.
        strWriterList.Add("        <Codice>" & _destinazione_uso.Codice & "</Codice>")
        strWriterList.Add("        <Descrizione>" & String2XML(_destinazione_uso.Descrizione, True) & "</Descrizione>")
        ' Occupazione_foc is an Integer in DestinazioneUso, so it is joined without Replace.
        ' Whole-number text has no decimal separator to change.
        strWriterList.Add("        <Occupazione_foc>" & _destinazione_uso.Occupazione_foc & "</Occupazione_foc>")
        strWriterList.Add("        <Portata_aria_vop>" & Replace(_destinazione_uso.Portata_aria_vop, ",", ".") & "</Portata_aria_vop>")
        strWriterList.Add("    </destinazione_uso>")
        strWriterList.Add("    <struttura>")

        ' struttura, like rangeanni, exports only Id and Descrizione. Its Descrizione is joined
        ' directly, without String2XML.
        strWriterList.Add("        <id>" & _struttura.Id.ToString & "</id>")
        strWriterList.Add("        <Descrizione>" & _struttura.Descrizione & "</Descrizione>")
        strWriterList.Add("    </struttura>")

        strWriterList.Add("    <contesto>")
        strWriterList.Add("        <id>" & _contesto.Id.ToString & "</id>")
        ' The context Descrizione goes through String2XML with True, unlike the struttura
        ' Descrizione just above. Two description tags a few lines apart are therefore not handled
        ' the same way.
        strWriterList.Add("        <Descrizione>" & String2XML(_contesto.Descrizione, True) & "</Descrizione>")
        ' The eight orientation values are written in the order E, N, NE, NO, O, S, SE, SO.
        ' That is alphabetical order, not compass order.
        strWriterList.Add("        <E>" & Replace(_contesto.E, ",", ".") & "</E>")
        strWriterList.Add("        <N>" & Replace(_contesto.N, ",", ".") & "</N>")
        strWriterList.Add("        <NE>" & Replace(_contesto.NE, ",", ".") & "</NE>")
        strWriterList.Add("        <NO>" & Replace(_contesto.NO, ",", ".") & "</NO>")
        strWriterList.Add("        <O>" & Replace(_contesto.O, ",", ".") & "</O>")
        strWriterList.Add("        <S>" & Replace(_contesto.S, ",", ".") & "</S>")
        strWriterList.Add("        <SE>" & Replace(_contesto.SE, ",", ".") & "</SE>")
        strWriterList.Add("        <SO>" & Replace(_contesto.SO, ",", ".") & "</SO>")
        strWriterList.Add("    </contesto>")
        strWriterList.Add("    <ristrutturazioni>")
        ' indice serves the renovation loop and both envelope loops below. Each For gives it a
        ' fresh start value of 0, so a count from one section never carries into the next.
        Dim indice As Integer

        ' With Totale at zero the upper bound is -1 and the body never runs, which leaves an
        ' empty ristrutturazioni element. Items are fetched by position, so TrovaIndice must
        ' accept every index from 0 to Totale - 1.
        For indice = 0 To _ristrutturazioni.Totale - 1

            ' Declared inside the loop body. It is assigned from TrovaIndice on every pass before
            ' any of its members is read, so a value left over from the previous pass is never
            ' used.
            Dim ristrutturazione As Ristrutturazione

            ' TrovaIndice receives a position, not an id, so the renovations come out in the
            ' collection's own order. For a collection built on a SortedList, that is ascending
            ' key order.
            ristrutturazione = _ristrutturazioni.TrovaIndice(indice)

            ' The element name carries a 1-based position: index 0 becomes ristrutturazione_1
            ' and index 2 becomes ristrutturazione_3. The number follows the collection order,
            ' not the Id, so a reader has to accept a numbered name for each item.
            strWriterList.Add("        <ristrutturazione_" & (indice + 1).ToString & ">")
            ' Id and Descrizione of each renovation are both joined directly. The description gets
            ' no String2XML, unlike the building name and the component descriptions.
            strWriterList.Add("            <id>" & ristrutturazione.Id.ToString & "</id>")
            strWriterList.Add("            <Descrizione>" & ristrutturazione.Descrizione & "</Descrizione>")
            ' The closing tag repeats the same indice + 1 expression as the opening tag, so both
            ' carry the same number. For indice 1, both read ristrutturazione_2. Changing one
            ' expression and not the other would give an opening and a closing tag with different
            ' names.
            strWriterList.Add("        </ristrutturazione_" & (indice + 1).ToString & ">")
        Next
        strWriterList.Add("    </ristrutturazioni>")

        strWriterList.Add("    <involucri_opachi>")


        ' One involucro element is written per opaque component, in collection order. An empty
        ' collection gives an empty involucri_opachi element.
        For indice = 0 To _involucri_opachi.Totale - 1

            Dim pareteopaca As Involucro_opaco

            ' The plain fields are written in alphabetical tag order, Assorbimento, Codice,
            ' Descrizione, Esposizione, Fer, Fo, Ft, Ht, Superficie and U. They come before the
            ' monthly solar values and the nested objects.
            pareteopaca = _involucri_opachi.TrovaIndice(indice)
            strWriterList.Add("        <involucro>")
            strWriterList.Add("            <Assorbimento>" & Replace(pareteopaca.Assorbimento, ",", ".") & "</Assorbimento>")
            ' Codice and Esposizione are the only plain fields of the component that get neither
            ' Replace nor String2XML. They are written in whatever text form the & conversion
            ' gives.
            strWriterList.Add("            <Codice>" & pareteopaca.Codice & "</Codice>")
            strWriterList.Add("            <Descrizione>" & String2XML(pareteopaca.Descrizione, True) & "</Descrizione>")
            strWriterList.Add("            <Esposizione>" & pareteopaca.Esposizione & "</Esposizione>")
            strWriterList.Add("            <Fer>" & Replace(pareteopaca.Fer, ",", ".") & "</Fer>")
            strWriterList.Add("            <Fo>" & Replace(pareteopaca.Fo, ",", ".") & "</Fo>")
            strWriterList.Add("            <Ft>" & Replace(pareteopaca.Ft, ",", ".") & "</Ft>")
            strWriterList.Add("            <Ht>" & Replace(pareteopaca.Ht, ",", ".") & "</Ht>")
            strWriterList.Add("            <Superficie>" & Replace(pareteopaca.Superficie, ",", ".") & "</Superficie>")
            strWriterList.Add("            <U>" & Replace(pareteopaca.U, ",", ".") & "</U>")
            ' Twelve monthly values follow, January to December, each with a point as the
            ' decimal separator.
            strWriterList.Add("            <Potenza_solare_gennaio>" & Replace(pareteopaca.Psol_Gen, ",", ".") & "</Potenza_solare_gennaio>")
            strWriterList.Add("            <Potenza_solare_febbraio>" & Replace(pareteopaca.Psol_Feb, ",", ".") & "</Potenza_solare_febbraio>")
            strWriterList.Add("            <Potenza_solare_marzo>" & Replace(pareteopaca.Psol_Mar, ",", ".") & "</Potenza_solare_marzo>")
            strWriterList.Add("            <Potenza_solare_aprile>" & Replace(pareteopaca.Psol_Apr, ",", ".") & "</Potenza_solare_aprile>")
            strWriterList.Add("            <Potenza_solare_maggio>" & Replace(pareteopaca.Psol_Mag, ",", ".") & "</Potenza_solare_maggio>")
            strWriterList.Add("            <Potenza_solare_giugno>" & Replace(pareteopaca.Psol_Giu, ",", ".") & "</Potenza_solare_giugno>")
            strWriterList.Add("            <Potenza_solare_luglio>" & Replace(pareteopaca.Psol_Lug, ",", ".") & "</Potenza_solare_luglio>")
            strWriterList.Add("            <Potenza_solare_agosto>" & Replace(pareteopaca.Psol_Ago, ",", ".") & "</Potenza_solare_agosto>")
            strWriterList.Add("            <Potenza_solare_settembre>" & Replace(pareteopaca.Psol_Set, ",", ".") & "</Potenza_solare_settembre>")
            strWriterList.Add("            <Potenza_solare_ottobre>" & Replace(pareteopaca.Psol_Ott, ",", ".") & "</Potenza_solare_ottobre>")
            strWriterList.Add("            <Potenza_solare_novembre>" & Replace(pareteopaca.Psol_Nov, ",", ".") & "</Potenza_solare_novembre>")
            strWriterList.Add("            <Potenza_solare_dicembre>" & Replace(pareteopaca.Psol_Dic, ",", ".") & "</Potenza_solare_dicembre>")
            ' AmbienteCircostante, Tipologia, TipoComponente and DescrizioneParete are read
            ' without any check, so every opaque component needs all four set. If one is
            ' Nothing, reading its member raises a NullReferenceException, and no list is
            ' returned at all.
            strWriterList.Add("            <AmbienteCircostante>")
            ' Child tags in this section use a lower-case id, while the transparent components
            ' below use Id. XML names are case-sensitive, so each reader has to match the
            ' spelling used in its own section.
            strWriterList.Add("                <id>" & pareteopaca.AmbienteCircostante.Id.ToString & "</id>")
            ' The Descrizione values of the surrounding environment, the type, the component kind
            ' and the wall description are all joined directly. Only the component's own
            ' Descrizione above goes through String2XML.
            strWriterList.Add("                <Descrizione>" & pareteopaca.AmbienteCircostante.Descrizione & "</Descrizione>")
            ' Each opaque involucro holds two Ft elements. One is the component's own value, and
            ' this one comes from its AmbienteCircostante. They are read from different objects,
            ' and only the parent element tells a reader which is which.
            strWriterList.Add("                <Ft>" & Replace(pareteopaca.AmbienteCircostante.Ft, ",", ".") & "</Ft>")
            strWriterList.Add("            </AmbienteCircostante>")
            strWriterList.Add("            <Tipologia>")
            strWriterList.Add("                <id>" & pareteopaca.Tipologia.Id.ToString & "</id>")
            strWriterList.Add("                <Descrizione>" & pareteopaca.Tipologia.Descrizione & "</Descrizione>")
            ' This tag is spelled Trasmittanza, but the transparent section writes
            ' Tramittanza, although both read the same Tramittanza property. Readers match
            ' each spelling exactly as it appears.
            strWriterList.Add("                <Trasmittanza>" & Replace(pareteopaca.Tipologia.Tramittanza, ",", ".") & "</Trasmittanza>")
            strWriterList.Add("            </Tipologia>")
            strWriterList.Add("            <Tipo_Componente>")
            ' The tag is Tipo_Componente, with an underscore, while the property is
            ' TipoComponente. The file follows the tag name, and the transparent section below
            ' uses the same tag name.
            strWriterList.Add("                <id>" & pareteopaca.TipoComponente.Id.ToString & "</id>")
            strWriterList.Add("                <Descrizione>" & pareteopaca.TipoComponente.Descrizione & "</Descrizione>")
            strWriterList.Add("            </Tipo_Componente>")
            strWriterList.Add("            <DescrizioneParete>")
            strWriterList.Add("                <id>" & pareteopaca.DescrizioneParete.Id.ToString & "</id>")
            strWriterList.Add("                <Descrizione>" & pareteopaca.DescrizioneParete.Descrizione & "</Descrizione>")
            ' Fpt is the only numeric value inside DescrizioneParete and gets the usual comma
            ' replacement. Its Id and Descrizione go in as they are.
            strWriterList.Add("                <Fpt>" & Replace(pareteopaca.DescrizioneParete.Fpt, ",", ".") & "</Fpt>")
            strWriterList.Add("            </DescrizioneParete>")
            strWriterList.Add("        </involucro>")


        Next

        ' The closing tag of the opaque section is followed at once by the opening tag of the
        ' transparent one, so the two lists are sibling elements under dataroot, with no other
        ' element between them.
        strWriterList.Add("    </involucri_opachi>")
        strWriterList.Add("    <involucri_trasparenti>")


        ' These elements have the same name, involucro, as in the opaque section. Only the
        ' parent element, involucri_opachi or involucri_trasparenti, tells the two kinds
        ' apart. An empty collection leaves the parent empty.
        For indice = 0 To _involucri_trasparenti.Totale - 1


            Dim trasparente As Involucro_trasparente


            ' As in the opaque loop, each item is fetched by position, so the transparent
            ' components are written in collection order and not grouped in any other way.
            trasparente = _involucri_trasparenti.TrovaIndice(indice)


            strWriterList.Add("        <involucro>")
            ' This Descrizione is the only value in a transparent component that passes through
            ' String2XML. The descriptions of its nested AmbienteCircostante, Telaio, Tipologia
            ' and TipoComponente objects are written as they are held.
            strWriterList.Add("            <Descrizione>" & String2XML(trasparente.Descrizione, True) & "</Descrizione>")

            ' The properties Dist_orizz and Dist_vert are written under the tags
            ' Distanza_orizzontale and Distanza_verticale, and Prof_orizz and Prof_vert further
            ' down under Profondita_orizzontale and Profondita_verticale. The file uses the long
            ' tag names.
            strWriterList.Add("            <Distanza_orizzontale>" & Replace(trasparente.Dist_orizz, ",", ".") & "</Distanza_orizzontale>")
            strWriterList.Add("            <Distanza_verticale>" & Replace(trasparente.Dist_vert, ",", ".") & "</Distanza_verticale>")
            ' Esposizione and Distanziatore are joined without Replace, unlike the measurements
            ' around them, so they keep the text form the & conversion gives.
            strWriterList.Add("            <Esposizione>" & trasparente.Esposizione & "</Esposizione>")
            strWriterList.Add("            <Distanziatore>" & trasparente.Distanziatore & "</Distanziatore>")
            strWriterList.Add("            <Fattore_riduzione>" & Replace(trasparente.Fattore_riduzione, ",", ".") & "</Fattore_riduzione>")
            strWriterList.Add("            <Ff>" & Replace(trasparente.Ff, ",", ".") & "</Ff>")
            strWriterList.Add("            <Fo>" & Replace(trasparente.Fo, ",", ".") & "</Fo>")

            strWriterList.Add("            <Ht_cassonetto>" & Replace(trasparente.Ht_cassonetto, ",", ".") & "</Ht_cassonetto>")
            strWriterList.Add("            <Ht_serramento>" & Replace(trasparente.Ht_serramento, ",", ".") & "</Ht_serramento>")
            strWriterList.Add("            <Ostruzioni>" & Replace(trasparente.Ostruzioni, ",", ".") & "</Ostruzioni>")
            strWriterList.Add("            <Perimetro_vetro>" & Replace(trasparente.Perimetro_vetro, ",", ".") & "</Perimetro_vetro>")
            strWriterList.Add("            <Profondita_orizzontale>" & Replace(trasparente.Prof_orizz, ",", ".") & "</Profondita_orizzontale>")
            strWriterList.Add("            <Profondita_verticale>" & Replace(trasparente.Prof_vert, ",", ".") & "</Profondita_verticale>")
            strWriterList.Add("            <PSIg>" & Replace(trasparente.PSIg, ",", ".") & "</PSIg>")
            strWriterList.Add("            <Superficie_telaio>" & Replace(trasparente.Superficie_telaio, ",", ".") & "</Superficie_telaio>")
            strWriterList.Add("            <Superficie_vetro>" & Replace(trasparente.Superficie_vetro, ",", ".") & "</Superficie_vetro>")
            strWriterList.Add("            <SuperficieCassonetti>" & Replace(trasparente.SuperficieCassonetti, ",", ".") & "</SuperficieCassonetti>")
            ' Superficie_totale is written here and again after the two monthly series, both times
            ' from the same property. Each transparent involucro therefore holds two
            ' Superficie_totale elements with the same value.
            strWriterList.Add("            <Superficie_totale>" & Replace(trasparente.Superficie_totale, ",", ".") & "</Superficie_totale>")
            strWriterList.Add("            <U_cassonetto>" & Replace(trasparente.U_cassonetto, ",", ".") & "</U_cassonetto>")
            strWriterList.Add("            <Uf>" & Replace(trasparente.Uf, ",", ".") & "</Uf>")
            strWriterList.Add("            <Ug>" & Replace(trasparente.Ug, ",", ".") & "</Ug>")
            strWriterList.Add("            <Uw>" & Replace(trasparente.Uw, ",", ".") & "</Uw>")
            ' Two series of twelve monthly values follow. The _I properties go under the
            ' inverno tags and the _E properties under the estate tags.
            strWriterList.Add("            <Potenza_solare_inverno_gennaio>" & Replace(trasparente.Psolare_Tr_gen_I, ",", ".") & "</Potenza_solare_inverno_gennaio>")
            strWriterList.Add("            <Potenza_solare_inverno_febbraio>" & Replace(trasparente.Psolare_Tr_feb_I, ",", ".") & "</Potenza_solare_inverno_febbraio>")
            strWriterList.Add("            <Potenza_solare_inverno_marzo>" & Replace(trasparente.Psolare_Tr_mar_I, ",", ".") & "</Potenza_solare_inverno_marzo>")
            strWriterList.Add("            <Potenza_solare_inverno_aprile>" & Replace(trasparente.Psolare_Tr_apr_I, ",", ".") & "</Potenza_solare_inverno_aprile>")
            strWriterList.Add("            <Potenza_solare_inverno_maggio>" & Replace(trasparente.Psolare_Tr_mag_I, ",", ".") & "</Potenza_solare_inverno_maggio>")
            strWriterList.Add("            <Potenza_solare_inverno_giugno>" & Replace(trasparente.Psolare_Tr_giu_I, ",", ".") & "</Potenza_solare_inverno_giugno>")
            strWriterList.Add("            <Potenza_solare_inverno_luglio>" & Replace(trasparente.Psolare_Tr_lug_I, ",", ".") & "</Potenza_solare_inverno_luglio>")
            strWriterList.Add("            <Potenza_solare_inverno_agosto>" & Replace(trasparente.Psolare_Tr_ago_I, ",", ".") & "</Potenza_solare_inverno_agosto>")
            strWriterList.Add("            <Potenza_solare_inverno_settembre>" & Replace(trasparente.Psolare_Tr_set_I, ",", ".") & "</Potenza_solare_inverno_settembre>")
            strWriterList.Add("            <Potenza_solare_inverno_ottobre>" & Replace(trasparente.Psolare_Tr_ott_I, ",", ".") & "</Potenza_solare_inverno_ottobre>")
            strWriterList.Add("            <Potenza_solare_inverno_novembre>" & Replace(trasparente.Psolare_Tr_nov_I, ",", ".") & "</Potenza_solare_inverno_novembre>")
            strWriterList.Add("            <Potenza_solare_inverno_dicembre>" & Replace(trasparente.Psolare_Tr_dic_I, ",", ".") & "</Potenza_solare_inverno_dicembre>")

            strWriterList.Add("            <Potenza_solare_estate_gennaio>" & Replace(trasparente.Psolare_Tr_gen_E, ",", ".") & "</Potenza_solare_estate_gennaio>")
            strWriterList.Add("            <Potenza_solare_estate_febbraio>" & Replace(trasparente.Psolare_Tr_feb_E, ",", ".") & "</Potenza_solare_estate_febbraio>")
            strWriterList.Add("            <Potenza_solare_estate_marzo>" & Replace(trasparente.Psolare_Tr_mar_E, ",", ".") & "</Potenza_solare_estate_marzo>")
            strWriterList.Add("            <Potenza_solare_estate_aprile>" & Replace(trasparente.Psolare_Tr_apr_E, ",", ".") & "</Potenza_solare_estate_aprile>")
            strWriterList.Add("            <Potenza_solare_estate_maggio>" & Replace(trasparente.Psolare_Tr_mag_E, ",", ".") & "</Potenza_solare_estate_maggio>")
            strWriterList.Add("            <Potenza_solare_estate_giugno>" & Replace(trasparente.Psolare_Tr_giu_E, ",", ".") & "</Potenza_solare_estate_giugno>")
            strWriterList.Add("            <Potenza_solare_estate_luglio>" & Replace(trasparente.Psolare_Tr_lug_E, ",", ".") & "</Potenza_solare_estate_luglio>")
            strWriterList.Add("            <Potenza_solare_estate_agosto>" & Replace(trasparente.Psolare_Tr_ago_E, ",", ".") & "</Potenza_solare_estate_agosto>")
            strWriterList.Add("            <Potenza_solare_estate_settembre>" & Replace(trasparente.Psolare_Tr_set_E, ",", ".") & "</Potenza_solare_estate_settembre>")
            strWriterList.Add("            <Potenza_solare_estate_ottobre>" & Replace(trasparente.Psolare_Tr_ott_E, ",", ".") & "</Potenza_solare_estate_ottobre>")
            strWriterList.Add("            <Potenza_solare_estate_novembre>" & Replace(trasparente.Psolare_Tr_nov_E, ",", ".") & "</Potenza_solare_estate_novembre>")
            strWriterList.Add("            <Potenza_solare_estate_dicembre>" & Replace(trasparente.Psolare_Tr_dic_E, ",", ".") & "</Potenza_solare_estate_dicembre>")


            ' This is the second Superficie_totale element of the same involucro. Removing either
            ' of the two lines would change the element count in every transparent component and,
            ' with it, the checksum.
            strWriterList.Add("            <Superficie_totale>" & Replace(trasparente.Superficie_totale, ",", ".") & "</Superficie_totale>")
            ' The glazing value has the one-letter lower-case tag g. XML names are case-sensitive,
            ' so a reader must look for g and not G.
            strWriterList.Add("            <g>" & Replace(trasparente.g, ",", ".") & "</g>")
            ' n_serramenti is converted with ToString and gets no comma replacement, so its text
            ' goes in as that conversion produces it.
            strWriterList.Add("            <n_serramenti>" & trasparente.n_serramenti.ToString & "</n_serramenti>")
            strWriterList.Add("            <AmbienteCircostante>")
            ' The Id values in these nested objects are joined with & and no explicit ToString.
            ' For an Integer, that gives the same digits as the ToString used for ids in the
            ' opaque section.
            strWriterList.Add("                <Id>" & trasparente.AmbienteCircostante.Id & "</Id>")
            strWriterList.Add("                <Descrizione>" & trasparente.AmbienteCircostante.Descrizione & "</Descrizione>")
            strWriterList.Add("                <Ft>" & Replace(trasparente.AmbienteCircostante.Ft, ",", ".") & "</Ft>")
            strWriterList.Add("            </AmbienteCircostante>")
            strWriterList.Add("            <FattoreSolare>")
            ' FattoreSolare contributes four values: its Id, the Tipo_vetratura text unchanged,
            ' and U_vetro and Valore with the comma replaced.
            strWriterList.Add("                <Id>" & trasparente.FattoreSolare.Id & "</Id>")
            strWriterList.Add("                <Tipo_vetratura>" & trasparente.FattoreSolare.Tipo_vetratura & "</Tipo_vetratura>")
            strWriterList.Add("                <U_vetro>" & Replace(trasparente.FattoreSolare.U_vetro, ",", ".") & "</U_vetro>")
            strWriterList.Add("                <Valore>" & Replace(trasparente.FattoreSolare.Valore, ",", ".") & "</Valore>")
            strWriterList.Add("            </FattoreSolare>")
            strWriterList.Add("            <Telaio>")
            strWriterList.Add("                <Id>" & trasparente.Telaio.Id & "</Id>")
            strWriterList.Add("                <Descrizione>" & trasparente.Telaio.Descrizione & "</Descrizione>")
            ' Telaio.U is converted with an explicit ToString before the comma replacement.
            ' The text in the file has the same point-separated form as the implicitly
            ' converted values around it.
            strWriterList.Add("                <U>" & Replace(trasparente.Telaio.U.ToString, ",", ".") & "</U>")
            strWriterList.Add("            </Telaio>")
            strWriterList.Add("            <Tipologia>")
            strWriterList.Add("                <Id>" & trasparente.Tipologia.Id & "</Id>")
            strWriterList.Add("                <Descrizione>" & trasparente.Tipologia.Descrizione & "</Descrizione>")
            strWriterList.Add("                <Tramittanza>" & Replace(trasparente.Tipologia.Tramittanza, ",", ".") & "</Tramittanza>")
            strWriterList.Add("            </Tipologia>")
            strWriterList.Add("            <Tipo_Componente>")
            strWriterList.Add("                <Id>" & trasparente.TipoComponente.Id & "</Id>")
            strWriterList.Add("                <Descrizione>" & trasparente.TipoComponente.Descrizione & "</Descrizione>")
            strWriterList.Add("            </Tipo_Componente>")
            strWriterList.Add("        </involucro>")


        Next

        strWriterList.Add("    </involucri_trasparenti>")

        ' Only the first heated space, at index 0, is written. Its fields sit directly under
        ' ambienti_riscaldati, with no wrapper element per space, and any further spaces in
        ' the collection are not exported. With an empty collection, an empty
        ' ambienti_riscaldati element is still written, so the element is always present.
        If _ambienti_riscaldati.Totale > 0 Then
            Dim ambiente As Ambiente_riscaldato
            ' With the Ambienti_riscaldati list, which keeps its items in ascending key order,
            ' position 0 is the space with the lowest id, not the first one added. If ids 5 and
            ' then 2 are added, id 2 is the one exported.
            ambiente = _ambienti_riscaldati.TrovaIndice(0)
            strWriterList.Add("    <ambienti_riscaldati>")

            ' A heated space built by either Ambiente_riscaldato constructor starts its areas and
            ' volumes at 0. Replace turns the Single 0 into the text 0, so an unfilled space
            ' writes SuperficieLorda as 0 rather than leaving the element empty.
            strWriterList.Add("            <SuperficieLorda>" & Replace(ambiente.SuperficieLorda, ",", ".") & "</SuperficieLorda>")
            strWriterList.Add("            <SuperficieNetta>" & Replace(ambiente.SuperficieNetta, ",", ".") & "</SuperficieNetta>")
            strWriterList.Add("            <VolumeLordo>" & Replace(ambiente.VolumeLordo, ",", ".") & "</VolumeLordo>")
            strWriterList.Add("            <VolumeNetto>" & Replace(ambiente.VolumeNetto, ",", ".") & "</VolumeNetto>")
            ' NumeroServizi is a Single property backed by an Integer field, so its value is
            ' always whole. ToString therefore yields digits with no decimal separator, for
            ' example 3 for a stored 3, and no comma replacement is needed for it.
            strWriterList.Add("            <NumeroServizi>" & ambiente.NumeroServizi.ToString & "</NumeroServizi>")
            ' Boolean.ToString gives True or False and does not depend on the culture. A new
            ' Ambiente_riscaldato has the default False, so that is what it writes until the flag
            ' is set.
            strWriterList.Add("            <Ventilazione_meccanica>" & ambiente.Ventilazione_meccanica.ToString & "</Ventilazione_meccanica>")
            ' Neither Ambiente_riscaldato constructor sets Ricambi, so it keeps the default 0
            ' until assigned and is then written as 0.
            strWriterList.Add("            <Ricambi>" & Replace(ambiente.Ricambi, ",", ".") & "</Ricambi>")
            ' This line is indented one space more than its neighbours. That has no effect on
            ' the checksum, because lines are trimmed before GetCRC, and no effect on the XML
            ' content either.
            strWriterList.Add("             <Ns>" & Replace(ambiente.Ns, ",", ".") & "</Ns>")
            strWriterList.Add("            <Q1w>" & Replace(ambiente.Q1w, ",", ".") & "</Q1w>")
            ' Each apartment count is written from its own Integer property with ToString. Nothing
            ' here sums the counts or checks them against one another, so the file holds exactly
            ' what was assigned.
            strWriterList.Add("            <N_Appartamenti_sup200>" & ambiente.N_Appartamenti_sup200.ToString & "</N_Appartamenti_sup200>")
            strWriterList.Add("            <N_Appartamenti_inf200>" & ambiente.N_Appartamenti_inf200.ToString & "</N_Appartamenti_inf200>")

            strWriterList.Add("            <n_appartamenti50>" & ambiente.n_appartamenti50.ToString & "</n_appartamenti50>")
            strWriterList.Add("            <n_appartamenti120>" & ambiente.n_appartamenti120.ToString & "</n_appartamenti120>")
            strWriterList.Add("            <n_appartamenti200>" & ambiente.n_appartamenti200.ToString & "</n_appartamenti200>")
            strWriterList.Add("            <n_appartamenti_over200>" & ambiente.n_appartamenti_over200.ToString & "</n_appartamenti_over200>")
            ' The su values are Single and get the comma replacement. The matching n_appartamenti
            ' counts above are Integer and use plain ToString.
            strWriterList.Add("            <su50>" & Replace(ambiente.su50, ",", ".") & "</su50>")
            strWriterList.Add("            <su120>" & Replace(ambiente.su120, ",", ".") & "</su120>")
            strWriterList.Add("            <su200>" & Replace(ambiente.su200, ",", ".") & "</su200>")
            strWriterList.Add("            <su_over200>" & Replace(ambiente.su_over200, ",", ".") & "</su_over200>")

            ' CapacitaTermica must be set whenever a heated space exists, because its Id,
            ' Descrizione and Valore are read without a check.
            strWriterList.Add("            <CapacitaTermica>")
            ' With the placeholder CapacitaTermica that the Ambiente_riscaldato constructors
            ' create, this block writes Id 0, an empty Descrizione and Valore 0, since Valore
            ' keeps its default until assigned.
            strWriterList.Add("                <Id>" & ambiente.CapacitaTermica.Id & "</Id>")
            strWriterList.Add("                <Descrizione>" & ambiente.CapacitaTermica.Descrizione & "</Descrizione>")
            strWriterList.Add("                <Valore>" & Replace(ambiente.CapacitaTermica.Valore, ",", ".") & "</Valore>")
            strWriterList.Add("            </CapacitaTermica>")
            strWriterList.Add("    </ambienti_riscaldati>")
        Else
            ' The empty form is an opening and a closing tag on two separate lines, so it still
            ' adds two lines to the list and two terms to the checksum.
            strWriterList.Add("    <ambienti_riscaldati>")
            strWriterList.Add("    </ambienti_riscaldati>")
        End If


        ' Unlike the heated-space block, the sunspace block is left out completely when
        ' _serrasolare is not True, instead of being written empty. A reader has to treat a
        ' missing serra_solare element as meaning no sunspace. The flag itself is always
        ' written under edificio, whatever its value.
        If _serrasolare = True Then
            strWriterList.Add("    <serra_solare>")

            ' Every sunspace value comes from _dati_serra_solare, and that object is read only in
            ' this branch. When _serrasolare is not True it is never touched, so it does not need
            ' to be set in that case.
            strWriterList.Add("        <U_opaco_risc_serra>" & Replace(_dati_serra_solare.U_opaco_risc_serra, ",", ".") & "</U_opaco_risc_serra>")
            strWriterList.Add("        <U_opaco_risc_serra2>" & Replace(_dati_serra_solare.U_opaco_risc_serra2, ",", ".") & "</U_opaco_risc_serra2>")
            strWriterList.Add("        <Sup_opaco_risc_serra>" & Replace(_dati_serra_solare.Sup_opaco_risc_serra, ",", ".") & "</Sup_opaco_risc_serra>")
            ' Esposizione_opaco_risc_serra is converted with ToString and gets no Replace. The two
            ' Gradazione values just below get ToString followed by Replace.
            strWriterList.Add("        <Esposizione_opaco_risc_serra>" & _dati_serra_solare.Esposizione_opaco_risc_serra.ToString & "</Esposizione_opaco_risc_serra>")
            strWriterList.Add("        <Gradazione_risc_serra>" & Replace(_dati_serra_solare.Gradazione_risc_serra.ToString, ",", ".") & "</Gradazione_risc_serra>")
            strWriterList.Add("        <Gradazione_risc_serra2>" & Replace(_dati_serra_solare.Gradazione_risc_serra2.ToString, ",", ".") & "</Gradazione_risc_serra2>")
            strWriterList.Add("        <SupW_tot_risc_serra>" & Replace(_dati_serra_solare.SupW_tot_risc_serra, ",", ".") & "</SupW_tot_risc_serra>")
            strWriterList.Add("        <Perimetro_vetro_risc_serra>" & Replace(_dati_serra_solare.Perimetro_vetro_risc_serra, ",", ".") & "</Perimetro_vetro_risc_serra>")
            strWriterList.Add("        <Sf_tr_risc_serra>" & Replace(_dati_serra_solare.Sf_tr_risc_serra, ",", ".") & "</Sf_tr_risc_serra>")
            strWriterList.Add("        <Sg_tr_risc_serra>" & Replace(_dati_serra_solare.Sg_tr_risc_serra, ",", ".") & "</Sg_tr_risc_serra>")
            strWriterList.Add("        <g_tr_risc_serra>" & Replace(_dati_serra_solare.g_tr_risc_serra, ",", ".") & "</g_tr_risc_serra>")
            strWriterList.Add("        <PSI_tr_risc_serra>" & Replace(_dati_serra_solare.PSI_tr_risc_serra, ",", ".") & "</PSI_tr_risc_serra>")



            ' The fields with names ending in _serra_ext follow those ending in _risc_serra. The
            ' file holds them in exactly the order of these lines, not grouped by kind of value.
            strWriterList.Add("        <Uw_serra_ext>" & Replace(_dati_serra_solare.Uw_serra_ext, ",", ".") & "</Uw_serra_ext>")
            strWriterList.Add("        <U_opaco_serra_ext>" & Replace(_dati_serra_solare.U_opaco_serra_ext, ",", ".") & "</U_opaco_serra_ext>")
            strWriterList.Add("        <Sup_serra_ext_1>" & Replace(_dati_serra_solare.Sup_serra_ext_1, ",", ".") & "</Sup_serra_ext_1>")
            ' esposizione_1 goes through &, while esposizione_2 and esposizione_3 call ToString
            ' first. None of the three exposure tags gets a comma replacement.
            strWriterList.Add("        <esposizione_1>" & _dati_serra_solare.esposizione_1 & "</esposizione_1>")

            strWriterList.Add("        <Sup_serra_ext_2>" & Replace(_dati_serra_solare.Sup_serra_ext_2, ",", ".") & "</Sup_serra_ext_2>")
            strWriterList.Add("        <esposizione_2>" & _dati_serra_solare.esposizione_2.ToString & "</esposizione_2>")
            strWriterList.Add("        <Sup_serra_ext_3>" & Replace(_dati_serra_solare.Sup_serra_ext_3, ",", ".") & "</Sup_serra_ext_3>")
            strWriterList.Add("        <esposizione_3>" & _dati_serra_solare.esposizione_3.ToString & "</esposizione_3>")
            strWriterList.Add("        <gradazione_finitura_serra_ext>" & Replace(_dati_serra_solare.gradazione_finitura_serra_ext, ",", ".") & "</gradazione_finitura_serra_ext>")


            strWriterList.Add("        <SupW_tot_serra_ext>" & Replace(_dati_serra_solare.SupW_tot_serra_ext, ",", ".") & "</SupW_tot_serra_ext>")
            strWriterList.Add("        <Perimetro_vetri_serra_ext>" & Replace(_dati_serra_solare.Perimetro_vetri_serra_ext, ",", ".") & "</Perimetro_vetri_serra_ext>")
            strWriterList.Add("        <Sf_tr_serra_ext>" & Replace(_dati_serra_solare.Sf_tr_serra_ext, ",", ".") & "</Sf_tr_serra_ext>")
            strWriterList.Add("        <Sg_tr_serra_ext>" & Replace(_dati_serra_solare.Sg_tr_serra_ext, ",", ".") & "</Sg_tr_serra_ext>")
            strWriterList.Add("        <g_tr_serra_ext>" & Replace(_dati_serra_solare.g_tr_serra_ext, ",", ".") & "</g_tr_serra_ext>")
            strWriterList.Add("        <PSI_tr_serra_ext>" & Replace(_dati_serra_solare.PSI_tr_serra_ext, ",", ".") & "</PSI_tr_serra_ext>")
            strWriterList.Add("        <Uw_tr_serra_ext>" & Replace(_dati_serra_solare.Uw_tr_serra_ext, ",", ".") & "</Uw_tr_serra_ext>")

            ' PsEs and Pss are each written as twelve numbered values, in order from 1 to 12.
            strWriterList.Add("        <PsEs1_serra>" & Replace(_dati_serra_solare.PsEs1_serra, ",", ".") & "</PsEs1_serra>")
            strWriterList.Add("        <PsEs2_serra>" & Replace(_dati_serra_solare.PsEs2_serra, ",", ".") & "</PsEs2_serra>")
            strWriterList.Add("        <PsEs3_serra>" & Replace(_dati_serra_solare.PsEs3_serra, ",", ".") & "</PsEs3_serra>")
            strWriterList.Add("        <PsEs4_serra>" & Replace(_dati_serra_solare.PsEs4_serra, ",", ".") & "</PsEs4_serra>")
            strWriterList.Add("        <PsEs5_serra>" & Replace(_dati_serra_solare.PsEs5_serra, ",", ".") & "</PsEs5_serra>")
            strWriterList.Add("        <PsEs6_serra>" & Replace(_dati_serra_solare.PsEs6_serra, ",", ".") & "</PsEs6_serra>")
            strWriterList.Add("        <PsEs7_serra>" & Replace(_dati_serra_solare.PsEs7_serra, ",", ".") & "</PsEs7_serra>")
            strWriterList.Add("        <PsEs8_serra>" & Replace(_dati_serra_solare.PsEs8_serra, ",", ".") & "</PsEs8_serra>")
            strWriterList.Add("        <PsEs9_serra>" & Replace(_dati_serra_solare.PsEs9_serra, ",", ".") & "</PsEs9_serra>")
            strWriterList.Add("        <PsEs10_serra>" & Replace(_dati_serra_solare.PsEs10_serra, ",", ".") & "</PsEs10_serra>")
            strWriterList.Add("        <PsEs11_serra>" & Replace(_dati_serra_solare.PsEs11_serra, ",", ".") & "</PsEs11_serra>")
            strWriterList.Add("        <PsEs12_serra>" & Replace(_dati_serra_solare.PsEs12_serra, ",", ".") & "</PsEs12_serra>")

            ' The Pss series comes straight after the twelve PsEs values, so twenty-four numbered
            ' tags appear in a row before Hts.
            strWriterList.Add("        <Pss1_serra>" & Replace(_dati_serra_solare.Pss1_serra, ",", ".") & "</Pss1_serra>")
            strWriterList.Add("        <Pss2_serra>" & Replace(_dati_serra_solare.Pss2_serra, ",", ".") & "</Pss2_serra>")
            strWriterList.Add("        <Pss3_serra>" & Replace(_dati_serra_solare.Pss3_serra, ",", ".") & "</Pss3_serra>")
            strWriterList.Add("        <Pss4_serra>" & Replace(_dati_serra_solare.Pss4_serra, ",", ".") & "</Pss4_serra>")
            strWriterList.Add("        <Pss5_serra>" & Replace(_dati_serra_solare.Pss5_serra, ",", ".") & "</Pss5_serra>")
            strWriterList.Add("        <Pss6_serra>" & Replace(_dati_serra_solare.Pss6_serra, ",", ".") & "</Pss6_serra>")
            strWriterList.Add("        <Pss7_serra>" & Replace(_dati_serra_solare.Pss7_serra, ",", ".") & "</Pss7_serra>")
            strWriterList.Add("        <Pss8_serra>" & Replace(_dati_serra_solare.Pss8_serra, ",", ".") & "</Pss8_serra>")
            strWriterList.Add("        <Pss9_serra>" & Replace(_dati_serra_solare.Pss9_serra, ",", ".") & "</Pss9_serra>")
            strWriterList.Add("        <Pss10_serra>" & Replace(_dati_serra_solare.Pss10_serra, ",", ".") & "</Pss10_serra>")
            strWriterList.Add("        <Pss11_serra>" & Replace(_dati_serra_solare.Pss11_serra, ",", ".") & "</Pss11_serra>")
            strWriterList.Add("        <Pss12_serra>" & Replace(_dati_serra_solare.Pss12_serra, ",", ".") & "</Pss12_serra>")
            ' Hts is a single value written between the two monthly series and the Uf and Ug pairs
            ' that follow.
            strWriterList.Add("        <Hts>" & Replace(_dati_serra_solare.Hts, ",", ".") & "</Hts>")
            ' Several tag names here differ from their property names. Uf1 becomes Uf_1, Ug1
            ' becomes Ug_1, SupBalcone becomes Superficie_orizz_risc_serra, ExpBalcone becomes
            ' Exp_balcone, and Alfa_orizz_serra_ext becomes Gradazione_orizz_serra_ext. The
            ' file format follows the tag names.
            strWriterList.Add("        <Uf_1>" & Replace(_dati_serra_solare.Uf1, ",", ".") & "</Uf_1>")
            strWriterList.Add("        <Ug_1>" & Replace(_dati_serra_solare.Ug1, ",", ".") & "</Ug_1>")
            strWriterList.Add("        <Uf_2>" & Replace(_dati_serra_solare.Uf2, ",", ".") & "</Uf_2>")
            strWriterList.Add("        <Ug_2>" & Replace(_dati_serra_solare.Ug2, ",", ".") & "</Ug_2>")
            strWriterList.Add("        <Superficie_orizz_risc_serra>" & Replace(_dati_serra_solare.SupBalcone, ",", ".") & "</Superficie_orizz_risc_serra>")
            strWriterList.Add("        <Exp_balcone>" & _dati_serra_solare.ExpBalcone & "</Exp_balcone>")
            ' Superficie_totale1 and Superficie_totale2 are sunspace values, separate from the
            ' Superficie_totale elements written for each transparent component.
            strWriterList.Add("        <Superficie_totale1>" & Replace(_dati_serra_solare.Superficie_totale1, ",", ".") & "</Superficie_totale1>")
            strWriterList.Add("        <Superficie_totale2>" & Replace(_dati_serra_solare.Superficie_totale2, ",", ".") & "</Superficie_totale2>")
            strWriterList.Add("        <Volume_serra>" & Replace(_dati_serra_solare.Volume_serra, ",", ".") & "</Volume_serra>")
            strWriterList.Add("        <Superficie_orizz_serra_ext>" & Replace(_dati_serra_solare.Superficie_orizz_serra_ext, ",", ".") & "</Superficie_orizz_serra_ext>")
            strWriterList.Add("        <U_orizz_serra_ext>" & Replace(_dati_serra_solare.U_orizz_serra_ext, ",", ".") & "</U_orizz_serra_ext>")
            strWriterList.Add("        <Gradazione_orizz_serra_ext>" & Replace(_dati_serra_solare.Alfa_orizz_serra_ext, ",", ".") & "</Gradazione_orizz_serra_ext>")


            ' The sunspace's two frame objects and two glazing-factor objects are read without
            ' a check. All four must therefore be set whenever _serrasolare is True.
            strWriterList.Add("        <telaio_risc_serra>")
            ' Each of the four nested objects writes its Id with & and no ToString, its text field
            ' unchanged, and its decimal values with the comma replaced.
            strWriterList.Add("            <Id>" & _dati_serra_solare.telaio_risc_serra.Id & "</Id>")
            strWriterList.Add("            <Descrizione>" & _dati_serra_solare.telaio_risc_serra.Descrizione & "</Descrizione>")
            strWriterList.Add("            <U>" & Replace(_dati_serra_solare.telaio_risc_serra.U, ",", ".") & "</U>")
            strWriterList.Add("        </telaio_risc_serra>")


            strWriterList.Add("        <fattore_solare_risc_serra>")
            strWriterList.Add("            <Id>" & _dati_serra_solare.fattore_solare_risc_serra.Id & "</Id>")
            strWriterList.Add("            <Tipo_vetratura>" & _dati_serra_solare.fattore_solare_risc_serra.Tipo_vetratura & "</Tipo_vetratura>")
            strWriterList.Add("            <U_vetro>" & Replace(_dati_serra_solare.fattore_solare_risc_serra.U_vetro, ",", ".") & "</U_vetro>")
            strWriterList.Add("            <Valore>" & Replace(_dati_serra_solare.fattore_solare_risc_serra.Valore, ",", ".") & "</Valore>")
            strWriterList.Add("        </fattore_solare_risc_serra>")

            strWriterList.Add("        <telaio_serra_ext>")
            strWriterList.Add("            <Id>" & _dati_serra_solare.telaio_serra_ext.Id & "</Id>")
            strWriterList.Add("            <Descrizione>" & _dati_serra_solare.telaio_serra_ext.Descrizione & "</Descrizione>")
            strWriterList.Add("            <U>" & Replace(_dati_serra_solare.telaio_serra_ext.U, ",", ".") & "</U>")
            strWriterList.Add("        </telaio_serra_ext>")

            strWriterList.Add("        <fattore_solare_serra_ext>")
            strWriterList.Add("            <Id>" & _dati_serra_solare.fattore_solare_serra_ext.Id & "</Id>")
            strWriterList.Add("            <Tipo_vetratura>" & _dati_serra_solare.fattore_solare_serra_ext.Tipo_vetratura & "</Tipo_vetratura>")
            strWriterList.Add("            <U_vetro>" & Replace(_dati_serra_solare.fattore_solare_serra_ext.U_vetro, ",", ".") & "</U_vetro>")
            strWriterList.Add("            <Valore>" & Replace(_dati_serra_solare.fattore_solare_serra_ext.Valore, ",", ".") & "</Valore>")
            strWriterList.Add("        </fattore_solare_serra_ext>")

            ' The sunspace block opens and closes only inside this branch. Without a sunspace, the
            ' file goes straight from ambienti_riscaldati to impianto_acs.
            strWriterList.Add("    </serra_solare>")
        End If

        ' The plant sections, both blocks of monthly results and the certificate values are
        ' written unconditionally. _impianto_acs, _impianto_riscaldamento,
        ' _dati_riscaldamento, _dati_raffrescamento and _dati_certificazione must all be set
        ' before this method runs.
        strWriterList.Add("    <impianto_acs>")
        ' The hot-water tags run through the sc1 to sc5 groups, then the fuel, Fr_ta, Fr_UL and
        ' a2, and then the two Personalizza values. Codes and text are joined as they stand, and
        ' decimal values get the comma replacement.
        strWriterList.Add("            <sc1_tipo_impianto>" & _impianto_acs.sc1_tipo_impianto & "</sc1_tipo_impianto>")
        strWriterList.Add("            <sc1_versione>" & _impianto_acs.sc1_versione & "</sc1_versione>")
        strWriterList.Add("            <sc1_rendimento_sistema_generazione>" & Replace(_impianto_acs.sc1_rendimento_sistema_generazione, ",", ".") & "</sc1_rendimento_sistema_generazione>")
        strWriterList.Add("            <sc1t_solare_termico>" & _impianto_acs.sc1t_solare_termico & "</sc1t_solare_termico>")
        strWriterList.Add("            <sc1t_tipo_collettore>" & _impianto_acs.sc1t_tipo_collettore & "</sc1t_tipo_collettore>")
        ' The degree sign is replaced with a caret, so a value like 30° appears as 30^ in the
        ' file. A reader that wants the degree sign back must map carets to it. A caret
        ' already present in the source text cannot then be told apart from a replaced degree
        ' sign. This field gets no comma replacement.
        strWriterList.Add("            <sc1t_inclinazione_orientamento>" & Replace(_impianto_acs.sc1t_inclinazione_orientamento, "°", "^") & "</sc1t_inclinazione_orientamento>")
        strWriterList.Add("            <sc1t_superficie_captante>" & Replace(_impianto_acs.sc1t_superficie_captante, ",", ".") & "</sc1t_superficie_captante>")
        strWriterList.Add("            <sc1t_efficienza>" & Replace(_impianto_acs.sc1t_efficienza, ",", ".") & "</sc1t_efficienza>")
        strWriterList.Add("            <sc2_potenza_ausiliari>" & Replace(_impianto_acs.sc2_potenza_ausiliari, ",", ".") & "</sc2_potenza_ausiliari>")
        strWriterList.Add("            <sc2_rendimento_sistema_erogazione>" & Replace(_impianto_acs.sc2_rendimento_sistema_erogazione, ",", ".") & "</sc2_rendimento_sistema_erogazione>")
        ' sc3_tipologia_sistema is the only hot-water field passed through String2XML. Every other
        ' text value in this block is joined directly.
        strWriterList.Add("            <sc3_tipologia_sistema>" & String2XML(_impianto_acs.sc3_tipologia_sistema, True) & "</sc3_tipologia_sistema>")
        strWriterList.Add("            <sc3_tipo_distribuzione>" & _impianto_acs.sc3_tipo_distribuzione & "</sc3_tipo_distribuzione>")
        strWriterList.Add("            <sc3_potenza_ausiliari>" & Replace(_impianto_acs.sc3_potenza_ausiliari, ",", ".") & "</sc3_potenza_ausiliari>")
        strWriterList.Add("            <sc3_rendimento_distribuzione>" & Replace(_impianto_acs.sc3_rendimento_distribuzione, ",", ".") & "</sc3_rendimento_distribuzione>")
        ' sc4_volume_accumulo is joined without Replace, unlike the auxiliary-power value on the
        ' next line, so it keeps the text form & gives.
        strWriterList.Add("            <sc4_volume_accumulo>" & _impianto_acs.sc4_volume_accumulo & "</sc4_volume_accumulo>")
        strWriterList.Add("            <sc4_potenza_ausiliari>" & Replace(_impianto_acs.sc4_potenza_ausiliari, ",", ".") & "</sc4_potenza_ausiliari>")
        strWriterList.Add("            <sc5_rete_elettrica>" & _impianto_acs.sc5_rete_elettrica & "</sc5_rete_elettrica>")
        strWriterList.Add("            <sc5fv_fotovoltaico>" & _impianto_acs.sc5fv_fotovoltaico & "</sc5fv_fotovoltaico>")
        strWriterList.Add("            <sc5fv_tipo_celle>" & _impianto_acs.sc5fv_tipo_celle & "</sc5fv_tipo_celle>")
        strWriterList.Add("            <sc5fv_inclinazione_orientamento>" & Replace(_impianto_acs.sc5fv_inclinazione_orientamento, "°", "^") & "</sc5fv_inclinazione_orientamento>")
        strWriterList.Add("            <sc5fv_superficie_captante>" & Replace(_impianto_acs.sc5fv_superficie_captante, ",", ".") & "</sc5fv_superficie_captante>")
        strWriterList.Add("            <sc5fv_efficienza>" & Replace(_impianto_acs.sc5fv_efficienza, ",", ".") & "</sc5fv_efficienza>")
        strWriterList.Add("            <combustibile_acs>" & _impianto_acs.combustibile_acs & "</combustibile_acs>")
        strWriterList.Add("            <Fr_ta>" & Replace(_impianto_acs.Fr_ta, ",", ".") & "</Fr_ta>")
        strWriterList.Add("            <Fr_UL>" & Replace(_impianto_acs.Fr_UL, ",", ".") & "</Fr_UL>")
        strWriterList.Add("            <a2>" & Replace(_impianto_acs.a2, ",", ".") & "</a2>")
        strWriterList.Add("            <Personalizza_ST>" & _impianto_acs.Personalizza_ST & "</Personalizza_ST>")
        strWriterList.Add("            <Personalizza_FV>" & _impianto_acs.Personalizza_FV & "</Personalizza_FV>")
        strWriterList.Add("    </impianto_acs>")
        ' The outer element and one of its children are both named impianto_riscaldamento. A
        ' reader that looks the name up without regard to depth finds both, so it has to tell them
        ' apart by level.
        strWriterList.Add("    <impianto_riscaldamento>")
        strWriterList.Add("            <utilizzo>" & _impianto_riscaldamento.utilizzo & "</utilizzo>")
        ' The child element takes its value from the property of the same name on
        ' _impianto_riscaldamento.
        strWriterList.Add("            <impianto_riscaldamento>" & _impianto_riscaldamento.impianto_riscaldamento & "</impianto_riscaldamento>")
        strWriterList.Add("            <altezza>" & Replace(_impianto_riscaldamento.altezza, ",", ".") & "</altezza>")
        strWriterList.Add("            <numero_piani>" & _impianto_riscaldamento.numero_piani & "</numero_piani>")
        strWriterList.Add("            <sc1_1_tipo_impianto>" & _impianto_riscaldamento.sc1_1_tipo_impianto & "</sc1_1_tipo_impianto>")
        strWriterList.Add("            <sc1_1_anno_installazione>" & _impianto_riscaldamento.sc1_1_anno_installazione & "</sc1_1_anno_installazione>")
        ' The tag is spelled eta, without the accented letter used in the property name
        ' sc1_1_età_generatore. Only the value comes from the property.
        strWriterList.Add("            <sc1_1_eta_generatore>" & _impianto_riscaldamento.sc1_1_età_generatore & "</sc1_1_eta_generatore>")
        strWriterList.Add("            <sc1_1_tipo_generatore>" & _impianto_riscaldamento.sc1_1_tipo_generatore & "</sc1_1_tipo_generatore>")
        ' sc1_1_altezza_camino goes through String2XML instead of the Replace used for the other
        ' measurements in this block, so this line itself does no comma-to-point replacement on
        ' it.
        strWriterList.Add("            <sc1_1_altezza_camino>" & String2XML(_impianto_riscaldamento.sc1_1_altezza_camino, True) & "</sc1_1_altezza_camino>")
        strWriterList.Add("            <sc1_1_installazione_generatore>" & _impianto_riscaldamento.sc1_1_installazione_generatore & "</sc1_1_installazione_generatore>")
        strWriterList.Add("            <sc1_1_potenza_termica_nominale_focolare_generatore>" & Replace(_impianto_riscaldamento.sc1_1_potenza_termica_nominale_focolare_generatore, ",", ".") & "</sc1_1_potenza_termica_nominale_focolare_generatore>")
        strWriterList.Add("            <sc1_1_potenza_totale_nominale_bruciatori>" & Replace(_impianto_riscaldamento.sc1_1_potenza_totale_nominale_bruciatori, ",", ".") & "</sc1_1_potenza_totale_nominale_bruciatori>")
        strWriterList.Add("            <sc1_1_potenza_totale_nominale_pompe>" & Replace(_impianto_riscaldamento.sc1_1_potenza_totale_nominale_pompe, ",", ".") & "</sc1_1_potenza_totale_nominale_pompe>")
        strWriterList.Add("            <sc1_1_perdite_attraverso_mantello>" & Replace(_impianto_riscaldamento.sc1_1_perdite_attraverso_mantello, ",", ".") & "</sc1_1_perdite_attraverso_mantello>")
        strWriterList.Add("            <sc1_1_perdite_camino_bruciatore_spento>" & Replace(_impianto_riscaldamento.sc1_1_perdite_camino_bruciatore_spento, ",", ".") & "</sc1_1_perdite_camino_bruciatore_spento>")
        strWriterList.Add("            <sc1_1_perdita_termica_nominale_camino_bruciatore_acceso>" & Replace(_impianto_riscaldamento.sc1_1_perdita_termica_nominale_camino_bruciatore_acceso, ",", ".") & "</sc1_1_perdita_termica_nominale_camino_bruciatore_acceso>")
        strWriterList.Add("            <sc1_3_tipo_generatore>" & _impianto_riscaldamento.sc1_3_tipo_generatore & "</sc1_3_tipo_generatore>")
        strWriterList.Add("            <sc1_3_coefficiente_prestazione_medio_mensile>" & Replace(_impianto_riscaldamento.sc1_3_coefficiente_prestazione_medio_mensile, ",", ".") & "</sc1_3_coefficiente_prestazione_medio_mensile>")
        strWriterList.Add("            <sc1_3_coefficiente_effetto_utile_temp_est_nominale>" & Replace(_impianto_riscaldamento.sc1_3_coefficiente_effetto_utile_temp_est_nominale, ",", ".") & "</sc1_3_coefficiente_effetto_utile_temp_est_nominale>")
        strWriterList.Add("            <sc1_3_temperatura_esterna_nominale>" & Replace(_impianto_riscaldamento.sc1_3_temperatura_esterna_nominale, ",", ".") & "</sc1_3_temperatura_esterna_nominale>")
        ' The three heat-pump source tags are written from three separate properties. Nothing here
        ' checks them against one another, so each carries whatever value it was given.
        strWriterList.Add("            <sc1_3_aria_acqua>" & _impianto_riscaldamento.sc1_3_aria_acqua & "</sc1_3_aria_acqua>")
        strWriterList.Add("            <sc1_3_terra_acqua>" & _impianto_riscaldamento.sc1_3_terra_acqua & "</sc1_3_terra_acqua>")
        strWriterList.Add("            <sc1_3_acqua_acqua>" & _impianto_riscaldamento.sc1_3_acqua_acqua & "</sc1_3_acqua_acqua>")
        strWriterList.Add("            <sc1_4_a_legna>" & _impianto_riscaldamento.sc1_4_a_legna & "</sc1_4_a_legna>")
        strWriterList.Add("            <sc1_4_a_pellets>" & _impianto_riscaldamento.sc1_4_a_pellets & "</sc1_4_a_pellets>")
        strWriterList.Add("            <sc1_5_rendimento_generazione_medio_mensile>" & Replace(_impianto_riscaldamento.sc1_5_rendimento_generazione_medio_mensile, ",", ".") & "</sc1_5_rendimento_generazione_medio_mensile>")
        strWriterList.Add("            <sc2_1_efficienza_recuperatore_calore>" & Replace(_impianto_riscaldamento.sc2_1_efficienza_recuperatore_calore, ",", ".") & "</sc2_1_efficienza_recuperatore_calore>")
        ' Each sc3_1 emitter tag is written from its own property with no conversion beyond &, so
        ' the file repeats the values exactly as they are held.
        strWriterList.Add("            <sc3_1_radiatori_parete_esterna_isolata>" & _impianto_riscaldamento.sc3_1_radiatori_parete_esterna_isolata & "</sc3_1_radiatori_parete_esterna_isolata>")
        strWriterList.Add("            <sc3_1_radiatori_parete_interna>" & _impianto_riscaldamento.sc3_1_radiatori_parete_interna & "</sc3_1_radiatori_parete_interna>")
        strWriterList.Add("            <sc3_1_ventilconvettori>" & _impianto_riscaldamento.sc3_1_ventilconvettori & "</sc3_1_ventilconvettori>")
        strWriterList.Add("            <sc3_1_termoconvettori>" & _impianto_riscaldamento.sc3_1_termoconvettori & "</sc3_1_termoconvettori>")
        strWriterList.Add("            <sc3_1_bocchette_sistemi_aria_calda>" & _impianto_riscaldamento.sc3_1_bocchette_sistemi_aria_calda & "</sc3_1_bocchette_sistemi_aria_calda>")
        strWriterList.Add("            <sc3_1_pannelli_isolati_annegati_pavimento>" & _impianto_riscaldamento.sc3_1_pannelli_isolati_annegati_pavimento & "</sc3_1_pannelli_isolati_annegati_pavimento>")
        strWriterList.Add("            <sc3_1_pannelli_annegati_pavimento>" & _impianto_riscaldamento.sc3_1_pannelli_annegati_pavimento & "</sc3_1_pannelli_annegati_pavimento>")
        strWriterList.Add("            <sc3_1_pannelli_annegati_soffitto>" & _impianto_riscaldamento.sc3_1_pannelli_annegati_soffitto & "</sc3_1_pannelli_annegati_soffitto>")
        strWriterList.Add("            <sc3_1_pannelli_parete>" & _impianto_riscaldamento.sc3_1_pannelli_parete & "</sc3_1_pannelli_parete>")
        strWriterList.Add("            <sc3_1_potenza_ausiliari>" & Replace(_impianto_riscaldamento.sc3_1_potenza_ausiliari, ",", ".") & "</sc3_1_potenza_ausiliari>")
        strWriterList.Add("            <sc3_1_rendimento_terminali_erogazione>" & Replace(_impianto_riscaldamento.sc3_1_rendimento_terminali_erogazione, ",", ".") & "</sc3_1_rendimento_terminali_erogazione>")
        strWriterList.Add("            <sc4_1_tipo_distribuzione>" & _impianto_riscaldamento.sc4_1_tipo_distribuzione & "</sc4_1_tipo_distribuzione>")
        strWriterList.Add("            <sc4_1_potenza_ausiliari>" & Replace(_impianto_riscaldamento.sc4_1_potenza_ausiliari, ",", ".") & "</sc4_1_potenza_ausiliari>")
        strWriterList.Add("            <sc4_1_rendimento_distribuzione>" & Replace(_impianto_riscaldamento.sc4_1_rendimento_distribuzione, ",", ".") & "</sc4_1_rendimento_distribuzione>")
        ' sc5_1_valore_accumulo is joined without Replace, while the auxiliary power on the next
        ' line gets it.
        strWriterList.Add("            <sc5_1_valore_accumulo>" & _impianto_riscaldamento.sc5_1_valore_accumulo & "</sc5_1_valore_accumulo>")
        strWriterList.Add("            <sc5_1_potenza_ausiliari>" & Replace(_impianto_riscaldamento.sc5_1_potenza_ausiliari, ",", ".") & "</sc5_1_potenza_ausiliari>")
        strWriterList.Add("            <sc6_1_sistema_regolazione>" & _impianto_riscaldamento.sc6_1_sistema_regolazione & "</sc6_1_sistema_regolazione>")
        ' Same degree-sign-to-caret replacement as the orientation fields in the hot-water
        ' section, and again no comma replacement.
        strWriterList.Add("            <sc6_1_tipologia>" & Replace(_impianto_riscaldamento.sc6_1_tipologia, "°", "^") & "</sc6_1_tipologia>")
        strWriterList.Add("            <sc6_1_rendimento_sistema_controllo>" & Replace(_impianto_riscaldamento.sc6_1_rendimento_sistema_controllo, ",", ".") & "</sc6_1_rendimento_sistema_controllo>")

        strWriterList.Add("            <combustibile>" & _impianto_riscaldamento.combustibile & "</combustibile>")
        ' These emitter tags have no sc prefix and are written directly from properties with the
        ' same names, again with no conversion beyond &.
        strWriterList.Add("            <gen_aria_calda_singolo_basamento_non_canalizzato>" & _impianto_riscaldamento.gen_aria_calda_singolo_basamento_non_canalizzato & "</gen_aria_calda_singolo_basamento_non_canalizzato>")
        strWriterList.Add("            <gen_aria_calda_canalizzato>" & _impianto_riscaldamento.gen_aria_calda_canalizzato & "</gen_aria_calda_canalizzato>")
        strWriterList.Add("            <gen_aria_calda_singolo_pensile>" & _impianto_riscaldamento.gen_aria_calda_singolo_pensile & "</gen_aria_calda_singolo_pensile>")
        strWriterList.Add("            <aerotermi_acqua_pensili>" & _impianto_riscaldamento.aerotermi_acqua_pensili & "</aerotermi_acqua_pensili>")
        strWriterList.Add("            <aerotermi_acqua_parete>" & _impianto_riscaldamento.aerotermi_acqua_parete & "</aerotermi_acqua_parete>")
        strWriterList.Add("            <generatore_aria_calda_singolo_pensile_condensazione>" & _impianto_riscaldamento.generatore_aria_calda_singolo_pensile_condensazione & "</generatore_aria_calda_singolo_pensile_condensazione>")
        strWriterList.Add("            <strisce_radianti_acqua_vapore>" & _impianto_riscaldamento.strisce_radianti_acqua_vapore & "</strisce_radianti_acqua_vapore>")
        strWriterList.Add("            <strisce_radianti_fuoco_dirett>" & _impianto_riscaldamento.strisce_radianti_fuoco_dirett & "</strisce_radianti_fuoco_dirett>")
        strWriterList.Add("            <riscaldatore_infrarossi>" & _impianto_riscaldamento.riscaldatore_infrarossi & "</riscaldatore_infrarossi>")
        strWriterList.Add("            <pannelli_annegati_pavimento>" & _impianto_riscaldamento.pannelli_annegati_pavimento & "</pannelli_annegati_pavimento>")
        strWriterList.Add("            <pannelli_pavimento_isolati>" & _impianto_riscaldamento.pannelli_pavimento_isolati & "</pannelli_pavimento_isolati>")
        ' From here the tags start with a capital letter while the member names start lower-case,
        ' for example Recupero_ore from recupero_ore. Visual Basic ignores case in member names,
        ' but the XML tag keeps the capital exactly as written here.
        strWriterList.Add("            <Recupero_ore>" & Replace(_impianto_riscaldamento.recupero_ore, ",", ".") & "</Recupero_ore>")
        strWriterList.Add("            <Recupero_potenza>" & Replace(_impianto_riscaldamento.recupero_potenza, ",", ".") & "</Recupero_potenza>")
        strWriterList.Add("            <Emissione_funzionamento>" & _impianto_riscaldamento.emissione_funzionamento & "</Emissione_funzionamento>")
        strWriterList.Add("            <Distribuzione_funzionamento>" & _impianto_riscaldamento.distribuzione_funzionamento & "</Distribuzione_funzionamento>")
        strWriterList.Add("            <Accumulo_funzionamento>" & _impianto_riscaldamento.accumulo_funzionamento & "</Accumulo_funzionamento>")
        strWriterList.Add("            <Peso_generatore>" & _impianto_riscaldamento.peso_generatore & "</Peso_generatore>")
        strWriterList.Add("            <Ubicazione_caldaia>" & _impianto_riscaldamento.ubicazione_caldaia & "</Ubicazione_caldaia>")
        strWriterList.Add("            <Tipo_circolazione>" & _impianto_riscaldamento.tipo_circolazione & "</Tipo_circolazione>")
        strWriterList.Add("            <Teta_gnav>" & Replace(_impianto_riscaldamento.teta_gnav, ",", ".") & "</Teta_gnav>")
        strWriterList.Add("            <Eta_tu>" & Replace(_impianto_riscaldamento.eta_tu, ",", ".") & "</Eta_tu>")
        strWriterList.Add("            <Teta_gntest_C>" & Replace(_impianto_riscaldamento.teta_gntest_C, ",", ".") & "</Teta_gntest_C>")
        strWriterList.Add("            <Funzionamento_condensazione>" & _impianto_riscaldamento.funzionamento_condensazione & "</Funzionamento_condensazione>")
        strWriterList.Add("            <Potenza_biomassa>" & Replace(_impianto_riscaldamento.potenza_biomassa, ",", ".") & "</Potenza_biomassa>")
        strWriterList.Add("    </impianto_riscaldamento>")


        ' Seven series of twelve monthly values each, January to December, under the
        ' three-letter tags Gen to Dic.
        strWriterList.Add("    <Output_Qnh_Riscaldamento>")
        ' Each series is read from a member of _dati_riscaldamento whose twelve month fields,
        ' gennaio to dicembre, have the same names as those of DatiRaffrescamentoRiscaldamento.
        strWriterList.Add("            <Dispersioni_Trasmissione>")

        ' The month tags are cut to three letters, Gen to Dic, while the fields they come from
        ' carry the full month names. A reader maps them by tag name, not by position.
        strWriterList.Add("                 <Gen>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_riscaldamento.Dispersioni_Trasmissione.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Dispersioni_Trasmissione>")

        strWriterList.Add("            <Dispersioni_Ventilazione>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_riscaldamento.Dispersioni_Ventilazione.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Dispersioni_Ventilazione>")
        ' Apporti_serra is written in every file, with or without a sunspace. Its values come
        ' from _dati_riscaldamento, not from the serra_solare block.
        strWriterList.Add("            <Apporti_serra>")
        strWriterList.Add("                 <Gen>" & Replace(_dati_riscaldamento.Apporti_serra.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_riscaldamento.Apporti_serra.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_riscaldamento.Apporti_serra.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_riscaldamento.Apporti_serra.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_riscaldamento.Apporti_serra.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_riscaldamento.Apporti_serra.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_riscaldamento.Apporti_serra.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_riscaldamento.Apporti_serra.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_riscaldamento.Apporti_serra.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_riscaldamento.Apporti_serra.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_riscaldamento.Apporti_serra.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_riscaldamento.Apporti_serra.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Apporti_serra>")

        strWriterList.Add("            <Coeff_utilizzazione>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_riscaldamento.Coeff_utilizzazione.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Coeff_utilizzazione>")
        strWriterList.Add("            <Apporti_interni>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_riscaldamento.Apporti_interni.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_riscaldamento.Apporti_interni.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_riscaldamento.Apporti_interni.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_riscaldamento.Apporti_interni.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_riscaldamento.Apporti_interni.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_riscaldamento.Apporti_interni.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_riscaldamento.Apporti_interni.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_riscaldamento.Apporti_interni.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_riscaldamento.Apporti_interni.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_riscaldamento.Apporti_interni.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_riscaldamento.Apporti_interni.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_riscaldamento.Apporti_interni.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Apporti_interni>")
        strWriterList.Add("            <Apporti_solari>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_riscaldamento.Apporti_solari.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_riscaldamento.Apporti_solari.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_riscaldamento.Apporti_solari.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_riscaldamento.Apporti_solari.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_riscaldamento.Apporti_solari.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_riscaldamento.Apporti_solari.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_riscaldamento.Apporti_solari.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_riscaldamento.Apporti_solari.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_riscaldamento.Apporti_solari.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_riscaldamento.Apporti_solari.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_riscaldamento.Apporti_solari.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_riscaldamento.Apporti_solari.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Apporti_solari>")
        strWriterList.Add("            <Fabbisogno_netto>")
        strWriterList.Add("                 <Gen>" & Replace(_dati_riscaldamento.Fabbisogno_netto.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_riscaldamento.Fabbisogno_netto.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_riscaldamento.Fabbisogno_netto.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_riscaldamento.Fabbisogno_netto.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_riscaldamento.Fabbisogno_netto.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_riscaldamento.Fabbisogno_netto.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_riscaldamento.Fabbisogno_netto.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_riscaldamento.Fabbisogno_netto.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_riscaldamento.Fabbisogno_netto.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_riscaldamento.Fabbisogno_netto.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_riscaldamento.Fabbisogno_netto.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_riscaldamento.Fabbisogno_netto.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Fabbisogno_netto>")
        strWriterList.Add("    </Output_Qnh_Riscaldamento>")

        '*****raffrescamento*****
        strWriterList.Add("    <Output_Qnh_Raffrescamento>")
        ' The cooling block lists its series in a different order from the heating block. It
        ' also has Apporti_solari_opaco where heating has Apporti_serra. The two blocks must
        ' not be matched up by position.
        strWriterList.Add("            <Apporti_interni>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_raffrescamento.Apporti_interni.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_raffrescamento.Apporti_interni.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_raffrescamento.Apporti_interni.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_raffrescamento.Apporti_interni.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_raffrescamento.Apporti_interni.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_raffrescamento.Apporti_interni.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_raffrescamento.Apporti_interni.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_raffrescamento.Apporti_interni.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_raffrescamento.Apporti_interni.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_raffrescamento.Apporti_interni.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_raffrescamento.Apporti_interni.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_raffrescamento.Apporti_interni.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Apporti_interni>")
        strWriterList.Add("            <Apporti_solari>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_raffrescamento.Apporti_solari.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_raffrescamento.Apporti_solari.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_raffrescamento.Apporti_solari.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_raffrescamento.Apporti_solari.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_raffrescamento.Apporti_solari.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_raffrescamento.Apporti_solari.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_raffrescamento.Apporti_solari.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_raffrescamento.Apporti_solari.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_raffrescamento.Apporti_solari.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_raffrescamento.Apporti_solari.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_raffrescamento.Apporti_solari.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_raffrescamento.Apporti_solari.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Apporti_solari>")

        strWriterList.Add("            <Coeff_utilizzazione>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_raffrescamento.Coeff_utilizzazione.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Coeff_utilizzazione>")
        strWriterList.Add("            <Dispersioni_Trasmissione>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_raffrescamento.Dispersioni_Trasmissione.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Dispersioni_Trasmissione>")
        strWriterList.Add("            <Dispersioni_Ventilazione>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_raffrescamento.Dispersioni_Ventilazione.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Dispersioni_Ventilazione>")
        ' Apporti_solari_opaco appears only in the cooling block. The heating block has no series
        ' of that name.
        strWriterList.Add("            <Apporti_solari_opaco>")

        strWriterList.Add("                 <Gen>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_raffrescamento.Apporti_solari_opaco.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Apporti_solari_opaco>")
        strWriterList.Add("            <Fabbisogno_netto>")
        ' Fabbisogno_netto is the last series in both the heating and the cooling block, so it is
        ' the one series that holds the same position in each.
        strWriterList.Add("                 <Gen>" & Replace(_dati_raffrescamento.Fabbisogno_netto.gennaio, ",", ".") & "</Gen>")
        strWriterList.Add("                 <Feb>" & Replace(_dati_raffrescamento.Fabbisogno_netto.febbraio, ",", ".") & "</Feb>")
        strWriterList.Add("                 <Mar>" & Replace(_dati_raffrescamento.Fabbisogno_netto.marzo, ",", ".") & "</Mar>")
        strWriterList.Add("                 <Apr>" & Replace(_dati_raffrescamento.Fabbisogno_netto.aprile, ",", ".") & "</Apr>")
        strWriterList.Add("                 <Mag>" & Replace(_dati_raffrescamento.Fabbisogno_netto.maggio, ",", ".") & "</Mag>")
        strWriterList.Add("                 <Giu>" & Replace(_dati_raffrescamento.Fabbisogno_netto.giugno, ",", ".") & "</Giu>")
        strWriterList.Add("                 <Lug>" & Replace(_dati_raffrescamento.Fabbisogno_netto.luglio, ",", ".") & "</Lug>")
        strWriterList.Add("                 <Ago>" & Replace(_dati_raffrescamento.Fabbisogno_netto.agosto, ",", ".") & "</Ago>")
        strWriterList.Add("                 <Set>" & Replace(_dati_raffrescamento.Fabbisogno_netto.settembre, ",", ".") & "</Set>")
        strWriterList.Add("                 <Ott>" & Replace(_dati_raffrescamento.Fabbisogno_netto.ottobre, ",", ".") & "</Ott>")
        strWriterList.Add("                 <Nov>" & Replace(_dati_raffrescamento.Fabbisogno_netto.novembre, ",", ".") & "</Nov>")
        strWriterList.Add("                 <Dic>" & Replace(_dati_raffrescamento.Fabbisogno_netto.dicembre, ",", ".") & "</Dic>")
        strWriterList.Add("            </Fabbisogno_netto>")

        strWriterList.Add("    </Output_Qnh_Raffrescamento>")
        strWriterList.Add("    <Dati_certificazione>")
        ' Most certificate values get the comma replacement. Zona_climatica and
        ' Tipologia_impianto_riscaldamento are joined directly, with no change to their text.
        strWriterList.Add("           <Rendimento_globale>" & Replace(_dati_certificazione.Rendimento_globale, ",", ".") & "</Rendimento_globale>")
        strWriterList.Add("           <Zona_climatica>" & _dati_certificazione.Zona_climatica & "</Zona_climatica>")
        ' For a whole number, the text has no separator and Replace leaves it unchanged, so a
        ' value of 2404 is written as 2404. A fractional value has its culture's comma turned into
        ' a point.
        strWriterList.Add("           <Gradi_giorno>" & Replace(_dati_certificazione.Gradi_giorno, ",", ".") & "</Gradi_giorno>")
        strWriterList.Add("           <Volume_lordo_riscaldato>" & Replace(_dati_certificazione.Volume_lordo_riscaldato, ",", ".") & "</Volume_lordo_riscaldato>")
        strWriterList.Add("           <Superficie_utile_riscaldata>" & Replace(_dati_certificazione.Superficie_utile_riscaldata, ",", ".") & "</Superficie_utile_riscaldata>")
        strWriterList.Add("           <Trasmittanza_media_involucro>" & Replace(_dati_certificazione.Trasmittanza_media_involucro, ",", ".") & "</Trasmittanza_media_involucro>")
        strWriterList.Add("           <Trasmittanza_media_copertura>" & Replace(_dati_certificazione.Trasmittanza_media_copertura, ",", ".") & "</Trasmittanza_media_copertura>")
        strWriterList.Add("           <Trasmittanza_media_basamento>" & Replace(_dati_certificazione.Trasmittanza_media_basamento, ",", ".") & "</Trasmittanza_media_basamento>")
        strWriterList.Add("           <Trasmittanza_media_serramenti>" & Replace(_dati_certificazione.Trasmittanza_media_serramenti, ",", ".") & "</Trasmittanza_media_serramenti>")
        strWriterList.Add("           <Tipologia_impianto_riscaldamento>" & _dati_certificazione.Tipologia_impianto_riscaldamento & "</Tipologia_impianto_riscaldamento>")
        ' Vettore_energetico gets the comma replacement, so any comma in its text is written as a
        ' point.
        strWriterList.Add("           <Vettore_energetico>" & Replace(_dati_certificazione.Vettore_energetico, ",", ".") & "</Vettore_energetico>")
        ' The energy values EP_H, E_H, E_C, EP_W, EP_T and E_FER are written in that order, each
        ' with the comma replaced. Their tags keep the capitals and underscores of the property
        ' names.
        strWriterList.Add("           <EP_H>" & Replace(_dati_certificazione.EP_H, ",", ".") & "</EP_H>")
        strWriterList.Add("           <E_H>" & Replace(_dati_certificazione.E_H, ",", ".") & "</E_H>")
        strWriterList.Add("           <E_C>" & Replace(_dati_certificazione.E_C, ",", ".") & "</E_C>")
        strWriterList.Add("           <EP_W>" & Replace(_dati_certificazione.EP_W, ",", ".") & "</EP_W>")
        strWriterList.Add("           <EP_T>" & Replace(_dati_certificazione.EP_T, ",", ".") & "</EP_T>")
        strWriterList.Add("           <E_FER>" & Replace(_dati_certificazione.E_FER, ",", ".") & "</E_FER>")
        ' Classe gets the same comma replacement as the numeric fields, so any comma in its
        ' text becomes a point.
        strWriterList.Add("           <Classe>" & Replace(_dati_certificazione.Classe, ",", ".") & "</Classe>")
        strWriterList.Add("           <CO2>" & Replace(_dati_certificazione.CO2, ",", ".") & "</CO2>")
        strWriterList.Add("    </Dati_certificazione>")

        strWriterList.Add("    <Relazione_tecnica>")

        ' Without a technical report, the Relazione_tecnica element is still written, empty,
        ' so the section is always present in the file.
        If Not _relazione_tecnica Is Nothing Then

            ' Every report field is joined with & and gets no Replace and no String2XML. Text goes
            ' in as held, and a Single value is converted with the current culture, so under a
            ' comma-decimal culture it is written with a comma.
            strWriterList.Add("           <_1a>" & _relazione_tecnica._1a & "</_1a>")
            ' The tags reproduce the member names with their leading underscore, for example
            ' _id_comune. An underscore is a valid first character for an XML name.
            strWriterList.Add("           <_id_comune>" & _relazione_tecnica._id_comune & "</_id_comune>")
            strWriterList.Add("           <_1c>" & _relazione_tecnica._1c & "</_1c>")
            strWriterList.Add("           <_1d>" & _relazione_tecnica._1d & "</_1d>")
            strWriterList.Add("           <_1e>" & _relazione_tecnica._1e & "</_1e>")
            strWriterList.Add("           <_1ebis>" & _relazione_tecnica._1ebis & "</_1ebis>")
            strWriterList.Add("           <_1g>" & _relazione_tecnica._1g & "</_1g>")
            strWriterList.Add("           <_1h>" & _relazione_tecnica._1h & "</_1h>")
            strWriterList.Add("           <_1i>" & _relazione_tecnica._1i & "</_1i>")
            strWriterList.Add("           <_1j>" & _relazione_tecnica._1j & "</_1j>")
            strWriterList.Add("           <_1k>" & _relazione_tecnica._1k & "</_1k>")
            strWriterList.Add("           <_2a>" & _relazione_tecnica._2a & "</_2a>")
            strWriterList.Add("           <_2b>" & _relazione_tecnica._2b & "</_2b>")
            strWriterList.Add("           <_2c>" & _relazione_tecnica._2c & "</_2c>")
            ' _id_province, _id_ambienti_riscaldati and _id_impianti_riscaldamento sit among the
            ' numbered report fields at fixed points. A reader must expect them exactly where
            ' these lines put them.
            strWriterList.Add("           <_id_province>" & _relazione_tecnica._id_province & "</_id_province>")
            strWriterList.Add("           <_4b>" & _relazione_tecnica._4b & "</_4b>")
            strWriterList.Add("           <_4c>" & _relazione_tecnica._4c & "</_4c>")
            strWriterList.Add("           <_id_ambienti_riscaldati>" & _relazione_tecnica._id_ambienti_riscaldati & "</_id_ambienti_riscaldati>")
            strWriterList.Add("           <_4e>" & _relazione_tecnica._4e & "</_4e>")
            strWriterList.Add("           <_4f>" & _relazione_tecnica._4f & "</_4f>")
            strWriterList.Add("           <_5_1_aa>" & _relazione_tecnica._5_1_aa & "</_5_1_aa>")
            strWriterList.Add("           <_5_1_ab>" & _relazione_tecnica._5_1_ab & "</_5_1_ab>")
            strWriterList.Add("           <_5_1_ac>" & _relazione_tecnica._5_1_ac & "</_5_1_ac>")
            strWriterList.Add("           <_5_1_ad>" & _relazione_tecnica._5_1_ad & "</_5_1_ad>")
            strWriterList.Add("           <_5_1_ae>" & _relazione_tecnica._5_1_ae & "</_5_1_ae>")
            strWriterList.Add("           <_5_1_af>" & _relazione_tecnica._5_1_af & "</_5_1_af>")
            strWriterList.Add("           <_5_1_ag>" & _relazione_tecnica._5_1_ag & "</_5_1_ag>")
            strWriterList.Add("           <_5_1_ah>" & _relazione_tecnica._5_1_ah & "</_5_1_ah>")
            strWriterList.Add("           <_5_1_ai>" & _relazione_tecnica._5_1_ai & "</_5_1_ai>")
            strWriterList.Add("           <_5_1_ba>" & _relazione_tecnica._5_1_ba & "</_5_1_ba>")
            strWriterList.Add("           <_5_1_bb>" & _relazione_tecnica._5_1_bb & "</_5_1_bb>")
            strWriterList.Add("           <_5_1_bc>" & _relazione_tecnica._5_1_bc & "</_5_1_bc>")
            strWriterList.Add("           <_5_1_bd>" & _relazione_tecnica._5_1_bd & "</_5_1_bd>")
            strWriterList.Add("           <_5_1_be>" & _relazione_tecnica._5_1_be & "</_5_1_be>")
            strWriterList.Add("           <_5_1_bf>" & _relazione_tecnica._5_1_bf & "</_5_1_bf>")
            strWriterList.Add("           <_5_1_bg>" & _relazione_tecnica._5_1_bg & "</_5_1_bg>")
            strWriterList.Add("           <_5_1_bh>" & _relazione_tecnica._5_1_bh & "</_5_1_bh>")
            strWriterList.Add("           <_5_1_bi>" & _relazione_tecnica._5_1_bi & "</_5_1_bi>")
            strWriterList.Add("           <_5_1_ca>" & _relazione_tecnica._5_1_ca & "</_5_1_ca>")
            strWriterList.Add("           <_5_1_cb>" & _relazione_tecnica._5_1_cb & "</_5_1_cb>")
            strWriterList.Add("           <_5_1_cc>" & _relazione_tecnica._5_1_cc & "</_5_1_cc>")
            strWriterList.Add("           <_5_1_cd>" & _relazione_tecnica._5_1_cd & "</_5_1_cd>")
            strWriterList.Add("           <_5_1_ce>" & _relazione_tecnica._5_1_ce & "</_5_1_ce>")
            strWriterList.Add("           <_5_1_cf>" & _relazione_tecnica._5_1_cf & "</_5_1_cf>")
            strWriterList.Add("           <_5_1_cg>" & _relazione_tecnica._5_1_cg & "</_5_1_cg>")
            strWriterList.Add("           <_5_1_ch>" & _relazione_tecnica._5_1_ch & "</_5_1_ch>")
            strWriterList.Add("           <_5_1_ci>" & _relazione_tecnica._5_1_ci & "</_5_1_ci>")
            strWriterList.Add("           <_5_1_da>" & _relazione_tecnica._5_1_da & "</_5_1_da>")
            strWriterList.Add("           <_5_1_db>" & _relazione_tecnica._5_1_db & "</_5_1_db>")
            strWriterList.Add("           <_5_1_ea>" & _relazione_tecnica._5_1_ea & "</_5_1_ea>")
            strWriterList.Add("           <_5_1_eb>" & _relazione_tecnica._5_1_eb & "</_5_1_eb>")
            strWriterList.Add("           <_5_1_ec>" & _relazione_tecnica._5_1_ec & "</_5_1_ec>")
            strWriterList.Add("           <_5_1_fa>" & _relazione_tecnica._5_1_fa & "</_5_1_fa>")
            strWriterList.Add("           <_5_1_ga>" & _relazione_tecnica._5_1_ga & "</_5_1_ga>")
            strWriterList.Add("           <_5_1_ha>" & _relazione_tecnica._5_1_ha & "</_5_1_ha>")
            strWriterList.Add("           <_5_1_hb>" & _relazione_tecnica._5_1_hb & "</_5_1_hb>")
            strWriterList.Add("           <_5_1_hc>" & _relazione_tecnica._5_1_hc & "</_5_1_hc>")
            strWriterList.Add("           <_5_1_ia>" & _relazione_tecnica._5_1_ia & "</_5_1_ia>")
            strWriterList.Add("           <_5_1_ib>" & _relazione_tecnica._5_1_ib & "</_5_1_ib>")
            strWriterList.Add("           <_5_1_ic>" & _relazione_tecnica._5_1_ic & "</_5_1_ic>")
            strWriterList.Add("           <_5_1_id>" & _relazione_tecnica._5_1_id & "</_5_1_id>")
            strWriterList.Add("           <_5_1_ie>" & _relazione_tecnica._5_1_ie & "</_5_1_ie>")
            strWriterList.Add("           <_5_1_ja>" & _relazione_tecnica._5_1_ja & "</_5_1_ja>")
            strWriterList.Add("           <_5_1_ka>" & _relazione_tecnica._5_1_ka & "</_5_1_ka>")
            strWriterList.Add("           <_5_2_a>" & _relazione_tecnica._5_2_a & "</_5_2_a>")
            strWriterList.Add("           <_5_2_b>" & _relazione_tecnica._5_2_b & "</_5_2_b>")
            strWriterList.Add("           <_5_2_c>" & _relazione_tecnica._5_2_c & "</_5_2_c>")
            strWriterList.Add("           <_5_3_a>" & _relazione_tecnica._5_3_a & "</_5_3_a>")
            strWriterList.Add("           <_6_aa>" & _relazione_tecnica._6_aa & "</_6_aa>")
            strWriterList.Add("           <_6_ab>" & _relazione_tecnica._6_ab & "</_6_ab>")
            strWriterList.Add("           <_6_ac>" & _relazione_tecnica._6_ac & "</_6_ac>")
            strWriterList.Add("           <_6_ad>" & _relazione_tecnica._6_ad & "</_6_ad>")
            strWriterList.Add("           <_6_ae>" & _relazione_tecnica._6_ae & "</_6_ae>")
            strWriterList.Add("           <_6_af>" & _relazione_tecnica._6_af & "</_6_af>")
            strWriterList.Add("           <_id_impianti_riscaldamento>" & _relazione_tecnica._id_impianti_riscaldamento & "</_id_impianti_riscaldamento>")
            strWriterList.Add("           <_6_ba>" & _relazione_tecnica._6_ba & "</_6_ba>")
            strWriterList.Add("           <_6_be>" & _relazione_tecnica._6_be & "</_6_be>")
            strWriterList.Add("           <_6_ca>" & _relazione_tecnica._6_ca & "</_6_ca>")
            strWriterList.Add("           <_6_cb>" & _relazione_tecnica._6_cb & "</_6_cb>")
            strWriterList.Add("           <_6_cc>" & _relazione_tecnica._6_cc & "</_6_cc>")
            strWriterList.Add("           <_6_cd>" & _relazione_tecnica._6_cd & "</_6_cd>")
            strWriterList.Add("           <_6_ce>" & _relazione_tecnica._6_ce & "</_6_ce>")
            strWriterList.Add("           <_6_da>" & _relazione_tecnica._6_da & "</_6_da>")
            strWriterList.Add("           <_6_ea>" & _relazione_tecnica._6_ea & "</_6_ea>")
            strWriterList.Add("           <_6_eb>" & _relazione_tecnica._6_eb & "</_6_eb>")
            strWriterList.Add("           <_6_ec>" & _relazione_tecnica._6_ec & "</_6_ec>")
            strWriterList.Add("           <_6_fa>" & _relazione_tecnica._6_fa & "</_6_fa>")
            strWriterList.Add("           <_6_ga>" & _relazione_tecnica._6_ga & "</_6_ga>")
            strWriterList.Add("           <_7a>" & _relazione_tecnica._7a & "</_7a>")
            strWriterList.Add("           <_8a>" & _relazione_tecnica._8a & "</_8a>")
            strWriterList.Add("           <_9a>" & _relazione_tecnica._9a & "</_9a>")
            strWriterList.Add("           <_9b>" & _relazione_tecnica._9b & "</_9b>")
            strWriterList.Add("           <_9c>" & _relazione_tecnica._9c & "</_9c>")
            strWriterList.Add("           <_9d>" & _relazione_tecnica._9d & "</_9d>")
            strWriterList.Add("           <_9e>" & _relazione_tecnica._9e & "</_9e>")
            strWriterList.Add("           <_9f>" & _relazione_tecnica._9f & "</_9f>")
            strWriterList.Add("           <_9g>" & _relazione_tecnica._9g & "</_9g>")
            strWriterList.Add("           <_10a>" & _relazione_tecnica._10a & "</_10a>")
            strWriterList.Add("           <_10b>" & _relazione_tecnica._10b & "</_10b>")
            strWriterList.Add("           <_10c>" & _relazione_tecnica._10c & "</_10c>")
            strWriterList.Add("           <_10d>" & _relazione_tecnica._10d & "</_10d>")
            strWriterList.Add("           <_10e>" & _relazione_tecnica._10e & "</_10e>")
        End If
        strWriterList.Add("    </Relazione_tecnica>")
        strWriterList.Add("    <Verifiche_trasmittanze>")
        ' Each For statement resets i at its start, so no value carries over from the
        ' transmittance loop into the hygrometric loop or the checksum loop. An empty list
        ' leaves its parent element empty.
        For i = 0 To _verifiche_trasmittanze.Totale - 1

            Dim verifica As Verifica_trasmittanza
            ' TrovaIndice is called with a position, so the checks come out in the order the list
            ' holds them.
            verifica = _verifiche_trasmittanze.TrovaIndice(i)
            ' Both check lists use the element name Verifica. Only the parent,
            ' Verifiche_trasmittanze or Verifiche_igrometriche, tells a transmittance check
            ' from a hygrometric one.
            strWriterList.Add("           <Verifica>")
            ' The transmittance check values are joined with & and get no comma replacement.
            ' Decimal values here therefore take whatever form the & conversion gives, unlike the
            ' envelope values above.
            strWriterList.Add("                  <cod>" & verifica.cod & "</cod>")
            strWriterList.Add("                  <descrizione>" & verifica.descrizione & "</descrizione>")
            strWriterList.Add("                  <trasmittanza>" & verifica.trasmittanza & "</trasmittanza>")
            strWriterList.Add("                  <trasmittanza_limite>" & verifica.trasmittanza_limite & "</trasmittanza_limite>")
            ' The child tag verifica differs from its parent element Verifica only in case. XML
            ' names are case-sensitive, so these are two different names.
            strWriterList.Add("                  <verifica>" & verifica.verifica & "</verifica>")
            strWriterList.Add("           </Verifica>")
        Next
        strWriterList.Add("    </Verifiche_trasmittanze>")
        strWriterList.Add("    <Verifiche_igrometriche>")
        For i = 0 To _verifiche_igrometriche.Totale - 1

            Dim verifica_igro As Verifica_igrometrica

            verifica_igro = _verifiche_igrometriche.TrovaIndice(i)
            strWriterList.Add("           <Verifica>")
            strWriterList.Add("                  <cod>" & verifica_igro.cod & "</cod>")
            strWriterList.Add("                  <descrizione>" & verifica_igro.descrizione & "</descrizione>")
            ' Hygrometric checks carry massa_superficiale and verifica_igrometrica in place of the
            ' two transmittance values. cod, descrizione and verifica are common to both lists.
            strWriterList.Add("                  <massa_superficiale>" & verifica_igro.massa_superficiale & "</massa_superficiale>")
            strWriterList.Add("                  <verifica>" & verifica_igro.verifica & "</verifica>")
            strWriterList.Add("                  <verifica_igrometrica>" & verifica_igro.verifica_igrometrica & "</verifica_igrometrica>")
            strWriterList.Add("           </Verifica>")
        Next
        strWriterList.Add("    </Verifiche_igrometriche>")
        strWriterList.Add("    <Allegato_E>")
        ' As with the technical report, the Allegato_E element is written empty when there is
        ' no annex data.
        If Not _allegato_E Is Nothing Then

            ' The guard tests the field _allegato_E, but each value is read through Allegato_E.
            ' This block relies on Allegato_E returning a usable object whenever that field is not
            ' Nothing.
            strWriterList.Add("           <_1a>" & Allegato_E._1a & "</_1a>")
            strWriterList.Add("           <_1aa>" & Allegato_E._1aa & "</_1aa>")
            strWriterList.Add("           <_1ab>" & Allegato_E._1ab & "</_1ab>")
            strWriterList.Add("           <_1ac>" & Allegato_E._1ac & "</_1ac>")
            strWriterList.Add("           <_1ad>" & Allegato_E._1ad & "</_1ad>")
            strWriterList.Add("           <_1ae>" & Allegato_E._1ae & "</_1ae>")
            strWriterList.Add("           <_1af>" & Allegato_E._1af & "</_1af>")
            strWriterList.Add("           <_1ag>" & Allegato_E._1ag & "</_1ag>")
            strWriterList.Add("           <_1ah>" & Allegato_E._1ah & "</_1ah>")
            strWriterList.Add("           <_1ai>" & Allegato_E._1ai & "</_1ai>")
            strWriterList.Add("           <_1b>" & Allegato_E._1b & "</_1b>")
            strWriterList.Add("           <_1ba>" & Allegato_E._1ba & "</_1ba>")
            strWriterList.Add("           <_1bb>" & Allegato_E._1bb & "</_1bb>")
            strWriterList.Add("           <_1bc>" & Allegato_E._1bc & "</_1bc>")
            strWriterList.Add("           <_1c>" & Allegato_E._1c & "</_1c>")
            strWriterList.Add("           <_1d>" & Allegato_E._1d & "</_1d>")
            strWriterList.Add("           <_1e>" & Allegato_E._1e & "</_1e>")
            strWriterList.Add("           <_2a>" & Allegato_E._2a & "</_2a>")
            strWriterList.Add("           <_2b>" & Allegato_E._2b & "</_2b>")
            strWriterList.Add("           <_2c>" & Allegato_E._2c & "</_2c>")
            strWriterList.Add("           <_2d>" & Allegato_E._2d & "</_2d>")
            strWriterList.Add("           <_2e>" & Allegato_E._2e & "</_2e>")
            strWriterList.Add("           <_2f>" & Allegato_E._2f & "</_2f>")
            strWriterList.Add("           <_2g>" & Allegato_E._2g & "</_2g>")
            strWriterList.Add("           <_3a>" & Allegato_E._3a & "</_3a>")
            strWriterList.Add("           <_3b>" & Allegato_E._3b & "</_3b>")
            strWriterList.Add("           <_3c>" & Allegato_E._3c & "</_3c>")
            strWriterList.Add("           <_3d>" & Allegato_E._3d & "</_3d>")
            strWriterList.Add("           <_3e>" & Allegato_E._3e & "</_3e>")
            strWriterList.Add("           <_3f>" & Allegato_E._3f & "</_3f>")
            strWriterList.Add("           <_3g>" & Allegato_E._3g & "</_3g>")
            strWriterList.Add("           <_3h>" & Allegato_E._3h & "</_3h>")
            strWriterList.Add("           <_3i>" & Allegato_E._3i & "</_3i>")
            strWriterList.Add("           <_3j>" & Allegato_E._3j & "</_3j>")
            strWriterList.Add("           <_3k>" & Allegato_E._3k & "</_3k>")
            strWriterList.Add("           <_3l>" & Allegato_E._3l & "</_3l>")
            strWriterList.Add("           <_3m>" & Allegato_E._3m & "</_3m>")
            strWriterList.Add("           <_3n>" & Allegato_E._3n & "</_3n>")
            strWriterList.Add("           <_3o>" & Allegato_E._3o & "</_3o>")
            strWriterList.Add("           <_3p>" & Allegato_E._3p & "</_3p>")
            strWriterList.Add("           <_3q>" & Allegato_E._3q & "</_3q>")
            strWriterList.Add("           <_3r>" & Allegato_E._3r & "</_3r>")
            strWriterList.Add("           <_3s>" & Allegato_E._3s & "</_3s>")
            strWriterList.Add("           <_3t>" & Allegato_E._3t & "</_3t>")
            strWriterList.Add("           <_3u>" & Allegato_E._3u & "</_3u>")
            strWriterList.Add("           <_3v>" & Allegato_E._3v & "</_3v>")
            strWriterList.Add("           <_3w>" & Allegato_E._3w & "</_3w>")
            strWriterList.Add("           <_3x>" & Allegato_E._3x & "</_3x>")
            strWriterList.Add("           <_3y>" & Allegato_E._3y & "</_3y>")
            strWriterList.Add("           <_3z>" & Allegato_E._3z & "</_3z>")
            strWriterList.Add("           <_3aa>" & Allegato_E._3aa & "</_3aa>")
            strWriterList.Add("           <_3ab>" & Allegato_E._3ab & "</_3ab>")
            strWriterList.Add("           <_3ac>" & Allegato_E._3ac & "</_3ac>")
            strWriterList.Add("           <_3ad>" & Allegato_E._3ad & "</_3ad>")
            strWriterList.Add("           <_3ae>" & Allegato_E._3ae & "</_3ae>")
            strWriterList.Add("           <_3af>" & Allegato_E._3af & "</_3af>")
            strWriterList.Add("           <_3ag>" & Allegato_E._3ag & "</_3ag>")
            strWriterList.Add("           <_3ah>" & Allegato_E._3ah & "</_3ah>")
            strWriterList.Add("           <_3ai>" & Allegato_E._3ai & "</_3ai>")
            strWriterList.Add("           <_3aj>" & Allegato_E._3aj & "</_3aj>")
            strWriterList.Add("           <_3ak>" & Allegato_E._3ak & "</_3ak>")
            strWriterList.Add("           <_3al>" & Allegato_E._3al & "</_3al>")
            strWriterList.Add("           <_3am>" & Allegato_E._3am & "</_3am>")
            strWriterList.Add("           <_3an>" & Allegato_E._3an & "</_3an>")
            strWriterList.Add("           <_3ao>" & Allegato_E._3ao & "</_3ao>")
            strWriterList.Add("           <_3ap>" & Allegato_E._3ap & "</_3ap>")
            strWriterList.Add("           <_3aq>" & Allegato_E._3aq & "</_3aq>")
            strWriterList.Add("           <_3ar>" & Allegato_E._3ar & "</_3ar>")
            strWriterList.Add("           <_3as>" & Allegato_E._3as & "</_3as>")
            strWriterList.Add("           <_3at>" & Allegato_E._3at & "</_3at>")
            strWriterList.Add("           <_3au>" & Allegato_E._3au & "</_3au>")
            strWriterList.Add("           <_3av>" & Allegato_E._3av & "</_3av>")
            strWriterList.Add("           <_3aw>" & Allegato_E._3aw & "</_3aw>")
            strWriterList.Add("           <_3ax>" & Allegato_E._3ax & "</_3ax>")
            strWriterList.Add("           <_3ay>" & Allegato_E._3ay & "</_3ay>")
            strWriterList.Add("           <_3az>" & Allegato_E._3az & "</_3az>")
            strWriterList.Add("           <_3ba>" & Allegato_E._3ba & "</_3ba>")
            strWriterList.Add("           <_3bb>" & Allegato_E._3bb & "</_3bb>")
            strWriterList.Add("           <_3bc>" & Allegato_E._3bc & "</_3bc>")
            strWriterList.Add("           <_3bd>" & Allegato_E._3bd & "</_3bd>")
            strWriterList.Add("           <_3be>" & Allegato_E._3be & "</_3be>")
            strWriterList.Add("           <_3bf>" & Allegato_E._3bf & "</_3bf>")
            strWriterList.Add("           <_3bg>" & Allegato_E._3bg & "</_3bg>")
            strWriterList.Add("           <_4a>" & Allegato_E._4a & "</_4a>")
            strWriterList.Add("           <_5a>" & Allegato_E._5a & "</_5a>")
            strWriterList.Add("           <_6a>" & Allegato_E._6a & "</_6a>")
            strWriterList.Add("           <_7a>" & Allegato_E._7a & "</_7a>")
            strWriterList.Add("           <_8a>" & Allegato_E._8a & "</_8a>")
            strWriterList.Add("           <_8b>" & Allegato_E._8b & "</_8b>")
            ' The bis and tris entries come after _8b rather than next to the items they
            ' extend. The order in the file is exactly the order of these lines.
            strWriterList.Add("           <_3vbis>" & Allegato_E._3vbis & "</_3vbis>")
            strWriterList.Add("           <_3zbis>" & Allegato_E._3zbis & "</_3zbis>")
            strWriterList.Add("           <_3albis>" & Allegato_E._3albis & "</_3albis>")
            strWriterList.Add("           <_3awbis>" & Allegato_E._3awbis & "</_3awbis>")
            strWriterList.Add("           <_3aybis>" & Allegato_E._3aybis & "</_3aybis>")
            strWriterList.Add("           <_3aytris>" & Allegato_E._3aytris & "</_3aytris>")
            strWriterList.Add("           <_3babis>" & Allegato_E._3babis & "</_3babis>")
            strWriterList.Add("           <_3batris>" & Allegato_E._3batris & "</_3batris>")

        End If
        strWriterList.Add("    </Allegato_E>")
        ' The checksum runs only after every content section is already in the list. A section
        ' inserted before this block falls inside the sum. One inserted between this block and
        ' the closing dataroot tag falls outside it.
        If withcrc Then
            '++++++++CRC+++++++
            nomecrc = "xmlitccened2007"
            ' The loop bound strWriterList.Count - 1 is evaluated once, when the For starts.
            ' Nothing is added during the loop, so each line present at that point from index 2
            ' onward is visited. With 500 lines in the list, 498 are summed.
            crc = 0

            ' The sum starts at index 2, so the XML declaration and the opening dataroot tag
            ' never count. Every line added after them, up to and including the closing
            ' Allegato_E tag, is counted. That includes the versione line when one was
            ' written. The crc line and the closing dataroot tag are added after this loop, so
            ' neither is ever part of the sum. A checker has to rebuild the number over
            ' exactly this span of lines, or the values will not match.
            For i = 2 To strWriterList.Count - 1
                ' Each line is trimmed before GetCRC sees it, so indentation has no effect on
                ' the checksum. For example, "        <Foglio>12</Foglio>" and
                ' "<Foglio>12</Foglio>" pass the same text. A changed tag name, value or any
                ' other text inside a line does change what is passed.
                str = Trim(CType(strWriterList.Item(i), String))
                ' The checksum is a running Long sum of one GetCRC result per line. Every line
                ' gets the same fixed string as the second argument. Whoever recomputes the
                ' checksum must pass that same string, and editing it changes every checksum
                ' this method produces.
                crc += GetCRC(str, nomecrc)
            Next
            ' The crc element goes inside dataroot as its last child, just before the closing
            ' tag. The value is the Long sum as plain digits, since Long.ToString adds no
            ' grouping separators.
            strWriterList.Add("    <crc>" & crc.ToString & "</crc>")
        End If
        ' The closing tag is always the last item, after the crc line when there is one, so
        ' the checksum never covers it.
        strWriterList.Add("</dataroot>")
        ' The list holds String items only and is handed over whole to the caller. This method
        ' keeps no reference to it.
        Return strWriterList

    End Function
#End Region
End Class
