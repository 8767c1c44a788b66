Partial Public Class frmSeguradorasComissao
    Inherits System.Windows.Forms.Form

End Class
