''' <summary>
''' The report class has an empty body and adds no code.
''' </summary>
Public Class rptPagar

End Class
