' Stand-in for PDFcreatorCND.exe, the outside PDF converter that Module1.EsportaPDF starts with Shell
' after writing temp.cnd beside the program. It reads temp.cnd from its own folder with FileZenrotia.File
' (the settings of Module1's FileDct: rows "¶", columns "~", encrypted, no CRC) and writes its rows,
' one text line each, into temp.pdf in the same folder.
Module PDFcreatorCND

    Const Margine As Integer = 50
    Const Interlinea As Integer = 14
    Const RighePagina As Integer = 53

    Dim cartella As String

    Function Main() As Integer
        ' Started by Shell with the program's "\" path, Mono keeps the "\" in the exe's path and takes the folder
        ' above as the application base, so FileZenrotia.dll beside the exe is loaded from this exe's real folder.
        cartella = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location.Replace("\"c, IO.Path.DirectorySeparatorChar))
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf CercaAssembly
        Return Converti()
    End Function

    Function CercaAssembly(ByVal sender As Object, ByVal e As ResolveEventArgs) As Reflection.Assembly
        Dim fn As String = IO.Path.Combine(cartella, New Reflection.AssemblyName(e.Name).Name & ".dll")
        If IO.File.Exists(fn) Then Return Reflection.Assembly.LoadFrom(fn)
        Return Nothing
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Function Converti() As Integer
        Dim FileDct As New FileZenrotia.File
        FileDct.RowSeparator = "¶"
        FileDct.ColumnSeparator = "~"c

        If Not FileDct.OpenRead(IO.Path.Combine(cartella, "temp.cnd")) Then
            Console.Error.WriteLine("temp.cnd non trovato in " & cartella)
            Return 1
        End If
        Dim righe As ArrayList = FileDct.Read(False)
        FileDct.Close()
        If righe Is Nothing Then
            Console.Error.WriteLine("temp.cnd non leggibile")
            Return 1
        End If
        ' Every row ends with the separator, so the last piece after it is empty.
        If righe.Count > 0 AndAlso Join(righe(righe.Count - 1), "~") = "" Then righe.RemoveAt(righe.Count - 1)

        Dim testo As New List(Of String)
        For Each r As String() In righe
            testo.Add(Join(r, " "))
        Next
        IO.File.WriteAllBytes(IO.Path.Combine(cartella, "temp.pdf"), ScriviPDF(testo))
        Return 0
    End Function

    ' A PDF string in WinAnsi: \ ( ) escaped, control characters as spaces, bytes above 126 as octal.
    Function StringaPDF(ByVal s As String) As String
        Dim sb As New Text.StringBuilder("(")
        For Each c As Char In s
            Dim b As Integer = Asc(c)
            If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                sb.Append("\"c).Append(c)
            ElseIf b < 32 Then
                sb.Append(" "c)
            ElseIf b > 126 Then
                sb.Append("\").Append(Convert.ToString(b, 8).PadLeft(3, "0"c))
            Else
                sb.Append(c)
            End If
        Next
        Return sb.Append(")").ToString()
    End Function

    Function ScriviPDF(ByVal righe As List(Of String)) As Byte()
        Dim pagine As Integer = Math.Max(1, (righe.Count + RighePagina - 1) \ RighePagina)
        Dim oggetti As New List(Of String)
        Dim kids As New Text.StringBuilder
        For p As Integer = 0 To pagine - 1
            kids.Append(4 + 2 * p).Append(" 0 R ")
        Next
        oggetti.Add("<< /Type /Catalog /Pages 2 0 R >>")
        oggetti.Add("<< /Type /Pages /Kids [ " & kids.ToString() & "] /Count " & pagine & " >>")
        oggetti.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
        For p As Integer = 0 To pagine - 1
            Dim flusso As New Text.StringBuilder
            flusso.Append("BT /F1 10 Tf " & Interlinea & " TL " & Margine & " " & (842 - Margine) & " Td" & vbLf)
            For i As Integer = p * RighePagina To Math.Min(righe.Count, (p + 1) * RighePagina) - 1
                flusso.Append(StringaPDF(righe(i))).Append(" Tj T*" & vbLf)
            Next
            flusso.Append("ET")
            oggetti.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
            oggetti.Add("<< /Length " & flusso.Length & " >>" & vbLf & "stream" & vbLf & flusso.ToString() & vbLf & "endstream")
        Next

        ' Everything is ASCII, so character positions are byte offsets.
        Dim pdf As New Text.StringBuilder("%PDF-1.4" & vbLf)
        Dim posizioni As New List(Of Integer)
        For n As Integer = 0 To oggetti.Count - 1
            posizioni.Add(pdf.Length)
            pdf.Append(n + 1).Append(" 0 obj" & vbLf).Append(oggetti(n)).Append(vbLf & "endobj" & vbLf)
        Next
        Dim xref As Integer = pdf.Length
        pdf.Append("xref" & vbLf & "0 " & (oggetti.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each pos As Integer In posizioni
            pdf.Append(pos.ToString("D10")).Append(" 00000 n " & vbLf)
        Next
        pdf.Append("trailer" & vbLf & "<< /Size " & (oggetti.Count + 1) & " /Root 1 0 R >>" & vbLf)
        pdf.Append("startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
        Return Text.Encoding.ASCII.GetBytes(pdf.ToString())
    End Function

End Module
