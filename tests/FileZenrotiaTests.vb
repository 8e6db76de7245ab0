Imports Xunit

Public Class FileZenrotiaTests

    ''' <summary>
    ''' Writes two rows through OpenWrite, Write, WriteCRC and Close, in that order, and returns the
    ''' path so the tests can read the file back or alter it.
    ''' </summary>
    Private Function Scrivi(ByVal nome As String) As String
        Dim percorso As String = IO.Path.Combine(IO.Path.GetTempPath(), nome)
        Dim fl As New FileZenrotia.File
        fl.ValidSuffix = "CND"
        fl.RowSeparator = "¶"
        fl.ColumnSeparator = "~"
        fl.OpenWrite(percorso)
        ' The row and column separators are already in the text given to Write, the closing "¶"
        ' included.
        fl.Write("Milano~12,5~àèì¶")
        fl.Write("secondo~riga¶")
        fl.WriteCRC()
        fl.Close()
        Return percorso
    End Function

    <Fact>
    Public Sub FileCifratoSiRileggeConLeStesseRigheEColonne()
        Dim percorso As String = Scrivi("zenrotia_ok.cnd")
        Dim fl As New FileZenrotia.File
        fl.ValidSuffix = "CND"
        fl.RowSeparator = "¶"
        fl.ColumnSeparator = "~"
        ' Six characters from offset 3 differ from "Milano", so the text is not stored as written.
        Assert.NotEqual("Milano", IO.File.ReadAllText(percorso).Substring(3, 6))
        Assert.True(fl.IsValid(percorso))
        Assert.True(fl.OpenRead(percorso))
        Dim crccheck As Boolean
        ' Read sets crccheck through its ByRef parameter.
        Dim righe As ArrayList = fl.Read(True, crccheck)
        fl.Close()
        Assert.True(crccheck)
        Assert.Equal(New String() {"Milano", "12,5", "àèì"}, CType(righe(0), String()))
        Assert.Equal(New String() {"secondo", "riga"}, CType(righe(1), String()))
    End Sub

    <Fact>
    Public Sub FileAlteratoNonPassaIlControlloCRC()
        Dim percorso As String = Scrivi("zenrotia_ko.cnd")
        Dim dati As Byte() = IO.File.ReadAllBytes(percorso)
        ' Flipping the lowest bit of byte 6 changes the content. Read then returns Nothing and
        ' sets crccheck to False.
        dati(6) = dati(6) Xor CByte(1)
        IO.File.WriteAllBytes(percorso, dati)
        Dim fl As New FileZenrotia.File
        fl.ValidSuffix = "CND"
        Dim crccheck As Boolean = True
        fl.OpenRead(percorso)
        Assert.Null(fl.Read(True, crccheck))
        fl.Close()
        Assert.False(crccheck)
        ' IsValid rejects the file when ValidSuffix does not match the suffix it was written with.
        Assert.False(New FileZenrotia.File With {.ValidSuffix = "XYZ"}.IsValid(percorso))
    End Sub

End Class
