' Stands in for the ActiveX control Microsoft FlexGrid (AxMSFlexGridLib.AxMSFlexGrid, the .NET wrapper of
' MSFLXGRD.OCX) and its KeyPress event: a Rows x Cols matrix of text drawn as a grid whose row 0 and
' column 0 are fixed. A click selects a cell (Row, Col, RowSel, SelChange), a key typed on the grid comes
' out as KeyPressEvent, and a cell outside the grid throws, as with the real control.
Namespace AxMSFlexGridLib

    ' The code calls TextMatrix(r, c) and also the accessor names get_TextMatrix/set_TextMatrix, which one
    ' VB property can't offer: this class has the methods, AxMSFlexGrid the property, over the same cells.
    ' It is a plain Control (ScrollableControl, for the scroll bars), not an AxHost, which Mono leaves unmade.
    Public Class AxMSFlexGridBase
        Inherits ScrollableControl
        Implements System.ComponentModel.ISupportInitialize

        Protected celle As String(,) = New String(1, 1) {}

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Function get_TextMatrix(ByVal row As Integer, ByVal col As Integer) As String
            Return If(celle(row, col), "")
        End Function

        Public Sub set_TextMatrix(ByVal row As Integer, ByVal col As Integer, ByVal value As String)
            celle(row, col) = value
            Invalidate()
        End Sub
    End Class

    Public Class AxMSFlexGrid
        Inherits AxMSFlexGridBase

        Private larghezze As Integer() = {-1, -1}   ' twips; -1 is the default width, 0 hides the column
        Private riga As Integer = 1
        Private colonna As Integer = 1
        Private rigaSel As Integer = 1

        Public Event SelChange As EventHandler
        Public Event KeyPressEvent As DMSFlexGridEvents_KeyPressEventHandler

        Public Property ContainingControl As ContainerControl
        Public Property OcxState As AxHost.State

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            AggiornaArea()
        End Sub

        Public Shadows Property TextMatrix(ByVal row As Integer, ByVal col As Integer) As String
            Get
                Return MyBase.get_TextMatrix(row, col)
            End Get
            Set(ByVal value As String)
                MyBase.set_TextMatrix(row, col, value)
            End Set
        End Property

        Public Property Rows As Integer
            Get
                Return celle.GetLength(0)
            End Get
            Set(ByVal value As Integer)
                Ridimensiona(value, Cols)
            End Set
        End Property

        Public Property Cols As Integer
            Get
                Return celle.GetLength(1)
            End Get
            Set(ByVal value As Integer)
                Ridimensiona(Rows, value)
            End Set
        End Property

        Public Property ColWidth(ByVal index As Integer) As Integer
            Get
                Return larghezze(index)
            End Get
            Set(ByVal value As Integer)
                larghezze(index) = value
                AggiornaArea()
            End Set
        End Property

        ' Setting Row from code collapses the selection to that row and raises SelChange.
        Public Property Row As Integer
            Get
                Return riga
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= Rows Then Throw New ArgumentOutOfRangeException("Row")
                riga = value
                rigaSel = value
                Invalidate()
                RaiseEvent SelChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property Col As Integer
            Get
                Return colonna
            End Get
        End Property

        Public ReadOnly Property RowSel As Integer
            Get
                Return rigaSel
            End Get
        End Property

        ' The text of the current cell (Row, Col).
        Public Overrides Property Text As String
            Get
                Return TextMatrix(riga, colonna)
            End Get
            Set(ByVal value As String)
                TextMatrix(riga, colonna) = value
            End Set
        End Property

        ' Blanks every cell, the fixed ones too; the size stays.
        Public Sub Clear()
            Array.Clear(celle, 0, celle.Length)
            Invalidate()
        End Sub

        ' Keeps the cells and column widths that still fit in the new size.
        Private Sub Ridimensiona(ByVal righe As Integer, ByVal colonne As Integer)
            Dim nuove As String(,) = New String(righe - 1, colonne - 1) {}
            For r As Integer = 0 To Math.Min(righe, Rows) - 1
                For c As Integer = 0 To Math.Min(colonne, Cols) - 1
                    nuove(r, c) = celle(r, c)
                Next
            Next
            Dim vecchie As Integer = larghezze.Length
            ReDim Preserve larghezze(colonne - 1)
            For c As Integer = vecchie To colonne - 1
                larghezze(c) = -1
            Next
            celle = nuove
            AggiornaArea()
        End Sub

        Private Function LarghezzaPx(ByVal col As Integer) As Integer
            Return If(larghezze(col) < 0, 64, larghezze(col) \ 15)
        End Function

        Private Function AltezzaRiga() As Integer
            Return Font.Height + 4
        End Function

        Private Sub AggiornaArea()
            Dim larghezza As Integer = 0
            For c As Integer = 0 To Cols - 1
                larghezza += LarghezzaPx(c)
            Next
            AutoScrollMinSize = New Size(larghezza, Rows * AltezzaRiga())
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.AppWorkspace)
            Dim h As Integer = AltezzaRiga()
            Dim y As Integer = AutoScrollPosition.Y
            For r As Integer = 0 To Rows - 1
                Dim x As Integer = AutoScrollPosition.X
                For c As Integer = 0 To Cols - 1
                    Dim w As Integer = LarghezzaPx(c)
                    If w > 0 AndAlso x < ClientSize.Width AndAlso x + w > 0 AndAlso y < ClientSize.Height AndAlso y + h > 0 Then
                        Dim cella As New Rectangle(x, y, w, h)
                        Dim scelta As Boolean = (r = riga AndAlso c = colonna)
                        Dim fondo As Color = If(r = 0 OrElse c = 0, SystemColors.Control, If(scelta, SystemColors.Highlight, SystemColors.Window))
                        Using pennello As New SolidBrush(fondo)
                            e.Graphics.FillRectangle(pennello, cella)
                        End Using
                        e.Graphics.DrawRectangle(SystemPens.ControlDark, x, y, w - 1, h - 1)
                        TextRenderer.DrawText(e.Graphics, celle(r, c), Font, cella, If(scelta, SystemColors.HighlightText, SystemColors.ControlText),
                                              TextFormatFlags.VerticalCenter Or TextFormatFlags.LeftAndRightPadding Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
                    End If
                    x += w
                Next
                y += h
            Next
        End Sub

        ' A click on a cell makes it the current one; a click on the fixed column selects that row.
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim r As Integer = (e.Y - AutoScrollPosition.Y) \ AltezzaRiga()
            Dim c As Integer = -1
            Dim x As Integer = AutoScrollPosition.X
            For i As Integer = 0 To Cols - 1
                If e.X >= x AndAlso e.X < x + LarghezzaPx(i) Then c = i
                x += LarghezzaPx(i)
            Next
            If r >= 1 AndAlso r < Rows AndAlso c >= 0 AndAlso Cols > 1 Then
                riga = r
                colonna = Math.Max(c, 1)
                rigaSel = r
                Invalidate()
                RaiseEvent SelChange(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            RaiseEvent KeyPressEvent(Me, New DMSFlexGridEvents_KeyPressEvent(CShort(Asc(e.KeyChar))))
        End Sub
    End Class

    Public Delegate Sub DMSFlexGridEvents_KeyPressEventHandler(ByVal sender As Object, ByVal e As DMSFlexGridEvents_KeyPressEvent)

    Public Class DMSFlexGridEvents_KeyPressEvent
        Public keyAscii As Short

        Public Sub New(ByVal keyAscii As Short)
            Me.keyAscii = keyAscii
        End Sub
    End Class

End Namespace
