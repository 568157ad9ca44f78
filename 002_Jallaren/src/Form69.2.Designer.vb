Partial Class Form69
    Inherits System.Windows.Forms.Form

End Class
