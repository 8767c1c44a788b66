Public Class rptGrupoAtivo

End Class
