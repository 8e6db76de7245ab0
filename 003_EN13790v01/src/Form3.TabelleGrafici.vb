Imports MySql.Data.MySqlClient
Imports DbAccess.SysUtility
Imports System.Net.Mime.MediaTypeNames
Imports System.Drawing.Printing

Partial Public Class Form3

    '------------------------------------------------------------------------------------------------------------------------
    Private Sub Form3_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every Activated event, so the tables and charts are rebuilt each time the form
        ' regains focus. Any error in the block jumps to the single Catch. Cells written before
        ' the error stay filled; the rest of the tables and charts are left as they were.
        Try


            ' Both charts divide by Superficie_Totale. Double division by 0 would give infinite or
            ' NaN bars, so 0 becomes 1 and the charts then show plain kWh. The change persists in
            ' the variable after this method and is also what rows 8 of the two total tables
            ' display.
            If Superficie_Totale = 0 Then
                ' Only an exact zero is replaced. A negative Superficie_Totale passes through
                ' unchanged and would flip the sign of every chart bar. The replacement runs
                ' before any grid or chart work, so both charts and both row 8 cells see the same
                ' value.
                Superficie_Totale = 1
            End If

            '------------------------------------------------------------------------------------------------
            'riempimento delle tabelle qui per furbizia
            AxMSFlexGrid1.TextMatrix(0, 1) = "Gennaio"
            ' Row 0 holds the month headers in columns 1 to 12. Column 0 holds the row labels and
            ' column 13 the units, so the grid needs at least 14 columns.
            AxMSFlexGrid1.TextMatrix(0, 2) = "Febbraio"
            ' Columns 2 to 12 follow month order, so the column number equals the month number.
            ' The value rows below rely on that, for example Qt3 goes in column 3 (Marzo).
            AxMSFlexGrid1.TextMatrix(0, 3) = "Marzo"
            AxMSFlexGrid1.TextMatrix(0, 4) = "Aprile"
            AxMSFlexGrid1.TextMatrix(0, 5) = "Maggio"
            AxMSFlexGrid1.TextMatrix(0, 6) = "Giugno"
            AxMSFlexGrid1.TextMatrix(0, 7) = "Luglio"
            AxMSFlexGrid1.TextMatrix(0, 8) = "Agosto"
            AxMSFlexGrid1.TextMatrix(0, 9) = "Settembre"
            AxMSFlexGrid1.TextMatrix(0, 10) = "Ottobre"
            AxMSFlexGrid1.TextMatrix(0, 11) = "Novembre"
            ' December in column 12 ends the header row. Column 13, the unit column, gets no
            ' header text here.
            AxMSFlexGrid1.TextMatrix(0, 12) = "Dicembre"

            ' MSFlexGrid widths are in twips. The label column is wider than the twelve month
            ' columns and the unit column.
            AxMSFlexGrid1.ColWidth(0) = 2200
            ' At 1440 twips per inch, 900 twips is 0.625 inch per month column, and the 2200-twip
            ' label column is about 1.53 inch.
            AxMSFlexGrid1.ColWidth(1) = 900
            AxMSFlexGrid1.ColWidth(2) = 900
            AxMSFlexGrid1.ColWidth(3) = 900
            AxMSFlexGrid1.ColWidth(4) = 900
            AxMSFlexGrid1.ColWidth(5) = 900
            AxMSFlexGrid1.ColWidth(6) = 900
            AxMSFlexGrid1.ColWidth(7) = 900
            AxMSFlexGrid1.ColWidth(8) = 900
            AxMSFlexGrid1.ColWidth(9) = 900
            AxMSFlexGrid1.ColWidth(10) = 900
            AxMSFlexGrid1.ColWidth(11) = 900
            AxMSFlexGrid1.ColWidth(12) = 900
            ' Setting the width of column 13 fails if the grid has fewer than 14 columns. Control
            ' then goes to the Catch before any heating value is written.
            AxMSFlexGrid1.ColWidth(13) = 900

            ' Heating row order. Row 7 must stay the net need, because chart 1 reads its values
            ' back from row 7.
            AxMSFlexGrid1.TextMatrix(1, 0) = "Dispersioni per Trasmissione"
            ' Units in the monthly tables are the fixed string kWh. The total tables take their
            ' energy units from Dim_Fabbisogno_Superficie_Volume instead.
            AxMSFlexGrid1.TextMatrix(1, 13) = "kWh"
            AxMSFlexGrid1.TextMatrix(2, 0) = "Dispersioni per Ventilazione"
            ' This method does no arithmetic between rows. Each value cell shows a variable as it
            ' stands at activation, including the net need in row 7.
            AxMSFlexGrid1.TextMatrix(2, 13) = "kWh"
            AxMSFlexGrid1.TextMatrix(3, 0) = "Apporti serra"
            AxMSFlexGrid1.TextMatrix(3, 13) = "kWh"
            AxMSFlexGrid1.TextMatrix(4, 0) = "Coeff. di utilizzazione"
            ' A dash marks the utilisation factor as having no unit.
            AxMSFlexGrid1.TextMatrix(4, 13) = "-"
            AxMSFlexGrid1.TextMatrix(5, 0) = "Apporti interni"
            AxMSFlexGrid1.TextMatrix(5, 13) = "kWh"
            AxMSFlexGrid1.TextMatrix(6, 0) = "Apporti solari"
            AxMSFlexGrid1.TextMatrix(6, 13) = "kWh"
            AxMSFlexGrid1.TextMatrix(7, 0) = "Fabbisogno netto"
            ' Labels and units are written before any values. A failure while writing values
            ' therefore still leaves a labelled but partly empty table.
            AxMSFlexGrid1.TextMatrix(7, 13) = "kWh"

            '------------------------------------------------------------------------------------------------

            AxMSFlexGrid2.ColWidth(0) = 2200
            ' The total table needs 3 columns (label, total, unit) and at least 9 rows, because
            ' row 8 is written below.
            AxMSFlexGrid2.ColWidth(1) = 900
            AxMSFlexGrid2.ColWidth(2) = 900

            ' Only column 1 gets a header. The unit column header keeps whatever text the grid
            ' already holds.
            AxMSFlexGrid2.TextMatrix(0, 1) = "Totale"
            ' Rows 1 to 3 and 5 to 7 match the monthly heating rows one for one. Row 4 differs: it
            ' holds the time constant where the monthly table has the utilisation factor.
            AxMSFlexGrid2.TextMatrix(1, 0) = "Dispersioni per Trasmissione"
            ' Energy rows take the unit text from Dim_Fabbisogno_Superficie_Volume. The time
            ' constant row uses hours instead.
            AxMSFlexGrid2.TextMatrix(1, 2) = Dim_Fabbisogno_Superficie_Volume
            AxMSFlexGrid2.TextMatrix(2, 0) = "Dispersioni per Ventilazione"
            AxMSFlexGrid2.TextMatrix(2, 2) = Dim_Fabbisogno_Superficie_Volume
            AxMSFlexGrid2.TextMatrix(3, 0) = "Apporti serra"
            AxMSFlexGrid2.TextMatrix(3, 2) = Dim_Fabbisogno_Superficie_Volume
            ' The time constant is the only value row here whose unit is a fixed string. Every
            ' other value row shares the unit text variable.
            AxMSFlexGrid2.TextMatrix(4, 0) = "Costante di tempo"
            AxMSFlexGrid2.TextMatrix(4, 2) = "h"
            AxMSFlexGrid2.TextMatrix(5, 0) = "Apporti interni"
            AxMSFlexGrid2.TextMatrix(5, 2) = Dim_Fabbisogno_Superficie_Volume
            AxMSFlexGrid2.TextMatrix(6, 0) = "Apporti solari"
            AxMSFlexGrid2.TextMatrix(6, 2) = Dim_Fabbisogno_Superficie_Volume
            AxMSFlexGrid2.TextMatrix(7, 0) = "Fabbisogno netto"
            AxMSFlexGrid2.TextMatrix(7, 2) = Dim_Fabbisogno_Superficie_Volume
            ' The last row shows Superficie_Volume as its label and Superficie_Totale as its
            ' value, already replaced by 1 if it was 0.
            AxMSFlexGrid2.TextMatrix(8, 0) = Superficie_Volume
            ' Dim_Superficie_Volume is the unit text for the value in this last row, whatever
            ' label Superficie_Volume gives it.
            AxMSFlexGrid2.TextMatrix(8, 2) = Dim_Superficie_Volume


            ' Int(x * 10) / 10 keeps one decimal by rounding down, not to nearest: 123.456 gives
            ' 123.4, and -2.35 gives -2.4 because Int goes toward minus infinity. The number
            ' becomes cell text in the current culture, so an Italian locale shows a decimal
            ' comma.
            AxMSFlexGrid1.TextMatrix(1, 1) = Int(Qt1 * 10) / 10
            ' Rounding down also hits small values: 0.29 becomes Int(2.9) = 2, so the cell shows
            ' 0.2.
            AxMSFlexGrid1.TextMatrix(1, 2) = Int(Qt2 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 3) = Int(Qt3 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 4) = Int(Qt4 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 5) = Int(Qt5 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 6) = Int(Qt6 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 7) = Int(Qt7 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 8) = Int(Qt8 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 9) = Int(Qt9 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 10) = Int(Qt10 * 10) / 10
            AxMSFlexGrid1.TextMatrix(1, 11) = Int(Qt11 * 10) / 10
            ' Grid cells hold text, so the numeric result becomes a string by implicit conversion.
            ' This only compiles because Option Strict is off.
            AxMSFlexGrid1.TextMatrix(1, 12) = Int(Qt12 * 10) / 10

            ' Ventilation losses Qv1 to Qv12 use the same month-to-column mapping and rounding.
            AxMSFlexGrid1.TextMatrix(2, 1) = Int(Qv1 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 2) = Int(Qv2 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 3) = Int(Qv3 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 4) = Int(Qv4 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 5) = Int(Qv5 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 6) = Int(Qv6 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 7) = Int(Qv7 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 8) = Int(Qv8 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 9) = Int(Qv9 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 10) = Int(Qv10 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 11) = Int(Qv11 * 10) / 10
            AxMSFlexGrid1.TextMatrix(2, 12) = Int(Qv12 * 10) / 10

            ' The Qs..ES series fills the Apporti serra row. It is a separate set of variables
            ' from Qs1 to Qs12, which fill the solar gains row further down.
            AxMSFlexGrid1.TextMatrix(3, 1) = Int(Qs1ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 2) = Int(Qs2ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 3) = Int(Qs3ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 4) = Int(Qs4ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 5) = Int(Qs5ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 6) = Int(Qs6ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 7) = Int(Qs7ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 8) = Int(Qs8ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 9) = Int(Qs9ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 10) = Int(Qs10ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 11) = Int(Qs11ES * 10) / 10
            AxMSFlexGrid1.TextMatrix(3, 12) = Int(Qs12ES * 10) / 10

            ' The utilisation factor keeps two decimals the same way: 0.987 shows as 0.98.
            AxMSFlexGrid1.TextMatrix(4, 1) = Int(eta_inv1 * 100) / 100
            ' At one decimal, 0.456 would show as 0.4. Two decimals keep it at 0.45.
            AxMSFlexGrid1.TextMatrix(4, 2) = Int(eta_inv2 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 3) = Int(eta_inv3 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 4) = Int(eta_inv4 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 5) = Int(eta_inv5 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 6) = Int(eta_inv6 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 7) = Int(eta_inv7 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 8) = Int(eta_inv8 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 9) = Int(eta_inv9 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 10) = Int(eta_inv10 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 11) = Int(eta_inv11 * 100) / 100
            AxMSFlexGrid1.TextMatrix(4, 12) = Int(eta_inv12 * 100) / 100

            ' Internal gains Qi1 to Qi12, rounded down to one decimal.
            AxMSFlexGrid1.TextMatrix(5, 1) = Int(Qi1 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 2) = Int(Qi2 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 3) = Int(Qi3 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 4) = Int(Qi4 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 5) = Int(Qi5 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 6) = Int(Qi6 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 7) = Int(Qi7 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 8) = Int(Qi8 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 9) = Int(Qi9 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 10) = Int(Qi10 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 11) = Int(Qi11 * 10) / 10
            AxMSFlexGrid1.TextMatrix(5, 12) = Int(Qi12 * 10) / 10

            ' Solar gains Qs1 to Qs12, rounded down to one decimal.
            AxMSFlexGrid1.TextMatrix(6, 1) = Int(Qs1 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 2) = Int(Qs2 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 3) = Int(Qs3 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 4) = Int(Qs4 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 5) = Int(Qs5 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 6) = Int(Qs6 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 7) = Int(Qs7 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 8) = Int(Qs8 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 9) = Int(Qs9 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 10) = Int(Qs10 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 11) = Int(Qs11 * 10) / 10
            AxMSFlexGrid1.TextMatrix(6, 12) = Int(Qs12 * 10) / 10

            ' These cells are the source of chart 1. The chart parses the text written here, so
            ' changing the rounding in this row changes the bars too.
            AxMSFlexGrid1.TextMatrix(7, 1) = Int(Qtotale1 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 2) = Int(Qtotale2 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 3) = Int(Qtotale3 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 4) = Int(Qtotale4 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 5) = Int(Qtotale5 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 6) = Int(Qtotale6 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 7) = Int(Qtotale7 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 8) = Int(Qtotale8 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 9) = Int(Qtotale9 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 10) = Int(Qtotale10 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 11) = Int(Qtotale11 * 10) / 10
            AxMSFlexGrid1.TextMatrix(7, 12) = Int(Qtotale12 * 10) / 10

            ' Yearly totals use the same one-decimal rounding down as the monthly cells.
            AxMSFlexGrid2.TextMatrix(1, 1) = Int(Qt * 10) / 10
            ' The yearly totals are separate variables, not sums of the monthly cells, so they can
            ' disagree with the rounded months. For example, twelve months of 0.05 each show 0.0,
            ' but a total of 0.6 shows 0.6.
            AxMSFlexGrid2.TextMatrix(2, 1) = Int(Qv * 10) / 10
            AxMSFlexGrid2.TextMatrix(3, 1) = Int(QsES * 10) / 10
            ' tauH goes in the hours row, not an energy unit row.
            AxMSFlexGrid2.TextMatrix(4, 1) = Int(tauH * 10) / 10
            ' Qi, Qs and Qtotale use the same one-decimal rounding down.
            AxMSFlexGrid2.TextMatrix(5, 1) = Int(Qi * 10) / 10
            AxMSFlexGrid2.TextMatrix(6, 1) = Int(Qs * 10) / 10
            AxMSFlexGrid2.TextMatrix(7, 1) = Int(Qtotale * 10) / 10
            ' Superficie_Totale is written without the Int rounding used elsewhere, so 123.456
            ' appears with all its digits. A value that was 0 on entry now shows 1.
            AxMSFlexGrid2.TextMatrix(8, 1) = Superficie_Totale

            '---------------------------------------------------------------------------------------------------------------------------------------
            'chart 1 --------------------------------------------------------------------------------------------------------------------
            Dim myChartData As Object(,) = New Object(12, 1) {}

            ' New Object(12, 1) gives 13 rows by 2 columns, since VB array bounds are upper
            ' indexes. Row 0 holds the header strings: Mese over the month column and the series
            ' name Riscaldamento. MSChart treats string cells in the first row and column as
            ' labels, not values.
            myChartData(0, 0) = "Mese"
            myChartData(0, 1) = "Riscaldamento"
            ' Month labels here are literals, not read from the grid header. The chart and the
            ' table can therefore show different names if only one of them is edited.
            myChartData(1, 0) = "Gennaio"
            ' The value is read back from the grid text, not from Qtotale1, so the chart uses the
            ' already rounded one-decimal figure. CDbl parses in the same culture the cell was
            ' written in. Example: a cell of 1234.5 kWh with Superficie_Totale 100 gives a bar of
            ' 12.345. Non-numeric text makes CDbl fail and ends up in the Catch.
            myChartData(1, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 1)) / Superficie_Totale
            ' Bars are not rounded after the division. A cell of 1000.1 with Superficie_Totale 3
            ' gives 333.3666..., while the grid shows one decimal.
            myChartData(2, 0) = "Febbraio"
            myChartData(2, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 2)) / Superficie_Totale
            myChartData(3, 0) = "Marzo"
            myChartData(3, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 3)) / Superficie_Totale
            myChartData(4, 0) = "Aprile"
            myChartData(4, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 4)) / Superficie_Totale
            myChartData(5, 0) = "Maggio"
            myChartData(5, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 5)) / Superficie_Totale
            myChartData(6, 0) = "Giugno"
            myChartData(6, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 6)) / Superficie_Totale
            myChartData(7, 0) = "Luglio"
            ' If Superficie_Totale was 0 on entry, the divisor is now 1 and the bar equals the
            ' grid text, so 56.7 stays 56.7.
            myChartData(7, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 7)) / Superficie_Totale
            myChartData(8, 0) = "Agosto"
            myChartData(8, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 8)) / Superficie_Totale
            myChartData(9, 0) = "Settembre"
            myChartData(9, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 9)) / Superficie_Totale
            myChartData(10, 0) = "Ottobre"
            myChartData(10, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 10)) / Superficie_Totale
            myChartData(11, 0) = "Novembre"
            myChartData(11, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 11)) / Superficie_Totale
            myChartData(12, 0) = "Dicembre"
            ' A failure parsing any heating cell also stops before the cooling block. The cooling
            ' table and chart 2 then keep their previous contents while the heating tables already
            ' show new numbers.
            myChartData(12, 1) = CDbl(AxMSFlexGrid1.TextMatrix(7, 12)) / Superficie_Totale
            ' Assigning ChartData replaces the whole series, so rebuilding on each activation does
            ' not stack old data.
            AxMSChart1.ChartData = myChartData



            'tabella raffrescamento--------------------------------------------------------------------------------------

            AxMSFlexGrid4.TextMatrix(0, 1) = "Gennaio"
            ' The cooling table gets the same month headers, written separately. AxMSFlexGrid4
            ' also needs at least 14 columns and 8 rows.
            AxMSFlexGrid4.TextMatrix(0, 2) = "Febbraio"
            AxMSFlexGrid4.TextMatrix(0, 3) = "Marzo"
            AxMSFlexGrid4.TextMatrix(0, 4) = "Aprile"
            AxMSFlexGrid4.TextMatrix(0, 5) = "Maggio"
            AxMSFlexGrid4.TextMatrix(0, 6) = "Giugno"
            AxMSFlexGrid4.TextMatrix(0, 7) = "Luglio"
            AxMSFlexGrid4.TextMatrix(0, 8) = "Agosto"
            AxMSFlexGrid4.TextMatrix(0, 9) = "Settembre"
            AxMSFlexGrid4.TextMatrix(0, 10) = "Ottobre"
            AxMSFlexGrid4.TextMatrix(0, 11) = "Novembre"
            AxMSFlexGrid4.TextMatrix(0, 12) = "Dicembre"

            ' These are the same widths as the heating table, so the two monthly tables have
            ' matching column sizes.
            AxMSFlexGrid4.ColWidth(0) = 2200
            AxMSFlexGrid4.ColWidth(1) = 900
            AxMSFlexGrid4.ColWidth(2) = 900
            AxMSFlexGrid4.ColWidth(3) = 900
            AxMSFlexGrid4.ColWidth(4) = 900
            AxMSFlexGrid4.ColWidth(5) = 900
            AxMSFlexGrid4.ColWidth(6) = 900
            AxMSFlexGrid4.ColWidth(7) = 900
            AxMSFlexGrid4.ColWidth(8) = 900
            AxMSFlexGrid4.ColWidth(9) = 900
            AxMSFlexGrid4.ColWidth(10) = 900
            AxMSFlexGrid4.ColWidth(11) = 900
            AxMSFlexGrid4.ColWidth(12) = 900
            AxMSFlexGrid4.ColWidth(13) = 900

            ' Cooling rows put the gains first and the losses after, the reverse of the heating
            ' table. Row 7 is still the net need, which chart 2 reads.
            AxMSFlexGrid4.TextMatrix(1, 0) = "Apporti interni"
            AxMSFlexGrid4.TextMatrix(1, 13) = "kWh"
            AxMSFlexGrid4.TextMatrix(2, 0) = "Apporti solari"
            AxMSFlexGrid4.TextMatrix(2, 13) = "kWh"
            AxMSFlexGrid4.TextMatrix(3, 0) = "Coeff. di utilizzazione"
            ' A dash marks this utilisation factor as having no unit.
            AxMSFlexGrid4.TextMatrix(3, 13) = "-"
            AxMSFlexGrid4.TextMatrix(4, 0) = "Dispersioni per Trasmissione"
            ' Every row except the factor uses fixed kWh, as in the heating table.
            AxMSFlexGrid4.TextMatrix(4, 13) = "kWh"
            AxMSFlexGrid4.TextMatrix(5, 0) = "Dispersioni per Ventilazione"
            AxMSFlexGrid4.TextMatrix(5, 13) = "kWh"
            ' Row 6 holds the solar gains through opaque elements, a row that the heating table
            ' does not have.
            AxMSFlexGrid4.TextMatrix(6, 0) = "Apporti solari opaco"
            AxMSFlexGrid4.TextMatrix(6, 13) = "kWh"
            AxMSFlexGrid4.TextMatrix(7, 0) = "Fabbisogno netto"
            AxMSFlexGrid4.TextMatrix(7, 13) = "kWh"


            ' Same one-decimal rounding down as the heating rows.
            AxMSFlexGrid4.TextMatrix(1, 1) = Int(Qi1E * 10) / 10
            ' Qi1E to Qi12E are the cooling-side internal gains, kept apart from the Qi1 to Qi12
            ' shown in the heating table.
            AxMSFlexGrid4.TextMatrix(1, 2) = Int(Qi2E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 3) = Int(Qi3E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 4) = Int(Qi4E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 5) = Int(Qi5E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 6) = Int(Qi6E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 7) = Int(Qi7E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 8) = Int(Qi8E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 9) = Int(Qi9E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 10) = Int(Qi10E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 11) = Int(Qi11E * 10) / 10
            AxMSFlexGrid4.TextMatrix(1, 12) = Int(Qi12E * 10) / 10



            ' Qs1E to Qs12E fill the solar gains row here. The ES series used in the heating table
            ' does not appear in the cooling table.
            AxMSFlexGrid4.TextMatrix(2, 1) = Int(Qs1E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 2) = Int(Qs2E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 3) = Int(Qs3E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 4) = Int(Qs4E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 5) = Int(Qs5E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 6) = Int(Qs6E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 7) = Int(Qs7E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 8) = Int(Qs8E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 9) = Int(Qs9E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 10) = Int(Qs10E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 11) = Int(Qs11E * 10) / 10
            AxMSFlexGrid4.TextMatrix(2, 12) = Int(Qs12E * 10) / 10

            ' The cooling utilisation factor keeps two decimals, rounded down.
            AxMSFlexGrid4.TextMatrix(3, 1) = Int(eta_est1 * 100) / 100
            ' eta_est1 to eta_est12 are a separate factor series from eta_inv1 to eta_inv12. For
            ' example, 0.456 shows as 0.45.
            AxMSFlexGrid4.TextMatrix(3, 2) = Int(eta_est2 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 3) = Int(eta_est3 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 4) = Int(eta_est4 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 5) = Int(eta_est5 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 6) = Int(eta_est6 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 7) = Int(eta_est7 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 8) = Int(eta_est8 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 9) = Int(eta_est9 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 10) = Int(eta_est10 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 11) = Int(eta_est11 * 100) / 100
            AxMSFlexGrid4.TextMatrix(3, 12) = Int(eta_est12 * 100) / 100

            ' Transmission losses for cooling, Qt1E to Qt12E, sit in row 4 here instead of row 1.
            AxMSFlexGrid4.TextMatrix(4, 1) = Int(Qt1E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 2) = Int(Qt2E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 3) = Int(Qt3E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 4) = Int(Qt4E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 5) = Int(Qt5E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 6) = Int(Qt6E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 7) = Int(Qt7E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 8) = Int(Qt8E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 9) = Int(Qt9E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 10) = Int(Qt10E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 11) = Int(Qt11E * 10) / 10
            AxMSFlexGrid4.TextMatrix(4, 12) = Int(Qt12E * 10) / 10

            ' Ventilation losses Qv1E to Qv12E go in row 5.
            AxMSFlexGrid4.TextMatrix(5, 1) = Int(Qv1E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 2) = Int(Qv2E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 3) = Int(Qv3E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 4) = Int(Qv4E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 5) = Int(Qv5E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 6) = Int(Qv6E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 7) = Int(Qv7E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 8) = Int(Qv8E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 9) = Int(Qv9E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 10) = Int(Qv10E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 11) = Int(Qv11E * 10) / 10
            AxMSFlexGrid4.TextMatrix(5, 12) = Int(Qv12E * 10) / 10

            ' Qs1EO to Qs12EO fill the opaque solar gains row, which only the cooling table has.
            AxMSFlexGrid4.TextMatrix(6, 1) = Int(Qs1EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 2) = Int(Qs2EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 3) = Int(Qs3EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 4) = Int(Qs4EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 5) = Int(Qs5EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 6) = Int(Qs6EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 7) = Int(Qs7EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 8) = Int(Qs8EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 9) = Int(Qs9EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 10) = Int(Qs10EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 11) = Int(Qs11EO * 10) / 10
            AxMSFlexGrid4.TextMatrix(6, 12) = Int(Qs12EO * 10) / 10

            ' QtotaleE1 to QtotaleE12, after this rounding down, are the values chart 2 divides.
            ' Rounding here therefore also sets the base of its bars.
            AxMSFlexGrid4.TextMatrix(7, 1) = Int(QtotaleE1 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 2) = Int(QtotaleE2 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 3) = Int(QtotaleE3 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 4) = Int(QtotaleE4 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 5) = Int(QtotaleE5 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 6) = Int(QtotaleE6 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 7) = Int(QtotaleE7 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 8) = Int(QtotaleE8 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 9) = Int(QtotaleE9 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 10) = Int(QtotaleE10 * 10) / 10
            AxMSFlexGrid4.TextMatrix(7, 11) = Int(QtotaleE11 * 10) / 10
            ' December's cooling net need is the last cell chart 2 parses.
            AxMSFlexGrid4.TextMatrix(7, 12) = Int(QtotaleE12 * 10) / 10


            ' Total table for cooling, laid out like the heating one with 9 rows and 3 columns.
            ' The row order follows the cooling monthly table, not the heating total table.
            AxMSFlexGrid3.ColWidth(0) = 2200
            ' AxMSFlexGrid3 needs 3 columns and at least 9 rows, like AxMSFlexGrid2.
            AxMSFlexGrid3.ColWidth(1) = 900
            AxMSFlexGrid3.ColWidth(2) = 900

            ' The Totale header goes in column 1 only, matching the heating total table.
            AxMSFlexGrid3.TextMatrix(0, 1) = "Totale"
            AxMSFlexGrid3.TextMatrix(1, 0) = "Apporti interni"
            ' Energy units again come from Dim_Fabbisogno_Superficie_Volume. If that text changes
            ' between activations, both total tables pick it up on the next one.
            AxMSFlexGrid3.TextMatrix(1, 2) = Dim_Fabbisogno_Superficie_Volume
            AxMSFlexGrid3.TextMatrix(2, 0) = "Apporti solari"
            AxMSFlexGrid3.TextMatrix(2, 2) = Dim_Fabbisogno_Superficie_Volume
            ' The time constant comes right after the gains here. That matches the cooling monthly
            ' table, where row 3 is the utilisation factor.
            AxMSFlexGrid3.TextMatrix(3, 0) = "Costante di tempo"
            AxMSFlexGrid3.TextMatrix(3, 2) = "h"
            AxMSFlexGrid3.TextMatrix(4, 0) = "Dispersioni per Trasmissione"
            AxMSFlexGrid3.TextMatrix(4, 2) = Dim_Fabbisogno_Superficie_Volume
            AxMSFlexGrid3.TextMatrix(5, 0) = "Dispersioni per Ventilazione"
            AxMSFlexGrid3.TextMatrix(5, 2) = Dim_Fabbisogno_Superficie_Volume
            ' Only the cooling total table has the opaque solar gains row.
            AxMSFlexGrid3.TextMatrix(6, 0) = "Apporti solari opaco"
            AxMSFlexGrid3.TextMatrix(6, 2) = Dim_Fabbisogno_Superficie_Volume
            AxMSFlexGrid3.TextMatrix(7, 0) = "Fabbisogno netto"
            AxMSFlexGrid3.TextMatrix(7, 2) = Dim_Fabbisogno_Superficie_Volume
            ' The last row uses the same label and unit as in the heating total table.
            AxMSFlexGrid3.TextMatrix(8, 0) = Superficie_Volume
            AxMSFlexGrid3.TextMatrix(8, 2) = Dim_Superficie_Volume


            ' QiE and QsE are the cooling yearly gains, rounded down to one decimal. As with
            ' heating, they are not summed from the monthly cells above.
            AxMSFlexGrid3.TextMatrix(1, 1) = Int(QiE * 10) / 10
            AxMSFlexGrid3.TextMatrix(2, 1) = Int(QsE * 10) / 10
            ' tauC goes in row 3 here, whereas the heating total table puts tauH in row 4.
            AxMSFlexGrid3.TextMatrix(3, 1) = Int(tauC * 10) / 10
            ' QtE, QvE, QsEO and QtotaleE follow the cooling monthly row order.
            AxMSFlexGrid3.TextMatrix(4, 1) = Int(QtE * 10) / 10
            AxMSFlexGrid3.TextMatrix(5, 1) = Int(QvE * 10) / 10
            AxMSFlexGrid3.TextMatrix(6, 1) = Int(QsEO * 10) / 10
            ' QtotaleE is rounded down like the heating total, so 999.99 shows as 999.9.
            AxMSFlexGrid3.TextMatrix(7, 1) = Int(QtotaleE * 10) / 10
            ' This shows the same possibly replaced area as the heating total table.
            AxMSFlexGrid3.TextMatrix(8, 1) = (Superficie_Totale)

            ' This array has the same 13 by 2 layout as the one for chart 1.
            Dim myChartData2 As Object(,) = New Object(12, 1) {}

            ' Raffrescamento is the series name that labels chart 2.
            myChartData2(0, 0) = "Mese"
            myChartData2(0, 1) = "Raffrescamento"
            ' Month row labels repeat the literal names again, as in chart 1.
            myChartData2(1, 0) = "Gennaio"
            ' Same read-back from row 7 and the same divisor as chart 1, so both charts share one
            ' unit per area or volume.
            myChartData2(1, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 1)) / Superficie_Totale
            ' With Superficie_Totale 200, a cell of 850.4 becomes a bar of 4.252.
            myChartData2(2, 0) = "Febbraio"
            myChartData2(2, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 2)) / Superficie_Totale
            myChartData2(3, 0) = "Marzo"
            myChartData2(3, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 3)) / Superficie_Totale
            myChartData2(4, 0) = "Aprile"
            myChartData2(4, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 4)) / Superficie_Totale
            myChartData2(5, 0) = "Maggio"
            myChartData2(5, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 5)) / Superficie_Totale
            myChartData2(6, 0) = "Giugno"
            myChartData2(6, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 6)) / Superficie_Totale
            myChartData2(7, 0) = "Luglio"
            myChartData2(7, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 7)) / Superficie_Totale
            myChartData2(8, 0) = "Agosto"
            myChartData2(8, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 8)) / Superficie_Totale
            myChartData2(9, 0) = "Settembre"
            myChartData2(9, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 9)) / Superficie_Totale
            myChartData2(10, 0) = "Ottobre"
            myChartData2(10, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 10)) / Superficie_Totale
            myChartData2(11, 0) = "Novembre"
            myChartData2(11, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 11)) / Superficie_Totale
            myChartData2(12, 0) = "Dicembre"
            ' December is parsed last. A failure on any earlier month skips the assignment below,
            ' so chart 2 keeps its previous series while the cooling tables already show new
            ' numbers.
            myChartData2(12, 1) = CDbl(AxMSFlexGrid4.TextMatrix(7, 12)) / Superficie_Totale
            ' Chart 2 is the last step of the Try block, so it changes only if every step before
            ' it succeeded.
            AxMSChart2.ChartData = myChartData2

        Catch
            ' Any failure above, such as a grid too small for an index or an unparsable cell, ends
            ' here with only this message. No detail of the error is shown.
            MsgBox("Non è possibile produrre il Report!", MsgBoxStyle.Exclamation, "Privetro")
        End Try

    End Sub

    '------------------------------------------------------------------------------------------------------------------------
End Class
