Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet

    Partial Public Class clientepfRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsexoNull()
            Me(Me.tableclientepf.sexoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsecivilNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.ecivilColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetecivilNull()
            Me(Me.tableclientepf.ecivilColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscnhNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.cnhColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcnhNull()
            Me(Me.tableclientepf.cnhColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvalidadeNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.validadeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvalidadeNull()
            Me(Me.tableclientepf.validadeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscategoriaNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.categoriaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcategoriaNull()
            Me(Me.tableclientepf.categoriaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprimeiracnhNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.primeiracnhColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprimeiracnhNull()
            Me(Me.tableclientepf.primeiracnhColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprofissaoNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.profissaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprofissaoNull()
            Me(Me.tableclientepf.profissaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrendaNull() As Boolean
            Return Me.IsNull(Me.tableclientepf.rendaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrendaNull()
            Me(Me.tableclientepf.rendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class clientepjRow
        Inherits Global.System.Data.DataRow

        Private tableclientepj As clientepjDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclientepj = CType(Me.Table, clientepjDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contato() As String
            Get
                Try
                    Return CType(Me(Me.tableclientepj.contatoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contato' in table 'clientepj' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclientepj.contatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscontatoNull() As Boolean
            Return Me.IsNull(Me.tableclientepj.contatoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcontatoNull()
            Me(Me.tableclientepj.contatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class contatosRow
        Inherits Global.System.Data.DataRow

        Private tablecontatos As contatosDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecontatos = CType(Me.Table, contatosDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property literal() As String
            Get
                Try
                    Return CType(Me(Me.tablecontatos.literalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'literal' in table 'contatos' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecontatos.literalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tablecontatos.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'contatos' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecontatos.descricaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsliteralNull() As Boolean
            Return Me.IsNull(Me.tablecontatos.literalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetliteralNull()
            Me(Me.tablecontatos.literalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecontatos.descricaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tablecontatos.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class parcelasRow
        Inherits Global.System.Data.DataRow

        Private tableparcelas As parcelasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparcelas = CType(Me.Table, parcelasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property parcela() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.parcelaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcela' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.parcelaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vencimento() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.vencimentoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.vencimentoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property valor() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.valorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.valorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property forma() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.formaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forma' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.formaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property banco() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.bancoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'banco' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.bancoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property agencia() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.agenciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agencia' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.agenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property conta() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.contaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'conta' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.contaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cpfcnpj() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.cpfcnpjColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpfcnpj' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.cpfcnpjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.parcelaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetparcelaNull()
            Me(Me.tableparcelas.parcelaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.vencimentoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvencimentoNull()
            Me(Me.tableparcelas.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.valorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvalorNull()
            Me(Me.tableparcelas.valorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsformaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.formaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetformaNull()
            Me(Me.tableparcelas.formaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbancoNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.bancoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbancoNull()
            Me(Me.tableparcelas.bancoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsagenciaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.agenciaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetagenciaNull()
            Me(Me.tableparcelas.agenciaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscontaNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.contaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcontaNull()
            Me(Me.tableparcelas.contaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscpfcnpjNull() As Boolean
            Return Me.IsNull(Me.tableparcelas.cpfcnpjColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcpfcnpjNull()
            Me(Me.tableparcelas.cpfcnpjColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class premiosRow
        Inherits Global.System.Data.DataRow

        Private tablepremios As premiosDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepremios = CType(Me.Table, premiosDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premioliquido() As String
            Get
                Try
                    Return CType(Me(Me.tablepremios.premioliquidoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premioliquido' in table 'premios' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepremios.premioliquidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ca() As String
            Get
                Try
                    Return CType(Me(Me.tablepremios.caColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ca' in table 'premios' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepremios.caColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property adicional() As String
            Get
                Try
                    Return CType(Me(Me.tablepremios.adicionalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adicional' in table 'premios' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepremios.adicionalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property iof() As String
            Get
                Try
                    Return CType(Me(Me.tablepremios.iofColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iof' in table 'premios' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepremios.iofColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premiototal() As String
            Get
                Try
                    Return CType(Me(Me.tablepremios.premiototalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premiototal' in table 'premios' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepremios.premiototalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspremioliquidoNull() As Boolean
            Return Me.IsNull(Me.tablepremios.premioliquidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpremioliquidoNull()
            Me(Me.tablepremios.premioliquidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscaNull() As Boolean
            Return Me.IsNull(Me.tablepremios.caColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcaNull()
            Me(Me.tablepremios.caColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsadicionalNull() As Boolean
            Return Me.IsNull(Me.tablepremios.adicionalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetadicionalNull()
            Me(Me.tablepremios.adicionalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsiofNull() As Boolean
            Return Me.IsNull(Me.tablepremios.iofColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetiofNull()
            Me(Me.tablepremios.iofColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspremiototalNull() As Boolean
            Return Me.IsNull(Me.tablepremios.premiototalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpremiototalNull()
            Me(Me.tablepremios.premiototalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class comissoesRow
        Inherits Global.System.Data.DataRow

        Private tablecomissoes As comissoesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecomissoes = CType(Me.Table, comissoesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property desccorretor() As String
            Get
                Try
                    Return CType(Me(Me.tablecomissoes.desccorretorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desccorretor' in table 'comissoes' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecomissoes.desccorretorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comissaotrab() As String
            Get
                Try
                    Return CType(Me(Me.tablecomissoes.comissaotrabColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comissaotrab' in table 'comissoes' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecomissoes.comissaotrabColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property impostoretido() As String
            Get
                Try
                    Return CType(Me(Me.tablecomissoes.impostoretidoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'impostoretido' in table 'comissoes' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecomissoes.impostoretidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qtdparccomissao() As String
            Get
                Try
                    Return CType(Me(Me.tablecomissoes.qtdparccomissaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdparccomissao' in table 'comissoes' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecomissoes.qtdparccomissaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comissaototal() As String
            Get
                Try
                    Return CType(Me(Me.tablecomissoes.comissaototalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comissaototal' in table 'comissoes' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecomissoes.comissaototalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdesccorretorNull() As Boolean
            Return Me.IsNull(Me.tablecomissoes.desccorretorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdesccorretorNull()
            Me(Me.tablecomissoes.desccorretorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscomissaotrabNull() As Boolean
            Return Me.IsNull(Me.tablecomissoes.comissaotrabColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcomissaotrabNull()
            Me(Me.tablecomissoes.comissaotrabColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsimpostoretidoNull() As Boolean
            Return Me.IsNull(Me.tablecomissoes.impostoretidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetimpostoretidoNull()
            Me(Me.tablecomissoes.impostoretidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsqtdparccomissaoNull() As Boolean
            Return Me.IsNull(Me.tablecomissoes.qtdparccomissaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetqtdparccomissaoNull()
            Me(Me.tablecomissoes.qtdparccomissaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscomissaototalNull() As Boolean
            Return Me.IsNull(Me.tablecomissoes.comissaototalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcomissaototalNull()
            Me(Me.tablecomissoes.comissaototalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class extrapropostaRow
        Inherits Global.System.Data.DataRow

        Private tableextraproposta As extrapropostaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableextraproposta = CType(Me.Table, extrapropostaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property literal() As String
            Get
                Try
                    Return CType(Me(Me.tableextraproposta.literalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'literal' in table 'extraproposta' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableextraproposta.literalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableextraproposta.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'extraproposta' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableextraproposta.descricaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsliteralNull() As Boolean
            Return Me.IsNull(Me.tableextraproposta.literalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetliteralNull()
            Me(Me.tableextraproposta.literalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableextraproposta.descricaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tableextraproposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class obspropostaRow
        Inherits Global.System.Data.DataRow

        Private tableobsproposta As obspropostaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableobsproposta = CType(Me.Table, obspropostaDataTable)
        End Sub

    End Class

End Class
