' Stands in for the ActiveX control Microsoft Chart (AxMSChart20Lib.AxMSChart, the .NET wrapper of
' MSCHRT20.OCX): it keeps the ChartData array it is given ((0, 1) the series title, then one row per
' bar: label, value) and draws the values as plain bars with their figures and labels.
Namespace AxMSChart20Lib

    Public Class AxMSChart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private dati As Object

        ''' <summary>
        ''' DataSource, ContainingControl and OcxState are only stored, and the bars come from
        ''' ChartData alone, unlike MSChart, which can also be bound through DataSource.
        ''' </summary>
        Public Property DataSource As Object
        Public Property ContainingControl As ContainerControl
        Public Property OcxState As AxHost.State

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Property ChartData As Object
            Get
                Return dati
            End Get
            Set(ByVal value As Object)
                dati = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.Window)
            Dim tabella As Object(,) = TryCast(dati, Object(,))
            If tabella Is Nothing OrElse tabella.GetLength(0) < 2 Then Return
            Dim n As Integer = tabella.GetLength(0) - 1
            Dim massimo As Double = 0
            For r As Integer = 1 To n
                massimo = Math.Max(massimo, CDbl(tabella(r, 1)))
            Next
            Dim h As Integer = Font.Height
            TextRenderer.DrawText(e.Graphics, CStr(tabella(0, 1)), Font, New Point(4, 4), SystemColors.ControlText)
            Dim basso As Integer = ClientSize.Height - h - 4
            Dim alto As Integer = basso - (2 * h + 8)
            Dim passo As Integer = (ClientSize.Width - 8) \ n
            For r As Integer = 1 To n
                Dim x As Integer = 4 + (r - 1) * passo
                Dim altezza As Integer = If(massimo > 0, CInt(Math.Max(0, CDbl(tabella(r, 1))) / massimo * alto), 0)
                e.Graphics.FillRectangle(Brushes.SteelBlue, x + 2, basso - altezza, passo - 4, altezza)
                TextRenderer.DrawText(e.Graphics, Format(CDbl(tabella(r, 1)), "0.0"), Font, New Rectangle(x, basso - altezza - h, passo, h), SystemColors.ControlText, TextFormatFlags.HorizontalCenter)
                ' Each label is cut to its first three characters here, where MSChart shows the
                ' whole label.
                TextRenderer.DrawText(e.Graphics, Strings.Left(CStr(tabella(r, 0)), 3), Font, New Rectangle(x, basso + 2, passo, h), SystemColors.ControlText, TextFormatFlags.HorizontalCenter)
            Next
        End Sub
    End Class

End Namespace
