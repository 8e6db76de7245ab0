Imports Privetro.Privetro

''' <summary>
''' Page 1 of the energy certificate (Visualizza > "Attestato", and Form6's Button2): the selected
''' building's general data, climate and size data and its class. Button1 goes on to page 2 the way
''' Form6 moves between pages: this page is hidden while the next one runs modally, then closed.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a building the fields keep their "-".
        If edificio_selezionato Is Nothing Then Exit Sub
        Dim ed As Edificio = edificio_selezionato
        Label6.Text = ed.Descrizione
        Label8.Text = ed.DestinazioneUso.Descrizione
        Label10.Text = ed.Comune & " (" & ed.Provincia & ")"
        Label12.Text = ed.DatiAmministrativi.Indirizzo
        Label14.Text = "Foglio " & ed.DatiAmministrativi.Foglio & "; Part. " & ed.DatiAmministrativi.Parcella & "; Sub. " & ed.DatiAmministrativi.Subalterno
        Label16.Text = ed.DatiAmministrativi.Intestatario
        Label18.Text = ed.Dati_certificazione.Zona_climatica
        Label20.Text = ed.Dati_certificazione.Gradi_giorno
        Label22.Text = ed.Dati_certificazione.Volume_lordo_riscaldato
        Label24.Text = ed.Dati_certificazione.Superficie_utile_riscaldata
        Label26.Text = ed.Dati_certificazione.Classe
        Label28.Text = ed.Dati_certificazione.EP_T
        Label30.Text = ed.DataEmissione
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f6 As New Form6
        Me.Visible = False
        f6.ShowDialog()
        f6.Dispose()
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
