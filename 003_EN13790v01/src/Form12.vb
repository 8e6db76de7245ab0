''' <summary>
''' The certifier's notes (Inserisci > "Note del Certificatore"). The notes belong to the selected
''' building's DatiAmministrativi and are saved with it; Module1.note carries them to the PDF.
''' </summary>
Public Class Form12

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a building only the module's note can be edited.
        If edificio_selezionato Is Nothing Then
            TextBox1.Text = note
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            TextBox4.Enabled = False
        Else
            TextBox1.Text = edificio_selezionato.DatiAmministrativi.Note
            TextBox2.Text = edificio_selezionato.DatiAmministrativi.Appunti
            TextBox3.Text = edificio_selezionato.DatiAmministrativi.Appunti2
            TextBox4.Text = edificio_selezionato.DatiAmministrativi.Appunti3
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        note = TextBox1.Text
        If Not edificio_selezionato Is Nothing Then
            edificio_selezionato.DatiAmministrativi.Note = TextBox1.Text
            edificio_selezionato.DatiAmministrativi.Appunti = TextBox2.Text
            edificio_selezionato.DatiAmministrativi.Appunti2 = TextBox3.Text
            edificio_selezionato.DatiAmministrativi.Appunti3 = TextBox4.Text
            db.SalvaEdificio(edificio_selezionato)
        End If
        Close()
    End Sub

End Class
