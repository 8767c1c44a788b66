Partial Public Class dsGrid
End Class
