''' <summary>
''' Shows the inherited production screen grouped by insurer description, joining each proposal to
''' its insurer on codseg.
''' </summary>
Public Class frmProducaoSeguradora
    Inherits frmProducaoRamo

    Public Sub New()
        Me.Name = "frmProducaoSeguradora"
        Me.Text = "Produção por Seguradora"
    End Sub

    Protected Overrides ReadOnly Property Agrupamento() As String()
        Get
            Return New String() {"seguradoras.descricao", "seg_proposta inner join seguradoras on seg_proposta.codseg=seguradoras.codseg"}
        End Get
    End Property
End Class
