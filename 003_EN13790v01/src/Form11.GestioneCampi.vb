' Keeps the form's input fields consistent as the user edits them. Picking an entry in ComboBox3
' fills TextBox2 and TextBox20 with a fixed pair of numbers and turns ComboBox12 on or off. Each
' numeric text box handles LostFocus the same way: its text goes into the shared field t,
' ReplacePointtoComma runs, and the result from t is written back. An empty result is then set to
' 0. Because every handler uses the one field t, each one must copy into t, call the routine and
' read t back in that order, with nothing in between.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only ComboBox3's handler changes this control here: it is disabled and emptied for the two
    ''' "Singolo" entries and enabled for every other selection.
    ''' </summary>
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Matching is by exact text, so an entry whose wording differs from these literals leaves
    ''' TextBox2 and TextBox20 as they were, but still enables ComboBox12.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "Singolo" Then
            ' The numbers are Doubles assigned to Text, so they are turned into strings under the
            ' current culture. For example, choosing "Doppio" gives 3.3 and 0.7, which an Italian
            ' locale shows with a comma.
            TextBox2.Text = 5.9
            TextBox20.Text = 0.82
        ElseIf ComboBox3.Text = "Singolo selettivo" Then
            TextBox2.Text = 3.2
            TextBox20.Text = 0.66
        ElseIf ComboBox3.Text = "Doppio" Then
            TextBox2.Text = 3.3
            TextBox20.Text = 0.7
        ElseIf ComboBox3.Text = "Doppio con rivestimento selettivo pirolitico" Then
            TextBox2.Text = 2
            TextBox20.Text = 0.64
        ElseIf ComboBox3.Text = "Doppio con rivestimento selettivo catodico" Then
            TextBox2.Text = 2
            TextBox20.Text = 0.62
        ElseIf ComboBox3.Text = "Triplo" Then
            TextBox2.Text = 1.8
            TextBox20.Text = 0.6
        ElseIf ComboBox3.Text = "Triplo con rivestimento selettivo pirolitico" Then
            TextBox2.Text = 1.4
            TextBox20.Text = 0.55
        ElseIf ComboBox3.Text = "Triplo con rivestimento selettivo catodico" Then
            TextBox2.Text = 1.4
            TextBox20.Text = 0.53
        End If
        ' This runs after the lookup for any selection, including text that matched none of the
        ' branches above.
        If ComboBox3.Text = "Singolo" Or ComboBox3.Text = "Singolo selettivo" Then
            ComboBox12.Enabled = False
            ' Clearing the text here means a value chosen earlier does not stay visible once the
            ' control is disabled.
            ComboBox12.Text = ""
        Else
            ComboBox12.Enabled = True
        End If
    End Sub

#Region "finestra abitazioni"
    ''' <summary>
    ''' The same pattern repeats for each handler below, and only the text box named changes.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        ' t is shared by the whole class, not local, so it holds the last value any handler
        ' processed.
        t = TextBox1.Text
        ' ReplacePointtoComma takes no arguments, so it can only act through shared state such as
        ' t. Whatever it leaves in t is what goes back into the box.
        ReplacePointtoComma()
        TextBox1.Text = t
        ' The check comes after the write-back, so text that is empty after processing also
        ' becomes "0". This avoids leaving a blank entry in a field that is read as a number.
        If TextBox1.Text = "" Then
            TextBox1.Text = 0
        End If
    End Sub

    Private Sub TextBox10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.LostFocus
        t = TextBox10.Text
        ReplacePointtoComma()
        TextBox10.Text = t
        If TextBox10.Text = "" Then
            TextBox10.Text = 0
        End If
    End Sub

    Private Sub TextBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.LostFocus
        t = TextBox11.Text
        ReplacePointtoComma()
        TextBox11.Text = t
        If TextBox11.Text = "" Then
            TextBox11.Text = 0
        End If
    End Sub

    Private Sub TextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.LostFocus
        t = TextBox12.Text
        ReplacePointtoComma()
        TextBox12.Text = t
        If TextBox12.Text = "" Then
            TextBox12.Text = 0
        End If
    End Sub

    Private Sub TextBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        t = TextBox13.Text
        ReplacePointtoComma()
        TextBox13.Text = t
        If TextBox13.Text = "" Then
            TextBox13.Text = 0
        End If
    End Sub

    Private Sub TextBox14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.LostFocus
        t = TextBox14.Text
        ReplacePointtoComma()
        TextBox14.Text = t
        If TextBox14.Text = "" Then
            TextBox14.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' TextBox2 is also filled by the ComboBox3 handler. A preset value only passes through this
    ''' handler when the box loses focus after the user has been in it.
    ''' </summary>
    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        t = TextBox2.Text
        ReplacePointtoComma()
        TextBox2.Text = t
        If TextBox2.Text = "" Then
            TextBox2.Text = 0
        End If
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        t = TextBox3.Text
        ReplacePointtoComma()
        TextBox3.Text = t
        If TextBox3.Text = "" Then
            TextBox3.Text = 0
        End If
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        t = TextBox4.Text
        ReplacePointtoComma()
        TextBox4.Text = t
        If TextBox4.Text = "" Then
            TextBox4.Text = 0
        End If
    End Sub
    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        t = TextBox5.Text
        ReplacePointtoComma()
        TextBox5.Text = t
        If TextBox5.Text = "" Then
            TextBox5.Text = 0
        End If
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        t = TextBox6.Text
        ReplacePointtoComma()
        TextBox6.Text = t
        If TextBox6.Text = "" Then
            TextBox6.Text = 0
        End If
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        t = TextBox7.Text
        ReplacePointtoComma()
        TextBox7.Text = t
        If TextBox7.Text = "" Then
            TextBox7.Text = 0
        End If
    End Sub
    Private Sub TextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus
        t = TextBox8.Text
        ReplacePointtoComma()
        TextBox8.Text = t
        If TextBox8.Text = "" Then
            TextBox8.Text = 0
        End If
    End Sub

    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        t = TextBox9.Text
        ReplacePointtoComma()
        TextBox9.Text = t
        If TextBox9.Text = "" Then
            TextBox9.Text = 0
        End If
    End Sub
#End Region

    ''' <summary>
    ''' These boxes sit outside the region but follow the same copy, convert, write-back and
    ''' default-to-zero steps.
    ''' </summary>
    Private Sub TextBox25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.LostFocus
        t = TextBox25.Text
        ReplacePointtoComma()
        TextBox25.Text = t
        If TextBox25.Text = "" Then
            TextBox25.Text = 0
        End If
    End Sub
    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        t = TextBox26.Text
        ReplacePointtoComma()
        TextBox26.Text = t
        If TextBox26.Text = "" Then
            TextBox26.Text = 0
        End If
    End Sub

    Private Sub TextBox27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.LostFocus
        t = TextBox27.Text
        ReplacePointtoComma()
        TextBox27.Text = t
        If TextBox27.Text = "" Then
            TextBox27.Text = 0
        End If
    End Sub

    Private Sub TextBox28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.LostFocus
        t = TextBox28.Text
        ReplacePointtoComma()
        TextBox28.Text = t
        If TextBox28.Text = "" Then
            TextBox28.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' The last handler in the list; a new numeric box needs its own copy of this block to get the
    ''' same normalisation.
    ''' </summary>
    Private Sub TextBox29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.LostFocus
        t = TextBox29.Text
        ReplacePointtoComma()
        TextBox29.Text = t
        If TextBox29.Text = "" Then
            TextBox29.Text = 0
        End If
    End Sub
End Class
