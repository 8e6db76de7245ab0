' Fills the component checklist grids from two of mainform's grids when Button2 is clicked, so
' only the button handler drives it. Each source is counted first, and its rows are then copied
' one after the other into both local grids, with the first source's rows first. The total row
' count is left in n_totale_elementi, which is declared outside this method.
Partial Public Class Form15
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Clear also wipes the header row, so the headers are written again below.
        AxMSFlexGrid2.Clear()
        AxMSFlexGrid1.Clear()
        AxMSFlexGrid1.ColWidth(0) = 400
        AxMSFlexGrid1.ColWidth(1) = 4000
        AxMSFlexGrid1.ColWidth(2) = 1500
        AxMSFlexGrid1.ColWidth(3) = 2150
        AxMSFlexGrid1.ColWidth(4) = 1000

        AxMSFlexGrid1.TextMatrix(0, 0) = "Cod."
        AxMSFlexGrid1.TextMatrix(0, 1) = "Descrizione"
        AxMSFlexGrid1.TextMatrix(0, 2) = "Verifica igrometrica"
        AxMSFlexGrid1.TextMatrix(0, 3) = "Massa superficiale [kg/m2]"
        AxMSFlexGrid1.TextMatrix(0, 4) = "Verifica massa"

        AxMSFlexGrid2.ColWidth(0) = 450
        AxMSFlexGrid2.ColWidth(1) = 4000
        AxMSFlexGrid2.ColWidth(2) = 1750
        AxMSFlexGrid2.ColWidth(3) = 2150
        AxMSFlexGrid2.ColWidth(4) = 700

        AxMSFlexGrid2.TextMatrix(0, 0) = "Cod."
        AxMSFlexGrid2.TextMatrix(0, 1) = "Descrizione"
        AxMSFlexGrid2.TextMatrix(0, 2) = "Trasmittanza [W/m2K]"
        AxMSFlexGrid2.TextMatrix(0, 3) = "Trasmittanza limite [W/m2K]"
        AxMSFlexGrid2.TextMatrix(0, 4) = "Verifica"

        Dim x_aus As Integer
        Dim i As Integer
        Dim n_massa_esterno As Integer = 0
        Dim n_massa_interno As Integer = 0
        ' Counting stops at the first empty description, so rows after a gap are never copied; at
        ' most 99 rows are counted per source.
        For i = 1 To 99

            If mainform.AxMSFlexGrid17.TextMatrix(i, 1) <> "" Then
                n_massa_esterno = n_massa_esterno + 1
            Else
                Exit For
            End If
        Next
        For i = 1 To 99

            If mainform.AxMSFlexGrid1.TextMatrix(i, 1) <> "" Then
                n_massa_interno = n_massa_interno + 1
            Else
                Exit For
            End If
        Next
        n_totale_elementi = n_massa_esterno + n_massa_interno

        For i = 1 To n_massa_esterno
            AxMSFlexGrid2.TextMatrix(i, 1) = mainform.AxMSFlexGrid17.TextMatrix(i, 1)
            ' The first source's transmittance comes from its column 6.
            AxMSFlexGrid2.TextMatrix(i, 2) = mainform.AxMSFlexGrid17.TextMatrix(i, 6)
            AxMSFlexGrid1.TextMatrix(i, 1) = mainform.AxMSFlexGrid17.TextMatrix(i, 1)
        Next

        x_aus = 1
        ' Second-source rows are appended after the first; with 3 and 2 rows, target rows 4 and 5
        ' take source rows 1 and 2 through x_aus, with transmittance read from column 17.
        For i = n_massa_esterno + 1 To n_totale_elementi
            AxMSFlexGrid2.TextMatrix(i, 1) = mainform.AxMSFlexGrid1.TextMatrix(x_aus, 1)
            AxMSFlexGrid2.TextMatrix(i, 2) = mainform.AxMSFlexGrid1.TextMatrix(x_aus, 17)
            AxMSFlexGrid1.TextMatrix(i, 1) = mainform.AxMSFlexGrid1.TextMatrix(x_aus, 1)
            x_aus = x_aus + 1
        Next

    End Sub

End Class
