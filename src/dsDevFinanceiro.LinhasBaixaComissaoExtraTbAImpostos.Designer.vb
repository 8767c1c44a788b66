Option Strict Off
Option Explicit On

Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class baixa_comissao_extra_tbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeassiNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.nomeassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeassiNull()
            Me(Me.tablebaixa_comissao_extra_tb.nomeassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkassiNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.chkassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkassiNull()
            Me(Me.tablebaixa_comissao_extra_tb.chkassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkasseNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissao_extra_tb.chkasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkasseNull()
            Me(Me.tablebaixa_comissao_extra_tb.chkasseColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class emissao_apolicesRow
        Inherits Global.System.Data.DataRow
        
        Private tableemissao_apolices As emissao_apolicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableemissao_apolices = CType(Me.Table,emissao_apolicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeseguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.nomeseguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeseguradora' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.nomeseguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeprodutor() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.nomeprodutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeprodutor' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.nomeprodutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.nomeclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecliente' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.nomeclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codchaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.codchavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codchaveproposta' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.codchavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codchavepasta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.codchavepastaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codchavepasta' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.codchavepastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtemissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.dtemissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtemissao' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.dtemissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtiniciovig' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'napolice' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.napoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nendosso' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.nendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emitido() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.emitidoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emitido' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.emitidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeramo() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.nomeramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeramo' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.nomeramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiporamo() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.tiporamoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tiporamo' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.tiporamoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaotipoproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.descricaotipopropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaotipoproposta' in table 'emissao_apolices' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.descricaotipopropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaoemitido() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.descricaoemitidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaoemitido' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.descricaoemitidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaoseguro' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.descricaoseguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.statusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao_status() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.descricao_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao_status' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.descricao_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaogrupo() As String
            Get
                Try 
                    Return CType(Me(Me.tableemissao_apolices.descricaogrupoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaogrupo' in table 'emissao_apolices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissao_apolices.descricaogrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeseguradoraNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.nomeseguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeseguradoraNull()
            Me(Me.tableemissao_apolices.nomeseguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeprodutorNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.nomeprodutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeprodutorNull()
            Me(Me.tableemissao_apolices.nomeprodutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeclienteNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.nomeclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeclienteNull()
            Me(Me.tableemissao_apolices.nomeclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodchavepropostaNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.codchavepropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodchavepropostaNull()
            Me(Me.tableemissao_apolices.codchavepropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodchavepastaNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.codchavepastaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodchavepastaNull()
            Me(Me.tableemissao_apolices.codchavepastaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.dtemissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtemissaoNull()
            Me(Me.tableemissao_apolices.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.dtiniciovigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtiniciovigNull()
            Me(Me.tableemissao_apolices.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.napoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnapoliceNull()
            Me(Me.tableemissao_apolices.napoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.nendossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnendossoNull()
            Me(Me.tableemissao_apolices.nendossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemitidoNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.emitidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemitidoNull()
            Me(Me.tableemissao_apolices.emitidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeramoNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.nomeramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeramoNull()
            Me(Me.tableemissao_apolices.nomeramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiporamoNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.tiporamoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiporamoNull()
            Me(Me.tableemissao_apolices.tiporamoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaotipopropostaNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.descricaotipopropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaotipopropostaNull()
            Me(Me.tableemissao_apolices.descricaotipopropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoemitidoNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.descricaoemitidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoemitidoNull()
            Me(Me.tableemissao_apolices.descricaoemitidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoseguroNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.descricaoseguroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoseguroNull()
            Me(Me.tableemissao_apolices.descricaoseguroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableemissao_apolices.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescricao_statusNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.descricao_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescricao_statusNull()
            Me(Me.tableemissao_apolices.descricao_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaogrupoNull() As Boolean
            Return Me.IsNull(Me.tableemissao_apolices.descricaogrupoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaogrupoNull()
            Me(Me.tableemissao_apolices.descricaogrupoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class impostosRow
        Inherits Global.System.Data.DataRow
        
        Private tableimpostos As impostosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableimpostos = CType(Me.Table,impostosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.chaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chave' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codseg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.codsegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codseg' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.codsegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bruto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.brutoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bruto' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.brutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ir() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.irColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ir' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.irColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iss() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.issColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iss' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.issColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inss() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.inssColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inss' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.inssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.debitoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debito' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.debitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property credito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.creditoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credito' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.creditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property liquido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableimpostos.liquidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'liquido' in table 'impostos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimpostos.liquidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.chaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveNull()
            Me(Me.tableimpostos.chaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tableimpostos.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodsegNull() As Boolean
            Return Me.IsNull(Me.tableimpostos.codsegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodsegNull()
            Me(Me.tableimpostos.codsegColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
