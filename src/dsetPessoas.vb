Partial Class dsetPessoas
    Partial Public Class seg_itenspessoasDataTable

    End Class

End Class
