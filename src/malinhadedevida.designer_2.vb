Partial Class frmMalaPadraoI
    Inherits System.Windows.Forms.Form

End Class
