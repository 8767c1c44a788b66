Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub acessoriosRowChangeEventHandler(ByVal sender As Object, ByVal e As acessoriosRowChangeEvent)
    
    Public Delegate Sub apoiokitgasRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiokitgasRowChangeEvent)
    
    Public Delegate Sub apoiolicenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiolicenciaRowChangeEvent)
    
    Public Delegate Sub apoiorastreadorRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiorastreadorRowChangeEvent)
    
    Public Delegate Sub apoiotipofranquiaRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiotipofranquiaRowChangeEvent)
    
    Public Delegate Sub combustivelRowChangeEventHandler(ByVal sender As Object, ByVal e As combustivelRowChangeEvent)
    
    Public Delegate Sub coresRowChangeEventHandler(ByVal sender As Object, ByVal e As coresRowChangeEvent)
    
    Public Delegate Sub perfilRowChangeEventHandler(ByVal sender As Object, ByVal e As perfilRowChangeEvent)
    
    Public Delegate Sub perguntasRowChangeEventHandler(ByVal sender As Object, ByVal e As perguntasRowChangeEvent)
    
    Public Delegate Sub questionarioRowChangeEventHandler(ByVal sender As Object, ByVal e As questionarioRowChangeEvent)
    
    Public Delegate Sub respostaRowChangeEventHandler(ByVal sender As Object, ByVal e As respostaRowChangeEvent)
    
    Public Delegate Sub seg_itensautoRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itensautoRowChangeEvent)
    
    Public Delegate Sub seg_itensclausulaRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itensclausulaRowChangeEvent)
    
    Public Delegate Sub seg_itenscoberturaRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itenscoberturaRowChangeEvent)
    
    Public Delegate Sub seg_itenscondutorRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_itenscondutorRowChangeEvent)
    
    Public Delegate Sub usoveiculoRowChangeEventHandler(ByVal sender As Object, ByVal e As usoveiculoRowChangeEvent)
    
    Public Delegate Sub veiculosRowChangeEventHandler(ByVal sender As Object, ByVal e As veiculosRowChangeEvent)
    
    Partial Public Class apoiorastreadorRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As apoiorastreadorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoiolicenciaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As apoiolicenciaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As apoiolicenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As apoiolicenciaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class seg_itensclausulaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As seg_itensclausulaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As seg_itensclausulaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As seg_itensclausulaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class perguntasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As perguntasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As perguntasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As perguntasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class questionarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As questionarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As questionarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As questionarioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class perfilRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As perfilRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As perfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As perfilRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class respostaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As respostaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As respostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As respostaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class acessoriosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As acessoriosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As acessoriosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As acessoriosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class veiculosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As veiculosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As veiculosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As veiculosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
