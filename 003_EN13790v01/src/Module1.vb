' Holds the program's shared state as public module-level fields, starts the main form, converts
' decimal separators in a shared string, and exports certificate data for PDF creation. Most
' calculation values are plain fields rather than arrays: each monthly series is a base field
' followed by twelve numbered fields, and directional quantities use eight compass suffixes.
' ReplacePointtoComma takes its input from the field t and writes its result back to t, so callers
' set t before the call and read it afterwards. EsportaPDF opens temp.cnd through FileDct, calls
' PDF to write one value per row, closes the file and then runs an external executable. PDF must
' only be called while FileDct is open for writing.
Imports FileZenrotia
Imports Privetro
Imports Privetro.Privetro
Imports System.IO
Imports DbAccess
Imports Microsoft.Office.Interop
Imports Excel = Microsoft.Office.Interop.Excel
Imports XL = Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Module Module1
    ''' <summary>
    ''' Shared file object; EsportaPDF opens it for writing before calling PDF and closes it
    ''' afterwards, and PDF writes every row through it.
    ''' </summary>
    Public FileDct As New FileZenrotia.File

    ''' <summary>
    ''' Global Boolean switches that any part of the program can set and read; as module fields they
    ''' start out False.
    ''' </summary>
    Public flag_PRIVETRO, flag_Appartamento, flag_Report, flag_Certificato, flag_Esporta_PDF As Boolean
    Public flag_Anonrisc2, flag_Anonrisc_cantina2, flag_Anonrisc_Sottotetto2, flag_Anonrisc_Vanoscala2, flag_ristrutturazioni2 As Boolean
    Public flag_ristrutturazione_pareti2, flag_ristrutturazione_copertura2, flag_ristrutturazione_pareti_interne2, flag_ristrutturazione_cantina2, flag_ristrutturazione_sottotetto2, flag_ristrutturazione_terra2, flag_ristrutturazione_serramenti2 As Boolean
    '***************************************************************************************
    Public Quota_parte_elettrico_non_rinn_mensili(12) As Double
    ''' <summary>
    ''' GG_y_2010 is declared Single while most related quantities are Double, so assigning between
    ''' them rounds to single precision.
    ''' </summary>
    Public GG_y_2010 As Single, Potere_calorifico_inferiore As Double
    Public Calcola_consumo_combustibile As Integer
    ''' <summary>
    ''' Chooses the direction of ReplacePointtoComma: True turns dots into commas, False turns
    ''' commas into dots.
    ''' </summary>
    Public Impostazioni_internazionali As Boolean
    Public Superficie_Totale As Double
    Public Superficie_Volume, Dim_Superficie_Volume, Dim_Fabbisogno_Superficie_Volume As String
    Public Rapporto_Netta_Trasparente As Double
    ''' <summary>
    ''' Vertical surfaces split by direction suffix, with a separate external total; the split
    ''' continues on the next line.
    ''' </summary>
    Public Superfie_verticale_vanoscale_esterna, Superfie_verticale_vanoscale_N, Superfie_verticale_vanoscale_NE, Superfie_verticale_vanoscale_E, Superfie_verticale_vanoscale_SE, Superfie_verticale_vanoscale_S As Double
    Public Superfie_verticale_vanoscale_SO, Superfie_verticale_vanoscale_O, Superfie_verticale_vanoscale_NO As Double
    Public Larghezza_vanoscale, Larghezza_totale_vanoscale, Area_vanoscale_pianta, Area_totale_vanoscale, Sup_telaio As Double
    Public numero_riga, numero_riga_Prov As Integer
    Public Gradiente_Prov As Double
    Public Altitudine_Prov As Integer
    ''' <summary>
    ''' g (Double) and Gg (Double, declared further down) are different names that Visual Basic
    ''' treats as one identifier, because identifiers are not case-sensitive.
    ''' </summary>
    Public g As Double

    Public TemperaturaProgetto As Double
    Public Zona_Climatica As String
    ''' <summary>
    ''' Heat-transfer coefficients for each kind of envelope element, kept as separate fields and
    ''' read wherever the calculation needs them.
    ''' </summary>
    Public Uterra, Ucantina, Ucopertura, Uscale, Usottotetto, Upareti, Maggiorazione, Userramenti, Ucassonetti, coefficiente_Ass_coperura As Double
    Public Energia_termica_fornita, Energia_elettrica_fornita_Rete, Energia_elettrica_fornita_Fotovoltaico, Energia_elettrica_fornita As Double
    Public Quota_parte_elettrico_non_rinn As Double
    Public Energia_termica_fornita_ACS, Energia_termica_fornita_pannelli_solari, Quota_parte_non_rinn_ACS As Double

    Public Temperatura_acqua_entrante As Integer
    Public Temperatura_acqua_entrante2 As Integer
    ''' <summary>
    ''' fEP and fEPnR hold general values; the _elettrico versions on the next line hold their
    ''' electric counterparts.
    ''' </summary>
    Public ACS_Elettrica, fEP, fEPnR, fe As Double
    Public fEP_elettrico, fEPnR_elettrico As Double
    Public Quotaparte_termico_elettrico_non_rinn, Quotaparte_termico_elettrico_rinn As Double
    Public Quotaparte_acs_elettrico_non_rinn, Quotaparte_acs_elettrico_rinn As Double
    Public Quotaparte_solo_elettrico_non_rinn, Quotaparte_solo_elettrico_rinn As Double
    Public Emissioni_CO2, Emissioni_CO2_risc As Double
    Public controllo_raccomandazioni As Integer
    Public b_terra, b_sottotetto, b_cantina, b_scale, ricambi As Double
    ''' <summary>
    ''' Opaque external surfaces, one field for each of eight direction suffixes from N to NO; the
    ''' two groups that follow use the same eight suffixes.
    ''' </summary>
    Public Sup_Op_ExtN As Double
    Public Sup_Op_ExtNE As Double
    Public Sup_Op_ExtE As Double
    Public Sup_Op_ExtSE As Double
    Public Sup_Op_ExtS As Double
    Public Sup_Op_ExtSO As Double
    Public Sup_Op_ExtO As Double
    Public Sup_Op_ExtNO As Double

    Public Sup_Op_EdificiN As Double
    Public Sup_Op_EdificiNE As Double
    Public Sup_Op_EdificiE As Double
    Public Sup_Op_EdificiSE As Double
    Public Sup_Op_EdificiS As Double
    Public Sup_Op_EdificiSO As Double
    Public Sup_Op_EdificiO As Double
    Public Sup_Op_EdificiNO As Double

    Public Sup_Tra_N As Double
    Public Sup_Tra_NE As Double
    Public Sup_Tra_E As Double
    Public Sup_Tra_SE As Double
    Public Sup_Tra_S As Double
    Public Sup_Tra_SO As Double
    Public Sup_Tra_O As Double
    Public Sup_Tra_NO As Double

    Public alfa, Gg As Double
    Public superficie_copertura, superficie_terra, Cm, CmPareti, CmCopertura, CmPavimento As Double
    Public angle, radians As Double

    ''' <summary>
    ''' gammaH and gammaC each have a base field plus twelve numbered fields, following the monthly
    ''' pattern used for the Q series below.
    ''' </summary>
    Public gammaH, gammaH1, gammaH2, gammaH3, gammaH4, gammaH5, gammaH6, gammaH7, gammaH8, gammaH9, gammaH10, gammaH11, gammaH12, gammaC, gammaC1, gammaC2, gammaC3, gammaC4, gammaC5, gammaC6, gammaC7, gammaC8, gammaC9, gammaC10, gammaC11, gammaC12 As Double
    Public rendimento_globale As Integer

    Public Potenza_due_cifre As Integer
    Public flagtre As Boolean
    Public rigaPs, rigaPs3, rigaPs2, rigaPs4 As Integer
    Public uno, due, tre, quattro As Integer
    Public controlloOPZIONI As Integer

    Public StratigrafiaOpaca, StratigrafiaTrasparente As String
    Public test, test2 As Boolean
    ''' <summary>
    ''' Shared Integer counters and row indices; because they are module-level, a routine that
    ''' changes one also changes what every other routine reads.
    ''' </summary>
    Public riga, riga2, count, count2, contacarichi, esterno, AnonRisc, altre, trasparenti, i_esima, controllore As Integer
    Public flagtrasparente As Boolean
    Public nometrasparente As String
    ''' <summary>
    ''' Values of the transparent element currently being handled; they are overwritten for each
    ''' element, not collected.
    ''' </summary>
    Public Ugtrasparente, Uftrasparente, Utotaletrasparente, gvaluetrasparente, areaftrasparente, areaserramentotrasparente As Double
    Public bandiera, bandiera2 As Boolean
    Public nomeopaco As String
    Public spessoreopaco As Double
    ''' <summary>
    ''' Values of the opaque element currently being handled, also overwritten for each element.
    ''' </summary>
    Public Utotaleopaco, Rtotaleopaco, Capacitàopaco, Resternaopaco As Double
    Public Hu, Hd_opaco, Hd_trasparente, Hg, Ht, HtO, HtT, Ht_serr, Htcomponente, HtcomponenteT, Htcassonetto As Double

    Public volume, volume_lordo, Hv, Hvnonrisc As Double

    ''' <summary>
    ''' Each Q series has a base field followed by fields 1 to 12; the E versions are parallel
    ''' series with the same layout.
    ''' </summary>
    Public Qt, Qt1, Qt2, Qt3, Qt4, Qt5, Qt6, Qt7, Qt8, Qt9, Qt10, Qt11, Qt12 As Double
    Public QtE, Qt1E, Qt2E, Qt3E, Qt4E, Qt5E, Qt6E, Qt7E, Qt8E, Qt9E, Qt10E, Qt11E, Qt12E As Double
    Public Qv, Qv1, Qv2, Qv3, Qv4, Qv5, Qv6, Qv7, Qv8, Qv9, Qv10, Qv11, Qv12 As Double
    Public QvE, Qv1E, Qv2E, Qv3E, Qv4E, Qv5E, Qv6E, Qv7E, Qv8E, Qv9E, Qv10E, Qv11E, Qv12E As Double
    Public Pi As Integer
    Public Qi, Qi1, Qi2, Qi3, Qi4, Qi5, Qi6, Qi7, Qi8, Qi9, Qi10, Qi11, Qi12 As Double
    Public QiE, Qi1E, Qi2E, Qi3E, Qi4E, Qi5E, Qi6E, Qi7E, Qi8E, Qi9E, Qi10E, Qi11E, Qi12E As Double
    Public Pinonrisc, Psnonrisc As Double
    ''' <summary>
    ''' The Ps series have numbered fields 1 to 12 and no base field, unlike the Q series.
    ''' </summary>
    Public Ps1totO, Ps2totO, Ps3totO, Ps4totO, Ps5totO, Ps6totO, Ps7totO, Ps8totO, Ps9totO, Ps10totO, Ps11totO, Ps12totO As Double
    Public Ps1totT, Ps2totT, Ps3totT, Ps4totT, Ps5totT, Ps6totT, Ps7totT, Ps8totT, Ps9totT, Ps10totT, Ps11totT, Ps12totT As Double
    Public Ps1totTE, Ps2totTE, Ps3totTE, Ps4totTE, Ps5totTE, Ps6totTE, Ps7totTE, Ps8totTE, Ps9totTE, Ps10totTE, Ps11totTE, Ps12totTE As Double
    Public Ps1O, Ps2O, Ps3O, Ps4O, Ps5O, Ps6O, Ps7O, Ps8O, Ps9O, Ps10O, Ps11O, Ps12O As Double
    Public Ps1T, Ps2T, Ps3T, Ps4T, Ps5T, Ps6T, Ps7T, Ps8T, Ps9T, Ps10T, Ps11T, Ps12T As Double
    Public Ps1TE, Ps2TE, Ps3TE, Ps4TE, Ps5TE, Ps6TE, Ps7TE, Ps8TE, Ps9TE, Ps10TE, Ps11TE, Ps12TE As Double
    Public Qs, Qs1, Qs2, Qs3, Qs4, Qs5, Qs6, Qs7, Qs8, Qs9, Qs10, Qs11, Qs12 As Double
    Public QsE, Qs1E, Qs2E, Qs3E, Qs4E, Qs5E, Qs6E, Qs7E, Qs8E, Qs9E, Qs10E, Qs11E, Qs12E As Double
    Public QsES, Qs1ES, Qs2ES, Qs3ES, Qs4ES, Qs5ES, Qs6ES, Qs7ES, Qs8ES, Qs9ES, Qs10ES, Qs11ES, Qs12ES As Double
    Public QsEO, Qs1EO, Qs2EO, Qs3EO, Qs4EO, Qs5EO, Qs6EO, Qs7EO, Qs8EO, Qs9EO, Qs10EO, Qs11EO, Qs12EO As Double
    Public Qtotale, Qtotale1, Qtotale2, Qtotale3, Qtotale4, Qtotale5, Qtotale6, Qtotale7, Qtotale8, Qtotale9, Qtotale10, Qtotale11, Qtotale12 As Double
    Public QtotaleE, QtotaleE1, QtotaleE2, QtotaleE3, QtotaleE4, QtotaleE5, QtotaleE6, QtotaleE7, QtotaleE8, QtotaleE9, QtotaleE10, QtotaleE11, QtotaleE12 As Double
    Public eta_inv, eta_inv1, eta_inv2, eta_inv3, eta_inv4, eta_inv5, eta_inv6, eta_inv7, eta_inv8, eta_inv9, eta_inv10, eta_inv11, eta_inv12 As Double
    Public eta_est, eta_est1, eta_est2, eta_est3, eta_est4, eta_est5, eta_est6, eta_est7, eta_est8, eta_est9, eta_est10, eta_est11, eta_est12 As Double
    ''' <summary>
    ''' Tint and the day counts are Integer, so a fractional value assigned to them is rounded when
    ''' it is stored.
    ''' </summary>
    Public Tint, GiorniGen, GiorniFeb, GiorniMar, GiorniApr, GiorniMag, GiorniGiu, GiorniLug, GiorniAgo, GiorniSet, GiorniOtt, GiorniNov, GiorniDic, GiorniGenE, GiorniFebE, GiorniMarE, GiorniAprE, GiorniMagE, GiorniGiuE, GiorniLugE, GiorniAgoE, GiorniSetE, GiorniOttE, GiorniNovE, GiorniDicE As Integer
    ' *******************  Inizio  *******************
    Public Rrcv, Rrcv1, Rrcv2, Rrcv3, Rrcv4, Rrcv5, Rrcv6, Rrcv7, Rrcv8, Rrcv9, Rrcv10, Rrcv11, Rrcv12 As Single
    ''' <summary>
    ''' These fields are Single while the similar Qlgh fields are Double, so values moving between
    ''' them lose precision.
    ''' </summary>
    Public Qdhout, Qlsh As Single

    Public Qshout As Single
    Public Qlgh, Qlgh1, Qlgh2, Qlgh3, Qlgh4, Qlgh5, Qlgh6, Qlgh7, Qlgh8, Qlgh9, Qlgh10, Qlgh11, Qlgh12 As Double
    Public Qgh_out1, Qgh_out2, Qgh_out3, Qgh_out4, Qgh_out5, Qgh_out6, Qgh_out7, Qgh_out8, Qgh_out9, Qgh_out10, Qgh_out11, Qgh_out12 As Double
    Public Qgh_out, Qgh_out_PdC, Qnh, Qgh_out_fittizio As Single
    ''' <summary>
    ''' An array declared with upper bound 12 has thirteen elements, indices 0 to 12, so either 1 to
    ''' 12 or 0 to 11 can serve as months.
    ''' </summary>
    Public Qgh_out_PdC_m(12), Qnh_r(12) As Single
    Public GeneratoreRisc As String
    Public RendimentoRisc As Double
    Public CombustibileRisc As String
    Public GeneratoreACS As String
    Public CombustibileACS As String
    ''' <summary>
    ''' The arrays and scalars share one declaration; only the names with (12) are arrays, the
    ''' others are single Single values.
    ''' </summary>
    Public Qleh_PdC(12), Weh_mensili(12), Wrh_mensile(12), Wrh, Weh As Single
    Public Qldh_PdC(12), Wdh_mensili(12), Wdh, Qlsh_mensili(12), Wsh_mensili(12), Wsh As Single
    Public Wgh, Keh, Kdh, Ksh As Single
    Public Wgh_mensili(12) As Single
    Public Check1, Check2, Check3, Check4, Check5, Check6, Check7, Check8 As Boolean
    Public Kbr, Kaf, kgh As Single
    Public tauH, tauC As Double
    Public città, provincia As String
    Public Rapporto_Forma As Double
    Public Gradi_Giorno As Integer
    Public ZonaClimaticaCertificato As String
    '************ Certificato 2712/16 ********
    Public Superficie_Utile As Double
    '*********
    Public codice_id As String
    Public Raccomandazioni As String
    '*****************************************
    Public Indirizzo As String
    Public Identificativo_APP As String
    ' ********** Certificato
    Public Mese, Anno As Integer
    Public Certificatore As String

    Public Lunghezza_Raccomandazioni As Integer
    '**********************************
    Public PontiTermiciOpaco, PontiTermiciTrasparente As Double

    '********* Classificazione Privetro ***************
    Public Classe As Integer
    ''' <summary>
    ''' Rif fields are Doubles, one for each of ten reference positions plus an extra field without
    ''' a number.
    ''' </summary>
    Public Rif1, Rif2, Rif3, Rif4, Rif5, Rif6, Rif7, Rif8, Rif9, Rif10, Rif As Double
    ''' <summary>
    ''' The Casella numbering has gaps (5, 7, 10, 12 and others are missing); Casella26 and
    ''' Casella28/31 are declared separately with other types.
    ''' </summary>
    Public Casella1, Casella2, Casella3, Casella4, Casella6, Casella8, Casella9, Casella11, Casella13, Casella14, Casella15, Casella16, Casella18, Casella19, Casella20, Casella21, Casella23, Casella24, Casella25 As Double
    Public Casella26 As Integer
    Public Casella28, Casella31 As String
    Public U1, U2, U3, U4, U5, U6, U7 As Double
    Public Trasmissione, Ventilazione, Interni, Solare As Double
    '*******************************
    Public t, note, vettore, impianto, esponente As String
    '************************************************
    ' ********** Variabili per la classificazione Zenrotia ***********
    Public Superficie_disp_Volume_lordo, Superficie_disperdente, Superficie_disperdente_trasparente, Superficie_disperdente_opaca, Superficie_disperdente_trasparente_serra, Superficie_disperdente_opaca_serra As Single
    Public n_totale_elementi As Integer
    ''' <summary>
    ''' Excel interop objects kept at module scope and Private, so only code inside this module can
    ''' reach them.
    ''' </summary>
    Private xlApp As Excel.Application
    Private xlBook As Excel.Workbook
    Private xlSheet As Excel.Worksheet
    Private Range As Excel.Range

    ''' <summary>
    ''' STAThread sets the single-threaded apartment that Windows Forms and COM interop such as
    ''' Excel need on the UI thread.
    ''' </summary>
    <STAThread()> _
    Public Sub main()
        ' ShowDialog blocks until the main form closes, so main returns and the application ends
        ' when the form is closed.
        mainform = New Form1   ' lancio il form principale
        mainform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads the module field t and writes the result back into t; the function returns no value.
    ''' Each loop pass replaces the first separator it finds and searches again from the start, so
    ''' every occurrence is replaced. Example: with Impostazioni_internazionali True and t = "3.5",
    ''' InStr gives i = 2, Mid(s, 1, 1) = "3", then "," is added, then Mid(s, 3) = "5", giving
    ''' "3,5". An empty t gives i = 0 at once and is left unchanged.
    ''' </summary>
    Function ReplacePointtoComma()
        Dim s, NewString As String
        Dim i As Integer
        s = t
        ' Because the field is Boolean, the If and ElseIf branches together cover both possible
        ' values.
        If Impostazioni_internazionali = True Then
            'se le impostazioni internazionali sono VERE
            i = InStr(1, s, ".")
            While i <> 0
                ' Mid is 1-based, so i - 1 characters take everything before the separator, and
                ' Mid(s, i + 1) takes everything after it.
                NewString = Mid(s, 1, i - 1)
                NewString = NewString & ","
                NewString = NewString & Mid(s, i + 1)
                s = NewString
                i = InStr(1, s, ".")
            End While
        ElseIf Impostazioni_internazionali = False Then
            'se le impostazioni internazionali sono false
            i = InStr(1, s, ",")
            While i <> 0
                NewString = Mid(s, 1, i - 1)
                NewString = NewString & "."
                NewString = NewString & Mid(s, i + 1)
                s = NewString
                i = InStr(1, s, ",")
            End While
        End If
        t = s
    End Function

    '********************************************************************************************************
    '********************************************************************************************************
    '********************************************************************************************************
    Function EsportaPDF()
        ' Form2 is shown modelessly, so it stays visible while export continues on the same
        ' thread.
        Dim apri As New Form2
        apri.Show()
        ' Sets the wait cursor while the file is written; a later UI action can reset it.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Try
            Dim appPath As String = Application.StartupPath
            ' The data file is always temp.cnd in the application's startup folder.
            Dim fn As String = appPath & "\" & "temp.cnd"
            ' PDF runs only when OpenWrite reports success; if it fails, nothing is written, but
            ' Close, the message boxes and the launch of the executable still run.
            If FileDct.OpenWrite(fn) Then
                PDF()
            End If
            ' Close runs before Shell, so the file is released before the external program starts.
            FileDct.Close()
            apri.Close()
            MsgBox("PDF in corso di esportazione!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Privetro")
            apri.Close()
            ' Shell starts the program minimized with focus and returns without waiting for it, so
            ' the next message box can appear while the program is still running.
            Shell(appPath & "\" & "PDFcreatorCND.exe", AppWinStyle.MinimizedFocus)
            MsgBox("Esportazione PDF eseguita!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Privetro")
        Catch
            MsgBox("Errore. Il file PDF non può essere esportato!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Zenrotia")
            apri.Close()
        End Try
    End Function
    '*******************************************************************************************************
    '********************************************************************************************************
    '*****************************************************************************

    Function PDF()
        'Informazioni immobile
        Dim s As String = mainform.ComboBox39.Text                                          'comune
        ' Every value is written as a row ending in FileDct.RowSeparator, and no labels are
        ' written, so the row's position is all that identifies each value. Inserting, removing or
        ' reordering a Write moves every later row.
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox166.Text                                                        ' indirizzo
        FileDct.Write(s & FileDct.RowSeparator)
        ' Three fields joined with "-" in one row; empty text boxes still produce the separators,
        ' for example "--".
        s = mainform.TextBox48.Text & "-" & mainform.TextBox98.Text & "-" & mainform.TextBox113.Text   ' piano-interno-scala dell'unità
        FileDct.Write(s & FileDct.RowSeparator)
        ' Cadastral data goes into one row with fixed literal labels before each text box value.
        s = "Foglio " & mainform.TextBox134.Text & "; Part. " & mainform.TextBox120.Text & "; Sub. " & mainform.TextBox115.Text
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.ComboBox34.Text                                                        'provincia
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox487.Text                                                        ' zona climatica
        FileDct.Write(s & FileDct.RowSeparator)
        Dim cod As Privetro.Privetro.DestinazioneUso
        ' Looks up the intended-use record by the shared id_DestUso; the code that follows reads
        ' only its Codice.
        cod = DestUso.Trova(id_DestUso)
        ' For this one intended-use text the category row is still written, but empty, so the row
        ' count stays the same.
        If mainform.ComboBox11.Text = "Edifici adibiti ad attività industriali, commerciali e assimilabili" Then
            s = ""
        Else
            s = cod.Codice                                                      'Categoria
        End If
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox179.Text                                                        'Anno di costruzione immobile
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox490.Text                                                        'Numero di piani
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox163.Text                                                        'altezza media appartamento
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox162.Text                                                        'superficie utile
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox161.Text                                                        'volume utile
        FileDct.Write(s & FileDct.RowSeparator)
        ' Altitude with the provincial value in parentheses; TextBox492 is also written on its own
        ' further down.
        s = mainform.TextBox491.Text & " (" & mainform.TextBox492.Text & ")"        'quota altitudine
        FileDct.Write(s & FileDct.RowSeparator)

        s = mainform.TextBox5.Text      'nome o identificativo edificio'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox1.Text      'nome proprieta'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox75.Text     'nome custodeProprietario'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox468.Text    'per conto di'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox414.Text    'data redazione attestato'
        FileDct.Write(s & FileDct.RowSeparator)

        s = mainform.TextBox409.Text    'civico'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox430.Text    'indice di classe'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox413.Text    'data efficientamento edificio'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox431.Text    'indice di Prestazione Energetica'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox54.Text     'ufficio competente'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox407.Text    'limite classe A+'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox406.Text    'limite classe A'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox405.Text    'limite classe B'
        FileDct.Write(s & FileDct.RowSeparator)

        s = mainform.TextBox43.Text     'limite classe C'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox44.Text     'limite classe D'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox53.Text         'limite classe E'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox45.Text             'limite classe F
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox45.Text         'classe G: oltre il limite della classe F'
        FileDct.Write(s & FileDct.RowSeparator)
        ' Classe is an Integer, so the row holds the class as a number, not as a letter.
        s = CStr(Classe)                                    'classe energetica edificio'
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.TextBox412.Text        'data validita'
        FileDct.Write(s & FileDct.RowSeparator)
        ' note is a module field, so it must be set before export or the row is empty.
        s = note         'note nella classificazione'
        FileDct.Write(s & FileDct.RowSeparator)

        '*************** provincia e comune rispettivamente nei campi provincia e città     ***********
        s = mainform.TextBox492.Text        ' Altitudine provincia()
        FileDct.Write(s & FileDct.RowSeparator)
        s = mainform.ComboBox34.Text & " (" & mainform.ComboBox3.Text & ")"    'provincia(comune)
        FileDct.Write(s & FileDct.RowSeparator)
        '*************************************************************************************************
        '***************************  Impianto Termico   **************************
        '***************  Generatore di calore ****************
        s = vettore      'vettore'
        FileDct.Write(s & FileDct.RowSeparator)
        '*********************** STRINGA IMPIANTO *********************
        s = impianto         'impianto'
        FileDct.Write(s & FileDct.RowSeparator)
        '*********************** trasmittanza media serramenti
        s = CStr(Trasmittanza_media_serramenti)      'trasmittanza media serramenti'
        FileDct.Write(s & FileDct.RowSeparator)

        '*********************** trasmittanza media involucro
        s = CStr(Trasmittanza_media_involucro) '   'trasmittanza media involucro'
        FileDct.Write(s & FileDct.RowSeparator)
        '*********************** trasmittanza media copertura
        s = CStr(Trasmittanza_media_copertura)   '  'trasmittanza media copertura'
        FileDct.Write(s & FileDct.RowSeparator)
        '*********************** trasmittanza media pavimento
        s = CStr(Trasmittanza_media_basamento)   '  'trasmittanza media basamento'
        FileDct.Write(s & FileDct.RowSeparator)
        '***************************** DESTINAZIONE D'USO ************************************
        s = CStr(mainform.ComboBox11.SelectedItem)      'Destinazione d'uso
        FileDct.Write(s & FileDct.RowSeparator)
        '**************************** Nome certificatore **********************
        s = "PRIVETRO " & mainform.Label507.Text      ' Nome certificatore
        FileDct.Write(s & FileDct.RowSeparator)
        '****************************** INTERVENTI **********************************
        s = CStr(opzione_intervento1)        ' intervento n1
        FileDct.Write(s & FileDct.RowSeparator)
        s = CStr(opzione_intervento2)        ' intervento n2
        FileDct.Write(s & FileDct.RowSeparator)
        s = CStr(opzione_intervento3)      'intervento n3
        FileDct.Write(s & FileDct.RowSeparator)
        s = CStr(opzione_intervento4)    '  'intervento n4
        FileDct.Write(s & FileDct.RowSeparator)
        s = CStr(opzione_intervento5)     ' 'intervento n5
        FileDct.Write(s & FileDct.RowSeparator)
        s = CStr(opzione_intervento6)   '   'intervento n6
        FileDct.Write(s & FileDct.RowSeparator)
        s = CStr(opzione_intervento7)   '   'intervento n7
        FileDct.Write(s & FileDct.RowSeparator)
        s = CStr(opzione_intervento8)   '   'intervento n8
        FileDct.Write(s & FileDct.RowSeparator)

        '***************************************************************************
        '********************************************************************************************************'
    End Function

End Module
