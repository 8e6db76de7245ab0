' Imports a file read through the shared reader fl with "~" as the column separator. If the first
' cell starts with an XML declaration, the rows are written to a temporary temp.xml in the current
' directory, passed to ImportaXML and then deleted; otherwise ImportaOld parses them. The reader
' is closed before each return, and any exception makes the result False.
Imports PriveTro.FileZenrotia

Imports System
Imports System.Xml
Imports MySql.Data.MySqlClient

Imports Privetro.Privetro.AllegatoUtils
Imports Privetro.Privetro.Enumerators
Imports Privetro.Privetro.OggettoContrattoUtils

Partial Public Class Edificio

    Public Function Importa(ByVal nomefile As String, Optional ByRef oldtype As Boolean = False) As Boolean
        Try
            Dim stringa As Boolean
            Dim azione As Boolean
            Dim testxml As ArrayList

            fl.ColumnSeparator = "~"c
            fl.OpenRead(nomefile)

            testxml = New ArrayList
            testxml = fl.Read(True, stringa)

            ' If the flag passed to fl.Read is False after the read, nothing is parsed and the
            ' result is False.
            If stringa = True Then
                If Left(testxml(0)(0), 5) = "<?xml" Then
                    CreaFileXML(IO.Directory.GetCurrentDirectory() & "\temp.xml", testxml)
                    azione = ImportaXML(IO.Directory.GetCurrentDirectory() & "\temp.xml", False)
                    Kill(IO.Directory.GetCurrentDirectory() & "\temp.xml")
                Else
                    azione = ImportaOld(testxml)
                    ' oldtype is assigned only on this branch, so the caller's variable keeps its
                    ' previous value on the XML path.
                    oldtype = True
                End If
            Else
                fl.Close()
                Return False
            End If
            fl.Close()
            Return azione
        Catch ex As Exception
            fl.Close()
            Return False
        End Try
    End Function

End Class
