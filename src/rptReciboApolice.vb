Public Class rptReciboApolice

End Class
