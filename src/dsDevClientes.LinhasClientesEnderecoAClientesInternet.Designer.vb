Partial Public Class dsDevClientes
    Inherits Global.System.Data.DataSet

    Partial Public Class clientes_enderecoRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableclientes_endereco.statusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstatusNull()
            Me(Me.tableclientes_endereco.statusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspadraoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_endereco.padraoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpadraoNull()
            Me(Me.tableclientes_endereco.padraoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprofissaoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_endereco.profissaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprofissaoNull()
            Me(Me.tableclientes_endereco.profissaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsramoatividadeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_endereco.ramoatividadeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetramoatividadeNull()
            Me(Me.tableclientes_endereco.ramoatividadeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodigoclienteNull() As Boolean
            Return Me.IsNull(Me.tableclientes_endereco.codigoclienteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodigoclienteNull()
            Me(Me.tableclientes_endereco.codigoclienteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidadeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_endereco.idadeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidadeNull()
            Me(Me.tableclientes_endereco.idadeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsecivilNull() As Boolean
            Return Me.IsNull(Me.tableclientes_endereco.ecivilColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetecivilNull()
            Me(Me.tableclientes_endereco.ecivilColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class clientes_fonesRow
        Inherits Global.System.Data.DataRow

        Private tableclientes_fones As clientes_fonesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclientes_fones = CType(Me.Table, clientes_fonesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codcli() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.codcliColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codcli' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_fones.codcliColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property clientes_nome() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.clientes_nomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientes_nome' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.clientes_nomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pessoa() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.pessoaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pessoa' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.pessoaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sexo() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.sexoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sexo' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.sexoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nascimento() As Date
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.nascimentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nascimento' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclientes_fones.nascimentoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property produtores_nome() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.produtores_nomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtores_nome' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.produtores_nomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.descricaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property telefone() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.telefoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'telefone' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.telefoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property obs() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.obsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.obsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property profissao() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.profissaoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profissao' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_fones.profissaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ramoatividade() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.ramoatividadeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramoatividade' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_fones.ramoatividadeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codigocliente() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.codigoclienteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigocliente' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.codigoclienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao_status() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.descricao_statusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao_status' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_fones.descricao_statusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idade() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.idadeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idade' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_fones.idadeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ecivil() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_fones.ecivilColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecivil' in table 'clientes_fones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_fones.ecivilColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.codcliColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodcliNull()
            Me(Me.tableclientes_fones.codcliColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isclientes_nomeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.clientes_nomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setclientes_nomeNull()
            Me(Me.tableclientes_fones.clientes_nomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspessoaNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.pessoaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpessoaNull()
            Me(Me.tableclientes_fones.pessoaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.sexoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsexoNull()
            Me(Me.tableclientes_fones.sexoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.nascimentoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnascimentoNull()
            Me(Me.tableclientes_fones.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isprodutores_nomeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.produtores_nomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setprodutores_nomeNull()
            Me(Me.tableclientes_fones.produtores_nomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.descricaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tableclientes_fones.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstelefoneNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.telefoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettelefoneNull()
            Me(Me.tableclientes_fones.telefoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.obsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetobsNull()
            Me(Me.tableclientes_fones.obsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprofissaoNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.profissaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprofissaoNull()
            Me(Me.tableclientes_fones.profissaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsramoatividadeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.ramoatividadeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetramoatividadeNull()
            Me(Me.tableclientes_fones.ramoatividadeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodigoclienteNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.codigoclienteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodigoclienteNull()
            Me(Me.tableclientes_fones.codigoclienteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdescricao_statusNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.descricao_statusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdescricao_statusNull()
            Me(Me.tableclientes_fones.descricao_statusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidadeNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.idadeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidadeNull()
            Me(Me.tableclientes_fones.idadeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsecivilNull() As Boolean
            Return Me.IsNull(Me.tableclientes_fones.ecivilColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetecivilNull()
            Me(Me.tableclientes_fones.ecivilColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class clientes_internetRow
        Inherits Global.System.Data.DataRow

        Private tableclientes_internet As clientes_internetDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclientes_internet = CType(Me.Table, clientes_internetDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codcli() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.codcliColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codcli' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_internet.codcliColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property clientes_nome() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.clientes_nomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientes_nome' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.clientes_nomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pessoa() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.pessoaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pessoa' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.pessoaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sexo() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.sexoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sexo' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.sexoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nascimento() As Date
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.nascimentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nascimento' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclientes_internet.nascimentoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property produtores_nome() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.produtores_nomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtores_nome' in table 'clientes_internet' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.produtores_nomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property padrao() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.padraoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padrao' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.padraoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.descricaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property internet() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.internetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'internet' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.internetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property obs() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.obsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.obsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property profissao() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.profissaoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profissao' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_internet.profissaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ramoatividade() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.ramoatividadeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramoatividade' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_internet.ramoatividadeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codigocliente() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.codigoclienteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigocliente' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.codigoclienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao_status() As String
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.descricao_statusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao_status' in table 'clientes_internet' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientes_internet.descricao_statusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idade() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.idadeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idade' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_internet.idadeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ecivil() As Integer
            Get
                Try
                    Return CType(Me(Me.tableclientes_internet.ecivilColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecivil' in table 'clientes_internet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableclientes_internet.ecivilColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableclientes_internet.codcliColumn)
        End Function

    End Class

End Class
