Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet

    Public Partial Class cGeralRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pasta() As String
            Get
                Try
                    Return CType(Me(Me.tablecGeral.pastaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pasta' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecGeral.pastaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vlrecebido() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecGeral.vlrecebidoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlrecebido' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecGeral.vlrecebidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rateioigual() As String
            Get
                Try
                    Return CType(Me(Me.tablecGeral.rateioigualColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rateioigual' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecGeral.rateioigualColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chavefatura() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecGeral.chavefaturaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavefatura' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecGeral.chavefaturaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property seq() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecGeral.seqColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seq' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecGeral.seqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codprodextra() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecGeral.codprodextraColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprodextra' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecGeral.codprodextraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property premioliquido() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecGeral.premioliquidoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premioliquido' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecGeral.premioliquidoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ntitulo() As String
            Get
                Try
                    Return CType(Me(Me.tablecGeral.ntituloColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ntitulo' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecGeral.ntituloColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property grupo() As String
            Get
                Try
                    Return CType(Me(Me.tablecGeral.grupoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecGeral.grupoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ctrabalhada() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecGeral.ctrabalhadaColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctrabalhada' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecGeral.ctrabalhadaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rateioprodutor() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecGeral.rateioprodutorColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rateioprodutor' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecGeral.rateioprodutorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property liqprodutor() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecGeral.liqprodutorColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'liqprodutor' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecGeral.liqprodutorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property produtorproposta() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecGeral.produtorpropostaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtorproposta' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecGeral.produtorpropostaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tipocomissao() As String
            Get
                Try
                    Return CType(Me(Me.tablecGeral.tipocomissaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipocomissao' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecGeral.tipocomissaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property endosso() As String
            Get
                Try
                    Return CType(Me(Me.tablecGeral.endossoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endosso' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecGeral.endossoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dtprevista() As Date
            Get
                Try
                    Return CType(Me(Me.tablecGeral.dtprevistaColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtprevista' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecGeral.dtprevistaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nproposta() As String
            Get
                Try
                    Return CType(Me(Me.tablecGeral.npropostaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nproposta' in table 'cGeral' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecGeral.npropostaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.dataColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdataNull()
            Me(Me.tablecGeral.dataColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.valorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvalorNull()
            Me(Me.tablecGeral.valorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.seguradoraColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetseguradoraNull()
            Me(Me.tablecGeral.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.parcelaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetparcelaNull()
            Me(Me.tablecGeral.parcelaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.statusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstatusNull()
            Me(Me.tablecGeral.statusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsseguradoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.seguradoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetseguradoNull()
            Me(Me.tablecGeral.seguradoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.descricaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tablecGeral.descricaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsramoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.ramoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetramoNull()
            Me(Me.tablecGeral.ramoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsapoliceNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.apoliceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetapoliceNull()
            Me(Me.tablecGeral.apoliceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspropostaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.propostaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpropostaNull()
            Me(Me.tablecGeral.propostaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspastaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.pastaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpastaNull()
            Me(Me.tablecGeral.pastaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvlrecebidoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.vlrecebidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvlrecebidoNull()
            Me(Me.tablecGeral.vlrecebidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrateioigualNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.rateioigualColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrateioigualNull()
            Me(Me.tablecGeral.rateioigualColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IschavefaturaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.chavefaturaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetchavefaturaNull()
            Me(Me.tablecGeral.chavefaturaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.seqColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetseqNull()
            Me(Me.tablecGeral.seqColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodprodextraNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.codprodextraColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodprodextraNull()
            Me(Me.tablecGeral.codprodextraColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspremioliquidoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.premioliquidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpremioliquidoNull()
            Me(Me.tablecGeral.premioliquidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsntituloNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.ntituloColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetntituloNull()
            Me(Me.tablecGeral.ntituloColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgrupoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.grupoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgrupoNull()
            Me(Me.tablecGeral.grupoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsctrabalhadaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.ctrabalhadaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetctrabalhadaNull()
            Me(Me.tablecGeral.ctrabalhadaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrateioprodutorNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.rateioprodutorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrateioprodutorNull()
            Me(Me.tablecGeral.rateioprodutorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsliqprodutorNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.liqprodutorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetliqprodutorNull()
            Me(Me.tablecGeral.liqprodutorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprodutorpropostaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.produtorpropostaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprodutorpropostaNull()
            Me(Me.tablecGeral.produtorpropostaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstipocomissaoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.tipocomissaoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettipocomissaoNull()
            Me(Me.tablecGeral.tipocomissaoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsendossoNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.endossoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetendossoNull()
            Me(Me.tablecGeral.endossoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdtprevistaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.dtprevistaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdtprevistaNull()
            Me(Me.tablecGeral.dtprevistaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnpropostaNull() As Boolean
            Return Me.IsNull(Me.tablecGeral.npropostaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnpropostaNull()
            Me(Me.tablecGeral.npropostaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class parcelasRow
        Inherits Global.System.Data.DataRow

        Private tableparcelas As parcelasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparcelas = CType(Me.Table, parcelasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property check() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableparcelas.checkColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'check' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableparcelas.checkColumn) = value
            End Set
        End Property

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
        Public Property vencimento() As Date
            Get
                Try
                    Return CType(Me(Me.tableparcelas.vencimentoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableparcelas.vencimentoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property valor() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableparcelas.valorColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableparcelas.valorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pagamento() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.pagamentoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagamento' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.pagamentoColumn) = value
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
        Public Property ramo() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.ramoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramo' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.ramoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property seguradora() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.seguradoraColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seguradora' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.seguradoraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property apolice() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.apoliceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apolice' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.apoliceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cliente() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.clienteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.clienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try
                    Return CType(Me(Me.tableparcelas.descricaoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableparcelas.descricaoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property proposta() As Integer
            Get
                Try
                    Return CType(Me(Me.tableparcelas.propostaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proposta' in table 'parcelas' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableparcelas.propostaColumn) = value
            End Set
        End Property

    End Class

End Class
