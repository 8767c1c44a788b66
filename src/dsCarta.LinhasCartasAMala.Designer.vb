Option Strict Off
Option Explicit On

Partial Public Class dsCarta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CartasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCarneNull() As Boolean
            Return Me.IsNull(Me.tableCartas.CarneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCarneNull()
            Me(Me.tableCartas.CarneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit6Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit6Null()
            Me(Me.tableCartas.Tit6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit7Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit7Null()
            Me(Me.tableCartas.Tit7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit8Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit8Null()
            Me(Me.tableCartas.Tit8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes6Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes6Null()
            Me(Me.tableCartas.Des6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes7Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes7Null()
            Me(Me.tableCartas.Des7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes8Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes8Null()
            Me(Me.tableCartas.Des8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdatacartaNull() As Boolean
            Return Me.IsNull(Me.tableCartas.datacartaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdatacartaNull()
            Me(Me.tableCartas.datacartaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class licenciamentoRow
        Inherits Global.System.Data.DataRow
        
        Private tablelicenciamento As licenciamentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelicenciamento = CType(Me.Table,licenciamentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property final() As String
            Get
                Try 
                    Return CType(Me(Me.tablelicenciamento.finalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'final' in table 'licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelicenciamento.finalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mesauto() As String
            Get
                Try 
                    Return CType(Me(Me.tablelicenciamento.mesautoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mesauto' in table 'licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelicenciamento.mesautoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mescaminhao() As String
            Get
                Try 
                    Return CType(Me(Me.tablelicenciamento.mescaminhaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mescaminhao' in table 'licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelicenciamento.mescaminhaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfinalNull() As Boolean
            Return Me.IsNull(Me.tablelicenciamento.finalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfinalNull()
            Me(Me.tablelicenciamento.finalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmesautoNull() As Boolean
            Return Me.IsNull(Me.tablelicenciamento.mesautoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmesautoNull()
            Me(Me.tablelicenciamento.mesautoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmescaminhaoNull() As Boolean
            Return Me.IsNull(Me.tablelicenciamento.mescaminhaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmescaminhaoNull()
            Me(Me.tablelicenciamento.mescaminhaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class cnhRow
        Inherits Global.System.Data.DataRow
        
        Private tablecnh As cnhDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecnh = CType(Me.Table,cnhDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property check() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecnh.checkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'check' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.checkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property destinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.destinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'destinatario' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.destinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property relacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.relacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacao' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.relacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vencimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecnh.vencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.vencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtor' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.produtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codigocliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecnh.codigoclienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigocliente' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.codigoclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codigoprodutor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecnh.codigoprodutorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoprodutor' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.codigoprodutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emailcliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.emailclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailcliente' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.emailclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emailrelacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.emailrelacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailrelacao' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.emailrelacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emailcondutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.emailcondutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailcondutor' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.emailcondutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fones() As String
            Get
                Try 
                    Return CType(Me(Me.tablecnh.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fones' in table 'cnh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecnh.fonesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscheckNull() As Boolean
            Return Me.IsNull(Me.tablecnh.checkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcheckNull()
            Me(Me.tablecnh.checkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablecnh.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstatusNull()
            Me(Me.tablecnh.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdestinatarioNull() As Boolean
            Return Me.IsNull(Me.tablecnh.destinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdestinatarioNull()
            Me(Me.tablecnh.destinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablecnh.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettipoNull()
            Me(Me.tablecnh.tipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrelacaoNull() As Boolean
            Return Me.IsNull(Me.tablecnh.relacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrelacaoNull()
            Me(Me.tablecnh.relacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsclienteNull() As Boolean
            Return Me.IsNull(Me.tablecnh.clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetclienteNull()
            Me(Me.tablecnh.clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tablecnh.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvencimentoNull()
            Me(Me.tablecnh.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tablecnh.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailNull()
            Me(Me.tablecnh.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprodutorNull() As Boolean
            Return Me.IsNull(Me.tablecnh.produtorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprodutorNull()
            Me(Me.tablecnh.produtorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodigoclienteNull() As Boolean
            Return Me.IsNull(Me.tablecnh.codigoclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodigoclienteNull()
            Me(Me.tablecnh.codigoclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodigoprodutorNull() As Boolean
            Return Me.IsNull(Me.tablecnh.codigoprodutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodigoprodutorNull()
            Me(Me.tablecnh.codigoprodutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailclienteNull() As Boolean
            Return Me.IsNull(Me.tablecnh.emailclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailclienteNull()
            Me(Me.tablecnh.emailclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailrelacaoNull() As Boolean
            Return Me.IsNull(Me.tablecnh.emailrelacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailrelacaoNull()
            Me(Me.tablecnh.emailrelacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailcondutorNull() As Boolean
            Return Me.IsNull(Me.tablecnh.emailcondutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailcondutorNull()
            Me(Me.tablecnh.emailcondutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfonesNull() As Boolean
            Return Me.IsNull(Me.tablecnh.fonesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfonesNull()
            Me(Me.tablecnh.fonesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class malaRow
        Inherits Global.System.Data.DataRow
        
        Private tablemala As malaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemala = CType(Me.Table,malaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property destinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tablemala.destinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'destinatario' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.destinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablemala.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property relacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablemala.relacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacao' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.relacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablemala.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vencimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemala.vencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.vencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tablemala.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablemala.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtor' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.produtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fones() As String
            Get
                Try 
                    Return CType(Me(Me.tablemala.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fones' in table 'mala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemala.fonesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdestinatarioNull() As Boolean
            Return Me.IsNull(Me.tablemala.destinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdestinatarioNull()
            Me(Me.tablemala.destinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablemala.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettipoNull()
            Me(Me.tablemala.tipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrelacaoNull() As Boolean
            Return Me.IsNull(Me.tablemala.relacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrelacaoNull()
            Me(Me.tablemala.relacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsclienteNull() As Boolean
            Return Me.IsNull(Me.tablemala.clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetclienteNull()
            Me(Me.tablemala.clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tablemala.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvencimentoNull()
            Me(Me.tablemala.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tablemala.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailNull()
            Me(Me.tablemala.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprodutorNull() As Boolean
            Return Me.IsNull(Me.tablemala.produtorColumn)
        End Function
    End Class
    
End Class
