Partial Class Form70
    Inherits System.Windows.Forms.Form

End Class
