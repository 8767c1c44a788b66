Partial Public Class dsNFE

    Public Delegate Sub nfe_prestadoresRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_prestadoresRowChangeEvent)

    Public Delegate Sub nfe_tomadoresRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_tomadoresRowChangeEvent)

    Public Delegate Sub nfe_rpsRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_rpsRowChangeEvent)

    Public Delegate Sub nfe_codigoservicoRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_codigoservicoRowChangeEvent)

    Public Delegate Sub nfe_parametrosRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_parametrosRowChangeEvent)

    Public Delegate Sub nfe_mesesRowChangeEventHandler(ByVal sender As Object, ByVal e As nfe_mesesRowChangeEvent)

    Public Delegate Sub impressaoRowChangeEventHandler(ByVal sender As Object, ByVal e As impressaoRowChangeEvent)

    Public Class nfe_codigoservicoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_codigoservicoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_codigoservicoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_codigoservicoRow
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

    Public Class nfe_parametrosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_parametrosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_parametrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_parametrosRow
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

    Public Class nfe_mesesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As nfe_mesesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As nfe_mesesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As nfe_mesesRow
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

    Public Class impressaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As impressaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As impressaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As impressaoRow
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
