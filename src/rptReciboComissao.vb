''' <summary>
''' Declares the report class with an empty body and no code.
''' </summary>
Public Class rptReciboComissao

End Class
