Option Strict Off
Option Explicit On

Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub extraitemrRowChangeEventHandler(ByVal sender As Object, ByVal e As extraitemrRowChangeEvent)
    
    Public Delegate Sub obsitemrRowChangeEventHandler(ByVal sender As Object, ByVal e As obsitemrRowChangeEvent)
    
    Public Delegate Sub assinaRowChangeEventHandler(ByVal sender As Object, ByVal e As assinaRowChangeEvent)
    
    Public Delegate Sub acessoriosRowChangeEventHandler(ByVal sender As Object, ByVal e As acessoriosRowChangeEvent)
    
    Public Delegate Sub capaRowChangeEventHandler(ByVal sender As Object, ByVal e As capaRowChangeEvent)
    
    Public Delegate Sub perfilRowChangeEventHandler(ByVal sender As Object, ByVal e As perfilRowChangeEvent)
    
    Public Delegate Sub premiosRowChangeEventHandler(ByVal sender As Object, ByVal e As premiosRowChangeEvent)
    
    Public Delegate Sub beneficiariosRowChangeEventHandler(ByVal sender As Object, ByVal e As beneficiariosRowChangeEvent)
    
    Public Delegate Sub coberturasRowChangeEventHandler(ByVal sender As Object, ByVal e As coberturasRowChangeEvent)
    
    Public Delegate Sub coberturaspRowChangeEventHandler(ByVal sender As Object, ByVal e As coberturaspRowChangeEvent)
    
    Public Delegate Sub coberturasrRowChangeEventHandler(ByVal sender As Object, ByVal e As coberturasrRowChangeEvent)
    
    Public Delegate Sub condutoresRowChangeEventHandler(ByVal sender As Object, ByVal e As condutoresRowChangeEvent)
    
    Public Delegate Sub dependentesRowChangeEventHandler(ByVal sender As Object, ByVal e As dependentesRowChangeEvent)
    
    Public Delegate Sub parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As parcelasRowChangeEvent)
    
    Public Delegate Sub alteracoesRowChangeEventHandler(ByVal sender As Object, ByVal e As alteracoesRowChangeEvent)
    
    Public Delegate Sub itenspessoasRowChangeEventHandler(ByVal sender As Object, ByVal e As itenspessoasRowChangeEvent)
    
    Public Delegate Sub contatosRowChangeEventHandler(ByVal sender As Object, ByVal e As contatosRowChangeEvent)
    
    Public Delegate Sub comissoespessoasRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoespessoasRowChangeEvent)
    
    Public Delegate Sub clausulaspRowChangeEventHandler(ByVal sender As Object, ByVal e As clausulaspRowChangeEvent)
    
    Public Delegate Sub extraitempRowChangeEventHandler(ByVal sender As Object, ByVal e As extraitempRowChangeEvent)
    
    Public Delegate Sub obsitempRowChangeEventHandler(ByVal sender As Object, ByVal e As obsitempRowChangeEvent)
    
    Public Delegate Sub clientepjRowChangeEventHandler(ByVal sender As Object, ByVal e As clientepjRowChangeEvent)
    
    Public Delegate Sub clientepfRowChangeEventHandler(ByVal sender As Object, ByVal e As clientepfRowChangeEvent)
    
    Public Delegate Sub clausulasRowChangeEventHandler(ByVal sender As Object, ByVal e As clausulasRowChangeEvent)
    
    Public Delegate Sub comissoesRowChangeEventHandler(ByVal sender As Object, ByVal e As comissoesRowChangeEvent)
    
    Public Delegate Sub itensRowChangeEventHandler(ByVal sender As Object, ByVal e As itensRowChangeEvent)
    
    Public Delegate Sub extraitemRowChangeEventHandler(ByVal sender As Object, ByVal e As extraitemRowChangeEvent)
    
    Public Delegate Sub obsitemRowChangeEventHandler(ByVal sender As Object, ByVal e As obsitemRowChangeEvent)
    
    Public Delegate Sub obspropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As obspropostaRowChangeEvent)
    
    Public Delegate Sub itensreRowChangeEventHandler(ByVal sender As Object, ByVal e As itensreRowChangeEvent)
    
    Public Delegate Sub extrapropostaRowChangeEventHandler(ByVal sender As Object, ByVal e As extrapropostaRowChangeEvent)
    
    Public Delegate Sub clausulasrRowChangeEventHandler(ByVal sender As Object, ByVal e As clausulasrRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class clausulasrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As clausulasrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As clausulasrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As clausulasrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class extraitemrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As extraitemrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As extraitemrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As extraitemrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class obsitemrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As obsitemrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As obsitemrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As obsitemrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
