Partial Public Class Form6
    Inherits System.Windows.Forms.Form
    
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim f5 As New Form5
        ' Hidden, not closed, so it stays alive while the next page runs modally.
        Me.Visible = False
        ' Blocks until Form5 closes; this form is not shown again.
        f5.ShowDialog()
    End Sub
    
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f7 As New Form7
        Me.Visible = False
        f7.ShowDialog()
    End Sub
End Class
