' Sets up the main calculation window: the constructor builds the designer controls, then fills
' grid headers, hides grid columns that hold monthly values, loads default conversion factors for
' each energy carrier, and resets the flags and parameters the rest of the class reads. Some steps
' depend on earlier ones. Rsen must be set before the electricity factors are derived from it.
' TextBox457 must be filled before the decimal-separator check reads it. Grid 15 must be filled
' before rows 10 and 11 are copied into text boxes. The monthly arrays below are fields, so every
' method of this partial class shares them.
Imports Excel = Microsoft.Office.Interop.Excel
Imports VBIDE = Microsoft.Vbe.Interop

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO
Imports DbAccess
Imports System.Data.OleDb
Imports System.Diagnostics.FileVersionInfo
Imports System.Net
Imports Privetro.Classi
Imports Privetro.Privetro

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Form14 instance is created together with each Form1 and kept for the form's lifetime.
    ''' </summary>
    Dim form14 As New Form14
    ''' <summary>
    ''' Each array declared with (12) has 13 elements, indices 0 through 12. That leaves room to
    ''' index months 1 to 12, the same numbering as the month columns of AxMSFlexGrid2.
    ''' </summary>
    Dim Pgn_env_mensili(12) As Double
    Dim Pch_off_mensili(12) As Double
    Dim Pch_on_mensili(12) As Double
    Dim P_C_gn_env_mensili(12) As Single
    Dim R_mensili(12) As Single
    Dim Qgn_out_mensili(12) As Single
    ''' <summary>
    ''' Irradiation records and their numeric values come in two parallel pairs of arrays, one plain
    ''' and one with the FV suffix, each sized like the other monthly arrays.
    ''' </summary>
    Dim dati_irraggiamento(12) As Privetro.Privetro.DatiIrraggiamento
    Dim valori_irraggiamento(12) As Double
    Dim dati_irraggiamentoFV(12) As Privetro.Privetro.DatiIrraggiamento
    Dim valori_irraggiamentoFV(12) As Double
    Dim t_r(12) As Single
    Dim t_e(12) As Single
    Dim t_d(12) As Single
    Dim t_a(12) As Single
    Dim t_on_gen(12) As Single
    Dim Wbr_mensili(12) As Single
    Dim Waf_mensili(12) As Single
    Dim Qgn_ch_mensili(12) As Single
    Dim Qdhout_PdC(12) As Single
    Dim FC(12) As Single
    Dim FC_fittizio(12) As Single
    Dim Qgn_env_mensili(12) As Single

    ''' <summary>
    ''' Runs InitializeComponent before anything else, because every grid, label and text box
    ''' touched below only exists after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        'Aggiungere le istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

        Label507.Text = "Versione 1.08.06.19"
        ' Rsen has to be assigned here, before TextBox455 and the electricity factors further down
        ' are computed from it.
        Rsen = 0.41
        ' A column width of 0 hides the column while its cells stay readable and writable. Column
        ' 0 (ID) is hidden this way, and columns 1 to 11 are the visible part of this component
        ' grid.
        AxMSFlexGrid17.ColWidth(0) = 0
        AxMSFlexGrid17.ColWidth(1) = 1800
        AxMSFlexGrid17.ColWidth(2) = 3000
        AxMSFlexGrid17.ColWidth(3) = 5000
        AxMSFlexGrid17.ColWidth(4) = 1500
        AxMSFlexGrid17.ColWidth(5) = 1500
        AxMSFlexGrid17.ColWidth(6) = 1500
        AxMSFlexGrid17.ColWidth(7) = 1500
        AxMSFlexGrid17.ColWidth(8) = 1500
        AxMSFlexGrid17.ColWidth(9) = 1500
        AxMSFlexGrid17.ColWidth(10) = 1500
        AxMSFlexGrid17.ColWidth(11) = 1500
        ' Columns 12 to 23 hold one monthly solar value per month, and column 24 holds a code. All
        ' of these stay hidden but keep their headers, so code can still address them by position.
        AxMSFlexGrid17.ColWidth(12) = 0
        AxMSFlexGrid17.ColWidth(13) = 0
        AxMSFlexGrid17.ColWidth(14) = 0
        AxMSFlexGrid17.ColWidth(15) = 0
        AxMSFlexGrid17.ColWidth(16) = 0
        AxMSFlexGrid17.ColWidth(17) = 0
        AxMSFlexGrid17.ColWidth(18) = 0
        AxMSFlexGrid17.ColWidth(19) = 0
        AxMSFlexGrid17.ColWidth(20) = 0
        AxMSFlexGrid17.ColWidth(21) = 0
        AxMSFlexGrid17.ColWidth(22) = 0
        AxMSFlexGrid17.ColWidth(23) = 0
        AxMSFlexGrid17.ColWidth(24) = 0

        ' Row 0 is the header row. The column positions set here are the ones other code uses with
        ' TextMatrix to read and write component data.
        AxMSFlexGrid17.TextMatrix(0, 0) = "ID"
        AxMSFlexGrid17.TextMatrix(0, 1) = "Nome"
        AxMSFlexGrid17.TextMatrix(0, 2) = "Componente"
        AxMSFlexGrid17.TextMatrix(0, 3) = "Descrizione"
        AxMSFlexGrid17.TextMatrix(0, 4) = "Superficie (m2)"
        AxMSFlexGrid17.TextMatrix(0, 5) = "Esposizione"
        AxMSFlexGrid17.TextMatrix(0, 6) = "U (W/m2K)"
        AxMSFlexGrid17.TextMatrix(0, 7) = "Ft"
        AxMSFlexGrid17.TextMatrix(0, 8) = "Fpt"
        AxMSFlexGrid17.TextMatrix(0, 9) = "Coeff. assorbimento"
        AxMSFlexGrid17.TextMatrix(0, 10) = "Inclinazione"
        AxMSFlexGrid17.TextMatrix(0, 11) = "Ht (W/K)"
        AxMSFlexGrid17.TextMatrix(0, 12) = "Psolare Op Gen"
        AxMSFlexGrid17.TextMatrix(0, 13) = "Psolare Op Feb"
        AxMSFlexGrid17.TextMatrix(0, 14) = "Psolare Op Mar"
        AxMSFlexGrid17.TextMatrix(0, 15) = "Psolare Op Apr"
        AxMSFlexGrid17.TextMatrix(0, 16) = "Psolare Op Mag"
        AxMSFlexGrid17.TextMatrix(0, 17) = "Psolare Op Giu"
        AxMSFlexGrid17.TextMatrix(0, 18) = "Psolare Op Lug"
        AxMSFlexGrid17.TextMatrix(0, 19) = "Psolare Op Ago"
        AxMSFlexGrid17.TextMatrix(0, 20) = "Psolare Op Set"
        AxMSFlexGrid17.TextMatrix(0, 21) = "Psolare Op Ott"
        AxMSFlexGrid17.TextMatrix(0, 22) = "Psolare Op Nov"
        AxMSFlexGrid17.TextMatrix(0, 23) = "Psolare Op Dic"
        AxMSFlexGrid17.TextMatrix(0, 24) = "Codice"

        ' The window grid uses the same scheme: column 0 (ID) is hidden, and columns 1 to 19 are
        ' visible at width 2000.
        AxMSFlexGrid1.ColWidth(0) = 0
        AxMSFlexGrid1.ColWidth(1) = 2000
        AxMSFlexGrid1.ColWidth(2) = 2000
        AxMSFlexGrid1.ColWidth(3) = 2400
        AxMSFlexGrid1.ColWidth(4) = 2000
        AxMSFlexGrid1.ColWidth(5) = 2000
        AxMSFlexGrid1.ColWidth(6) = 2000
        AxMSFlexGrid1.ColWidth(7) = 2000
        AxMSFlexGrid1.ColWidth(8) = 2000
        AxMSFlexGrid1.ColWidth(9) = 2000
        AxMSFlexGrid1.ColWidth(10) = 2000
        AxMSFlexGrid1.ColWidth(11) = 2000
        AxMSFlexGrid1.ColWidth(12) = 2000
        AxMSFlexGrid1.ColWidth(13) = 2000
        AxMSFlexGrid1.ColWidth(14) = 2000
        AxMSFlexGrid1.ColWidth(15) = 2000
        AxMSFlexGrid1.ColWidth(16) = 2000
        AxMSFlexGrid1.ColWidth(17) = 2000
        AxMSFlexGrid1.ColWidth(18) = 2000
        AxMSFlexGrid1.ColWidth(19) = 2000
        ' Columns 20 to 43 are two blocks of twelve monthly solar values, and column 44 is the box
        ' surface. All are hidden, but their cells are still written and read by index.
        AxMSFlexGrid1.ColWidth(20) = 0
        AxMSFlexGrid1.ColWidth(21) = 0
        AxMSFlexGrid1.ColWidth(22) = 0
        AxMSFlexGrid1.ColWidth(23) = 0
        AxMSFlexGrid1.ColWidth(24) = 0
        AxMSFlexGrid1.ColWidth(25) = 0
        AxMSFlexGrid1.ColWidth(26) = 0
        AxMSFlexGrid1.ColWidth(27) = 0
        AxMSFlexGrid1.ColWidth(28) = 0
        AxMSFlexGrid1.ColWidth(29) = 0
        AxMSFlexGrid1.ColWidth(30) = 0
        AxMSFlexGrid1.ColWidth(31) = 0
        AxMSFlexGrid1.ColWidth(32) = 0
        AxMSFlexGrid1.ColWidth(33) = 0
        AxMSFlexGrid1.ColWidth(34) = 0
        AxMSFlexGrid1.ColWidth(35) = 0
        AxMSFlexGrid1.ColWidth(36) = 0
        AxMSFlexGrid1.ColWidth(37) = 0
        AxMSFlexGrid1.ColWidth(38) = 0
        AxMSFlexGrid1.ColWidth(39) = 0
        AxMSFlexGrid1.ColWidth(40) = 0
        AxMSFlexGrid1.ColWidth(41) = 0
        AxMSFlexGrid1.ColWidth(42) = 0
        AxMSFlexGrid1.ColWidth(43) = 0
        AxMSFlexGrid1.ColWidth(44) = 0

        AxMSFlexGrid1.TextMatrix(0, 0) = "ID"
        AxMSFlexGrid1.TextMatrix(0, 1) = "Nome"
        AxMSFlexGrid1.TextMatrix(0, 2) = "Tipo telaio"
        AxMSFlexGrid1.TextMatrix(0, 3) = "Tipo vetro"
        AxMSFlexGrid1.TextMatrix(0, 4) = "Fattore solare"
        AxMSFlexGrid1.TextMatrix(0, 5) = "Ostruzioni"
        AxMSFlexGrid1.TextMatrix(0, 6) = "Aggetti orizzontali"
        AxMSFlexGrid1.TextMatrix(0, 7) = "Aggetti verticali"
        AxMSFlexGrid1.TextMatrix(0, 8) = "Fattore riduzione"
        AxMSFlexGrid1.TextMatrix(0, 9) = "Esposizione"
        AxMSFlexGrid1.TextMatrix(0, 10) = "Superficie telaio (m2)"
        AxMSFlexGrid1.TextMatrix(0, 11) = "Superficie vetro (m2)"
        AxMSFlexGrid1.TextMatrix(0, 12) = "Perimetro vetro(m)"
        AxMSFlexGrid1.TextMatrix(0, 13) = "U telaio (W/m2K)"
        AxMSFlexGrid1.TextMatrix(0, 14) = "U vetro (W/m2K)"
        AxMSFlexGrid1.TextMatrix(0, 15) = "U lineare (W/mK)"
        AxMSFlexGrid1.TextMatrix(0, 16) = "U cassonetti (W/m2K)"
        AxMSFlexGrid1.TextMatrix(0, 17) = "U serramento (W/m2K)"
        AxMSFlexGrid1.TextMatrix(0, 18) = "Ht cassonetti (W/K)"
        AxMSFlexGrid1.TextMatrix(0, 19) = "Ht serramento (W/K)"
        AxMSFlexGrid1.TextMatrix(0, 20) = "Psolare Tr Gen"
        AxMSFlexGrid1.TextMatrix(0, 21) = "Psolare Tr Feb"
        AxMSFlexGrid1.TextMatrix(0, 22) = "Psolare Tr Mar"
        AxMSFlexGrid1.TextMatrix(0, 23) = "Psolare Tr Apr"
        AxMSFlexGrid1.TextMatrix(0, 24) = "Psolare Tr Mag"
        AxMSFlexGrid1.TextMatrix(0, 25) = "Psolare Tr Giu"
        AxMSFlexGrid1.TextMatrix(0, 26) = "Psolare Tr Lug"
        AxMSFlexGrid1.TextMatrix(0, 27) = "Psolare Tr Ago"
        AxMSFlexGrid1.TextMatrix(0, 28) = "Psolare Tr Set"
        AxMSFlexGrid1.TextMatrix(0, 29) = "Psolare Tr Ott"
        AxMSFlexGrid1.TextMatrix(0, 30) = "Psolare Tr Nov"
        AxMSFlexGrid1.TextMatrix(0, 31) = "Psolare Tr Dic"
        AxMSFlexGrid1.TextMatrix(0, 32) = "Psolare Est Tr Gen"
        AxMSFlexGrid1.TextMatrix(0, 33) = "Psolare Est Tr Feb"
        AxMSFlexGrid1.TextMatrix(0, 34) = "Psolare Est Tr Mar"
        AxMSFlexGrid1.TextMatrix(0, 35) = "Psolare Est Tr Apr"
        AxMSFlexGrid1.TextMatrix(0, 36) = "Psolare Est Tr Mag"
        AxMSFlexGrid1.TextMatrix(0, 37) = "Psolare Est Tr Giu"
        AxMSFlexGrid1.TextMatrix(0, 38) = "Psolare Est Tr Lug"
        AxMSFlexGrid1.TextMatrix(0, 39) = "Psolare Est Tr Ago"
        AxMSFlexGrid1.TextMatrix(0, 40) = "Psolare Est Tr Set"
        AxMSFlexGrid1.TextMatrix(0, 41) = "Psolare Est Tr Ott"
        AxMSFlexGrid1.TextMatrix(0, 42) = "Psolare Est Tr Nov"
        AxMSFlexGrid1.TextMatrix(0, 43) = "Psolare Est Tr Dic"
        AxMSFlexGrid1.TextMatrix(0, 44) = "Superficie cassonetto (m2)"

        ' Months go in columns 1 to 12, so a month number can serve directly as the column index
        ' of this results grid.
        AxMSFlexGrid2.TextMatrix(0, 1) = "Gennaio"
        AxMSFlexGrid2.TextMatrix(0, 2) = "Febbraio"
        AxMSFlexGrid2.TextMatrix(0, 3) = "Marzo"
        AxMSFlexGrid2.TextMatrix(0, 4) = "Aprile"
        AxMSFlexGrid2.TextMatrix(0, 5) = "Maggio"
        AxMSFlexGrid2.TextMatrix(0, 6) = "Giugno"
        AxMSFlexGrid2.TextMatrix(0, 7) = "Luglio"
        AxMSFlexGrid2.TextMatrix(0, 8) = "Agosto"
        AxMSFlexGrid2.TextMatrix(0, 9) = "Settembre"
        AxMSFlexGrid2.TextMatrix(0, 10) = "Ottobre"
        AxMSFlexGrid2.TextMatrix(0, 11) = "Novembre"
        AxMSFlexGrid2.TextMatrix(0, 12) = "Dicembre"
        AxMSFlexGrid2.TextMatrix(1, 0) = "P ch-on"
        AxMSFlexGrid2.TextMatrix(2, 0) = "P ch-off"
        AxMSFlexGrid2.TextMatrix(3, 0) = "P gn-env"
        AxMSFlexGrid2.TextMatrix(4, 0) = "FC"
        AxMSFlexGrid2.TextMatrix(5, 0) = "T on"
        AxMSFlexGrid2.TextMatrix(6, 0) = "R"

        ' Column 13 shows the unit of each row: percent for the three P rows and R, "-" for FC,
        ' and hours for T on.
        AxMSFlexGrid2.TextMatrix(1, 13) = "%"
        AxMSFlexGrid2.TextMatrix(2, 13) = "%"
        AxMSFlexGrid2.TextMatrix(3, 13) = "%"
        AxMSFlexGrid2.TextMatrix(4, 13) = "-"
        AxMSFlexGrid2.TextMatrix(5, 13) = "h"
        AxMSFlexGrid2.TextMatrix(6, 13) = "%"
        ' Assigning the Double 1.1 to Text converts it with the current culture. The resulting
        ' text ends up as "1,1" or "1.1" depending on the system's decimal separator, and the
        ' check below relies on that.
        TextBox457.Text = 1.1

        Dim StringaImp As String
        Dim posiz As Integer
        StringaImp = Dns.GetHostName()

        flag_PRIVETRO = True


        ' The labels and visibility changes in this block apply only when flag_PRIVETRO is False at
        ' this point.
        If flag_PRIVETRO = False Then
            Label537.Text = "Anna Bianchi"
            Label538.Text = "Il presente software è finalizzato esclusivamente al calcolo del"
            Label752.Text = "Fabbisogno di Energia Primaria."
            Label753.Text = "Vietata la vendita."

            Label539.Visible = False
            LinkLabel1.Visible = False
            LinkLabel2.Visible = False
            Label6.Visible = True
            Label822.Visible = True
            Label824.Visible = True
            Label825.Visible = True
            ComboBox2.Visible = True

            Me.Text = "PRIVETRO IT"
        End If

        Dim StringaMia As String

        StringaMia = TextBox457.Text
        ' InStr is 1-based and returns 0 when the comma is absent. "1,1" gives 2, which sets
        ' Impostazioni_internazionali to True. "1.1" gives 0, which sets it to False.
        posiz = InStr(1, StringaMia, ",", CompareMethod.Binary)

        If posiz = 2 Then
            Impostazioni_internazionali = True
        Else
            Impostazioni_internazionali = False
        End If

        ' Report and certificate flags, plus the other state flags, start False so that each new
        ' form begins with nothing marked as produced or opened.
        flag_Report = False
        flag_Certificato = False

        MemCassonetti = False
        apri = False
        Personalizza_impianto = False


        ' TextBox137 shows the same 0.95 stored in rendimento_erogazione_ACS. The distribution
        ' efficiency is kept only in its variable, at 0.94.
        TextBox137.Text = 0.95
        rendimento_erogazione_ACS = 0.95
        rendimento_distribuzione_ACS = 0.94

        TextBox471.Text = 0.068
        TextBox472.Text = 0.094
        TextBox473.Text = 0.077
        TextBox474.Text = 0.135
        TextBox475.Text = 0.028
        TextBox476.Text = 0.045
        TextBox477.Text = 0.175
        TextBox478.Text = 0.081

        ' Electricity factor = 1 / (TextBox455/100 × TextBox456/100), rounded to two decimals.
        ' With Rsen 0.41 the boxes hold 41 and 100, so the product is 0.41. 1/0.41 ≈ 2.439, times
        ' 100 is about 243.9, CInt rounds that to 244, and dividing by 100 gives 2.44.
        TextBox455.Text = Rsen * 100
        TextBox456.Text = 100
        fEP_elettrico = CInt(1 / (CDbl(TextBox455.Text) / 100 * CDbl(TextBox456.Text) / 100) * 100) / 100
        ' fEPnR_elettrico uses the identical expression, so both electricity factors start out
        ' equal.
        fEPnR_elettrico = CInt(1 / (CDbl(TextBox455.Text) / 100 * CDbl(TextBox456.Text) / 100) * 100) / 100

        ' Grid 15 is a table of conversion factors: row 0 names the columns fEP, fEPnR and fE, and
        ' column 0 of each later row names an energy carrier.
        AxMSFlexGrid15.TextMatrix(0, 1) = "fEP"
        AxMSFlexGrid15.TextMatrix(0, 2) = "fEPnR"
        AxMSFlexGrid15.TextMatrix(0, 3) = "fE"

        AxMSFlexGrid15.TextMatrix(1, 0) = "Metano"
        ' Rows 1 to 4 and row 8 use 1 for both fEP and fEPnR. Rows 5 and 6 use 0.1 for fEPnR and 0
        ' for fE. Row 7 uses 0 for fEPnR.
        AxMSFlexGrid15.TextMatrix(1, 1) = 1
        AxMSFlexGrid15.TextMatrix(1, 2) = 1
        AxMSFlexGrid15.TextMatrix(1, 3) = 0.1998


        AxMSFlexGrid15.TextMatrix(2, 0) = "Gasolio"
        AxMSFlexGrid15.TextMatrix(2, 1) = 1
        AxMSFlexGrid15.TextMatrix(2, 2) = 1
        AxMSFlexGrid15.TextMatrix(2, 3) = 0.2642

        AxMSFlexGrid15.TextMatrix(3, 0) = "Carbone"
        AxMSFlexGrid15.TextMatrix(3, 1) = 1
        AxMSFlexGrid15.TextMatrix(3, 2) = 1
        AxMSFlexGrid15.TextMatrix(3, 3) = 0.3473

        AxMSFlexGrid15.TextMatrix(4, 0) = "GPL"
        AxMSFlexGrid15.TextMatrix(4, 1) = 1
        AxMSFlexGrid15.TextMatrix(4, 2) = 1
        AxMSFlexGrid15.TextMatrix(4, 3) = 0.2254

        AxMSFlexGrid15.TextMatrix(5, 0) = "Legna"
        AxMSFlexGrid15.TextMatrix(5, 1) = 1
        AxMSFlexGrid15.TextMatrix(5, 2) = 0.1
        AxMSFlexGrid15.TextMatrix(5, 3) = 0

        AxMSFlexGrid15.TextMatrix(6, 0) = "Biomasse"
        AxMSFlexGrid15.TextMatrix(6, 1) = 1
        AxMSFlexGrid15.TextMatrix(6, 2) = 0.1
        AxMSFlexGrid15.TextMatrix(6, 3) = 0

        AxMSFlexGrid15.TextMatrix(7, 0) = "RSU"
        AxMSFlexGrid15.TextMatrix(7, 1) = 1
        AxMSFlexGrid15.TextMatrix(7, 2) = 0
        AxMSFlexGrid15.TextMatrix(7, 3) = 0.1703

        AxMSFlexGrid15.TextMatrix(8, 0) = "Altro"
        AxMSFlexGrid15.TextMatrix(8, 1) = 1
        AxMSFlexGrid15.TextMatrix(8, 2) = 1
        AxMSFlexGrid15.TextMatrix(8, 3) = 0.2

        AxMSFlexGrid15.TextMatrix(9, 0) = "Rete el"
        ' The electricity row is the only one taking values computed above rather than constants.
        ' If Rsen or the two percentage boxes change, this row only follows if something rewrites
        ' it.
        AxMSFlexGrid15.TextMatrix(9, 1) = fEP_elettrico
        AxMSFlexGrid15.TextMatrix(9, 2) = fEPnR_elettrico
        AxMSFlexGrid15.TextMatrix(9, 3) = 0.3937


        AxMSFlexGrid15.TextMatrix(10, 0) = "ST"
        ' Rows 10 and 11 both have fEP 1 and zero for fEPnR and fE.
        AxMSFlexGrid15.TextMatrix(10, 1) = 1
        AxMSFlexGrid15.TextMatrix(10, 2) = 0
        AxMSFlexGrid15.TextMatrix(10, 3) = 0

        AxMSFlexGrid15.TextMatrix(11, 0) = "PV"
        AxMSFlexGrid15.TextMatrix(11, 1) = 1
        AxMSFlexGrid15.TextMatrix(11, 2) = 0
        AxMSFlexGrid15.TextMatrix(11, 3) = 0

        ' These copies must come after rows 10 and 11 are filled. Reading TextMatrix earlier would
        ' put whatever those cells held before into the text boxes.
        TextBox447.Text = AxMSFlexGrid15.TextMatrix(10, 1)
        TextBox448.Text = AxMSFlexGrid15.TextMatrix(10, 2)
        TextBox439.Text = AxMSFlexGrid15.TextMatrix(10, 3)
        TextBox450.Text = AxMSFlexGrid15.TextMatrix(11, 1)
        TextBox451.Text = AxMSFlexGrid15.TextMatrix(11, 2)
        TextBox449.Text = AxMSFlexGrid15.TextMatrix(11, 3)

        ' Every flag in these groups starts False, so no unheated zone or renovation option is
        ' assumed active when the form opens.
        flag_Anonrisc2 = False
        flag_Anonrisc_cantina2 = False
        flag_Anonrisc_Sottotetto2 = False
        flag_Anonrisc_Vanoscala2 = False

        flag_ristrutturazioni2 = False
        flag_ristrutturazione_pareti2 = False
        flag_ristrutturazione_copertura2 = False
        flag_ristrutturazione_pareti_interne2 = False
        flag_ristrutturazione_cantina2 = False
        flag_ristrutturazione_sottotetto2 = False
        flag_ristrutturazione_terra2 = False
        flag_ristrutturazione_serramenti2 = False

        uno = 1
        flag11 = False
        flag15 = False
        flag101 = False
        flag105 = False
        flag106 = False
        ' The two incoming water temperatures start at 30 and 40.
        Temperatura_acqua_entrante = 30
        Temperatura_acqua_entrante2 = 40
        ComboBox27.Text = "Riscaldamento"
        ComboBox28.Text = "Esterno"

        ' Each listed panel starts at a uniform 16-pixel height, whatever size the designer gave
        ' it.
        Panel65.Height = 16
        Panel66.Height = 16

        Panel68.Height = 16
        Panel69.Height = 16
        Panel70.Height = 16
        Panel71.Height = 16
        Panel84.Height = 16
        Panel85.Height = 16

        Panel124.Height = 16
        Panel123.Height = 16
        Panel122.Height = 16
        Panel121.Height = 16
        Panel120.Height = 16
        Panel119.Height = 16
        Panel118.Height = 16
        Panel117.Height = 16
        Panel116.Height = 16
        Panel115.Height = 16
        Panel114.Height = 16
        Panel113.Height = 16
        Panel112.Height = 16
        Panel111.Height = 16
        Panel110.Height = 16
        Panel109.Height = 16
        Panel108.Height = 16
        Panel107.Height = 16
        Panel106.Height = 16
        Panel105.Height = 16
        Panel104.Height = 16
        Panel103.Height = 16
        Panel102.Height = 16
        Panel101.Height = 16
        Panel100.Height = 16
        Panel99.Height = 16
        Panel98.Height = 16
        Panel97.Height = 16
        Panel96.Height = 16
        Panel95.Height = 16
        Panel94.Height = 16
        Panel93.Height = 16
        Panel92.Height = 16
        Panel91.Height = 16
        Panel90.Height = 16

        Panel82.Height = 16
        Panel86.Height = 16
        Panel87.Height = 16
        Panel88.Height = 16
        Panel89.Height = 16

        ' Button40 and Button22 start disabled. Other code has to enable them before they can be
        ' used.
        Button40.Enabled = False
        Button22.Enabled = False

        Anno = 2007


    End Sub

    ''' <summary>
    ''' Holds designer-created components. Dispose releases them only if the container was actually
    ''' created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'Form esegue l'override del metodo Dispose della classe di base per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True. When it is False, only the base
        ' class cleanup runs. MyBase.Dispose is called in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the class attach to these controls with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label


End Class
