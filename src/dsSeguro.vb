Option Explicit On

Partial Class dsSeguro
End Class
