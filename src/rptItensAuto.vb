Public Class rptItensAuto

End Class
