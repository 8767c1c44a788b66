Partial Class dsetCEP

End Class
