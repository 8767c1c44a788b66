Public Class rptReciboParcela

End Class
