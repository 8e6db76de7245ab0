Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Page 2 shows the building on the main form: the indicators of each service (the values of the
    ''' earlier screens and Panel8), the mean transmittances, the heat balance and the plants.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim m As Form1 = mainform
        Dim caselle() As Label = {Label61, Label62, Label63, Label64, Label66, Label68, Label69, _
            Label71, Label73, Label74, Label75, Label76, Label78, Label79, Label80, Label81, Label83, Label84, Label85, _
            Label35, Label91, Label95, Label96, Label97, Label98, Label99, Label100, Label102, Label104}
        Dim valori() As String = {m.TextBox61.Text, m.TextBox62.Text, m.TextBox70.Text, m.TextBox72.Text, m.TextBox2.Text, m.TextBox47.Text, m.TextBox393.Text, _
            m.TextBox444.Text, m.TextBox442.Text, m.TextBox443.Text, m.TextBox36.Text, m.TextBox436.Text, m.TextBox438.Text, m.TextBox437.Text, m.TextBox42.Text, _
            m.TextBox452.Text, m.TextBox454.Text, m.TextBox453.Text, m.TextBox35.Text, _
            Trasmittanza_media_involucro, Trasmittanza_media_copertura, Trasmittanza_media_basamento, Trasmittanza_media_serramenti, _
            m.TextBox57.Text, m.TextBox58.Text, m.TextBox59.Text, m.TextBox60.Text, m.TextBox394.Text, m.ComboBox56.Text}
        For i As Integer = 0 To caselle.Length - 1
            caselle(i).Text = valori(i)
        Next
        ' The program gives no mean transmittance for stairwell, attic and cellar floors.
        Label92.Text = "-"
        Label93.Text = "-"
        Label94.Text = "-"
        Label101.Text = Scelta(m.GroupBox31)
        Label103.Text = Scelta(m.GroupBox34)
        Label105.Text = Scelta(m.GroupBox37)
        CheckBox1.Checked = m.RadioButton25.Checked
        CheckBox2.Checked = m.CheckBox52.Checked
        CheckBox3.Checked = m.CheckBox53.Checked
    End Sub

    ''' <summary>The text of the checked radio button of a group, "-" when none is checked.</summary>
    Private Function Scelta(ByVal gruppo As GroupBox) As String
        For Each c As Control In gruppo.Controls
            If TypeOf c Is RadioButton AndAlso CType(c, RadioButton).Checked Then Return c.Text
        Next
        Return "-"
    End Function
    
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim f5 As New Form5
        ' Hidden while the next page runs modally, then closed with it.
        Me.Visible = False
        f5.ShowDialog()
        f5.Dispose()
        Me.DialogResult = DialogResult.Cancel
    End Sub
    
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f7 As New Form7
        Me.Visible = False
        f7.ShowDialog()
        f7.Dispose()
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
