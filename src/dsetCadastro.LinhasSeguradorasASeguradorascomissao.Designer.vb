Partial Public Class dsetCadastro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seguradorasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property razao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.razaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'razao' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.razaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.cnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cnpj' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.cnpjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipocalculo() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.tipocalculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipocalculo' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.tipocalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigosusep() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.codigosusepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigosusep' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.codigosusepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unb_configurada() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradoras.unb_configuradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unb_configurada' in table 'seguradoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradoras.unb_configuradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableseguradoras.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.razaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrazaoNull()
            Me(Me.tableseguradoras.razaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.cnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcnpjNull()
            Me(Me.tableseguradoras.cnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.obsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsNull()
            Me(Me.tableseguradoras.obsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipocalculoNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.tipocalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipocalculoNull()
            Me(Me.tableseguradoras.tipocalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordemNull()
            Me(Me.tableseguradoras.ordemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigosusepNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.codigosusepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigosusepNull()
            Me(Me.tableseguradoras.codigosusepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunb_configuradaNull() As Boolean
            Return Me.IsNull(Me.tableseguradoras.unb_configuradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunb_configuradaNull()
            Me(Me.tableseguradoras.unb_configuradaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class produtoresRow
        Inherits Global.System.Data.DataRow
        
        Private tableprodutores As produtoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprodutores = CType(Me.Table,produtoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprod() As Integer
            Get
                Return CType(Me(Me.tableprodutores.codprodColumn),Integer)
            End Get
            Set
                Me(Me.tableprodutores.codprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property corretora() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.corretoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'corretora' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.corretoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecompleto() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.nomecompletoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecompleto' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.nomecompletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpf' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.cnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cnpj' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.cnpjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pessoa() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.pessoaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pessoa' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.pessoaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porcentagem() As Single
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.porcentagemColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentagem' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.porcentagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logoi() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.logoiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logoi' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.logoiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logoe() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.logoeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logoe' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.logoeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeassi() As String
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.nomeassiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeassi' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.nomeassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkassi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.chkassiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkassi' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.chkassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkasse() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableprodutores.chkasseColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkasse' in table 'produtores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprodutores.chkasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tableprodutores.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscorretoraNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.corretoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcorretoraNull()
            Me(Me.tableprodutores.corretoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomecompletoNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.nomecompletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomecompletoNull()
            Me(Me.tableprodutores.nomecompletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.cpfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpfNull()
            Me(Me.tableprodutores.cpfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.cnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcnpjNull()
            Me(Me.tableprodutores.cnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspessoaNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.pessoaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpessoaNull()
            Me(Me.tableprodutores.pessoaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.obsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsNull()
            Me(Me.tableprodutores.obsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordemNull()
            Me(Me.tableprodutores.ordemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsporcentagemNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.porcentagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetporcentagemNull()
            Me(Me.tableprodutores.porcentagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogoiNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.logoiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogoiNull()
            Me(Me.tableprodutores.logoiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogoeNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.logoeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogoeNull()
            Me(Me.tableprodutores.logoeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeassiNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.nomeassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeassiNull()
            Me(Me.tableprodutores.nomeassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkassiNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.chkassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkassiNull()
            Me(Me.tableprodutores.chkassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkasseNull() As Boolean
            Return Me.IsNull(Me.tableprodutores.chkasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkasseNull()
            Me(Me.tableprodutores.chkasseColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class seguradorascomissaoRow
        Inherits Global.System.Data.DataRow
        
        Private tableseguradorascomissao As seguradorascomissaoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradorascomissao = CType(Me.Table,seguradorascomissaoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramo() As Integer
            Get
                Return CType(Me(Me.tableseguradorascomissao.codramoColumn),Integer)
            End Get
            Set
                Me(Me.tableseguradorascomissao.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codseg() As Integer
            Get
                Return CType(Me(Me.tableseguradorascomissao.codsegColumn),Integer)
            End Get
            Set
                Me(Me.tableseguradorascomissao.codsegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcomissao() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.pcomissaoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcomissao' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.pcomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ca() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.caColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ca' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.caColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagaca() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.pagacaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagaca' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.pagacaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pca() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.pcaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pca' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.pcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imposto() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.impostoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imposto' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.impostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiporateio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.tiporateioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tiporateio' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.tiporateioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.codprodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprod' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.codprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcelada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.parceladaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcelada' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.parceladaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
