Namespace dsetCEPTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class cepRUATableAdapter
        Inherits System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        Public Sub New()
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

    End Class

End Namespace
