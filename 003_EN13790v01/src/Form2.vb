''' <summary>
''' Loading splash window; title, size and centring are set in InitializeComponent.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Ends the wait window. Under Mono a form closed while a modal Form1 is the active window stays
    ''' on screen, so the window is disposed instead.
    ''' </summary>
    Public Shadows Sub Close()
        Dispose()
    End Sub

End Class
