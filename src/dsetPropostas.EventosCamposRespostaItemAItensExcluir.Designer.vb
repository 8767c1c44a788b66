Partial Public Class dsetPropostas

    Public Delegate Sub seg_pastaRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_pastaRowChangeEvent)

    Public Delegate Sub apoiocampossegurocapaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiocampossegurocapaRowChangeEvent)

    Public Delegate Sub campos_capaRowChangeEventHandler(ByVal sender As Object, ByVal e As campos_capaRowChangeEvent)

    Public Delegate Sub campos_respostaRowChangeEventHandler(ByVal sender As Object, ByVal e As campos_respostaRowChangeEvent)

    Public Delegate Sub apoiocamposseguroitemRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiocamposseguroitemRowChangeEvent)

    Public Delegate Sub campos_resposta_itemRowChangeEventHandler(ByVal sender As Object, ByVal e As campos_resposta_itemRowChangeEvent)

    Public Delegate Sub camposseguroitemRowChangeEventHandler(ByVal sender As Object, ByVal e As camposseguroitemRowChangeEvent)

    Public Delegate Sub camposseguroitemRERowChangeEventHandler(ByVal sender As Object, ByVal e As camposseguroitemRERowChangeEvent)

    Public Delegate Sub camposseguroitemPessoasRowChangeEventHandler(ByVal sender As Object, ByVal e As camposseguroitemPessoasRowChangeEvent)

    Public Delegate Sub itens_excluirRowChangeEventHandler(ByVal sender As Object, ByVal e As itens_excluirRowChangeEvent)

    Public Delegate Sub propostaRowChangeEventHandler(ByVal sender As Object, ByVal e As propostaRowChangeEvent)

    Public Class campos_resposta_itemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As campos_resposta_itemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As campos_resposta_itemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As campos_resposta_itemRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class camposseguroitemRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As camposseguroitemRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As camposseguroitemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As camposseguroitemRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class camposseguroitemRERowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As camposseguroitemRERow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As camposseguroitemRERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As camposseguroitemRERow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class camposseguroitemPessoasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As camposseguroitemPessoasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As camposseguroitemPessoasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As camposseguroitemPessoasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class itens_excluirRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As itens_excluirRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As itens_excluirRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As itens_excluirRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
