''' <summary>
''' Export dialog of the certification panel (Button4, which first sets vettore and impianto for
''' the PDF rows). It exports the certificate to PDF, or the selected building to a .cnd or .xml
''' file that File > Importa reads back.
''' </summary>
Public Class Form8

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The notes row of the PDF carries the building's notes (Form12).
        If Not edificio_selezionato Is Nothing Then note = edificio_selezionato.DatiAmministrativi.Note
        EsportaPDF()
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        EsportaEdificio("PRIVETRO file (*.cnd)|*.cnd", False)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        EsportaEdificio("PRIVETRO file (*.xml)|*.xml", True)
    End Sub

    Private Sub EsportaEdificio(ByVal filtro As String, ByVal xml As Boolean)
        SaveFileDialog1.Filter = filtro
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim ok As Boolean = False
        ' EsportaXML lets its file errors through; Esporta returns False on them.
        Try
            If xml Then
                ok = edificio_selezionato.EsportaXML(SaveFileDialog1.FileName)
            Else
                ok = edificio_selezionato.Esporta(SaveFileDialog1.FileName, "")
            End If
        Catch
        End Try
        If ok Then
            MsgBox("Esportazione effettuata con successo!", MsgBoxStyle.Information, "PRIVETRO")
            Close()
        Else
            MsgBox("Esportazione NON effettuata!", MsgBoxStyle.Critical, "PRIVETRO")
        End If
    End Sub

End Class
