Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class baixa_comissoes_tbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodextraNull()
            Me(Me.tablebaixa_comissoes_tb.codprodextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrefextraNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.refextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrefextraNull()
            Me(Me.tablebaixa_comissoes_tb.refextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaotipopropostaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.descricaotipopropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaotipopropostaNull()
            Me(Me.tablebaixa_comissoes_tb.descricaotipopropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipopropostaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.tipopropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipopropostaNull()
            Me(Me.tablebaixa_comissoes_tb.tipopropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.nendossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnendossoNull()
            Me(Me.tablebaixa_comissoes_tb.nendossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.dtiniciovigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtiniciovigNull()
            Me(Me.tablebaixa_comissoes_tb.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.dtfinalvigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtfinalvigNull()
            Me(Me.tablebaixa_comissoes_tb.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsntituloNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.ntituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetntituloNull()
            Me(Me.tablebaixa_comissoes_tb.ntituloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class baixa_comissao_extra_tbRow
        Inherits Global.System.Data.DataRow
        
        Private tablebaixa_comissao_extra_tb As baixa_comissao_extra_tbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebaixa_comissao_extra_tb = CType(Me.Table,baixa_comissao_extra_tbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoprodutor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.codigoprodutorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoprodutor' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.codigoprodutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveextra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.chaveextraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveextra' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.chaveextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.nparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nparcela' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.nparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Single
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.valorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.statusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtrecebimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.dtrecebimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtrecebimento' in table 'baixa_comissao_extra_tb' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.dtrecebimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlrecebido() As Single
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.vlrecebidoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlrecebido' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.vlrecebidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property referente() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.referenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referente' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.referenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.codprodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprod' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.codprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property corretora() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.corretoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'corretora' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.corretoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecompleto() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.nomecompletoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecompleto' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.nomecompletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpf' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.cnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cnpj' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.cnpjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pessoa() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.pessoaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pessoa' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.pessoaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porcentagem() As Single
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.porcentagemColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentagem' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.porcentagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logoi() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.logoiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logoi' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.logoiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logoe() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.logoeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logoe' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.logoeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeassi() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.nomeassiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeassi' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.nomeassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkassi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.chkassiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkassi' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.chkassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkasse() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissao_extra_tb.chkasseColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkasse' in table 'baixa_comissao_extra_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissao_extra_tb.chkasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoprodutorNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.codigoprodutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoprodutorNull()
            Me(Me.tablebaixa_comissao_extra_tb.codigoprodutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveextraNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.chaveextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveextraNull()
            Me(Me.tablebaixa_comissao_extra_tb.chaveextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.nparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnparcelaNull()
            Me(Me.tablebaixa_comissao_extra_tb.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablebaixa_comissao_extra_tb.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tablebaixa_comissao_extra_tb.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tablebaixa_comissao_extra_tb.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtrecebimentoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.dtrecebimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtrecebimentoNull()
            Me(Me.tablebaixa_comissao_extra_tb.dtrecebimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlrecebidoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.vlrecebidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlrecebidoNull()
            Me(Me.tablebaixa_comissao_extra_tb.vlrecebidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreferenteNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.referenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreferenteNull()
            Me(Me.tablebaixa_comissao_extra_tb.referenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.codprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodNull()
            Me(Me.tablebaixa_comissao_extra_tb.codprodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tablebaixa_comissao_extra_tb.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscorretoraNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.corretoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcorretoraNull()
            Me(Me.tablebaixa_comissao_extra_tb.corretoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomecompletoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.nomecompletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomecompletoNull()
            Me(Me.tablebaixa_comissao_extra_tb.nomecompletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.cpfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpfNull()
            Me(Me.tablebaixa_comissao_extra_tb.cpfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.cnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcnpjNull()
            Me(Me.tablebaixa_comissao_extra_tb.cnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspessoaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.pessoaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpessoaNull()
            Me(Me.tablebaixa_comissao_extra_tb.pessoaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.obsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsNull()
            Me(Me.tablebaixa_comissao_extra_tb.obsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordemNull()
            Me(Me.tablebaixa_comissao_extra_tb.ordemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsporcentagemNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.porcentagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetporcentagemNull()
            Me(Me.tablebaixa_comissao_extra_tb.porcentagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogoiNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.logoiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogoiNull()
            Me(Me.tablebaixa_comissao_extra_tb.logoiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogoeNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.logoeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogoeNull()
            Me(Me.tablebaixa_comissao_extra_tb.logoeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
