''' <summary>
''' Loading splash window; title, size and centring are set in InitializeComponent.
''' </summary>
Public Class Form2

End Class
