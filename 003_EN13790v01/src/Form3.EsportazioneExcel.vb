' Copies the heating and cooling grids on this form into a new, visible Excel workbook, with one
' worksheet per mode. Esporta_xls_EN starts Excel through COM. It writes the heating tables into
' the sheet found by the name "Foglio1" and the cooling tables into "Foglio2", and renames each
' sheet only after all of that sheet's cells are written. On each sheet, a fourteen-column grid
' fills rows 1 to 8 and a three-column grid fills rows 10 to 18, leaving row 9 empty. Numeric
' cells are converted from grid text with CDbl, so one unparsable cell stops the export part way.
' The workbook is left open and unsaved for the user.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " EN 13970 Export Excel "
    ''' <summary>
    ''' Builds the whole workbook in one pass: it creates Excel, adds a workbook, then fills each
    ''' sheet cell by cell straight from the TextMatrix text of the grid controls. It is declared as
    ''' a Function with no As clause and no return statement, so it returns Nothing and does all its
    ''' work through side effects. Each call creates a new Excel application object and a new
    ''' workbook, so calling it twice leaves two separate workbooks open.
    ''' </summary>
    Public Function Esporta_xls_EN()
        ' The new instance replaces whatever xlApp held before. This method never calls Quit, so
        ' Excel keeps running after the export, and the user decides whether to save or close the
        ' workbook.
        xlApp = New Excel.ApplicationClass
        ' crea un nuovo file di excel
        xlApp.Workbooks.Add()
        ' Making Excel visible before any writes lets the user watch the cells fill in. If a
        ' conversion below fails, the window stays open and shows the partly filled sheet under
        ' its default name.
        xlApp.Visible = True

        'EXEL******************************************************************************************
        'zona Riscaldamento

        'EXEL*************************
        xlApp.Worksheets.Item("Foglio1").select()  'seleziono il foglio di lavoro in cui ci sono le coppie
        ' Sheets are looked up by the names "Foglio1" and "Foglio2" on every write, so the new
        ' workbook must already contain at least two sheets with exactly those names; otherwise
        ' Item fails. Item returns Object, so Range, value, select and name are resolved by late
        ' binding at run time, and a misspelt member shows up only when that line runs. Selecting
        ' the sheet above only decides which sheet is shown, because every write names its sheet
        ' explicitly.
        xlApp.Worksheets.Item("Foglio1").Range("A1").value = "Riscaldamento"

        ' Header row: grid row 0 goes to sheet row 1, and grid column c goes to the letter at
        ' position c+1. So TextMatrix(0, 1) lands in B1 and TextMatrix(0, 13) lands in N1. Header
        ' column 0 of the grid is not copied, because A1 holds the sheet title instead. Header
        ' cells are passed as strings without any conversion.
        xlApp.Worksheets.Item("Foglio1").Range("B1").value = AxMSFlexGrid1.TextMatrix(0, 1)
        xlApp.Worksheets.Item("Foglio1").Range("C1").value = AxMSFlexGrid1.TextMatrix(0, 2)
        xlApp.Worksheets.Item("Foglio1").Range("D1").value = AxMSFlexGrid1.TextMatrix(0, 3)
        xlApp.Worksheets.Item("Foglio1").Range("E1").value = AxMSFlexGrid1.TextMatrix(0, 4)

        xlApp.Worksheets.Item("Foglio1").Range("F1").value = AxMSFlexGrid1.TextMatrix(0, 5)
        xlApp.Worksheets.Item("Foglio1").Range("G1").value = AxMSFlexGrid1.TextMatrix(0, 6)
        xlApp.Worksheets.Item("Foglio1").Range("H1").value = AxMSFlexGrid1.TextMatrix(0, 7)
        xlApp.Worksheets.Item("Foglio1").Range("I1").value = AxMSFlexGrid1.TextMatrix(0, 8)

        ' Columns J to N take grid columns 9 to 13. Because every cell address is a fixed letter,
        ' adding or removing a grid column means editing each row here and in the cooling block by
        ' hand.
        xlApp.Worksheets.Item("Foglio1").Range("J1").value = AxMSFlexGrid1.TextMatrix(0, 9)
        xlApp.Worksheets.Item("Foglio1").Range("K1").value = AxMSFlexGrid1.TextMatrix(0, 10)
        xlApp.Worksheets.Item("Foglio1").Range("L1").value = AxMSFlexGrid1.TextMatrix(0, 11)
        xlApp.Worksheets.Item("Foglio1").Range("M1").value = AxMSFlexGrid1.TextMatrix(0, 12)
        xlApp.Worksheets.Item("Foglio1").Range("N1").value = AxMSFlexGrid1.TextMatrix(0, 13)

        'RIGA 1
        xlApp.Worksheets.Item("Foglio1").Range("A2").value = AxMSFlexGrid1.TextMatrix(1, 0)
        ' Data rows: grid row r is written to sheet row r+1, so grid rows 1 to 7 fill sheet rows 2
        ' to 8. Column 0 goes to A as a string, while columns 1 to 12 go through CDbl so that
        ' Excel receives numbers. CDbl parses with the current culture, so under an Italian
        ' culture "12,5" becomes 12.5. An empty cell or non-numeric text throws
        ' InvalidCastException and ends the export.
        xlApp.Worksheets.Item("Foglio1").Range("B2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 2))
        xlApp.Worksheets.Item("Foglio1").Range("D2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 3))
        xlApp.Worksheets.Item("Foglio1").Range("E2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 4))

        xlApp.Worksheets.Item("Foglio1").Range("F2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 5))
        xlApp.Worksheets.Item("Foglio1").Range("G2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 6))
        xlApp.Worksheets.Item("Foglio1").Range("H2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 7))
        xlApp.Worksheets.Item("Foglio1").Range("I2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 8))

        xlApp.Worksheets.Item("Foglio1").Range("J2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 9))
        xlApp.Worksheets.Item("Foglio1").Range("K2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 10))
        xlApp.Worksheets.Item("Foglio1").Range("L2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 11))
        xlApp.Worksheets.Item("Foglio1").Range("M2").value = CDbl(AxMSFlexGrid1.TextMatrix(1, 12))
        ' Column 13 is passed as a string rather than through CDbl. It is therefore the one data
        ' column in this table whose content is never parsed by the code and cannot make the
        ' export throw.
        xlApp.Worksheets.Item("Foglio1").Range("N2").value = AxMSFlexGrid1.TextMatrix(1, 13)

        'RIGA 2
        xlApp.Worksheets.Item("Foglio1").Range("A3").value = AxMSFlexGrid1.TextMatrix(2, 0)
        ' Same mapping for grid row 2: TextMatrix(2, 1) goes to B3 and TextMatrix(2, 12) goes to
        ' M3. Every index up to (7, 13) is read, so the code assumes AxMSFlexGrid1 has at least 8
        ' rows and 14 columns.
        xlApp.Worksheets.Item("Foglio1").Range("B3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 2))
        xlApp.Worksheets.Item("Foglio1").Range("D3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 3))
        xlApp.Worksheets.Item("Foglio1").Range("E3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 4))

        xlApp.Worksheets.Item("Foglio1").Range("F3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 5))
        xlApp.Worksheets.Item("Foglio1").Range("G3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 6))
        xlApp.Worksheets.Item("Foglio1").Range("H3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 7))
        xlApp.Worksheets.Item("Foglio1").Range("I3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 8))

        xlApp.Worksheets.Item("Foglio1").Range("J3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 9))
        xlApp.Worksheets.Item("Foglio1").Range("K3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 10))
        xlApp.Worksheets.Item("Foglio1").Range("L3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 11))
        xlApp.Worksheets.Item("Foglio1").Range("M3").value = CDbl(AxMSFlexGrid1.TextMatrix(2, 12))
        xlApp.Worksheets.Item("Foglio1").Range("N3").value = AxMSFlexGrid1.TextMatrix(2, 13)

        'RIGA 3
        xlApp.Worksheets.Item("Foglio1").Range("A4").value = AxMSFlexGrid1.TextMatrix(3, 0)
        ' Worked mapping: TextMatrix(3, 8) sits at column index 8, which gives the ninth letter,
        ' I. Grid row 3 goes to sheet row 4, so that value ends up in I4.
        xlApp.Worksheets.Item("Foglio1").Range("B4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 2))
        xlApp.Worksheets.Item("Foglio1").Range("D4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 3))
        xlApp.Worksheets.Item("Foglio1").Range("E4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 4))

        xlApp.Worksheets.Item("Foglio1").Range("F4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 5))
        xlApp.Worksheets.Item("Foglio1").Range("G4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 6))
        xlApp.Worksheets.Item("Foglio1").Range("H4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 7))
        xlApp.Worksheets.Item("Foglio1").Range("I4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 8))

        xlApp.Worksheets.Item("Foglio1").Range("J4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 9))
        xlApp.Worksheets.Item("Foglio1").Range("K4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 10))
        xlApp.Worksheets.Item("Foglio1").Range("L4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 11))
        xlApp.Worksheets.Item("Foglio1").Range("M4").value = CDbl(AxMSFlexGrid1.TextMatrix(3, 12))
        xlApp.Worksheets.Item("Foglio1").Range("N4").value = AxMSFlexGrid1.TextMatrix(3, 13)

        'RIGA 4
        xlApp.Worksheets.Item("Foglio1").Range("A5").value = AxMSFlexGrid1.TextMatrix(4, 0)
        ' Each cell is its own late-bound COM call to Excel. Across both sheets the method makes
        ' 276 separate cell writes, 138 per sheet, plus the select and rename calls.
        xlApp.Worksheets.Item("Foglio1").Range("B5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 2))
        xlApp.Worksheets.Item("Foglio1").Range("D5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 3))
        xlApp.Worksheets.Item("Foglio1").Range("E5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 4))

        xlApp.Worksheets.Item("Foglio1").Range("F5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 5))
        xlApp.Worksheets.Item("Foglio1").Range("G5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 6))
        xlApp.Worksheets.Item("Foglio1").Range("H5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 7))
        xlApp.Worksheets.Item("Foglio1").Range("I5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 8))

        xlApp.Worksheets.Item("Foglio1").Range("J5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 9))
        xlApp.Worksheets.Item("Foglio1").Range("K5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 10))
        xlApp.Worksheets.Item("Foglio1").Range("L5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 11))
        xlApp.Worksheets.Item("Foglio1").Range("M5").value = CDbl(AxMSFlexGrid1.TextMatrix(4, 12))
        xlApp.Worksheets.Item("Foglio1").Range("N5").value = AxMSFlexGrid1.TextMatrix(4, 13)

        'RIGA 5
        xlApp.Worksheets.Item("Foglio1").Range("A6").value = AxMSFlexGrid1.TextMatrix(5, 0)
        xlApp.Worksheets.Item("Foglio1").Range("B6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 2))
        xlApp.Worksheets.Item("Foglio1").Range("D6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 3))
        xlApp.Worksheets.Item("Foglio1").Range("E6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 4))

        xlApp.Worksheets.Item("Foglio1").Range("F6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 5))
        xlApp.Worksheets.Item("Foglio1").Range("G6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 6))
        xlApp.Worksheets.Item("Foglio1").Range("H6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 7))
        xlApp.Worksheets.Item("Foglio1").Range("I6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 8))

        xlApp.Worksheets.Item("Foglio1").Range("J6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 9))
        xlApp.Worksheets.Item("Foglio1").Range("K6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 10))
        xlApp.Worksheets.Item("Foglio1").Range("L6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 11))
        xlApp.Worksheets.Item("Foglio1").Range("M6").value = CDbl(AxMSFlexGrid1.TextMatrix(5, 12))
        xlApp.Worksheets.Item("Foglio1").Range("N6").value = AxMSFlexGrid1.TextMatrix(5, 13)

        'RIGA 6
        xlApp.Worksheets.Item("Foglio1").Range("A7").value = AxMSFlexGrid1.TextMatrix(6, 0)
        ' Rows are written strictly in order. If CDbl fails on TextMatrix(6, 1), sheet rows 2 to 6
        ' are complete and A7 is already written. Everything after that stays empty, including the
        ' lower table and the cooling sheet.
        xlApp.Worksheets.Item("Foglio1").Range("B7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 2))
        xlApp.Worksheets.Item("Foglio1").Range("D7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 3))
        xlApp.Worksheets.Item("Foglio1").Range("E7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 4))

        xlApp.Worksheets.Item("Foglio1").Range("F7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 5))
        xlApp.Worksheets.Item("Foglio1").Range("G7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 6))
        xlApp.Worksheets.Item("Foglio1").Range("H7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 7))
        xlApp.Worksheets.Item("Foglio1").Range("I7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 8))

        xlApp.Worksheets.Item("Foglio1").Range("J7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 9))
        xlApp.Worksheets.Item("Foglio1").Range("K7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 10))
        xlApp.Worksheets.Item("Foglio1").Range("L7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 11))
        xlApp.Worksheets.Item("Foglio1").Range("M7").value = CDbl(AxMSFlexGrid1.TextMatrix(6, 12))
        xlApp.Worksheets.Item("Foglio1").Range("N7").value = AxMSFlexGrid1.TextMatrix(6, 13)

        'RIGA 7
        xlApp.Worksheets.Item("Foglio1").Range("A8").value = AxMSFlexGrid1.TextMatrix(7, 0)
        ' Grid row 7 is the last row read from AxMSFlexGrid1. Any further rows the grid may hold
        ' are not exported.
        xlApp.Worksheets.Item("Foglio1").Range("B8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 2))
        xlApp.Worksheets.Item("Foglio1").Range("D8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 3))
        xlApp.Worksheets.Item("Foglio1").Range("E8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 4))

        xlApp.Worksheets.Item("Foglio1").Range("F8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 5))
        xlApp.Worksheets.Item("Foglio1").Range("G8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 6))
        xlApp.Worksheets.Item("Foglio1").Range("H8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 7))
        xlApp.Worksheets.Item("Foglio1").Range("I8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 8))

        xlApp.Worksheets.Item("Foglio1").Range("J8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 9))
        xlApp.Worksheets.Item("Foglio1").Range("K8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 10))
        xlApp.Worksheets.Item("Foglio1").Range("L8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 11))
        xlApp.Worksheets.Item("Foglio1").Range("M8").value = CDbl(AxMSFlexGrid1.TextMatrix(7, 12))
        xlApp.Worksheets.Item("Foglio1").Range("N8").value = AxMSFlexGrid1.TextMatrix(7, 13)

        'RIGA 8
        xlApp.Worksheets.Item("Foglio1").Range("A10").value = AxMSFlexGrid2.TextMatrix(0, 0)
        ' Second table: AxMSFlexGrid2 row r goes to sheet row r+10, so its row 0 lands on row 10
        ' and row 9 stays empty as a gap between the two tables. Only header columns 0 and 1 are
        ' copied, so C10 stays blank even though column 2 is exported for every data row.
        xlApp.Worksheets.Item("Foglio1").Range("B10").value = AxMSFlexGrid2.TextMatrix(0, 1)

        xlApp.Worksheets.Item("Foglio1").Range("A11").value = AxMSFlexGrid2.TextMatrix(1, 0)
        ' Rows 1 to 8 of AxMSFlexGrid2 fill sheet rows 11 to 18. Column 0 goes to A as a string,
        ' column 1 goes through CDbl into B, and column 2 goes to C as a string. Only column 1 is
        ' parsed, so only that column can stop the export in this table.
        xlApp.Worksheets.Item("Foglio1").Range("B11").value = CDbl(AxMSFlexGrid2.TextMatrix(1, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C11").value = AxMSFlexGrid2.TextMatrix(1, 2)

        xlApp.Worksheets.Item("Foglio1").Range("A12").value = AxMSFlexGrid2.TextMatrix(2, 0)
        ' Example: TextMatrix(2, 1) is parsed into B12, while TextMatrix(2, 2) goes to C12 without
        ' conversion.
        xlApp.Worksheets.Item("Foglio1").Range("B12").value = CDbl(AxMSFlexGrid2.TextMatrix(2, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C12").value = AxMSFlexGrid2.TextMatrix(2, 2)

        xlApp.Worksheets.Item("Foglio1").Range("A13").value = AxMSFlexGrid2.TextMatrix(3, 0)
        xlApp.Worksheets.Item("Foglio1").Range("B13").value = CDbl(AxMSFlexGrid2.TextMatrix(3, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C13").value = AxMSFlexGrid2.TextMatrix(3, 2)

        xlApp.Worksheets.Item("Foglio1").Range("A14").value = AxMSFlexGrid2.TextMatrix(4, 0)
        xlApp.Worksheets.Item("Foglio1").Range("B14").value = CDbl(AxMSFlexGrid2.TextMatrix(4, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C14").value = AxMSFlexGrid2.TextMatrix(4, 2)

        xlApp.Worksheets.Item("Foglio1").Range("A15").value = AxMSFlexGrid2.TextMatrix(5, 0)
        xlApp.Worksheets.Item("Foglio1").Range("B15").value = CDbl(AxMSFlexGrid2.TextMatrix(5, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C15").value = AxMSFlexGrid2.TextMatrix(5, 2)

        xlApp.Worksheets.Item("Foglio1").Range("A16").value = AxMSFlexGrid2.TextMatrix(6, 0)
        xlApp.Worksheets.Item("Foglio1").Range("B16").value = CDbl(AxMSFlexGrid2.TextMatrix(6, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C16").value = AxMSFlexGrid2.TextMatrix(6, 2)

        xlApp.Worksheets.Item("Foglio1").Range("A17").value = AxMSFlexGrid2.TextMatrix(7, 0)
        xlApp.Worksheets.Item("Foglio1").Range("B17").value = CDbl(AxMSFlexGrid2.TextMatrix(7, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C17").value = AxMSFlexGrid2.TextMatrix(7, 2)

        xlApp.Worksheets.Item("Foglio1").Range("A18").value = AxMSFlexGrid2.TextMatrix(8, 0)
        ' Grid row 8 maps to sheet row 18, the last row written on this sheet. AxMSFlexGrid2 is
        ' therefore read up to index (8, 2).
        xlApp.Worksheets.Item("Foglio1").Range("B18").value = CDbl(AxMSFlexGrid2.TextMatrix(8, 1))
        xlApp.Worksheets.Item("Foglio1").Range("C18").value = AxMSFlexGrid2.TextMatrix(8, 2)

        ' The rename happens only after every write above, because each of those writes finds the
        ' sheet by the name "Foglio1". Renaming earlier would make the later lookups fail. If any
        ' earlier line throws, the sheet keeps its default name.
        xlApp.Worksheets.Item("Foglio1").name = "Riscaldamento"
        '***************************

        '***************************
        'zona Raffrescamento

        xlApp.Worksheets.Item("Foglio2").select()  'seleziono il foglio di lavoro in cui ci sono le coppie
        ' The cooling sheet uses the same layout as the heating sheet, with lookups by "Foglio2".
        ' That sheet still has its default name here, because only the first sheet has been
        ' renamed. Since this sheet is selected last, it is the one Excel shows when the export
        ' ends.
        xlApp.Worksheets.Item("Foglio2").Range("A1").value = "Raffrescamento"

        ' AxMSFlexGrid4 holds the monthly cooling table and has the same layout as AxMSFlexGrid1.
        ' Header columns 1 to 13 go to B1 to N1.
        xlApp.Worksheets.Item("Foglio2").Range("B1").value = AxMSFlexGrid4.TextMatrix(0, 1)
        xlApp.Worksheets.Item("Foglio2").Range("C1").value = AxMSFlexGrid4.TextMatrix(0, 2)
        xlApp.Worksheets.Item("Foglio2").Range("D1").value = AxMSFlexGrid4.TextMatrix(0, 3)
        xlApp.Worksheets.Item("Foglio2").Range("E1").value = AxMSFlexGrid4.TextMatrix(0, 4)

        xlApp.Worksheets.Item("Foglio2").Range("F1").value = AxMSFlexGrid4.TextMatrix(0, 5)
        xlApp.Worksheets.Item("Foglio2").Range("G1").value = AxMSFlexGrid4.TextMatrix(0, 6)
        xlApp.Worksheets.Item("Foglio2").Range("H1").value = AxMSFlexGrid4.TextMatrix(0, 7)
        xlApp.Worksheets.Item("Foglio2").Range("I1").value = AxMSFlexGrid4.TextMatrix(0, 8)

        xlApp.Worksheets.Item("Foglio2").Range("J1").value = AxMSFlexGrid4.TextMatrix(0, 9)
        xlApp.Worksheets.Item("Foglio2").Range("K1").value = AxMSFlexGrid4.TextMatrix(0, 10)
        xlApp.Worksheets.Item("Foglio2").Range("L1").value = AxMSFlexGrid4.TextMatrix(0, 11)
        xlApp.Worksheets.Item("Foglio2").Range("M1").value = AxMSFlexGrid4.TextMatrix(0, 12)
        xlApp.Worksheets.Item("Foglio2").Range("N1").value = AxMSFlexGrid4.TextMatrix(0, 13)

        'RIGA 1
        xlApp.Worksheets.Item("Foglio2").Range("A2").value = AxMSFlexGrid4.TextMatrix(1, 0)
        ' Rows 1 to 7 of AxMSFlexGrid4 fill sheet rows 2 to 8, with columns 1 to 12 through CDbl
        ' and column 13 passed as a string. A failure from here on leaves the heating sheet
        ' complete and already renamed, while this sheet stays partly filled under its default
        ' name.
        xlApp.Worksheets.Item("Foglio2").Range("B2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 2))
        xlApp.Worksheets.Item("Foglio2").Range("D2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 3))
        xlApp.Worksheets.Item("Foglio2").Range("E2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 4))

        xlApp.Worksheets.Item("Foglio2").Range("F2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 5))
        xlApp.Worksheets.Item("Foglio2").Range("G2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 6))
        xlApp.Worksheets.Item("Foglio2").Range("H2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 7))
        xlApp.Worksheets.Item("Foglio2").Range("I2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 8))

        xlApp.Worksheets.Item("Foglio2").Range("J2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 9))
        xlApp.Worksheets.Item("Foglio2").Range("K2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 10))
        xlApp.Worksheets.Item("Foglio2").Range("L2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 11))
        xlApp.Worksheets.Item("Foglio2").Range("M2").value = CDbl(AxMSFlexGrid4.TextMatrix(1, 12))
        xlApp.Worksheets.Item("Foglio2").Range("N2").value = AxMSFlexGrid4.TextMatrix(1, 13)

        'RIGA 2
        xlApp.Worksheets.Item("Foglio2").Range("A3").value = AxMSFlexGrid4.TextMatrix(2, 0)
        ' Example: TextMatrix(2, 4) of AxMSFlexGrid4 goes to E3. Column index 4 plus one gives the
        ' fifth letter, E, and grid row 2 plus one gives sheet row 3.
        xlApp.Worksheets.Item("Foglio2").Range("B3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 2))
        xlApp.Worksheets.Item("Foglio2").Range("D3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 3))
        xlApp.Worksheets.Item("Foglio2").Range("E3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 4))

        xlApp.Worksheets.Item("Foglio2").Range("F3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 5))
        xlApp.Worksheets.Item("Foglio2").Range("G3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 6))
        xlApp.Worksheets.Item("Foglio2").Range("H3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 7))
        xlApp.Worksheets.Item("Foglio2").Range("I3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 8))

        xlApp.Worksheets.Item("Foglio2").Range("J3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 9))
        xlApp.Worksheets.Item("Foglio2").Range("K3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 10))
        xlApp.Worksheets.Item("Foglio2").Range("L3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 11))
        xlApp.Worksheets.Item("Foglio2").Range("M3").value = CDbl(AxMSFlexGrid4.TextMatrix(2, 12))
        xlApp.Worksheets.Item("Foglio2").Range("N3").value = AxMSFlexGrid4.TextMatrix(2, 13)

        'RIGA 3
        xlApp.Worksheets.Item("Foglio2").Range("A4").value = AxMSFlexGrid4.TextMatrix(3, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 2))
        xlApp.Worksheets.Item("Foglio2").Range("D4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 3))
        xlApp.Worksheets.Item("Foglio2").Range("E4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 4))

        xlApp.Worksheets.Item("Foglio2").Range("F4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 5))
        xlApp.Worksheets.Item("Foglio2").Range("G4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 6))
        xlApp.Worksheets.Item("Foglio2").Range("H4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 7))
        xlApp.Worksheets.Item("Foglio2").Range("I4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 8))

        xlApp.Worksheets.Item("Foglio2").Range("J4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 9))
        xlApp.Worksheets.Item("Foglio2").Range("K4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 10))
        xlApp.Worksheets.Item("Foglio2").Range("L4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 11))
        xlApp.Worksheets.Item("Foglio2").Range("M4").value = CDbl(AxMSFlexGrid4.TextMatrix(3, 12))
        xlApp.Worksheets.Item("Foglio2").Range("N4").value = AxMSFlexGrid4.TextMatrix(3, 13)

        'RIGA 4
        xlApp.Worksheets.Item("Foglio2").Range("A5").value = AxMSFlexGrid4.TextMatrix(4, 0)
        ' Example: TextMatrix(4, 10) is column index 10, which gives the eleventh letter, K. Grid
        ' row 4 lands on sheet row 5, so the value goes to K5.
        xlApp.Worksheets.Item("Foglio2").Range("B5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 2))
        xlApp.Worksheets.Item("Foglio2").Range("D5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 3))
        xlApp.Worksheets.Item("Foglio2").Range("E5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 4))

        xlApp.Worksheets.Item("Foglio2").Range("F5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 5))
        xlApp.Worksheets.Item("Foglio2").Range("G5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 6))
        xlApp.Worksheets.Item("Foglio2").Range("H5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 7))
        xlApp.Worksheets.Item("Foglio2").Range("I5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 8))

        xlApp.Worksheets.Item("Foglio2").Range("J5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 9))
        xlApp.Worksheets.Item("Foglio2").Range("K5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 10))
        xlApp.Worksheets.Item("Foglio2").Range("L5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 11))
        xlApp.Worksheets.Item("Foglio2").Range("M5").value = CDbl(AxMSFlexGrid4.TextMatrix(4, 12))
        xlApp.Worksheets.Item("Foglio2").Range("N5").value = AxMSFlexGrid4.TextMatrix(4, 13)

        'RIGA 5
        xlApp.Worksheets.Item("Foglio2").Range("A6").value = AxMSFlexGrid4.TextMatrix(5, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 2))
        xlApp.Worksheets.Item("Foglio2").Range("D6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 3))
        xlApp.Worksheets.Item("Foglio2").Range("E6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 4))

        xlApp.Worksheets.Item("Foglio2").Range("F6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 5))
        xlApp.Worksheets.Item("Foglio2").Range("G6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 6))
        xlApp.Worksheets.Item("Foglio2").Range("H6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 7))
        xlApp.Worksheets.Item("Foglio2").Range("I6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 8))

        xlApp.Worksheets.Item("Foglio2").Range("J6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 9))
        xlApp.Worksheets.Item("Foglio2").Range("K6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 10))
        xlApp.Worksheets.Item("Foglio2").Range("L6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 11))
        xlApp.Worksheets.Item("Foglio2").Range("M6").value = CDbl(AxMSFlexGrid4.TextMatrix(5, 12))
        xlApp.Worksheets.Item("Foglio2").Range("N6").value = AxMSFlexGrid4.TextMatrix(5, 13)

        'RIGA 6
        xlApp.Worksheets.Item("Foglio2").Range("A7").value = AxMSFlexGrid4.TextMatrix(6, 0)
        ' If CDbl fails on TextMatrix(6, 3), then A7, B7 and C7 are already written. D7 onward
        ' stays empty, along with the lower table and the rename.
        xlApp.Worksheets.Item("Foglio2").Range("B7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 2))
        xlApp.Worksheets.Item("Foglio2").Range("D7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 3))
        xlApp.Worksheets.Item("Foglio2").Range("E7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 4))

        xlApp.Worksheets.Item("Foglio2").Range("F7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 5))
        xlApp.Worksheets.Item("Foglio2").Range("G7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 6))
        xlApp.Worksheets.Item("Foglio2").Range("H7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 7))
        xlApp.Worksheets.Item("Foglio2").Range("I7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 8))

        xlApp.Worksheets.Item("Foglio2").Range("J7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 9))
        xlApp.Worksheets.Item("Foglio2").Range("K7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 10))
        xlApp.Worksheets.Item("Foglio2").Range("L7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 11))
        xlApp.Worksheets.Item("Foglio2").Range("M7").value = CDbl(AxMSFlexGrid4.TextMatrix(6, 12))
        xlApp.Worksheets.Item("Foglio2").Range("N7").value = AxMSFlexGrid4.TextMatrix(6, 13)

        'RIGA 7
        xlApp.Worksheets.Item("Foglio2").Range("A8").value = AxMSFlexGrid4.TextMatrix(7, 0)
        ' Grid row 7 is the last row taken from AxMSFlexGrid4 and goes to sheet row 8. Row 9 is
        ' again left empty.
        xlApp.Worksheets.Item("Foglio2").Range("B8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 2))
        xlApp.Worksheets.Item("Foglio2").Range("D8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 3))
        xlApp.Worksheets.Item("Foglio2").Range("E8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 4))

        xlApp.Worksheets.Item("Foglio2").Range("F8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 5))
        xlApp.Worksheets.Item("Foglio2").Range("G8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 6))
        xlApp.Worksheets.Item("Foglio2").Range("H8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 7))
        xlApp.Worksheets.Item("Foglio2").Range("I8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 8))

        xlApp.Worksheets.Item("Foglio2").Range("J8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 9))
        xlApp.Worksheets.Item("Foglio2").Range("K8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 10))
        xlApp.Worksheets.Item("Foglio2").Range("L8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 11))
        xlApp.Worksheets.Item("Foglio2").Range("M8").value = CDbl(AxMSFlexGrid4.TextMatrix(7, 12))
        xlApp.Worksheets.Item("Foglio2").Range("N8").value = AxMSFlexGrid4.TextMatrix(7, 13)

        'RIGA 8
        xlApp.Worksheets.Item("Foglio2").Range("A10").value = AxMSFlexGrid3.TextMatrix(0, 0)
        ' AxMSFlexGrid3 fills the lower table of the cooling sheet with the same r+10 row offset
        ' used for AxMSFlexGrid2, so its row 0 goes to row 10. As before, only header columns 0
        ' and 1 are copied.
        xlApp.Worksheets.Item("Foglio2").Range("B10").value = AxMSFlexGrid3.TextMatrix(0, 1)

        xlApp.Worksheets.Item("Foglio2").Range("A11").value = AxMSFlexGrid3.TextMatrix(1, 0)
        ' For rows 1 to 8, only column 1 goes through CDbl. Under an Italian culture "0,85"
        ' becomes 0.85, whereas text such as "abc" or an empty cell throws. Columns 0 and 2 are
        ' copied into A and C as strings.
        xlApp.Worksheets.Item("Foglio2").Range("B11").value = CDbl(AxMSFlexGrid3.TextMatrix(1, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C11").value = AxMSFlexGrid3.TextMatrix(1, 2)

        xlApp.Worksheets.Item("Foglio2").Range("A12").value = AxMSFlexGrid3.TextMatrix(2, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B12").value = CDbl(AxMSFlexGrid3.TextMatrix(2, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C12").value = AxMSFlexGrid3.TextMatrix(2, 2)

        xlApp.Worksheets.Item("Foglio2").Range("A13").value = AxMSFlexGrid3.TextMatrix(3, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B13").value = CDbl(AxMSFlexGrid3.TextMatrix(3, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C13").value = AxMSFlexGrid3.TextMatrix(3, 2)

        xlApp.Worksheets.Item("Foglio2").Range("A14").value = AxMSFlexGrid3.TextMatrix(4, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B14").value = CDbl(AxMSFlexGrid3.TextMatrix(4, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C14").value = AxMSFlexGrid3.TextMatrix(4, 2)

        xlApp.Worksheets.Item("Foglio2").Range("A15").value = AxMSFlexGrid3.TextMatrix(5, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B15").value = CDbl(AxMSFlexGrid3.TextMatrix(5, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C15").value = AxMSFlexGrid3.TextMatrix(5, 2)

        xlApp.Worksheets.Item("Foglio2").Range("A16").value = AxMSFlexGrid3.TextMatrix(6, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B16").value = CDbl(AxMSFlexGrid3.TextMatrix(6, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C16").value = AxMSFlexGrid3.TextMatrix(6, 2)

        xlApp.Worksheets.Item("Foglio2").Range("A17").value = AxMSFlexGrid3.TextMatrix(7, 0)
        xlApp.Worksheets.Item("Foglio2").Range("B17").value = CDbl(AxMSFlexGrid3.TextMatrix(7, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C17").value = AxMSFlexGrid3.TextMatrix(7, 2)

        xlApp.Worksheets.Item("Foglio2").Range("A18").value = AxMSFlexGrid3.TextMatrix(8, 0)
        ' Grid row 8 becomes sheet row 18, the last cell written by the method. AxMSFlexGrid3 is
        ' therefore read up to index (8, 2).
        xlApp.Worksheets.Item("Foglio2").Range("B18").value = CDbl(AxMSFlexGrid3.TextMatrix(8, 1))
        xlApp.Worksheets.Item("Foglio2").Range("C18").value = AxMSFlexGrid3.TextMatrix(8, 2)

        ' Renamed last for the same reason as the heating sheet: every lookup above needs the name
        ' "Foglio2". Nothing follows this line, so the workbook stays open and unsaved, and Excel
        ' remains running and visible.
        xlApp.Worksheets.Item("Foglio2").name = "Raffrescamento"

    End Function
#End Region

End Class
