Option Strict Off
Option Explicit On

Partial Public Class dsetPropostas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class propostaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoendosso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.tipoendossoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoendosso' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.tipoendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.cmpendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpendosso' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.cmpendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtemissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproposta.dtemissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtemissao' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.dtemissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property automatica() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.automaticaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'automatica' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.automaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtiniciovig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproposta.dtiniciovigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtiniciovig' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtfinalvig() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproposta.dtfinalvigColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtfinalvig' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.dtfinalvigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nproposta() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.npropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nproposta' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.npropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'napolice' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.napoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nendosso() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.nendossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nendosso' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.nendossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desccorretor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproposta.desccorretorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desccorretor' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.desccorretorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emitido() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableproposta.emitidoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emitido' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.emitidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property frota() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.frotaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frota' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.frotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipomovimento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.tipomovimentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipomovimento' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.tipomovimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premioliquido() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproposta.premioliquidoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premioliquido' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.premioliquidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comissaotrab() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproposta.comissaotrabColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comissaotrab' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.comissaotrabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property impostoretido() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproposta.impostoretidoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'impostoretido' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.impostoretidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtdparccomissao() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableproposta.qtdparccomissaoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdparccomissao' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.qtdparccomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtparccomissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproposta.dtparccomissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtparccomissao' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.dtparccomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtdparcseguro() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableproposta.qtdparcseguroColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdparcseguro' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.qtdparcseguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipovencimento() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableproposta.tipovencimentoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipovencimento' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.tipovencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableproposta.statusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property motivonaorenova() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.motivonaorenovaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'motivonaorenova' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.motivonaorenovaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prospect() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.prospectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prospect' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.prospectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataprospect() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproposta.dataprospectColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataprospect' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.dataprospectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obsprospect() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.obsprospectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obsprospect' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.obsprospectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statusprospect() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.statusprospectColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statusprospect' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.statusprospectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ca() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproposta.caColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ca' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.caColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adicional() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproposta.adicionalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adicional' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.adicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iof() As Single
            Get
                Try 
                    Return CType(Me(Me.tableproposta.iofColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iof' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.iofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visivel() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableproposta.visivelColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visivel' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.visivelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeropasta() As String
            Get
                Try 
                    Return CType(Me(Me.tableproposta.numeropastaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeropasta' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.numeropastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bloqueio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.bloqueioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bloqueio' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.bloqueioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigogrupo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproposta.codigogrupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigogrupo' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.codigogrupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datacadastroproposta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableproposta.datacadastropropostaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datacadastroproposta' in table 'proposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproposta.datacadastropropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seg_pastaRow() As seg_pastaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("seg_pastaseg_proposta")),seg_pastaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("seg_pastaseg_proposta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsorigemNull() As Boolean
            Return Me.IsNull(Me.tableproposta.origemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetorigemNull()
            Me(Me.tableproposta.origemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavepastaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.chavepastaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavepastaNull()
            Me(Me.tableproposta.chavepastaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodsegNull() As Boolean
            Return Me.IsNull(Me.tableproposta.codsegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodsegNull()
            Me(Me.tableproposta.codsegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodNull() As Boolean
            Return Me.IsNull(Me.tableproposta.codprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodNull()
            Me(Me.tableproposta.codprodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipopropostaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.tipopropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipopropostaNull()
            Me(Me.tableproposta.tipopropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoendossoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.tipoendossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoendossoNull()
            Me(Me.tableproposta.tipoendossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmpendossoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.cmpendossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmpendossoNull()
            Me(Me.tableproposta.cmpendossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.dtemissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtemissaoNull()
            Me(Me.tableproposta.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsautomaticaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.automaticaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetautomaticaNull()
            Me(Me.tableproposta.automaticaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tableproposta.dtiniciovigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtiniciovigNull()
            Me(Me.tableproposta.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tableproposta.dtfinalvigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtfinalvigNull()
            Me(Me.tableproposta.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnpropostaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.npropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnpropostaNull()
            Me(Me.tableproposta.npropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tableproposta.napoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnapoliceNull()
            Me(Me.tableproposta.napoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.nendossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnendossoNull()
            Me(Me.tableproposta.nendossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesccorretorNull() As Boolean
            Return Me.IsNull(Me.tableproposta.desccorretorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesccorretorNull()
            Me(Me.tableproposta.desccorretorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemitidoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.emitidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemitidoNull()
            Me(Me.tableproposta.emitidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfrotaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.frotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfrotaNull()
            Me(Me.tableproposta.frotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableproposta.obsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsNull()
            Me(Me.tableproposta.obsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipomovimentoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.tipomovimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipomovimentoNull()
            Me(Me.tableproposta.tipomovimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
