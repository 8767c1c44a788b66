''' <summary>
''' Shows the inherited production screen grouped by producer name, joining each proposal to its
''' producer on codprod.
''' </summary>
Public Class frmProducaoProdutor
    Inherits frmProducaoRamo

    Public Sub New()
        Me.Name = "frmProducaoProdutor"
        Me.Text = "Produção por Produtor"
    End Sub

    Protected Overrides ReadOnly Property Agrupamento() As String()
        Get
            Return New String() {"produtores.nome", "seg_proposta inner join produtores on seg_proposta.codprod=produtores.codprod"}
        End Get
    End Property
End Class
