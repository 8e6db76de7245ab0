Partial Class Form16
    Inherits System.Windows.Forms.Form

End Class
