Imports Privetro.Privetro

''' <summary>
''' Page 3 of the energy certificate (Form6's Button1): the certifier's notes and recommendations
''' kept with the building (Form12) and the certifier. Button1 goes back to page 2 the way Form6
''' moves between pages: this page is hidden while page 2 runs modally, then closed.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a building the fields keep their "-".
        If edificio_selezionato Is Nothing Then Exit Sub
        Dim dati As DatiAmministrativi = edificio_selezionato.DatiAmministrativi
        Label5.Text = dati.Note
        Label7.Text = dati.Appunti
        Label9.Text = dati.Appunti2
        Label11.Text = dati.Appunti3
        Label13.Text = dati.Certificatore
        Label15.Text = dati.Num_albo
        Label17.Text = edificio_selezionato.DataEmissione
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f6 As New Form6
        Me.Visible = False
        f6.ShowDialog()
        f6.Dispose()
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
