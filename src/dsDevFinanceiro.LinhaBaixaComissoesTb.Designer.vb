Option Strict Off
Option Explicit On

Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class baixa_comissoes_tbRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statuscomissao() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.statuscomissaoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statuscomissao' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.statuscomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.SeguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seguradora' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.SeguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codchaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.codchavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codchaveproposta' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.codchavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codchavepasta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.codchavepastaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codchavepasta' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.codchavepastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiporamo() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.tiporamoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tiporamo' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.tiporamoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.nomeramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeramo' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.nomeramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiporamoitem() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.tiporamoitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tiporamoitem' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.tiporamoitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'napolice' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.napoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigocliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.codigoclienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigocliente' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.codigoclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1014() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.Expr1014Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1014' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.Expr1014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavefatura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.chavefaturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavefatura' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.chavefaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property impostoretido() As Single
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.impostoretidoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'impostoretido' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.impostoretidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipovencimento() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.tipovencimentoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipovencimento' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.tipovencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavecomissao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.chavecomissaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavecomissao' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.chavecomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtdparccomissao() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.qtdparccomissaoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdparccomissao' in table 'baixa_comissoes_tb' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.qtdparccomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seq' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcelaextra() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.parcelaextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcelaextra' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.parcelaextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rateioigual() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.rateioigualColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rateioigual' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.rateioigualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprodextra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.codprodextraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprodextra' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.codprodextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refextra() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.refextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'refextra' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.refextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaotipoproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.descricaotipopropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaotipoproposta' in table 'baixa_comissoes_tb' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.descricaotipopropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.tipopropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoproposta' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.tipopropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nendosso' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.nendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtiniciovig' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtfinalvig' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.dtfinalvigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ntitulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablebaixa_comissoes_tb.ntituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ntitulo' in table 'baixa_comissoes_tb' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebaixa_comissoes_tb.ntituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtprevistaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.dtprevistaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtprevistaNull()
            Me(Me.tablebaixa_comissoes_tb.dtprevistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlprevistoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.vlprevistoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlprevistoNull()
            Me(Me.tablebaixa_comissoes_tb.vlprevistoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.nparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnparcelaNull()
            Me(Me.tablebaixa_comissoes_tb.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatuscomissaoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.statuscomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatuscomissaoNull()
            Me(Me.tablebaixa_comissoes_tb.statuscomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeguradoraNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.SeguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeguradoraNull()
            Me(Me.tablebaixa_comissoes_tb.SeguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNull()
            Me(Me.tablebaixa_comissoes_tb.ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodchavepropostaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.codchavepropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodchavepropostaNull()
            Me(Me.tablebaixa_comissoes_tb.codchavepropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodchavepastaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.codchavepastaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodchavepastaNull()
            Me(Me.tablebaixa_comissoes_tb.codchavepastaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiporamoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.tiporamoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiporamoNull()
            Me(Me.tablebaixa_comissoes_tb.tiporamoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeramoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.nomeramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeramoNull()
            Me(Me.tablebaixa_comissoes_tb.nomeramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodramoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.codramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodramoNull()
            Me(Me.tablebaixa_comissoes_tb.codramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiporamoitemNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.tiporamoitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiporamoitemNull()
            Me(Me.tablebaixa_comissoes_tb.tiporamoitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.napoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnapoliceNull()
            Me(Me.tablebaixa_comissoes_tb.napoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoclienteNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.codigoclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoclienteNull()
            Me(Me.tablebaixa_comissoes_tb.codigoclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1014Null() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.Expr1014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1014Null()
            Me(Me.tablebaixa_comissoes_tb.Expr1014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavefaturaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.chavefaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavefaturaNull()
            Me(Me.tablebaixa_comissoes_tb.chavefaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimpostoretidoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.impostoretidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimpostoretidoNull()
            Me(Me.tablebaixa_comissoes_tb.impostoretidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipovencimentoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.tipovencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipovencimentoNull()
            Me(Me.tablebaixa_comissoes_tb.tipovencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavecomissaoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.chavecomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavecomissaoNull()
            Me(Me.tablebaixa_comissoes_tb.chavecomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtdparccomissaoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.qtdparccomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtdparccomissaoNull()
            Me(Me.tablebaixa_comissoes_tb.qtdparccomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseqNull()
            Me(Me.tablebaixa_comissoes_tb.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaextraNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.parcelaextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaextraNull()
            Me(Me.tablebaixa_comissoes_tb.parcelaextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateioigualNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.rateioigualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateioigualNull()
            Me(Me.tablebaixa_comissoes_tb.rateioigualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodextraNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes_tb.codprodextraColumn)
        End Function
        
    End Class
    
End Class
