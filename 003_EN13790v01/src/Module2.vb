' Keeps the program's shared calculation state in module-level fields and provides helpers that
' read and fill controls on the main form. Two lookup functions set Irraggiamento_inclinato from a
' fixed table. The table row is chosen by the city text in ComboBox3, and the column by an
' orientation text from either ComboBox35 or ComboBox22. The Intesta procedures write the header
' row of the opaque and transparent envelope grids, and the Refresh procedures clear a grid,
' rewrite its header and list every envelope element of edificio_selezionato, one per row from row
' 1. The _elimina variants also rebuild running totals by reading numbers back from the cells just
' written, and mainform and edificio_selezionato must be assigned before any of these procedures
' runs.
Imports Privetro.Privetro
''' <summary>
''' Members of a Module are shared and visible across the project without qualification, so each
''' field below is one global value that any form or class can read or overwrite between calls.
''' </summary>
Module Module2

    ''' <summary>
    ''' Declared WithEvents so that handleerror can attach to its OnError event through a Handles
    ''' clause; the instance is created when the module is first used.
    ''' </summary>
    Public WithEvents db As New Privetro.Privetro.Database
    ''' <summary>
    ''' Created eagerly with New, so it is not Nothing when first read.
    ''' </summary>
    Public edifici As New Edifici
    ''' <summary>
    ''' Starts as Nothing; all four Refresh procedures dereference it, so a building must be
    ''' assigned here before any of them runs or a NullReferenceException follows.
    ''' </summary>
    Public edificio_selezionato As Edificio = Nothing
    Public Rsen, EPh As Double
    Public EPh_totale As Double
    ''' <summary>
    ''' Both arrays are declared with upper bound 12, so each holds 13 elements indexed 0 through
    ''' 12.
    ''' </summary>
    Public EPh_mensili(12), EPh_mensili_totale(12) As Double
    Public EPw As Double
    Public fcorrezione As Double
    Public Q1W, QW, Fh_N, Fh_NE, Fh_E, Fh_SE, Fh_S, Fh_SO, Fh_O, Fh_NO As Double
    ''' <summary>
    ''' Written only by the two Calcola_Irraggiamento_inclinato functions in this module, which
    ''' never clear it; when no table entry matches, it keeps whatever value it held before.
    ''' </summary>
    Public Irraggiamento_inclinato As Double

    ''' <summary>
    ''' Every procedure here that touches a control goes through this reference, so it must point at
    ''' the live main form before they are called.
    ''' </summary>
    Public mainform As Form1

    Public Raffrescamenti As Raffrescamenti
    Public Riscaldamenti As Riscaldamenti
    Public tp As Tipologie
    Public id_provincia, id_comune, id_DestUso As Integer
    Public dp As DatiProvincia
    Public dc As DatiComune
    Public DestUso As DestinazioniUso
    Public cntst As Contesti
    Public rgn As Regioni
    Public ra As RangesAnni
    Public prv As Province
    Public rst As Ristrutturazioni
    Public CapTh As CapacitaTermiche
    Public rendimento_produzione As Single
    Public rendimento_erogazione_ACS, rendimento_distribuzione_ACS As Single

    Public idrangeanni As Integer
    ''' <summary>
    ''' Created empty at startup, so callers can add to it without creating it first.
    ''' </summary>
    Public idristrutturazioni As New ArrayList

    Public idstruttura As Integer
    Public CapacitàTh As CapacitaTermica
    Public id_capacitàth As Integer
    Public id_struttura As Integer
    Public ambienti_circostanti As Ambiente_circostante
    Public ar As Ambiente_riscaldato
    Public id_ambienti_circ As Integer
    Public id_contesti As Integer
    Public tipo_comp As Tipo_Componenti
    Public desc_pareti As Descrizioni_pareti

    Public Affollamento As Double
    Public fpt As Single

    Public b_serra, Hts, Hts_serra As Double
    Public PsEs1, PsEs1_serra As Double
    Public PsEs2, PsEs2_serra As Double
    Public PsEs3, PsEs3_serra As Double
    Public PsEs4, PsEs4_serra As Double
    Public PsEs5, PsEs5_serra As Double
    Public PsEs6, PsEs6_serra As Double
    Public PsEs7, PsEs7_serra As Double
    Public PsEs8, PsEs8_serra As Double
    Public PsEs9, PsEs9_serra As Double
    Public PsEs10, PsEs10_serra As Double
    Public PsEs11, PsEs11_serra As Double
    Public PsEs12, PsEs12_serra As Double
    Public Pss1, Pss1_serra As Double
    Public Pss2, Pss2_serra As Double
    Public Pss3, Pss3_serra As Double
    Public Pss4, Pss4_serra As Double
    Public Pss5, Pss5_serra As Double
    Public Pss6, Pss6_serra As Double
    Public Pss7, Pss7_serra As Double
    Public Pss8, Pss8_serra As Double
    Public Pss9, Pss9_serra As Double
    Public Pss10, Pss10_serra As Double
    Public Pss11, Pss11_serra As Double
    Public Pss12, Pss12_serra As Double
    Public Trasmittanza_media_serramenti As Double
    Public Trasmittanza_media_involucro As Double
    Public Trasmittanza_media_copertura As Double
    Public Trasmittanza_media_basamento As Double
    ''' <summary>
    ''' Reset to zero and rebuilt by RefreshInvolucriTrasparenti_elimina as the sum, over all
    ''' transparent elements, of frame plus glass area times n_serramenti.
    ''' </summary>
    Public superficie_serramenti_totale As Double

    Public Irraggiamento As Irraggiamenti
    Public Ubicazione_Ft As Single

    'CALDAIA
    Public Circolazione_CALDAIA As Integer
    Public Peso_gen_CALDAIA As Integer
    Public Tipo_gen_CALDAIA As String
    Public Combustibile_CALDAIA As Integer
    Public Installazione_CALDAIA As String
    Public Ubicazione_CALDAIA As Integer
    Public Potenza_Focolare_CALDAIA As Single
    Public Età_CALDAIA As String
    Public Altezza_CALDAIA As String
    Public Potenza_bruciatore_CALDAIA As Single
    Public Potenza_pompe_CALDAIA As Single
    Public P1gnenv_CALDAIA As Single
    Public P1choff_CALDAIA As Single
    Public P1chon_CALDAIA As Single
    Public teta_gnav_CALDAIA As Single
    Public teta_gntest_CALDAIA As Single
    Public teta_atest_CALDAIA As Single
    ''' <summary>
    ''' Declared with upper bound 12, giving 13 Single elements indexed 0 through 12.
    ''' </summary>
    Public teta_agn_CALDAIA(12) As Single
    Public Rendimento_tu_CALDAIA As Single
    Public teta_gntest_C_CALDAIA As Single
    Public Personalizza_C_CALDAIA As Boolean
    Public coeff_m_CALDAIA As Single
    Public coeff_n_CALDAIA As Single
    Public coeff_p_CALDAIA As Single

    Public opzione_intervento1, opzione_intervento2, opzione_intervento3, opzione_intervento4, opzione_intervento5, opzione_intervento6, opzione_intervento7, opzione_intervento8 As Integer

    ''' <summary>
    ''' Returns the integer written before the first colon of str, for list items whose text starts
    ''' with a numeric key. InStr gives the 1-based position of the colon, or 0 when there is none.
    ''' Example: "12:Milano" gives p = 3, Mid takes the first 2 characters "12" and CInt returns 12.
    ''' Only the first colon counts, so "7:a:b" gives 7. The text before the colon must be numeric
    ''' for CInt to succeed.
    ''' </summary>
    Public Function GetItemId(ByVal str As String) As Integer
        Dim p As Integer = InStr(str, ":")
        If p > 0 Then
            Return CInt(Mid(str, 1, p - 1))
        Else
            ' A string with no colon maps to 0, so callers can treat 0 as meaning no id was found.
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Sets Irraggiamento_inclinato from the fixed table below, using the city named in ComboBox3
    ''' to pick the block and the orientation text in ComboBox35 to pick the entry. The function has
    ''' no As clause and no Return, so it returns Nothing as Object and callers must read the module
    ''' field instead. Every If is tested on each call, but the texts are distinct, so at most one
    ''' assignment runs. A city or orientation not listed leaves the field unchanged. Example:
    ''' "Como" with "60° Sud" sets 1241.
    ''' </summary>
    Public Function Calcola_Irraggiamento_inclinato()
        ' Each city block lists the same ten orientation texts. Within a block, the Sud/Ovest and
        ' Sud/Est entries share one value, and so do Ovest and Est, so mirror-image orientations
        ' give the same figure.
        If mainform.ComboBox3.Text = "Milano" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 1150
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1290
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1444
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1330
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 724
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 871
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 871
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 846
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 846
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1417
        End If

        ' For Brescia, "Verticale Sud" gives 817 and "Latitudine" gives 1431.
        If mainform.ComboBox3.Text = "Brescia" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 1050
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1202
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1432
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1366
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 817
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 847
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 847
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 731
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 731
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1431
        End If

        ' For Bergamo, "Orizzontale" gives 991, and both Verticale Ovest and Verticale Est give
        ' 673.
        If mainform.ComboBox3.Text = "Bergamo" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 991
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1128
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1318
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1250
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 758
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 775
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 775
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 673
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 673
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1312
        End If

        ' For Como, "10° Sud" gives 1100 and "Latitudine" gives 1298.
        If mainform.ComboBox3.Text = "Como" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 967
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1100
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1301
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1241
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 771
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 774
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 774
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 662
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 662
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1298
        End If

        ' For Cremona, "30° Sud" gives 1359, while Verticale Sud/Ovest and Verticale Sud/Est both
        ' give 773.
        If mainform.ComboBox3.Text = "Cremona" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 1069
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1202
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1359
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1263
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 710
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 773
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 773
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 702
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 702
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1341
        End If

        ' For Mantova, "Verticale Sud" gives 694 and "60° Sud" gives 1226.
        If mainform.ComboBox3.Text = "Mantova" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 1049
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1173
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1322
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1226
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 694
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 683
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 683
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1302
        End If

        ' For Lecco, the "30° Sud" and "Latitudine" entries are both 1327, so switching between
        ' those two choices does not change the result.
        If mainform.ComboBox3.Text = "Lecco" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 975
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1114
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1327
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1271
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 791
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 675
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 675
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1327
        End If

        ' For Lodi, "Orizzontale" gives 1043 and "60° Sud" gives 1226, the same 60° Sud figure as
        ' Mantova.
        If mainform.ComboBox3.Text = "Lodi" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 1043
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1171
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1319
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1226
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 696
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1300
        End If

        ' For Pavia, "Verticale Sud" gives 685 and "Latitudine" gives 1297.
        If mainform.ComboBox3.Text = "Pavia" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 1052
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1176
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1318
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1220
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 685
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 746
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 746
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1297
        End If

        ' For Sondrio, "30° Sud" gives 1571 and "Verticale Sud" gives 1031.
        If mainform.ComboBox3.Text = "Sondrio" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 1055
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1243
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1571
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1541
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 1031
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 963
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 963
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1593
        End If

        ' For Varese, "60° Sud" gives 1313 and Verticale Ovest or Verticale Est gives 689. This is
        ' the last block, so a ComboBox3 text not matched by any block ends the function with the
        ' field untouched.
        If mainform.ComboBox3.Text = "Varese" Then
            If mainform.ComboBox35.Text = "Orizzontale" Then Irraggiamento_inclinato = 978
            If mainform.ComboBox35.Text = "10° Sud" Then Irraggiamento_inclinato = 1115
            If mainform.ComboBox35.Text = "30° Sud" Then Irraggiamento_inclinato = 1360
            If mainform.ComboBox35.Text = "60° Sud" Then Irraggiamento_inclinato = 1313
            If mainform.ComboBox35.Text = "Verticale Sud" Then Irraggiamento_inclinato = 830
            If mainform.ComboBox35.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 823
            If mainform.ComboBox35.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 823
            If mainform.ComboBox35.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 689
            If mainform.ComboBox35.Text = "Verticale Est" Then Irraggiamento_inclinato = 689
            If mainform.ComboBox35.Text = "Latitudine" Then Irraggiamento_inclinato = 1367
        End If

    End Function

    ''' <summary>
    ''' Same table and behaviour as Calcola_Irraggiamento_inclinato, except that the orientation
    ''' text is read from ComboBox22 instead of ComboBox35; the city still comes from ComboBox3.
    ''' Both functions write the same module field, so whichever ran last decides its value. The
    ''' numbers in the two tables are identical, so an edit to one table must be copied to the other
    ''' for the two selectors to stay consistent. Like its twin, it returns Nothing and leaves the
    ''' field unchanged when nothing matches.
    ''' </summary>
    Public Function Calcola_Irraggiamento_inclinato2()
        ' Example: Milano with ComboBox22 set to "Verticale Est" sets 846, the same value the
        ' first function gives for that choice in ComboBox35.
        If mainform.ComboBox3.Text = "Milano" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 1150
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1290
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1444
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1330
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 724
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 871
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 871
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 846
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 846
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1417
        End If

        If mainform.ComboBox3.Text = "Brescia" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 1050
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1202
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1432
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1366
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 817
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 847
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 847
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 731
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 731
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1431
        End If

        If mainform.ComboBox3.Text = "Bergamo" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 991
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1128
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1318
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1250
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 758
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 775
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 775
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 673
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 673
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1312
        End If

        If mainform.ComboBox3.Text = "Como" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 967
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1100
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1301
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1241
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 771
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 774
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 774
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 662
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 662
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1298
        End If

        If mainform.ComboBox3.Text = "Cremona" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 1069
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1202
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1359
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1263
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 710
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 773
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 773
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 702
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 702
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1341
        End If

        ' For Mantova, "Orizzontale" in ComboBox22 gives 1049.
        If mainform.ComboBox3.Text = "Mantova" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 1049
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1173
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1322
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1226
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 694
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 683
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 683
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1302
        End If

        If mainform.ComboBox3.Text = "Lecco" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 975
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1114
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1327
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1271
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 791
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 675
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 675
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1327
        End If

        If mainform.ComboBox3.Text = "Lodi" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 1043
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1171
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1319
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1226
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 696
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 751
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1300
        End If

        If mainform.ComboBox3.Text = "Pavia" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 1052
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1176
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1318
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1220
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 685
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 746
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 746
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 681
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1297
        End If

        If mainform.ComboBox3.Text = "Sondrio" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 1055
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1243
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1571
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1541
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 1031
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 963
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 963
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 793
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1593
        End If

        ' For Varese, "Latitudine" in ComboBox22 gives 1367, matching the first table.
        If mainform.ComboBox3.Text = "Varese" Then
            If mainform.ComboBox22.Text = "Orizzontale" Then Irraggiamento_inclinato = 978
            If mainform.ComboBox22.Text = "10° Sud" Then Irraggiamento_inclinato = 1115
            If mainform.ComboBox22.Text = "30° Sud" Then Irraggiamento_inclinato = 1360
            If mainform.ComboBox22.Text = "60° Sud" Then Irraggiamento_inclinato = 1313
            If mainform.ComboBox22.Text = "Verticale Sud" Then Irraggiamento_inclinato = 830
            If mainform.ComboBox22.Text = "Verticale Sud/Ovest" Then Irraggiamento_inclinato = 823
            If mainform.ComboBox22.Text = "Verticale Sud/Est" Then Irraggiamento_inclinato = 823
            If mainform.ComboBox22.Text = "Verticale Ovest" Then Irraggiamento_inclinato = 689
            If mainform.ComboBox22.Text = "Verticale Est" Then Irraggiamento_inclinato = 689
            If mainform.ComboBox22.Text = "Latitudine" Then Irraggiamento_inclinato = 1367
        End If

    End Function

    ''' <summary>
    ''' Attached to db.OnError by the Handles clause, so each error message the database object
    ''' raises is shown to the user in a message box. The handler only displays the text it receives
    ''' and changes no state here.
    ''' </summary>
    Public Sub handleerror(ByVal msg As String) Handles db.OnError
        MsgBox(msg)
    End Sub

    ''' <summary>
    ''' Writes the 25 column captions of row 0 on AxMSFlexGrid17. Columns 0 to 3 hold identification
    ''' and description, 4 to 11 geometry and thermal data, 12 to 23 the twelve monthly Psolare
    ''' values from Gen to Dic, and 24 Codice. The Refresh procedures fill the same column numbers,
    ''' and RefreshInvolucriOpachi_elimina reads its totals from columns 11 to 23, so a caption
    ''' moved here must be moved there too.
    ''' </summary>
    Public Sub IntestaInvolucriOpachi()
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 0, "ID")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 1, "Nome")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 2, "Componente")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 3, "Descrizione")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 4, "Superficie (m2)")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 5, "Esposizione")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 6, "U (W/m2K)")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 7, "Ft")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 8, "Fpt")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 9, "Coeff. assorbimento")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 10, "Inclinazione")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 11, "Ht (W/K)")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 12, "Psolare Op Gen")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 13, "Psolare Op Feb")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 14, "Psolare Op Mar")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 15, "Psolare Op Apr")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 16, "Psolare Op Mag")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 17, "Psolare Op Giu")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 18, "Psolare Op Lug")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 19, "Psolare Op Ago")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 20, "Psolare Op Set")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 21, "Psolare Op Ott")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 22, "Psolare Op Nov")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 23, "Psolare Op Dic")
        mainform.AxMSFlexGrid17.set_TextMatrix(0, 24, "Codice")
    End Sub

    ''' <summary>
    ''' Writes the 45 column captions of row 0 on AxMSFlexGrid1. Columns 20 to 31 hold the monthly
    ''' Psolare Tr values and 32 to 43 the monthly Psolare Est Tr values, both from Gen to Dic.
    ''' RefreshInvolucriTrasparenti_elimina sums these two ranges into separate totals, so their
    ''' positions must stay in step with it.
    ''' </summary>
    Public Sub IntestaInvolucriTrasparenti()
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 0, "ID")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 1, "Nome")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 2, "Tipo telaio")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 3, "Tipo vetro")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 4, "Fattore solare")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 5, "Ostruzioni")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 6, "Aggetti orizzontali")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 7, "Aggetti verticali")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 8, "Fattore riduzione")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 9, "Esposizione")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 10, "Superficie telaio (m2)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 11, "Superficie vetro (m2)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 12, "Perimetro vetro(m)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 13, "U telaio (W/m2K)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 14, "U vetro (W/m2K)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 15, "U lineare (W/mK)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 16, "U cassonetti (W/m2K)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 17, "U serramento (W/m2K)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 18, "Ht cassonetti (W/K)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 19, "Ht serramento (W/K)")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 20, "Psolare Tr Gen")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 21, "Psolare Tr Feb")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 22, "Psolare Tr Mar")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 23, "Psolare Tr Apr")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 24, "Psolare Tr Mag")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 25, "Psolare Tr Giu")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 26, "Psolare Tr Lug")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 27, "Psolare Tr Ago")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 28, "Psolare Tr Set")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 29, "Psolare Tr Ott")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 30, "Psolare Tr Nov")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 31, "Psolare Tr Dic")

        ' The second monthly block starts right after column 31 and must stay twelve columns wide,
        ' because both Refresh procedures write Superficie cassonetto at column 44.
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 32, "Psolare Est Tr Gen")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 33, "Psolare Est Tr Feb")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 34, "Psolare Est Tr Mar")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 35, "Psolare Est Tr Apr")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 36, "Psolare Est Tr Mag")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 37, "Psolare Est Tr Giu")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 38, "Psolare Est Tr Lug")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 39, "Psolare Est Tr Ago")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 40, "Psolare Est Tr Set")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 41, "Psolare Est Tr Ott")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 42, "Psolare Est Tr Nov")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 43, "Psolare Est Tr Dic")
        mainform.AxMSFlexGrid1.set_TextMatrix(0, 44, "Superficie cassonetto (m2)")

    End Sub

    ''' <summary>
    ''' Lists every opaque envelope element of edificio_selezionato in grid, with element index k
    ''' going to row k + 1 because row 0 is the header. The grid must already have at least Totale +
    ''' 1 rows and 25 columns, since this procedure never resizes it. With Totale = 0 the loop body
    ''' never runs and only the cleared grid remains.
    ''' </summary>
    Public Sub RefreshInvolucriOpachi(ByVal grid As AxMSFlexGridLib.AxMSFlexGrid)
        ' Clear empties every cell, including row 0, which is why the header is rewritten right
        ' after.
        grid.Clear()
        ' IntestaInvolucriOpachi always writes to mainform.AxMSFlexGrid17, whatever grid is
        ' passed, so the header lands above these rows only when grid is that control.
        IntestaInvolucriOpachi()
        Dim i, cont As Integer
        Dim iop As Involucro_opaco
        For i = 1 To edificio_selezionato.Involucri_opachi.Totale
            ' TrovaIndice is called with a zero-based index, so loop counter i = 1 fetches the
            ' first element.
            iop = edificio_selezionato.Involucri_opachi.TrovaIndice(i - 1)
            grid.set_TextMatrix(i, 0, iop.Id.ToString)
            grid.set_TextMatrix(i, 1, iop.Descrizione)
            grid.set_TextMatrix(i, 2, iop.TipoComponente.Descrizione)
            ' DescrizioneParete may be Nothing. In that case the description cell is left empty
            ' and the Fpt cell below shows 0 instead of dereferencing it.
            If iop.DescrizioneParete Is Nothing Then
                grid.set_TextMatrix(i, 3, "")
            Else
                grid.set_TextMatrix(i, 3, iop.DescrizioneParete.Descrizione)
            End If
            grid.set_TextMatrix(i, 4, iop.Superficie.ToString)
            grid.set_TextMatrix(i, 5, iop.Esposizione.ToString)
            grid.set_TextMatrix(i, 6, iop.U.ToString)
            grid.set_TextMatrix(i, 7, iop.Ft.ToString)
            If iop.DescrizioneParete Is Nothing Then
                grid.set_TextMatrix(i, 8, 0)
            Else
                grid.set_TextMatrix(i, 8, iop.DescrizioneParete.Fpt.ToString)
            End If
            grid.set_TextMatrix(i, 9, iop.Assorbimento.ToString)
            ' The column captioned Inclinazione is filled from the element's Fer value.
            grid.set_TextMatrix(i, 10, iop.Fer.ToString)
            ' Multiplying by 100, rounding with CInt and dividing by 100 keeps two decimals.
            ' Example: Ht = 12.3456 gives 1234.56, CInt makes 1235 and the cell shows 12.35. CInt
            ' rounds halves to the even integer, so 1234.5 becomes 1234.
            grid.set_TextMatrix(i, 11, CInt(iop.Ht * 100) / 100)
            ' The twelve monthly values are written unrounded, unlike Ht.
            grid.set_TextMatrix(i, 12, iop.Psol_Gen)
            grid.set_TextMatrix(i, 13, iop.Psol_Feb)
            grid.set_TextMatrix(i, 14, iop.Psol_Mar)
            grid.set_TextMatrix(i, 15, iop.Psol_Apr)
            grid.set_TextMatrix(i, 16, iop.Psol_Mag)
            grid.set_TextMatrix(i, 17, iop.Psol_Giu)
            grid.set_TextMatrix(i, 18, iop.Psol_Lug)
            grid.set_TextMatrix(i, 19, iop.Psol_Ago)
            grid.set_TextMatrix(i, 20, iop.Psol_Set)
            grid.set_TextMatrix(i, 21, iop.Psol_Ott)
            grid.set_TextMatrix(i, 22, iop.Psol_Nov)
            grid.set_TextMatrix(i, 23, iop.Psol_Dic)
            ' Copies the component type Id into the Codice column only for Id values 1 to 6; any
            ' other Id leaves the cell empty after Clear.
            Select Case iop.TipoComponente.Id
                Case 1
                    grid.set_TextMatrix(i, 24, 1)
                Case 2
                    grid.set_TextMatrix(i, 24, 2)
                Case 3
                    grid.set_TextMatrix(i, 24, 3)
                Case 4
                    grid.set_TextMatrix(i, 24, 4)
                Case 5
                    grid.set_TextMatrix(i, 24, 5)
                Case 6
                    grid.set_TextMatrix(i, 24, 6)
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Refills grid like RefreshInvolucriOpachi, then rebuilds HtO and the twelve totals Ps1totO to
    ''' Ps12totO. The totals are set to zero first so each call sums from scratch; without the
    ''' reset, each refresh after a deletion or edit would add the remaining rows on top of the
    ''' previous sums. The sums are read from mainform.AxMSFlexGrid17 row by row, not from grid, so
    ''' they match the rows just written only when grid is that control.
    ''' </summary>
    Public Sub RefreshInvolucriOpachi_elimina(ByVal grid As AxMSFlexGridLib.AxMSFlexGrid)

        Ps1totO = 0
        Ps2totO = 0
        Ps3totO = 0
        Ps4totO = 0
        Ps5totO = 0
        Ps6totO = 0
        Ps7totO = 0
        Ps8totO = 0
        Ps9totO = 0
        Ps10totO = 0
        Ps11totO = 0
        Ps12totO = 0
        HtO = 0
        ' Unlike RefreshInvolucriOpachi, this variant writes the header to grid itself, using the
        ' same 25 captions as IntestaInvolucriOpachi; the two lists must stay identical.
        grid.Clear()
        grid.set_TextMatrix(0, 0, "ID")
        grid.set_TextMatrix(0, 1, "Nome")
        grid.set_TextMatrix(0, 2, "Componente")
        grid.set_TextMatrix(0, 3, "Descrizione")
        grid.set_TextMatrix(0, 4, "Superficie (m2)")
        grid.set_TextMatrix(0, 5, "Esposizione")
        grid.set_TextMatrix(0, 6, "U (W/m2K)")
        grid.set_TextMatrix(0, 7, "Ft")
        grid.set_TextMatrix(0, 8, "Fpt")
        grid.set_TextMatrix(0, 9, "Coeff. assorbimento")
        grid.set_TextMatrix(0, 10, "Inclinazione")
        grid.set_TextMatrix(0, 11, "Ht (W/K)")
        grid.set_TextMatrix(0, 12, "Psolare Op Gen")
        grid.set_TextMatrix(0, 13, "Psolare Op Feb")
        grid.set_TextMatrix(0, 14, "Psolare Op Mar")
        grid.set_TextMatrix(0, 15, "Psolare Op Apr")
        grid.set_TextMatrix(0, 16, "Psolare Op Mag")
        grid.set_TextMatrix(0, 17, "Psolare Op Giu")
        grid.set_TextMatrix(0, 18, "Psolare Op Lug")
        grid.set_TextMatrix(0, 19, "Psolare Op Ago")
        grid.set_TextMatrix(0, 20, "Psolare Op Set")
        grid.set_TextMatrix(0, 21, "Psolare Op Ott")
        grid.set_TextMatrix(0, 22, "Psolare Op Nov")
        grid.set_TextMatrix(0, 23, "Psolare Op Dic")
        grid.set_TextMatrix(0, 24, "Codice")
        Dim i, cont As Integer
        Dim iop As Involucro_opaco
        For i = 1 To edificio_selezionato.Involucri_opachi.Totale
            iop = edificio_selezionato.Involucri_opachi.TrovaIndice(i - 1)
            grid.set_TextMatrix(i, 0, iop.Id.ToString)
            grid.set_TextMatrix(i, 1, iop.Descrizione)
            grid.set_TextMatrix(i, 2, iop.TipoComponente.Descrizione)
            If iop.DescrizioneParete Is Nothing Then
                grid.set_TextMatrix(i, 3, "")
            Else
                grid.set_TextMatrix(i, 3, iop.DescrizioneParete.Descrizione)
            End If
            grid.set_TextMatrix(i, 4, iop.Superficie.ToString)
            grid.set_TextMatrix(i, 5, iop.Esposizione.ToString)
            grid.set_TextMatrix(i, 6, iop.U.ToString)
            grid.set_TextMatrix(i, 7, iop.Ft.ToString)
            If iop.DescrizioneParete Is Nothing Then
                grid.set_TextMatrix(i, 8, 0)
            Else
                grid.set_TextMatrix(i, 8, iop.DescrizioneParete.Fpt.ToString)
            End If
            grid.set_TextMatrix(i, 9, iop.Assorbimento.ToString)
            grid.set_TextMatrix(i, 10, iop.Fer.ToString)
            ' Ht is stored rounded to two decimals, and HtO below is summed from these rounded
            ' cell texts, so it can differ slightly from the sum of the raw Ht values.
            grid.set_TextMatrix(i, 11, CInt(iop.Ht * 100) / 100)
            grid.set_TextMatrix(i, 12, iop.Psol_Gen)
            grid.set_TextMatrix(i, 13, iop.Psol_Feb)
            grid.set_TextMatrix(i, 14, iop.Psol_Mar)
            grid.set_TextMatrix(i, 15, iop.Psol_Apr)
            grid.set_TextMatrix(i, 16, iop.Psol_Mag)
            grid.set_TextMatrix(i, 17, iop.Psol_Giu)
            grid.set_TextMatrix(i, 18, iop.Psol_Lug)
            grid.set_TextMatrix(i, 19, iop.Psol_Ago)
            grid.set_TextMatrix(i, 20, iop.Psol_Set)
            grid.set_TextMatrix(i, 21, iop.Psol_Ott)
            grid.set_TextMatrix(i, 22, iop.Psol_Nov)
            grid.set_TextMatrix(i, 23, iop.Psol_Dic)
            Select Case iop.TipoComponente.Id
                Case 1
                    grid.set_TextMatrix(i, 24, 1)
                Case 2
                    grid.set_TextMatrix(i, 24, 2)
                Case 3
                    grid.set_TextMatrix(i, 24, 3)
                Case 4
                    grid.set_TextMatrix(i, 24, 4)
                Case 5
                    grid.set_TextMatrix(i, 24, 5)
                Case 6
                    grid.set_TextMatrix(i, 24, 6)
            End Select
            ' get_TextMatrix returns text, and adding it to a numeric total makes Visual Basic
            ' convert it to Double using the current culture. Example: rows with Ht 10.004 and
            ' 5.006 show 10 and 5.01, so HtO ends at 15.01. The read comes after all columns of
            ' row i are written, so the current row is already included.
            HtO = HtO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 11)
            ' Ps1totO to Ps12totO take columns 12 to 23 in month order, so each total is the sum
            ' of one monthly column over all rows.
            Ps1totO = Ps1totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 12)
            Ps2totO = Ps2totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 13)
            Ps3totO = Ps3totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 14)
            Ps4totO = Ps4totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 15)
            Ps5totO = Ps5totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 16)
            Ps6totO = Ps6totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 17)
            Ps7totO = Ps7totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 18)
            Ps8totO = Ps8totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 19)
            Ps9totO = Ps9totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 20)
            Ps10totO = Ps10totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 21)
            Ps11totO = Ps11totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 22)
            Ps12totO = Ps12totO + mainform.AxMSFlexGrid17.get_TextMatrix(i, 23)
        Next
    End Sub


    ''' <summary>
    ''' Lists every transparent envelope element of edificio_selezionato in mainform.AxMSFlexGrid1,
    ''' with element index k in row k + 1 under the header. The grid must already have Totale + 1
    ''' rows and 45 columns, since its size is not changed here. Frame and glass surfaces and the
    ''' glass perimeter are multiplied by n_serramenti to give the figure for all units of a row.
    ''' The U values and Ht columns are written as stored on the element.
    ''' </summary>
    Public Sub RefreshInvolucriTrasparenti()
        ' Clear removes the header too; IntestaInvolucriTrasparenti restores it on the same
        ' control.
        mainform.AxMSFlexGrid1.Clear()
        IntestaInvolucriTrasparenti()
        Dim i As Integer
        Dim itr As Involucro_trasparente
        For i = 1 To edificio_selezionato.Involucri_trasparenti.Totale
            itr = edificio_selezionato.Involucri_trasparenti.TrovaIndice(i - 1)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 0, itr.Id.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 1, itr.Descrizione)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 2, itr.Telaio.Descrizione)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 3, itr.FattoreSolare.Tipo_vetratura)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 4, itr.g.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 5, itr.Ostruzioni.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 6, itr.Fo.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 7, itr.Ff.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 8, itr.Fattore_riduzione.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 9, itr.Esposizione)
            ' Example: Superficie_telaio 0.5 with n_serramenti 4 shows 2 in column 10.
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 10, itr.Superficie_telaio * itr.n_serramenti)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 11, itr.Superficie_vetro * itr.n_serramenti)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 12, itr.Perimetro_vetro * itr.n_serramenti)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 13, itr.Uf.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 14, itr.Ug.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 15, itr.PSIg.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 16, itr.U_cassonetto.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 17, itr.Uw.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 18, itr.Ht_cassonetto.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 19, itr.Ht_serramento.ToString)
            ' Columns 20 to 31 take the _I monthly values and columns 32 to 43 the _E ones,
            ' January first in both blocks.
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 20, itr.Psolare_Tr_gen_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 21, itr.Psolare_Tr_feb_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 22, itr.Psolare_Tr_mar_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 23, itr.Psolare_Tr_apr_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 24, itr.Psolare_Tr_mag_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 25, itr.Psolare_Tr_giu_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 26, itr.Psolare_Tr_lug_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 27, itr.Psolare_Tr_ago_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 28, itr.Psolare_Tr_set_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 29, itr.Psolare_Tr_ott_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 30, itr.Psolare_Tr_nov_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 31, itr.Psolare_Tr_dic_I)

            mainform.AxMSFlexGrid1.set_TextMatrix(i, 32, itr.Psolare_Tr_gen_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 33, itr.Psolare_Tr_feb_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 34, itr.Psolare_Tr_mar_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 35, itr.Psolare_Tr_apr_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 36, itr.Psolare_Tr_mag_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 37, itr.Psolare_Tr_giu_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 38, itr.Psolare_Tr_lug_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 39, itr.Psolare_Tr_ago_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 40, itr.Psolare_Tr_set_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 41, itr.Psolare_Tr_ott_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 42, itr.Psolare_Tr_nov_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 43, itr.Psolare_Tr_dic_E)

            ' The cassonetto surface is also multiplied by n_serramenti, unlike Ht_cassonetto in
            ' column 18, which is shown as stored.
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 44, itr.SuperficieCassonetti * itr.n_serramenti)
        Next
    End Sub

    ''' <summary>
    ''' Refills mainform.AxMSFlexGrid1 like RefreshInvolucriTrasparenti and rebuilds the transparent
    ''' totals. These are HtT, Ht_serr, superficie_serramenti_totale, and two sets of twelve monthly
    ''' sums, Ps1totT to Ps12totT and Ps1totTE to Ps12totTE. Every total is zeroed first so repeated
    ''' calls do not accumulate. Apart from the surface total, the sums are read back from the cells
    ''' of the row just written.
    ''' </summary>
    Public Sub RefreshInvolucriTrasparenti_elimina()
        Ps1totT = 0
        Ps2totT = 0
        Ps3totT = 0
        Ps4totT = 0
        Ps5totT = 0
        Ps6totT = 0
        Ps7totT = 0
        Ps8totT = 0
        Ps9totT = 0
        Ps10totT = 0
        Ps11totT = 0
        Ps12totT = 0
        HtT = 0
        Ps1totTE = 0
        Ps2totTE = 0
        Ps3totTE = 0
        Ps4totTE = 0
        Ps5totTE = 0
        Ps6totTE = 0
        Ps7totTE = 0
        Ps8totTE = 0
        Ps9totTE = 0
        Ps10totTE = 0
        Ps11totTE = 0
        Ps12totTE = 0
        ' superficie_serramenti_totale and Ht_serr are reset together with the monthly totals.
        ' After this call they reflect only the elements currently in edificio_selezionato, and
        ' with no elements every total stays 0.
        superficie_serramenti_totale = 0
        Ht_serr = 0

        mainform.AxMSFlexGrid1.Clear()
        IntestaInvolucriTrasparenti()
        Dim i As Integer
        Dim itr As Involucro_trasparente
        For i = 1 To edificio_selezionato.Involucri_trasparenti.Totale
            itr = edificio_selezionato.Involucri_trasparenti.TrovaIndice(i - 1)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 0, itr.Id.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 1, itr.Descrizione)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 2, itr.Telaio.Descrizione)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 3, itr.FattoreSolare.Tipo_vetratura)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 4, itr.g.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 5, itr.Ostruzioni.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 6, itr.Fo.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 7, itr.Ff.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 8, itr.Fattore_riduzione.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 9, itr.Esposizione)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 10, itr.Superficie_telaio * itr.n_serramenti)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 11, itr.Superficie_vetro * itr.n_serramenti)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 12, itr.Perimetro_vetro * itr.n_serramenti)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 13, itr.Uf.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 14, itr.Ug.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 15, itr.PSIg.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 16, itr.U_cassonetto.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 17, itr.Uw.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 18, itr.Ht_cassonetto.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 19, itr.Ht_serramento.ToString)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 20, itr.Psolare_Tr_gen_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 21, itr.Psolare_Tr_feb_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 22, itr.Psolare_Tr_mar_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 23, itr.Psolare_Tr_apr_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 24, itr.Psolare_Tr_mag_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 25, itr.Psolare_Tr_giu_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 26, itr.Psolare_Tr_lug_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 27, itr.Psolare_Tr_ago_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 28, itr.Psolare_Tr_set_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 29, itr.Psolare_Tr_ott_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 30, itr.Psolare_Tr_nov_I)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 31, itr.Psolare_Tr_dic_I)

            mainform.AxMSFlexGrid1.set_TextMatrix(i, 32, itr.Psolare_Tr_gen_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 33, itr.Psolare_Tr_feb_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 34, itr.Psolare_Tr_mar_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 35, itr.Psolare_Tr_apr_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 36, itr.Psolare_Tr_mag_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 37, itr.Psolare_Tr_giu_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 38, itr.Psolare_Tr_lug_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 39, itr.Psolare_Tr_ago_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 40, itr.Psolare_Tr_set_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 41, itr.Psolare_Tr_ott_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 42, itr.Psolare_Tr_nov_E)
            mainform.AxMSFlexGrid1.set_TextMatrix(i, 43, itr.Psolare_Tr_dic_E)

            mainform.AxMSFlexGrid1.set_TextMatrix(i, 44, itr.SuperficieCassonetti * itr.n_serramenti)
            ' HtT adds both the cassonetto column 18 and the serramento column 19 of each row. The
            ' expression is evaluated left to right, and each text is converted to Double as it
            ' meets the numeric running value, so the result is a sum rather than joined text.
            ' Example: cells 2.5 and 7.5 raise HtT by 10 and Ht_serr by 7.5.
            HtT = HtT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 18) + mainform.AxMSFlexGrid1.get_TextMatrix(i, 19)
            ' Ht_serr keeps only column 19, so HtT minus Ht_serr equals the summed cassonetto
            ' column.
            Ht_serr = Ht_serr + mainform.AxMSFlexGrid1.get_TextMatrix(i, 19)
            ' Taken from the element fields rather than the grid: frame plus glass area, times the
            ' number of units. Example: 0.4 plus 1.6 with n_serramenti 3 adds 6. The cassonetto
            ' surface in column 44 is not part of this total.
            superficie_serramenti_totale = superficie_serramenti_totale + (itr.Superficie_telaio + itr.Superficie_vetro) * itr.n_serramenti
            ' Ps1totT to Ps12totT sum the _I monthly columns 20 to 31 in month order.
            Ps1totT = Ps1totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 20)
            Ps2totT = Ps2totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 21)
            Ps3totT = Ps3totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 22)
            Ps4totT = Ps4totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 23)
            Ps5totT = Ps5totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 24)
            Ps6totT = Ps6totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 25)
            Ps7totT = Ps7totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 26)
            Ps8totT = Ps8totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 27)
            Ps9totT = Ps9totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 28)
            Ps10totT = Ps10totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 29)
            Ps11totT = Ps11totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 30)
            Ps12totT = Ps12totT + mainform.AxMSFlexGrid1.get_TextMatrix(i, 31)
            ' Ps1totTE to Ps12totTE sum the _E monthly columns 32 to 43 and are kept apart from
            ' the _I totals.
            Ps1totTE = Ps1totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 32)
            Ps2totTE = Ps2totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 33)
            Ps3totTE = Ps3totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 34)
            Ps4totTE = Ps4totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 35)
            Ps5totTE = Ps5totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 36)
            Ps6totTE = Ps6totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 37)
            Ps7totTE = Ps7totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 38)
            Ps8totTE = Ps8totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 39)
            Ps9totTE = Ps9totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 40)
            Ps10totTE = Ps10totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 41)
            Ps11totTE = Ps11totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 42)
            Ps12totTE = Ps12totTE + mainform.AxMSFlexGrid1.get_TextMatrix(i, 43)
        Next
    End Sub

End Module
