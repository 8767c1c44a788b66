Partial Public Class dsDevClientes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientes_internetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodcliNull()
            Me(Me.tableclientes_internet.codcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclientes_nomeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.clientes_nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclientes_nomeNull()
            Me(Me.tableclientes_internet.clientes_nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspessoaNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.pessoaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpessoaNull()
            Me(Me.tableclientes_internet.pessoaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tableclientes_internet.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.nascimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnascimentoNull()
            Me(Me.tableclientes_internet.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprodutores_nomeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.produtores_nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprodutores_nomeNull()
            Me(Me.tableclientes_internet.produtores_nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspadraoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.padraoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpadraoNull()
            Me(Me.tableclientes_internet.padraoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableclientes_internet.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinternetNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.internetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinternetNull()
            Me(Me.tableclientes_internet.internetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.obsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsNull()
            Me(Me.tableclientes_internet.obsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofissaoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.profissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofissaoNull()
            Me(Me.tableclientes_internet.profissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsramoatividadeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.ramoatividadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetramoatividadeNull()
            Me(Me.tableclientes_internet.ramoatividadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoclienteNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.codigoclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoclienteNull()
            Me(Me.tableclientes_internet.codigoclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescricao_statusNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.descricao_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescricao_statusNull()
            Me(Me.tableclientes_internet.descricao_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidadeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.idadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidadeNull()
            Me(Me.tableclientes_internet.idadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecivilNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.ecivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecivilNull()
            Me(Me.tableclientes_internet.ecivilColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class relacaoclienteRow
        Inherits Global.System.Data.DataRow
        
        Private tablerelacaocliente As relacaoclienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelacaocliente = CType(Me.Table,relacaoclienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacaocliente.nomeclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecliente' in table 'relacaocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacaocliente.nomeclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelacaocliente.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chave' in table 'relacaocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacaocliente.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacaocliente.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'relacaocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacaocliente.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelacaocliente.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'relacaocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelacaocliente.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeclienteNull() As Boolean
            Return Me.IsNull(Me.tablerelacaocliente.nomeclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeclienteNull()
            Me(Me.tablerelacaocliente.nomeclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tablerelacaocliente.chaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveNull()
            Me(Me.tablerelacaocliente.chaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablerelacaocliente.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tablerelacaocliente.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablerelacaocliente.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablerelacaocliente.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class atendimentoclienteRow
        Inherits Global.System.Data.DataRow
        
        Private tableatendimentocliente As atendimentoclienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableatendimentocliente = CType(Me.Table,atendimentoclienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chave' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codcli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.codcliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codcli' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigotipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.codigotipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigotipo' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.codigotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigostatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.codigostatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigostatus' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.codigostatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigousuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.codigousuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigousuario' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.codigousuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hora() As String
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.horaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hora' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.horaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property historico() As String
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.historicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'historico' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.historicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeusuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.nomeusuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeusuario' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.nomeusuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaostatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.descricaostatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaostatus' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.descricaostatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaotipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.descricaotipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaotipo' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.descricaotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableatendimentocliente.nomeclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecliente' in table 'atendimentocliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatendimentocliente.nomeclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.chaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveNull()
            Me(Me.tableatendimentocliente.chaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.codcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodcliNull()
            Me(Me.tableatendimentocliente.codcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigotipoNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.codigotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigotipoNull()
            Me(Me.tableatendimentocliente.codigotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigostatusNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.codigostatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigostatusNull()
            Me(Me.tableatendimentocliente.codigostatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigousuarioNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.codigousuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigousuarioNull()
            Me(Me.tableatendimentocliente.codigousuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tableatendimentocliente.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshoraNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.horaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethoraNull()
            Me(Me.tableatendimentocliente.horaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshistoricoNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.historicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethistoricoNull()
            Me(Me.tableatendimentocliente.historicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeusuarioNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.nomeusuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeusuarioNull()
            Me(Me.tableatendimentocliente.nomeusuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaostatusNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.descricaostatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaostatusNull()
            Me(Me.tableatendimentocliente.descricaostatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaotipoNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.descricaotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaotipoNull()
            Me(Me.tableatendimentocliente.descricaotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeclienteNull() As Boolean
            Return Me.IsNull(Me.tableatendimentocliente.nomeclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeclienteNull()
            Me(Me.tableatendimentocliente.nomeclienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class scoreRow
        Inherits Global.System.Data.DataRow
        
        Private tablescore As scoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablescore = CType(Me.Table,scoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codcli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescore.codcliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codcli' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescore.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtiniciovig' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescore.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtfinalvig' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.dtfinalvigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablescore.ramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramo' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.ramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablescore.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seguradora' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.seguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablescore.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtor' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.produtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablescore.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablescore.apoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apolice' in table 'score' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablescore.apoliceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
