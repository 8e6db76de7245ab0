' Writes a building's data as a line-per-row XML text file, reverses its character escaping, and
' checksums a written file. CreaFileXML writes an ISO-8859-1 declaration, then each later row
' escaped through String2XML, which swaps markup characters and accented vowels for plain
' substitutes. XML2String maps those substitutes back. CalcolaCRC re-reads a file line by line and
' sums GetCRC values for the data lines. Each method gets its own file number from FreeFile and
' closes it before returning.
Imports System.Xml
Imports System.Text

Partial Public Class Edificio

    Private Function CalcolaCRC(ByVal nomefile As String) As Long

        Dim CRC As Long
        Dim hf As Integer
        Dim riga As String
        Dim i As Integer
        Dim dataroot As Boolean

        CRC = 0
        hf = FreeFile()
        FileOpen(hf, nomefile, OpenMode.Input, OpenAccess.Read)
        i = 0
        dataroot = False
        'ignora le intestazione
        While Not (EOF(hf))
            riga = LineInput(hf)
            riga = Trim(riga)
            ' Lines are trimmed first, so indentation does not affect matching. Only lines after
            ' <dataroot> are summed, and reading stops at the first line starting with <crc>, so
            ' that line and anything after it are left out.
            If riga = "<dataroot>" Then
                dataroot = True
            Else
                If Left(riga, 5) = "<crc>" Then
                    Exit While
                ElseIf dataroot Then
                    CRC = CRC + GetCRC(riga, "CRC_KEY_PLACEHOLDER")
                    i = i + 1
                End If

            End If

        End While
        FileClose(hf)

        Return CRC

    End Function

    Private Sub CreaFileXML(ByVal nomefile As String, ByVal dati As ArrayList)
        ' Scrivo il file xml dell'edificio 

        Dim i As Integer
        Dim hwr As Integer

        ' Apertura del file
        hwr = FreeFile()

        FileOpen(hwr, nomefile, OpenMode.Output, OpenAccess.Write)

        For i = 0 To dati.Count - 1

            ' The element at index 0 is never read; its slot becomes the XML declaration. Later
            ' rows use their first element, escaped with onlycontent False.
            If i = 0 Then
                Print(hwr, "<?xml version=""1.0"" encoding=""ISO-8859-1""?>" + vbCrLf)
            Else
                Dim s As String = String2XML(CStr(dati(i)(0)), False)
                Print(hwr, s + vbCrLf)
            End If

        Next

        FileClose(hwr)

    End Sub
    Private Function String2XML(ByVal s As String, Optional ByVal onlycontent As Boolean = True) As String
        Dim primo As Integer
        String2XML = s
        primo = InStr(s, ">")
        ' Example: for "<nome>A&B</nome>", primo=6 and secondo=4, so tmp="A&B" and the result is
        ' "<nome>A§B</nome>", with the tags left intact.
        If primo > 0 And Not onlycontent Then
            Dim secondo As Integer
            secondo = InStr(Mid(s, primo + 1), "</")
            ' If no "</" follows the first '>', the string is returned unchanged.
            If secondo > 0 Then
                Dim tmp As String
                tmp = Mid(s, primo + 1, secondo - 1) 'estrae il contenuto del campo

                String2XML = Replace(tmp, "<", "#")
                String2XML = Replace(String2XML, ">", "|")
                String2XML = Replace(String2XML, "&", "§")

                String2XML = Replace(String2XML, "à", "a`")
                String2XML = Replace(String2XML, "ì", "i`")
                String2XML = Replace(String2XML, "è", "e`")
                String2XML = Replace(String2XML, "ò", "o`")
                String2XML = Replace(String2XML, "ù", "u`")


                String2XML = Left(s, primo) + String2XML + Mid(s, secondo + primo)
            End If
        Else
            String2XML = Replace(s, "<", "#")
            String2XML = Replace(String2XML, ">", "|")
            String2XML = Replace(String2XML, "&", "§")

            String2XML = Replace(String2XML, "à", "a`")
            String2XML = Replace(String2XML, "ì", "i`")
            String2XML = Replace(String2XML, "è", "e`")
            String2XML = Replace(String2XML, "ò", "o`")
            String2XML = Replace(String2XML, "ù", "u`")

        End If

    End Function
    ''' <summary>
    ''' Applies the inverse substitutions to the whole string.
    ''' </summary>
    Private Function XML2String(ByVal s As String) As String
        XML2String = Replace(s, "#", "<")
        XML2String = Replace(XML2String, "|", ">")
        XML2String = Replace(XML2String, "§", "&")

        XML2String = Replace(XML2String, "a`", "à")
        XML2String = Replace(XML2String, "i`", "ì")
        XML2String = Replace(XML2String, "e`", "è")
        XML2String = Replace(XML2String, "o`", "ò")
        XML2String = Replace(XML2String, "u`", "ù")

    End Function

End Class
