Partial Public Class dsRenovacoes

    Public Delegate Sub emailRowChangeEventHandler(ByVal sender As Object, ByVal e As emailRowChangeEvent)

    Public Delegate Sub relacaoRowChangeEventHandler(ByVal sender As Object, ByVal e As relacaoRowChangeEvent)

    Public Delegate Sub extraRowChangeEventHandler(ByVal sender As Object, ByVal e As extraRowChangeEvent)

    Public Delegate Sub contasRowChangeEventHandler(ByVal sender As Object, ByVal e As contasRowChangeEvent)

    Public Delegate Sub impostosRowChangeEventHandler(ByVal sender As Object, ByVal e As impostosRowChangeEvent)

    Public Delegate Sub pendenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As pendenciasRowChangeEvent)

    Public Delegate Sub reciboapoliceRowChangeEventHandler(ByVal sender As Object, ByVal e As reciboapoliceRowChangeEvent)

    Public Delegate Sub producaoRowChangeEventHandler(ByVal sender As Object, ByVal e As producaoRowChangeEvent)

    Public Delegate Sub prospect_historicoRowChangeEventHandler(ByVal sender As Object, ByVal e As prospect_historicoRowChangeEvent)

    Public Delegate Sub cartoesRowChangeEventHandler(ByVal sender As Object, ByVal e As cartoesRowChangeEvent)

    Public Delegate Sub recibosRowChangeEventHandler(ByVal sender As Object, ByVal e As recibosRowChangeEvent)

    Public Delegate Sub RenovacoesRowChangeEventHandler(ByVal sender As Object, ByVal e As RenovacoesRowChangeEvent)

    Public Delegate Sub comissoesrecebergeralRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoesrecebergeralRowChangeEvent)

    Public Delegate Sub comissoesrecebidasgeralRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoesrecebidasgeralRowChangeEvent)

    Public Delegate Sub extratoRowChangeEventHandler(ByVal sender As Object, ByVal e As extratoRowChangeEvent)

    Public Delegate Sub recibocomissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As recibocomissaoRowChangeEvent)

    Public Delegate Sub producaodetalhadaRowChangeEventHandler(ByVal sender As Object, ByVal e As producaodetalhadaRowChangeEvent)

    Public Delegate Sub parcelasclienteRowChangeEventHandler(ByVal sender As Object, ByVal e As parcelasclienteRowChangeEvent)

    Public Delegate Sub prospectRowChangeEventHandler(ByVal sender As Object, ByVal e As prospectRowChangeEvent)

    Public Delegate Sub grupoativoRowChangeEventHandler(ByVal sender As Object, ByVal e As grupoativoRowChangeEvent)

    Public Delegate Sub itensautoRowChangeEventHandler(ByVal sender As Object, ByVal e As itensautoRowChangeEvent)

    Public Delegate Sub clientesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientesRowChangeEvent)

    Public Delegate Sub enderecoRowChangeEventHandler(ByVal sender As Object, ByVal e As enderecoRowChangeEvent)

    Public Delegate Sub foneRowChangeEventHandler(ByVal sender As Object, ByVal e As foneRowChangeEvent)

    Public Class emailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As emailRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As emailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As emailRow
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

    Public Class relacaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As relacaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As relacaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relacaoRow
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

    Public Class extraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As extraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As extraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As extraRow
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

    Public Class contasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As contasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As contasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As contasRow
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

    Public Class impostosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As impostosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As impostosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As impostosRow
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

    Public Class pendenciasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As pendenciasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As pendenciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As pendenciasRow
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

    Public Class reciboapoliceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As reciboapoliceRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As reciboapoliceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As reciboapoliceRow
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

    Public Class producaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As producaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As producaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As producaoRow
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

    Public Class prospect_historicoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As prospect_historicoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As prospect_historicoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As prospect_historicoRow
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

    Public Class cartoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cartoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cartoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cartoesRow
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

    Public Class recibosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As recibosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As recibosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As recibosRow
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

    Public Class RenovacoesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RenovacoesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RenovacoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RenovacoesRow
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

    Public Class comissoesrecebergeralRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As comissoesrecebergeralRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As comissoesrecebergeralRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As comissoesrecebergeralRow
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

    Public Class comissoesrecebidasgeralRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As comissoesrecebidasgeralRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As comissoesrecebidasgeralRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As comissoesrecebidasgeralRow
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

    Public Class extratoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As extratoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As extratoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As extratoRow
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

    Public Class recibocomissaoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As recibocomissaoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As recibocomissaoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As recibocomissaoRow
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

    Public Class producaodetalhadaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As producaodetalhadaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As producaodetalhadaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As producaodetalhadaRow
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

    Public Class parcelasclienteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As parcelasclienteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As parcelasclienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As parcelasclienteRow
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

    Public Class prospectRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As prospectRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As prospectRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As prospectRow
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

    Public Class grupoativoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As grupoativoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As grupoativoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As grupoativoRow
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

    Public Class itensautoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As itensautoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As itensautoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As itensautoRow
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

    Public Class clientesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As clientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As clientesRow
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

    Public Class enderecoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As enderecoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As enderecoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As enderecoRow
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

    Public Class foneRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As foneRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As foneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As foneRow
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
