Partial Public Class dsGrafico
    Partial Class extratoDataTable

    End Class

End Class
