Option Strict Off
Option Explicit On

Partial Public Class dsDevSeguros
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fatura_detalheRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property titulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.tituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'titulo' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.tituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtvenc() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.dtvencColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtvenc' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.dtvencColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtcomissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.dtcomissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtcomissao' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.dtcomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtpagto() As String
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.dtpagtoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtpagto' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.dtpagtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlparcela() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.vlparcelaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlparcela' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.vlparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcelacalculo() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.parcelacalculoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcelacalculo' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.parcelacalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imposto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.impostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imposto' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.impostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comissao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.comissaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comissao' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.comissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.prod01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod01' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.prod01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.prod02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod02' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.prod02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.prod03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod03' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.prod03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.prod04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod04' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.prod04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.prod05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod05' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.prod05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.prod06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod06' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.prod06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.chaveparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveparcela' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.chaveparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavecomissao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefatura_detalhe.chavecomissaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavecomissao' in table 'fatura_detalhe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefatura_detalhe.chavecomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.parcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaNull()
            Me(Me.tablefatura_detalhe.parcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstituloNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.tituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettituloNull()
            Me(Me.tablefatura_detalhe.tituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtvencNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.dtvencColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtvencNull()
            Me(Me.tablefatura_detalhe.dtvencColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtcomissaoNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.dtcomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtcomissaoNull()
            Me(Me.tablefatura_detalhe.dtcomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtpagtoNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.dtpagtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtpagtoNull()
            Me(Me.tablefatura_detalhe.dtpagtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlparcelaNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.vlparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlparcelaNull()
            Me(Me.tablefatura_detalhe.vlparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelacalculoNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.parcelacalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelacalculoNull()
            Me(Me.tablefatura_detalhe.parcelacalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimpostoNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.impostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimpostoNull()
            Me(Me.tablefatura_detalhe.impostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomissaoNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.comissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomissaoNull()
            Me(Me.tablefatura_detalhe.comissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod01Null() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.prod01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod01Null()
            Me(Me.tablefatura_detalhe.prod01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod02Null() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.prod02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod02Null()
            Me(Me.tablefatura_detalhe.prod02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod03Null() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.prod03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod03Null()
            Me(Me.tablefatura_detalhe.prod03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod04Null() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.prod04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod04Null()
            Me(Me.tablefatura_detalhe.prod04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod05Null() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.prod05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod05Null()
            Me(Me.tablefatura_detalhe.prod05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod06Null() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.prod06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod06Null()
            Me(Me.tablefatura_detalhe.prod06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveparcelaNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.chaveparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveparcelaNull()
            Me(Me.tablefatura_detalhe.chaveparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavecomissaoNull() As Boolean
            Return Me.IsNull(Me.tablefatura_detalhe.chavecomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavecomissaoNull()
            Me(Me.tablefatura_detalhe.chavecomissaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class imprecibosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As imprecibosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As imprecibosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As imprecibosRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class seg_parcelasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As seg_parcelasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As seg_parcelasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As seg_parcelasRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoioformapagRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As apoioformapagRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As apoioformapagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As apoioformapagRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoiobancoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As apoiobancoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As apoiobancoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As apoiobancoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class renovacoesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As renovacoesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As renovacoesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As renovacoesRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rateioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As rateioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As rateioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As rateioRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class videoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As videoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As videoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As videoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class grupo_ativoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As grupo_ativoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As grupo_ativoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As grupo_ativoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class grupo_movimentoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As grupo_movimentoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As grupo_movimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As grupo_movimentoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class itens_autoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As itens_autoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As itens_autoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As itens_autoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class itens_reRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As itens_reRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As itens_reRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As itens_reRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class propostaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As propostaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As propostaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As propostaRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class fatura_detalheRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As fatura_detalheRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As fatura_detalheRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As fatura_detalheRow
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
    
    Public Delegate Sub apoiobancoRowChangeEventHandler(ByVal sender As Object, ByVal e As apoiobancoRowChangeEvent)
    
    Public Delegate Sub apoioformapagRowChangeEventHandler(ByVal sender As Object, ByVal e As apoioformapagRowChangeEvent)
    
    Public Delegate Sub fatura_detalheRowChangeEventHandler(ByVal sender As Object, ByVal e As fatura_detalheRowChangeEvent)
    
    Public Delegate Sub grupo_ativoRowChangeEventHandler(ByVal sender As Object, ByVal e As grupo_ativoRowChangeEvent)
    
    Public Delegate Sub grupo_movimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As grupo_movimentoRowChangeEvent)
    
    Public Delegate Sub imprecibosRowChangeEventHandler(ByVal sender As Object, ByVal e As imprecibosRowChangeEvent)
    
    Public Delegate Sub itens_autoRowChangeEventHandler(ByVal sender As Object, ByVal e As itens_autoRowChangeEvent)
    
    Public Delegate Sub itens_reRowChangeEventHandler(ByVal sender As Object, ByVal e As itens_reRowChangeEvent)
    
    Public Delegate Sub propostaRowChangeEventHandler(ByVal sender As Object, ByVal e As propostaRowChangeEvent)
    
    Public Delegate Sub rateioRowChangeEventHandler(ByVal sender As Object, ByVal e As rateioRowChangeEvent)
    
    Public Delegate Sub renovacoesRowChangeEventHandler(ByVal sender As Object, ByVal e As renovacoesRowChangeEvent)
    
    Public Delegate Sub seg_parcelasRowChangeEventHandler(ByVal sender As Object, ByVal e As seg_parcelasRowChangeEvent)
    
    Public Delegate Sub videoRowChangeEventHandler(ByVal sender As Object, ByVal e As videoRowChangeEvent)
End Class
