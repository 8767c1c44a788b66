Public Class rptGrupoMovimento

End Class
