Imports EN_13790_v_01

Public Class AvvioTests

    <Fact>
    Public Sub IlProgrammaSiAvviaEFormLoadRiempieLeCombo()
        ' Avvia alone must run the load code: the combos hold their fixed lists, at the counts
        ' asserted, and privetro.mdb exists in the working folder.
        Dim f As Form1 = Avvia()
        Assert.Equal("Lombardia", f.ComboBox2.Text)
        Assert.Equal("Edifici residenziali", f.ComboBox11.Items(0))
        Assert.Equal(12, f.ComboBox11.Items.Count)
        Assert.Equal(7, f.ComboBox53.Items.Count)
        Assert.Equal(4, f.ComboBox46.Items.Count)
        Assert.Equal(8, f.CheckedListBox1.Items.Count)
        Assert.True(f.ComboBox14.Items.Count > 0)
        Assert.True(IO.File.Exists("privetro.mdb"))
    End Sub

End Class
