Option Strict Off
Option Explicit On

Partial Public Class dsetFinanceiroProposta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seg_parcelasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property validadecartao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_parcelas.validadecartaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'validadecartao' in table 'seg_parcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_parcelas.validadecartaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obscartao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_parcelas.obscartaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obscartao' in table 'seg_parcelas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_parcelas.obscartaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavepropostaNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.chavepropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavepropostaNull()
            Me(Me.tableseg_parcelas.chavepropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavefaturaNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.chavefaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavefaturaNull()
            Me(Me.tableseg_parcelas.chavefaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.nparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnparcelaNull()
            Me(Me.tableseg_parcelas.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimentoNull()
            Me(Me.tableseg_parcelas.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tableseg_parcelas.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformapagNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.formapagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformapagNull()
            Me(Me.tableseg_parcelas.formapagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodbancoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.codbancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodbancoNull()
            Me(Me.tableseg_parcelas.codbancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagenciaNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.agenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagenciaNull()
            Me(Me.tableseg_parcelas.agenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontaNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.contaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontaNull()
            Me(Me.tableseg_parcelas.contaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspessoaNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.pessoaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpessoaNull()
            Me(Me.tableseg_parcelas.pessoaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpfcnpjNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.cpfcnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpfcnpjNull()
            Me(Me.tableseg_parcelas.cpfcnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableseg_parcelas.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspropostacancelaNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.propostacancelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpropostacancelaNull()
            Me(Me.tableseg_parcelas.propostacancelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtpagamentoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.dtpagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtpagamentoNull()
            Me(Me.tableseg_parcelas.dtpagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimpostoretidoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.impostoretidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimpostoretidoNull()
            Me(Me.tableseg_parcelas.impostoretidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsntituloNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.ntituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetntituloNull()
            Me(Me.tableseg_parcelas.ntituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelacalculoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.parcelacalculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelacalculoNull()
            Me(Me.tableseg_parcelas.parcelacalculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodbandeiraNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.codbandeiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodbandeiraNull()
            Me(Me.tableseg_parcelas.codbandeiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsncartaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.ncartaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetncartaoNull()
            Me(Me.tableseg_parcelas.ncartaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalidadecartaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.validadecartaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalidadecartaoNull()
            Me(Me.tableseg_parcelas.validadecartaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobscartaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_parcelas.obscartaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobscartaoNull()
            Me(Me.tableseg_parcelas.obscartaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class com_rateioRow
        Inherits Global.System.Data.DataRow
        
        Private tablecom_rateio As com_rateioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_rateio = CType(Me.Table,com_rateioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_rateio.codprodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprod' in table 'com_rateio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_rateio.codprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_rateio.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'com_rateio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_rateio.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porcentagem() As Single
            Get
                Try 
                    Return CType(Me(Me.tablecom_rateio.porcentagemColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentagem' in table 'com_rateio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_rateio.porcentagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecom_rateio.valorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'com_rateio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_rateio.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodNull() As Boolean
            Return Me.IsNull(Me.tablecom_rateio.codprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodNull()
            Me(Me.tablecom_rateio.codprodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablecom_rateio.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tablecom_rateio.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsporcentagemNull() As Boolean
            Return Me.IsNull(Me.tablecom_rateio.porcentagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetporcentagemNull()
            Me(Me.tablecom_rateio.porcentagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablecom_rateio.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablecom_rateio.valorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class com_parcelas_oficialRow
        Inherits Global.System.Data.DataRow
        
        Private tablecom_parcelas_oficial As com_parcelas_oficialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_parcelas_oficial = CType(Me.Table,com_parcelas_oficialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavecomissao() As Integer
            Get
                Return CType(Me(Me.tablecom_parcelas_oficial.chavecomissaoColumn),Integer)
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.chavecomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.chavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveproposta' in table 'com_parcelas_oficial' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.chavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavefatura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.chavefaturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavefatura' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.chavefaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seq' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.nparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nparcela' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.nparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.valorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.statusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property propostacancela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.propostacancelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'propostacancela' in table 'com_parcelas_oficial' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.propostacancelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtrecebimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.dtrecebimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtrecebimento' in table 'com_parcelas_oficial' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.dtrecebimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlrecebido() As Single
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.vlrecebidoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlrecebido' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.vlrecebidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gerouparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.gerouparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gerouparcela' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.gerouparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcelaextra() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.parcelaextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcelaextra' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.parcelaextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rateioigual() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.rateioigualColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rateioigual' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.rateioigualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprodextra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.codprodextraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprodextra' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.codprodextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refextra() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.refextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'refextra' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.refextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ntitulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.ntituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ntitulo' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.ntituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lancamentoca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.lancamentocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lancamentoca' in table 'com_parcelas_oficial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.lancamentocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status_parcela() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_oficial.status_parcelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_parcela' in table 'com_parcelas_oficial' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_oficial.status_parcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavepropostaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.chavepropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavepropostaNull()
            Me(Me.tablecom_parcelas_oficial.chavepropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavefaturaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.chavefaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavefaturaNull()
            Me(Me.tablecom_parcelas_oficial.chavefaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseqNull()
            Me(Me.tablecom_parcelas_oficial.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.nparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnparcelaNull()
            Me(Me.tablecom_parcelas_oficial.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablecom_parcelas_oficial.valorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
