Partial Public Class dsetApoio

    Public Delegate Sub apoioenderecoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioenderecoRowChangeEvent)

    Public Delegate Sub apoiotipologradouroRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiotipologradouroRowChangeEvent)

    Public Delegate Sub apoioestadoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioestadoRowChangeEvent)

    Public Delegate Sub apoiofoneRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiofoneRowChangeEvent)

    Public Delegate Sub apoiointernetRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiointernetRowChangeEvent)

    Public Delegate Sub apoiocomissaotipoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiocomissaotipoRowChangeEvent)

    Public Delegate Sub apoiocomissaoadRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiocomissaoadRowChangeEvent)

    Public Delegate Sub apoiocomissaodivideRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiocomissaodivideRowChangeEvent)

    Public Delegate Sub apoiocomissaoqtdRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiocomissaoqtdRowChangeEvent)

    Public Delegate Sub apoioformapagcmpRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioformapagcmpRowChangeEvent)

    Public Delegate Sub cartas_coresRowChangeEventHandler(ByVal sender As Object, ByVal e As cartas_coresRowChangeEvent)

    Public Delegate Sub apoiogrupoacessorioRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiogrupoacessorioRowChangeEvent)

    Public Delegate Sub apoiostatusprospectRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiostatusprospectRowChangeEvent)

    Public Delegate Sub apoiorendaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiorendaRowChangeEvent)

    Public Delegate Sub apoiostatustitularRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiostatustitularRowChangeEvent)

    Public Delegate Sub apoiosexotitularRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiosexotitularRowChangeEvent)

    Public Delegate Sub apoiotipoendossoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiotipoendossoRowChangeEvent)

    Public Delegate Sub apoioformapagRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioformapagRowChangeEvent)

    Public Delegate Sub apoiobancoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiobancoRowChangeEvent)

    Public Delegate Sub apoiotipomovimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiotipomovimentoRowChangeEvent)

    Public Delegate Sub apoiobandeiracartaoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiobandeiracartaoRowChangeEvent)

    Public Delegate Sub apoiotipopropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiotipopropostaRowChangeEvent)

    Public Delegate Sub apoiooperacaopropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiooperacaopropostaRowChangeEvent)

    Public Delegate Sub apoioecivilRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioecivilRowChangeEvent)

    Public Delegate Sub apoiorelacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiorelacaoRowChangeEvent)

    Public Delegate Sub apoionaorenovaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoionaorenovaRowChangeEvent)

    Public Delegate Sub apoiostatusclienteRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiostatusclienteRowChangeEvent)

    Public Delegate Sub apoiotipodocumentoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiotipodocumentoRowChangeEvent)

    Public Delegate Sub apoioatividadeRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioatividadeRowChangeEvent)

    Public Delegate Sub apoioprofissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioprofissaoRowChangeEvent)

    Public Class apoioenderecoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioenderecoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioenderecoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioenderecoRow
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

    Public Class apoiotipologradouroRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiotipologradouroRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiotipologradouroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiotipologradouroRow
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

    Public Class apoioestadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioestadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioestadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioestadoRow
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

    Public Class apoiofoneRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiofoneRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiofoneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiofoneRow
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

    Public Class apoiointernetRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiointernetRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiointernetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiointernetRow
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

    Public Class apoiocomissaotipoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiocomissaotipoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiocomissaotipoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiocomissaotipoRow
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

    Public Class apoiocomissaoadRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiocomissaoadRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiocomissaoadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiocomissaoadRow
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

    Public Class apoiocomissaodivideRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiocomissaodivideRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiocomissaodivideRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiocomissaodivideRow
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

    Public Class apoiocomissaoqtdRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiocomissaoqtdRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiocomissaoqtdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiocomissaoqtdRow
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

    Public Class apoioformapagcmpRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioformapagcmpRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioformapagcmpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioformapagcmpRow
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

    Public Class cartas_coresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cartas_coresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cartas_coresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cartas_coresRow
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

    Public Class apoiogrupoacessorioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiogrupoacessorioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiogrupoacessorioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiogrupoacessorioRow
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

    Public Class apoiostatusprospectRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiostatusprospectRow

        Private eventAction As Global.System.Data.DataRowAction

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

    Public Class apoiorendaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiorendaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiorendaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiorendaRow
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

    Public Class apoiostatustitularRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiostatustitularRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiostatustitularRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiostatustitularRow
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

    Public Class apoiosexotitularRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiosexotitularRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiosexotitularRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiosexotitularRow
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

    Public Class apoiotipopropostaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiotipopropostaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiotipopropostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiotipopropostaRow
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

    Public Class apoiooperacaopropostaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiooperacaopropostaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiooperacaopropostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiooperacaopropostaRow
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

    Public Class apoioecivilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioecivilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioecivilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioecivilRow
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

    Public Class apoiorelacaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiorelacaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiorelacaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiorelacaoRow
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

    Public Class apoionaorenovaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoionaorenovaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoionaorenovaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoionaorenovaRow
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

    Public Class apoiostatusclienteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiostatusclienteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiostatusclienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiostatusclienteRow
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

    Public Class apoiotipodocumentoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoiotipodocumentoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoiotipodocumentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoiotipodocumentoRow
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

    Public Class apoioatividadeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioatividadeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioatividadeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioatividadeRow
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

    Public Class apoioprofissaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As apoioprofissaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As apoioprofissaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As apoioprofissaoRow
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
