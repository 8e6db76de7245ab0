Imports EN_13790_v_01

Public Class NeedsTests

    <Fact>
    Public Sub IlCalcoloMensileDaIlFabbisognoDellEdificio()
        Dim f As Form1 = Avvia()
        CalcolaEdificioMilano(f)
        Assert.True(CDbl(f.TextBox57.Text) > 0)
        Assert.True(f.Button1.Visible)
    End Sub

End Class
