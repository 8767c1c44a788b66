Partial Public Class dsCadAux

    Public Delegate Sub seguradoras_agendaRowChangeEventHandler(ByVal sender As Object, ByVal e As seguradoras_agendaRowChangeEvent)

    Public Delegate Sub usoveiculoRowChangeEventHandler(ByVal sender As Object, ByVal e As usoveiculoRowChangeEvent)

    Public Delegate Sub produtoresRowChangeEventHandler(ByVal sender As Object, ByVal e As produtoresRowChangeEvent)

    Public Delegate Sub apoiorateioRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiorateioRowChangeEvent)

    Public Delegate Sub grupospropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As grupospropostaRowChangeEvent)

    Public Delegate Sub apoiostatusprospectRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiostatusprospectRowChangeEvent)

    Public Delegate Sub apoiostatusatendimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiostatusatendimentoRowChangeEvent)

    Public Delegate Sub apoioatendimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioatendimentoRowChangeEvent)

    Public Delegate Sub apoiofluxocaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiofluxocaRowChangeEvent)

    Public Delegate Sub configura_caRowChangeEventHandler(ByVal sender As Object, ByVal e As configura_caRowChangeEvent)

    Partial Public Class apoiostatusprospectRowChangeEvent
        Public Sub New(ByVal row As apoiostatusprospectRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiostatusprospectRow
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

    Public Class apoiostatusatendimentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiostatusatendimentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiostatusatendimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiostatusatendimentoRow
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

    Public Class apoioatendimentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioatendimentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioatendimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioatendimentoRow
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

    Public Class apoiofluxocaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiofluxocaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiofluxocaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiofluxocaRow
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

    Public Class configura_caRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As configura_caRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As configura_caRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As configura_caRow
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
