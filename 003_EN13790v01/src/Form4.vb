''' <summary>
''' About box (Help > "Informazioni su PRIVETRO"). Button1 closes it through its DialogResult.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The version is the one the start page shows.
        Label3.Text = mainform.Label507.Text
    End Sub

End Class
