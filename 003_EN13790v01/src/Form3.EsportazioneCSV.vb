' Exports the results shown on the form to a semicolon-separated text file named after the
' selected building. A single click handler reads four flex grids cell by cell through TextMatrix
' and writes them in a fixed order. The heating block comes first (AxMSFlexGrid1 then
' AxMSFlexGrid2), then the cooling block (AxMSFlexGrid4 then AxMSFlexGrid3), each opened by a
' title line. Every cell has its commas turned into dots before the cells are joined with
' semicolons, so numbers are written with a dot as the decimal mark. The grids must already be
' filled and sized when the button is pressed; the handler only reads them and does not change any
' form state.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "Eventi"

#Region "Esporta Risultati"

    ''' <summary>
    ''' Writes the whole export in one pass. Any exception inside the Try lands in the single Catch,
    ''' which closes the file and shows an error box instead of propagating. That includes building
    ''' the file name, opening the file, or reading a grid cell outside the grid's current rows or
    ''' columns. Row and column counts are hard-coded, so grids 1 and 4 need at least 8 rows and 14
    ''' columns, and grids 2 and 3 need at least 9 rows and 3 columns; otherwise the export stops
    ''' partway.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts at 0 so the Catch can tell whether FreeFile has already handed out a file number;
        ' if the failure comes before that, there is no file number to close.
        Dim f As Integer = 0
        Try
            Dim nome_file As String
            ' FreeFile returns a file number not in use by the VB file functions; this same number
            ' ties FileOpen, every PrintLine and FileClose to this one file.
            f = FreeFile()
            ' Each of the nine characters Windows forbids in file names (\ / : * ? " < > |) is
            ' replaced by an underscore, one Replace per character. For example, a description of
            ' A/B: piano 1 becomes A_B_ piano 1, giving the file A_B_ piano 1_Qh.csv. Other
            ' characters, spaces included, are kept, so two descriptions that differ only in these
            ' characters map to the same file.
            nome_file = Replace(edificio_selezionato.Descrizione, "\", "_")
            nome_file = Replace(nome_file, "/", "_")
            nome_file = Replace(nome_file, ":", "_")
            nome_file = Replace(nome_file, "*", "_")
            nome_file = Replace(nome_file, "?", "_")
            nome_file = Replace(nome_file, """", "_")
            nome_file = Replace(nome_file, ">", "_")
            nome_file = Replace(nome_file, "<", "_")
            nome_file = Replace(nome_file, "|", "_")

            ' Output mode creates the file or overwrites an existing one with the same name, so
            ' exporting the same building again replaces the previous export. The Relazioni folder
            ' under the application folder is made on the first export.
            IO.Directory.CreateDirectory(Application.StartupPath & "\Relazioni")
            ' The path is built from Application.StartupPath, so the export lands beside the
            ' executable and needs write access there; failing to create the folder or open the
            ' file jumps to the Catch.
            FileOpen(f, Application.StartupPath & "\Relazioni\" & nome_file & "_Qh.csv", OpenMode.Output)

            ' riga holds one output line at a time; each assignment below replaces it completely
            ' before PrintLine writes it followed by a line terminator.
            Dim riga As String
            ' Title line for the heating block; a single field with no separators.
            riga = "Riscaldamento"
            PrintLine(f, riga)

            ' Heading row of the first grid. The leading semicolon leaves the first field empty,
            ' above the row-label column, and columns 1 to 12 of row 0 follow. For example, cells
            ' (0,1) and (0,2) holding 1,5 and X make the line start ;1.5;X.
            riga = ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(0, 12), ",", ".")
            ' Fields are not quoted, so a semicolon inside a cell's text adds an extra field to
            ' that line.
            PrintLine(f, riga)

            ' Data rows 1 to 7 each write columns 0 to 13, so the row label in column 0 comes
            ' first. Every cell passes through Replace, so a value shown as 12,34 is written as
            ' 12.34. The seven data rows differ only in the row index.
            riga = Replace(AxMSFlexGrid1.TextMatrix(1, 0), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 12), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(1, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid1.TextMatrix(2, 0), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 12), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(2, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid1.TextMatrix(3, 0), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 12), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(3, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid1.TextMatrix(4, 0), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 12), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(4, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid1.TextMatrix(5, 0), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 12), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(5, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid1.TextMatrix(6, 0), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 12), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(6, 13), ",", ".")
            PrintLine(f, riga)

            ' Row 7 is the last row read from the first grid; any further rows the grid may have
            ' are not exported.
            riga = Replace(AxMSFlexGrid1.TextMatrix(7, 0), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 1), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 2), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 3), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 4), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 5), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 6), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 7), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 8), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 9), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 10), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 11), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 12), ",", ".") & ";" & Replace(AxMSFlexGrid1.TextMatrix(7, 13), ",", ".")
            PrintLine(f, riga)

            ' One empty line separates the first grid from the second within the heating block.
            PrintLine(f, "")

            ' Row 0 of the second grid writes only columns 0 and 1, while rows 1 to 8 write
            ' columns 0 to 2, so this line has one field fewer than the lines after it.
            riga = Replace(AxMSFlexGrid2.TextMatrix(0, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(0, 1), ",", ".")
            PrintLine(f, riga)

            ' Rows 1 to 8 of the second grid each write three cells, label column first, with
            ' commas turned into dots.
            riga = Replace(AxMSFlexGrid2.TextMatrix(1, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(1, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(1, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid2.TextMatrix(2, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(2, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(2, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid2.TextMatrix(3, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(3, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(3, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid2.TextMatrix(4, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(4, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(4, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid2.TextMatrix(5, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(5, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(5, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid2.TextMatrix(6, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(6, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(6, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid2.TextMatrix(7, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(7, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(7, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid2.TextMatrix(8, 0), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(8, 1), ",", ".") & ";" & Replace(AxMSFlexGrid2.TextMatrix(8, 2), ",", ".")
            PrintLine(f, riga)

            ' Two empty lines end the heating block before the cooling block begins.
            PrintLine(f, "")
            PrintLine(f, "")

            ' The cooling block repeats the heating layout exactly, but reads AxMSFlexGrid4 for
            ' the wide table and AxMSFlexGrid3 for the three-column table. A layout change in one
            ' block has to be mirrored in the other to keep the two sections aligned.
            riga = "Raffrescamento"
            PrintLine(f, riga)

            ' Same heading scheme as the first grid: an empty first field, then columns 1 to 12 of
            ' row 0.
            riga = ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(0, 12), ",", ".")
            PrintLine(f, riga)

            ' Rows 1 to 7, columns 0 to 13, exactly as for the first grid.
            riga = Replace(AxMSFlexGrid4.TextMatrix(1, 0), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 12), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(1, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid4.TextMatrix(2, 0), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 12), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(2, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid4.TextMatrix(3, 0), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 12), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(3, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid4.TextMatrix(4, 0), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 12), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(4, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid4.TextMatrix(5, 0), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 12), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(5, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid4.TextMatrix(6, 0), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 12), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(6, 13), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid4.TextMatrix(7, 0), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 1), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 2), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 3), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 4), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 5), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 6), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 7), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 8), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 9), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 10), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 11), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 12), ",", ".") & ";" & Replace(AxMSFlexGrid4.TextMatrix(7, 13), ",", ".")
            PrintLine(f, riga)

            ' Single empty line between the two cooling grids, matching the heating block.
            PrintLine(f, "")

            ' Row 0 of the third grid has two fields and rows 1 to 8 have three, as for the second
            ' grid.
            riga = Replace(AxMSFlexGrid3.TextMatrix(0, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(0, 1), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid3.TextMatrix(1, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(1, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(1, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid3.TextMatrix(2, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(2, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(2, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid3.TextMatrix(3, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(3, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(3, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid3.TextMatrix(4, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(4, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(4, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid3.TextMatrix(5, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(5, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(5, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid3.TextMatrix(6, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(6, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(6, 2), ",", ".")
            PrintLine(f, riga)

            riga = Replace(AxMSFlexGrid3.TextMatrix(7, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(7, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(7, 2), ",", ".")
            PrintLine(f, riga)

            ' Last line of the file; no trailing empty line is written after it.
            riga = Replace(AxMSFlexGrid3.TextMatrix(8, 0), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(8, 1), ",", ".") & ";" & Replace(AxMSFlexGrid3.TextMatrix(8, 2), ",", ".")
            PrintLine(f, riga)

            ' Closing here flushes the written lines and releases the file number before the
            ' success message. The file is complete and not held open while the message box waits
            ' for the user.
            FileClose(f)

            ' Reached only when every line above was written without an exception.
            MsgBox("Esportazione avvenuta con successo!", MsgBoxStyle.Information, "PRIVETRO")
        Catch
            ' Closes the file if a number was taken, so a failed export does not keep the file
            ' number or handle open. Output mode emptied the file when it was opened, so a failure
            ' partway leaves a file holding only the lines written before the error.
            If f <> 0 Then FileClose(f)
            ' The exception is discarded: the message is the same whatever failed, and the handler
            ' returns normally.
            MsgBox("Impossibile esportare in formato csv i dati!", MsgBoxStyle.Critical, "Privetro")
        End Try
    End Sub
#End Region

#End Region

End Class
