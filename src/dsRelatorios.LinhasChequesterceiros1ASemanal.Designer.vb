Partial Public Class dsRelatorios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class chequesterceiros1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros1.relacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacao' in table 'chequesterceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros1.relacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagamento() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros1.pagamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagamento' in table 'chequesterceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros1.pagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontaNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros1.contaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontaNull()
            Me(Me.tablechequesterceiros1.contaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfornecedorNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros1.fornecedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfornecedorNull()
            Me(Me.tablechequesterceiros1.fornecedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros1.parcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaNull()
            Me(Me.tablechequesterceiros1.parcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorpagoNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros1.valorpagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorpagoNull()
            Me(Me.tablechequesterceiros1.valorpagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorterceirosNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros1.valorterceirosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorterceirosNull()
            Me(Me.tablechequesterceiros1.valorterceirosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrelacaoNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros1.relacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrelacaoNull()
            Me(Me.tablechequesterceiros1.relacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagamentoNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros1.pagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagamentoNull()
            Me(Me.tablechequesterceiros1.pagamentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class chequesterceiros2Row
        Inherits Global.System.Data.DataRow
        
        Private tablechequesterceiros2 As chequesterceiros2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechequesterceiros2 = CType(Me.Table,chequesterceiros2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros2.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'chequesterceiros2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros2.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pessoa() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros2.pessoaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pessoa' in table 'chequesterceiros2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros2.pessoaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpfcnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros2.cpfcnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpfcnpj' in table 'chequesterceiros2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros2.cpfcnpjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property banco() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros2.bancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'banco' in table 'chequesterceiros2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros2.bancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cheque() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros2.chequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cheque' in table 'chequesterceiros2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros2.chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros2.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'chequesterceiros2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros2.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablechequesterceiros2.vencimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'chequesterceiros2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechequesterceiros2.vencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros2.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tablechequesterceiros2.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspessoaNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros2.pessoaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpessoaNull()
            Me(Me.tablechequesterceiros2.pessoaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpfcnpjNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros2.cpfcnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpfcnpjNull()
            Me(Me.tablechequesterceiros2.cpfcnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbancoNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros2.bancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbancoNull()
            Me(Me.tablechequesterceiros2.bancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschequeNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros2.chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchequeNull()
            Me(Me.tablechequesterceiros2.chequeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros2.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablechequesterceiros2.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tablechequesterceiros2.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimentoNull()
            Me(Me.tablechequesterceiros2.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class acumuladoRow
        Inherits Global.System.Data.DataRow
        
        Private tableacumulado As acumuladoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacumulado = CType(Me.Table,acumuladoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableacumulado.vencimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'acumulado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacumulado.vencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As String
            Get
                Try 
                    Return CType(Me(Me.tableacumulado.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'acumulado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacumulado.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acumulado() As String
            Get
                Try 
                    Return CType(Me(Me.tableacumulado.acumuladoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acumulado' in table 'acumulado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacumulado.acumuladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tableacumulado.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimentoNull()
            Me(Me.tableacumulado.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableacumulado.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tableacumulado.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacumuladoNull() As Boolean
            Return Me.IsNull(Me.tableacumulado.acumuladoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacumuladoNull()
            Me(Me.tableacumulado.acumuladoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class semanalRow
        Inherits Global.System.Data.DataRow
        
        Private tablesemanal As semanalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesemanal = CType(Me.Table,semanalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grupo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.grupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.grupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col1' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col2' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col3' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col4' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col5' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col6' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col7() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col7' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.totalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col8() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col8' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col9() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col9' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col10() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col10' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col11() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col11' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col12() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col12' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col13() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col13' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col14() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col14' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property col15() As String
            Get
                Try 
                    Return CType(Me(Me.tablesemanal.col15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'col15' in table 'semanal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesemanal.col15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrupoNull() As Boolean
            Return Me.IsNull(Me.tablesemanal.grupoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrupoNull()
            Me(Me.tablesemanal.grupoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscol1Null() As Boolean
            Return Me.IsNull(Me.tablesemanal.col1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcol1Null()
            Me(Me.tablesemanal.col1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscol2Null() As Boolean
            Return Me.IsNull(Me.tablesemanal.col2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcol2Null()
            Me(Me.tablesemanal.col2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscol3Null() As Boolean
            Return Me.IsNull(Me.tablesemanal.col3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcol3Null()
            Me(Me.tablesemanal.col3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscol4Null() As Boolean
            Return Me.IsNull(Me.tablesemanal.col4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcol4Null()
            Me(Me.tablesemanal.col4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscol5Null() As Boolean
            Return Me.IsNull(Me.tablesemanal.col5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcol5Null()
            Me(Me.tablesemanal.col5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscol6Null() As Boolean
            Return Me.IsNull(Me.tablesemanal.col6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcol6Null()
            Me(Me.tablesemanal.col6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscol7Null() As Boolean
            Return Me.IsNull(Me.tablesemanal.col7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcol7Null()
            Me(Me.tablesemanal.col7Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
