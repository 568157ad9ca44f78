Public Class Form61

End Class
