Imports Microsoft.VisualBasic
Imports System.io

''' <summary>
''' Reads and writes delimited text files whose bytes can be XOR-masked with a repeating key, and
''' appends a 4-byte checksum that is the sum of the masked bytes. To write, call OpenWrite, then
''' Write for each piece, then WriteCRC, then Close. To read, call OpenRead, then Read, then Close.
''' </summary>
Public Class File
    ''' <summary>
    ''' DeCrypt raises this with a step count that grows by one about every tenth of the data, and
    ''' then with 10 at the end.
    ''' </summary>
    Public Event ProgressState(ByVal perc As Integer)

    Private nf As Integer = 0
    Private _colsep As Char = ","
    Private _rowsep As String = vbCrLf
    Private _validsuffix As String = ""

    Private CryptString As String = "f;dhj:ewc.AjoNp,eTREjérnUYè%$seeòwDpàGFDùoGv?n&Jek$fsKmAwLjvjs!slS(£rt=T"
    ''' <summary>
    ''' This is carried across Crypt calls, so consecutive Write calls continue the key sequence
    ''' instead of restarting it. Only Close resets it to 0.
    ''' </summary>
    Private CryptIndex As Integer = 0
    Private stream As IO.Stream
    Private buffer As Byte()
    Private buffcrc(3) As Byte
    ''' <summary>
    ''' Holds the sum of the masked bytes, added up by Crypt while writing and recomputed from
    ''' scratch by DeCrypt while reading.
    ''' </summary>
    Private crc As Long
    Private crcread As Long
    ''' <summary>
    ''' Makes Read strip the suffix only on the first call after OpenRead.
    ''' </summary>
    Private firstread As Boolean = True
    Private _cripted As Boolean = True

    Public Sub New()
        crc = 0
    End Sub

    Public Property Cripted() As Boolean
        Get
            Return _cripted
        End Get
        Set(ByVal Value As Boolean)
            _cripted = Value
        End Set
    End Property

    Public Property ColumnSeparator() As Char
        Get
            Return _colsep
        End Get
        Set(ByVal Value As Char)
            _colsep = Value
        End Set
    End Property

    Public Property RowSeparator() As String
        Get
            Return _rowsep
        End Get
        Set(ByVal Value As String)
            _rowsep = Value
        End Set
    End Property

    Public Property ValidSuffix() As String
        Get
            Return _validsuffix
        End Get
        Set(ByVal Value As String)
            _validsuffix = Value
        End Set
    End Property


    ''' <summary>
    ''' Each character becomes a byte through Asc and is XORed with the key character at CryptIndex.
    ''' For example, "AB" with CryptIndex 0 uses key characters 0 and 1 and leaves CryptIndex at 2.
    ''' When _cripted is False, the bytes pass through unchanged, and neither crc nor CryptIndex
    ''' moves.
    ''' </summary>
    Private Function Crypt(ByVal s As String) As Byte()
        Dim ret(s.Length - 1) As Byte
        Dim j As Integer
        Dim b As Byte
        Dim c As Byte

        For j = 0 To s.Length - 1
            b = Asc(s.Substring(j, 1))
            If _cripted Then
                c = Asc(CryptString.Substring(CryptIndex, 1))
                ret(j) = b Xor c
                crc += ret(j)
                CryptIndex = (CryptIndex + 1) Mod CryptString.Length
            Else
                ret(j) = b
            End If
        Next

        Return ret
    End Function

    ''' <summary>
    ''' The key index is j Mod key length, so decoding always starts at key position 0. The progress
    ''' step is perc = Int(s1/10)+1, so s1 = 25 gives perc 3 and events at 3, 6 … 24, which is eight
    ''' events before the final 10.
    ''' </summary>
    Private Function DeCrypt(ByVal b As Byte(), Optional ByVal withcrc As Boolean = True) As String
        Dim ret As String = ""
        Dim perc, j, percentage, s1 As Integer
        Dim buffcrc() As Byte

        crc = 0

        If withcrc Then
            s1 = b.Length - 4
        Else
            s1 = b.Length
        End If
        perc = Int(s1 / 10) + 1
        percentage = 0
        For j = 0 To s1 - 1
            crc += b(j)
            If _cripted Then
                ret &= Chr(b(j) Xor Asc(CryptString.Substring(j Mod CryptString.Length, 1)))
            Else
                ret &= Chr(b(j))
            End If
            If (j + 1) Mod perc = 0 Then
                percentage = percentage + 1
                RaiseEvent ProgressState(percentage)
            End If

        Next
        ' The trailing 4 bytes are combined low byte first into the stored checksum.
        If withcrc Then
            ReDim buffcrc(3)
            Dim r As Integer = 0
            For j = b.Length - 4 To b.Length - 1
                buffcrc(r) = b(j)
                r = r + 1
            Next
            crcread = BytesToLong(buffcrc)
        End If
        RaiseEvent ProgressState(10)
        Return ret
    End Function

    ''' <summary>
    ''' Returns True at once when no suffix is set. Otherwise it decodes the first Len(suffix) bytes
    ''' and compares them with the suffix. With withcrc, the buffer gets 4 extra elements, so
    ''' DeCrypt's s1 still equals the suffix length.
    ''' </summary>
    Public Function IsValid(ByVal filename As String, Optional ByVal withcrc As Boolean = True) As Boolean
        'mi dice se il file puo essere aperto o meno

        Try
            If _validsuffix = "" Then Return True

            stream = IO.File.Open(filename, IO.FileMode.Open)
            Dim ll As Integer = Len(_validsuffix)
            If withcrc Then
                ReDim buffer(ll + 3)
            Else
                ReDim buffer(ll - 1)
            End If
            stream.Read(buffer, 0, ll)
            Dim s As String = DeCrypt(buffer, withcrc)
            stream.Close()
            If s = _validsuffix Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            If stream IsNot Nothing Then stream.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads the whole file into buffer, and the stream stays open until Close.
    ''' </summary>
    Public Function OpenRead(ByVal filename As String) As Boolean
        Try
            firstread = True
            stream = IO.File.Open(filename, IO.FileMode.Open)
            ReDim buffer(stream.Length - 1)
            stream.Read(buffer, 0, stream.Length)
            Return True
        Catch ex As Exception
            If stream IsNot Nothing Then stream.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' FileMode.Create truncates any existing file, and crc is reset so the checksum covers only
    ''' this file.
    ''' </summary>
    Public Function OpenWrite(ByVal filename As String) As Boolean
        nf = FreeFile()
        Try
            crc = 0
            stream = IO.File.Open(filename, IO.FileMode.Create, IO.FileAccess.Write)
            Return True
        Catch ex As Exception
            If stream IsNot Nothing Then stream.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resetting CryptIndex to 0 lines the next written file up with DeCrypt, which always starts
    ''' at key position 0.
    ''' </summary>
    Public Function Close() As Boolean
        Try
            stream.Close()
            CryptIndex = 0
            crc = 0
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns an ArrayList of String arrays, one per row. "a,b" &amp; vbCrLf &amp; "c" gives
    ''' {"a","b"} and {"c"}. On a checksum mismatch, crccheck becomes False and the result is
    ''' Nothing, and any exception also returns Nothing.
    ''' </summary>
    Public Function Read(Optional ByVal withcrc As Boolean = True, Optional ByRef crccheck As Boolean = False) As ArrayList
        Dim ll As String()
        Dim a As ArrayList
        Dim x As Integer
        Dim line As String
        Dim al As String()
        Try
            ' The trailing bytes are expected only when masking is on, because WriteCRC writes
            ' nothing for files that are not masked.
            line = DeCrypt(buffer, withcrc And _cripted)
            If firstread Then
                firstread = False
                If _validsuffix <> "" Then
                    line = Mid(line, Len(_validsuffix) + 1)
                End If
            End If
            ' The checksum is compared only when both masking and withcrc are on, and crccheck is
            ' left untouched otherwise.
            If _cripted Then
                If withcrc Then
                    If crc <> crcread Then
                        crccheck = False
                        Return Nothing
                    Else
                        crccheck = True
                    End If
                End If
            End If
            ll = Split(line, _rowsep)
            a = New ArrayList
            For x = 0 To UBound(ll)
                al = Split(ll(x), CType(_colsep, String))
                a.Add(al)
            Next

            Return a
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The suffix is written only while the stream is still empty, which is before the first line.
    ''' The caller must include the row and column separators in line.
    ''' </summary>
    Public Function Write(ByVal line As String) As Boolean
        Try
            If stream.Length = 0 Then
                If _validsuffix <> "" Then
                    Dim b() As Byte = Crypt(_validsuffix)
                    stream.Write(b, 0, b.Length)
                End If
            End If

            buffer = Crypt(line)
            stream.Write(buffer, 0, buffer.Length)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Call this after the last Write and before Close. It writes the low 32 bits of crc, low byte
    ''' first.
    ''' </summary>
    Public Function WriteCRC() As Boolean
        Try
            If _cripted Then
                LongToBytes(buffcrc, crc)
                stream.Write(buffcrc, 0, 4)
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Swaps a comma decimal separator for a dot, so 3,5 formatted by a comma culture becomes
    ''' "3.5".
    ''' </summary>
    Public Function NumToString(ByVal num As Double) As String
        Return Replace(num.ToString, ",", ".")
    End Function

    Private Sub LongToBytes(ByRef TheArray() As Byte, ByRef TheLong As Long)
        TheArray(0) = CType(TheLong And &HFF&, Byte)
        TheArray(1) = CType((TheLong And &HFF00&) / &H100, Byte)
        TheArray(2) = CType((TheLong And &HFF0000) / &H10000, Byte)
        TheArray(3) = CType((TheLong And &HFF000000&) / &H1000000, Byte)
    End Sub


    ''' <summary>
    ''' This is the inverse of LongToBytes, with TheArray(0) as the low byte. For example, {1,2,0,0}
    ''' gives 1 + 2*256 = 513.
    ''' </summary>
    Function BytesToLong(ByRef TheArray() As Byte) As Long
        BytesToLong = TheArray(0) + TheArray(1) * 256 + _
                      TheArray(2) * &H10000 + TheArray(3) * &H1000000
    End Function

End Class
