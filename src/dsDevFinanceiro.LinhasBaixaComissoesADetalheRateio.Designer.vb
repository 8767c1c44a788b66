Option Strict Off
Option Explicit On

Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class baixa_comissoesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tablebaixa_comissoes.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablebaixa_comissoes.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsramoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.ramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetramoNull()
            Me(Me.tablebaixa_comissoes.ramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.seguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseguradoraNull()
            Me(Me.tablebaixa_comissoes.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapoliceNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.apoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapoliceNull()
            Me(Me.tablebaixa_comissoes.apoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipopropostaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.tipopropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipopropostaNull()
            Me(Me.tablebaixa_comissoes.tipopropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.parcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaNull()
            Me(Me.tablebaixa_comissoes.parcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseguradoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.seguradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseguradoNull()
            Me(Me.tablebaixa_comissoes.seguradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoNull()
            Me(Me.tablebaixa_comissoes.tipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablebaixa_comissoes.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdsNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.dsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdsNull()
            Me(Me.tablebaixa_comissoes.dsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindiceNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.indiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindiceNull()
            Me(Me.tablebaixa_comissoes.indiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbaixaNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.baixaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbaixaNull()
            Me(Me.tablebaixa_comissoes.baixaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnendossoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.nendossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnendossoNull()
            Me(Me.tablebaixa_comissoes.nendossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.dtiniciovigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtiniciovigNull()
            Me(Me.tablebaixa_comissoes.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtfinalvigNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.dtfinalvigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtfinalvigNull()
            Me(Me.tablebaixa_comissoes.dtfinalvigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tablebaixa_comissoes.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsntituloNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.ntituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetntituloNull()
            Me(Me.tablebaixa_comissoes.ntituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavecomissaoNull() As Boolean
            Return Me.IsNull(Me.tablebaixa_comissoes.chavecomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavecomissaoNull()
            Me(Me.tablebaixa_comissoes.chavecomissaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class propostas_produtorRow
        Inherits Global.System.Data.DataRow
        
        Private tablepropostas_produtor As propostas_produtorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepropostas_produtor = CType(Me.Table,propostas_produtorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtor' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.produtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property novos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.novosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'novos' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.novosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property renovacoes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.renovacoesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'renovacoes' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.renovacoesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property endossos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.endossosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endossos' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.endossosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property produtivas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.produtivasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtivas' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.produtivasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cancelamentos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.cancelamentosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cancelamentos' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.cancelamentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencendo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.vencendoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencendo' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.vencendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sinistros() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.sinistrosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sinistros' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.sinistrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepropostas_produtor.codprodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprod' in table 'propostas_produtor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepropostas_produtor.codprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprodutorNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.produtorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprodutorNull()
            Me(Me.tablepropostas_produtor.produtorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnovosNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.novosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnovosNull()
            Me(Me.tablepropostas_produtor.novosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrenovacoesNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.renovacoesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrenovacoesNull()
            Me(Me.tablepropostas_produtor.renovacoesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsendossosNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.endossosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetendossosNull()
            Me(Me.tablepropostas_produtor.endossosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprodutivasNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.produtivasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprodutivasNull()
            Me(Me.tablepropostas_produtor.produtivasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscancelamentosNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.cancelamentosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcancelamentosNull()
            Me(Me.tablepropostas_produtor.cancelamentosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencendoNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.vencendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencendoNull()
            Me(Me.tablepropostas_produtor.vencendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssinistrosNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.sinistrosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsinistrosNull()
            Me(Me.tablepropostas_produtor.sinistrosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodNull() As Boolean
            Return Me.IsNull(Me.tablepropostas_produtor.codprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodNull()
            Me(Me.tablepropostas_produtor.codprodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class pAcumuladaRow
        Inherits Global.System.Data.DataRow
        
        Private tablepAcumulada As pAcumuladaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepAcumulada = CType(Me.Table,pAcumuladaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property premio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.premioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premio' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.premioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ppremio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.ppremioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ppremio' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.ppremioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comissao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.comissaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comissao' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.comissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mediacomissao() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.mediacomissaoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mediacomissao' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.mediacomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ndocumentos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.ndocumentosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ndocumentos' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.ndocumentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property auxmedia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepAcumulada.auxmediaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'auxmedia' in table 'pAcumulada' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepAcumulada.auxmediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablepAcumulada.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspremioNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.premioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpremioNull()
            Me(Me.tablepAcumulada.premioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsppremioNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.ppremioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetppremioNull()
            Me(Me.tablepAcumulada.ppremioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomissaoNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.comissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomissaoNull()
            Me(Me.tablepAcumulada.comissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmediacomissaoNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.mediacomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmediacomissaoNull()
            Me(Me.tablepAcumulada.mediacomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsndocumentosNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.ndocumentosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetndocumentosNull()
            Me(Me.tablepAcumulada.ndocumentosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.codigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoNull()
            Me(Me.tablepAcumulada.codigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsauxmediaNull() As Boolean
            Return Me.IsNull(Me.tablepAcumulada.auxmediaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetauxmediaNull()
            Me(Me.tablepAcumulada.auxmediaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class detalhe_rateioRow
        Inherits Global.System.Data.DataRow
        
        Private tabledetalhe_rateio As detalhe_rateioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledetalhe_rateio = CType(Me.Table,detalhe_rateioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalhe_rateio.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtor' in table 'detalhe_rateio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalhe_rateio.produtorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percentual() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledetalhe_rateio.percentualColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'percentual' in table 'detalhe_rateio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalhe_rateio.percentualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledetalhe_rateio.valorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'detalhe_rateio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalhe_rateio.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprodutorNull() As Boolean
            Return Me.IsNull(Me.tabledetalhe_rateio.produtorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprodutorNull()
            Me(Me.tabledetalhe_rateio.produtorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercentualNull() As Boolean
            Return Me.IsNull(Me.tabledetalhe_rateio.percentualColumn)
        End Function
        
    End Class
    
End Class
