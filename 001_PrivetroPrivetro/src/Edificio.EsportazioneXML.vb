' Writes the lines from CreaDatiXML to a file, one CRLF-ended line each: EsportaXML uses VB
' file-number I/O and passes withcrc on, while Esporta writes through FileZenrotia.File, ends with
' WriteCRC and reports failure as False.
Imports System.Data.OleDb
Imports System.Xml
Imports FileZenrotia
Partial Public Class Edificio
    Private Function GetCRC(ByVal s As String, ByVal CryptString As String) As Long
        Dim result As Long = 0
        Dim x As Integer
        Dim tmp As Byte
        Dim car1 As Byte
        Dim car2 As Byte
        For x = 0 To s.Length - 1
            car1 = Asc(s.Substring(x, 1))
            ' The key repeats, so with a 2-character key, positions 0 to 4 of s use key positions
            ' 0, 1, 0, 1, 0.
            car2 = Asc(CryptString.Substring(x Mod CryptString.Length, 1))
            tmp = car1 Xor car2
            result += tmp
        Next
        GetCRC = result
    End Function
    'Esporta la struttura xml ed i contenuti
    Public Function EsportaXML(ByVal nomefile As String, Optional ByVal withcrc As Boolean = False, Optional ByVal version As String = "") As Boolean
        Dim ff As Integer
        Dim Elenco As ArrayList
        Dim i As Integer
        ff = FreeFile()
        ' The file is opened before Try, so a failed open throws without FileClose, while Finally
        ' still closes the file when CreaDatiXML throws.
        FileOpen(ff, nomefile, OpenMode.Output)
        Try
            Elenco = CreaDatiXML(withcrc, version)
            For i = 0 To Elenco.Count - 1
                Print(ff, Elenco(i) & vbCrLf)
            Next
        Finally
            FileClose(ff)
        End Try
        Return True
    End Function
    Public Function Esporta(ByVal nomefile As String, Optional ByVal version As String = "") As Boolean
        Dim Elenco As ArrayList
        Dim objFile As FileZenrotia.File = Nothing
        Dim i As Integer
        Try
            Elenco = CreaDatiXML(False, version)
            objFile = New FileZenrotia.File

            objFile.OpenWrite(nomefile)
            For i = 0 To Elenco.Count - 1
                objFile.Write(Elenco(i) & vbCrLf)
            Next
            objFile.WriteCRC()
            objFile.Close()
            Return True
        Catch ex As Exception
            ' Any exception lands here, including one from CreaDatiXML, and objFile is still
            ' Nothing if it came before construction.
            If objFile IsNot Nothing Then objFile.Close()
            Return False
        End Try

    End Function

End Class
