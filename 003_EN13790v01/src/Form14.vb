''' <summary>
''' Primary-energy report of the plant screen (Button188). Form1 keeps one instance and shows it
''' again after each calculation, so the table is rebuilt every time the form becomes visible.
''' </summary>
Public Class Form14

    Private Sub Form14_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then Aggiorna()
    End Sub

    ''' <summary>
    ''' Row 1 is the monthly need before the photovoltaic share (EPh_mensili_totale), row 2 the need
    ''' left after it (EPh_mensili); column 13 holds the yearly totals EPh_totale and EPh.
    ''' </summary>
    Private Sub Aggiorna()
        Dim mesi() As String = {"Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"}
        Dim i As Integer
        AxMSFlexGrid1.ColWidth(0) = 2200
        AxMSFlexGrid1.TextMatrix(1, 0) = "EPh"
        AxMSFlexGrid1.TextMatrix(2, 0) = "EPh al netto del fotovoltaico"
        For i = 1 To 12
            AxMSFlexGrid1.ColWidth(i) = 900
            AxMSFlexGrid1.TextMatrix(0, i) = mesi(i - 1)
            AxMSFlexGrid1.TextMatrix(1, i) = CInt(EPh_mensili_totale(i) * 100) / 100
            AxMSFlexGrid1.TextMatrix(2, i) = CInt(EPh_mensili(i) * 100) / 100
        Next
        AxMSFlexGrid1.ColWidth(13) = 900
        AxMSFlexGrid1.TextMatrix(0, 13) = "Totale"
        AxMSFlexGrid1.TextMatrix(1, 13) = CInt(EPh_totale * 100) / 100
        AxMSFlexGrid1.TextMatrix(2, 13) = CInt(EPh * 100) / 100
    End Sub

End Class
