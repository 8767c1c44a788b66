Option Strict Off
Option Explicit On

Partial Public Class dsetPropostas
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class propostaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspremioliquidoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.premioliquidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpremioliquidoNull()
            Me(Me.tableproposta.premioliquidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscomissaotrabNull() As Boolean
            Return Me.IsNull(Me.tableproposta.comissaotrabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcomissaotrabNull()
            Me(Me.tableproposta.comissaotrabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsimpostoretidoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.impostoretidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetimpostoretidoNull()
            Me(Me.tableproposta.impostoretidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsqtdparccomissaoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.qtdparccomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetqtdparccomissaoNull()
            Me(Me.tableproposta.qtdparccomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdtparccomissaoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.dtparccomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdtparccomissaoNull()
            Me(Me.tableproposta.dtparccomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsqtdparcseguroNull() As Boolean
            Return Me.IsNull(Me.tableproposta.qtdparcseguroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetqtdparcseguroNull()
            Me(Me.tableproposta.qtdparcseguroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstipovencimentoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.tipovencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettipovencimentoNull()
            Me(Me.tableproposta.tipovencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableproposta.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstatusNull()
            Me(Me.tableproposta.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmotivonaorenovaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.motivonaorenovaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmotivonaorenovaNull()
            Me(Me.tableproposta.motivonaorenovaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprospectNull() As Boolean
            Return Me.IsNull(Me.tableproposta.prospectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprospectNull()
            Me(Me.tableproposta.prospectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdataprospectNull() As Boolean
            Return Me.IsNull(Me.tableproposta.dataprospectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdataprospectNull()
            Me(Me.tableproposta.dataprospectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsobsprospectNull() As Boolean
            Return Me.IsNull(Me.tableproposta.obsprospectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetobsprospectNull()
            Me(Me.tableproposta.obsprospectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstatusprospectNull() As Boolean
            Return Me.IsNull(Me.tableproposta.statusprospectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstatusprospectNull()
            Me(Me.tableproposta.statusprospectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.caColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcaNull()
            Me(Me.tableproposta.caColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsadicionalNull() As Boolean
            Return Me.IsNull(Me.tableproposta.adicionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetadicionalNull()
            Me(Me.tableproposta.adicionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsiofNull() As Boolean
            Return Me.IsNull(Me.tableproposta.iofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetiofNull()
            Me(Me.tableproposta.iofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvisivelNull() As Boolean
            Return Me.IsNull(Me.tableproposta.visivelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvisivelNull()
            Me(Me.tableproposta.visivelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnumeropastaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.numeropastaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnumeropastaNull()
            Me(Me.tableproposta.numeropastaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbloqueioNull() As Boolean
            Return Me.IsNull(Me.tableproposta.bloqueioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbloqueioNull()
            Me(Me.tableproposta.bloqueioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodigogrupoNull() As Boolean
            Return Me.IsNull(Me.tableproposta.codigogrupoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodigogrupoNull()
            Me(Me.tableproposta.codigogrupoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdatacadastropropostaNull() As Boolean
            Return Me.IsNull(Me.tableproposta.datacadastropropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdatacadastropropostaNull()
            Me(Me.tableproposta.datacadastropropostaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class seg_pastaRow
        Inherits Global.System.Data.DataRow
        
        Private tableseg_pasta As seg_pastaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_pasta = CType(Me.Table,seg_pastaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chavepasta() As Integer
            Get
                Return CType(Me(Me.tableseg_pasta.chavepastaColumn),Integer)
            End Get
            Set
                Me(Me.tableseg_pasta.chavepastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_pasta.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'seg_pasta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_pasta.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codcli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_pasta.codcliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codcli' in table 'seg_pasta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_pasta.codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodramoNull() As Boolean
            Return Me.IsNull(Me.tableseg_pasta.codramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodramoNull()
            Me(Me.tableseg_pasta.codramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableseg_pasta.codcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodcliNull()
            Me(Me.tableseg_pasta.codcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetpropostaRows() As propostaRow()
            If (Me.Table.ChildRelations("seg_pastaseg_proposta") Is Nothing) Then
                Return New propostaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("seg_pastaseg_proposta")),propostaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class apoiocampossegurocapaRow
        Inherits Global.System.Data.DataRow
        
        Private tableapoiocampossegurocapa As apoiocampossegurocapaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapoiocampossegurocapa = CType(Me.Table,apoiocampossegurocapaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chavecampo() As Integer
            Get
                Return CType(Me(Me.tableapoiocampossegurocapa.chavecampoColumn),Integer)
            End Get
            Set
                Me(Me.tableapoiocampossegurocapa.chavecampoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableapoiocampossegurocapa.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'apoiocampossegurocapa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocampossegurocapa.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiocampossegurocapa.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'apoiocampossegurocapa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocampossegurocapa.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tipodado() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiocampossegurocapa.tipodadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipodado' in table 'apoiocampossegurocapa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocampossegurocapa.tipodadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableapoiocampossegurocapa.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'apoiocampossegurocapa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocampossegurocapa.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property unb_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiocampossegurocapa.unb_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unb_descricao' in table 'apoiocampossegurocapa' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocampossegurocapa.unb_descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property unb_data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableapoiocampossegurocapa.unb_dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unb_data' in table 'apoiocampossegurocapa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocampossegurocapa.unb_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodramoNull() As Boolean
            Return Me.IsNull(Me.tableapoiocampossegurocapa.codramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodramoNull()
            Me(Me.tableapoiocampossegurocapa.codramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableapoiocampossegurocapa.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tableapoiocampossegurocapa.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstipodadoNull() As Boolean
            Return Me.IsNull(Me.tableapoiocampossegurocapa.tipodadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettipodadoNull()
            Me(Me.tableapoiocampossegurocapa.tipodadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tableapoiocampossegurocapa.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetordemNull()
            Me(Me.tableapoiocampossegurocapa.ordemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isunb_descricaoNull() As Boolean
            Return Me.IsNull(Me.tableapoiocampossegurocapa.unb_descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setunb_descricaoNull()
            Me(Me.tableapoiocampossegurocapa.unb_descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isunb_dataNull() As Boolean
            Return Me.IsNull(Me.tableapoiocampossegurocapa.unb_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setunb_dataNull()
            Me(Me.tableapoiocampossegurocapa.unb_dataColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class campos_capaRow
        Inherits Global.System.Data.DataRow
        
        Private tablecampos_capa As campos_capaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecampos_capa = CType(Me.Table,campos_capaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tablecampos_capa.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tablecampos_capa.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codorigem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecampos_capa.codorigemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codorigem' in table 'campos_capa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecampos_capa.codorigemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codcampo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecampos_capa.codcampoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codcampo' in table 'campos_capa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecampos_capa.codcampoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecampos_capa.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'campos_capa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecampos_capa.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecampos_capa.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'campos_capa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecampos_capa.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodorigemNull() As Boolean
            Return Me.IsNull(Me.tablecampos_capa.codorigemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodorigemNull()
            Me(Me.tablecampos_capa.codorigemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodcampoNull() As Boolean
            Return Me.IsNull(Me.tablecampos_capa.codcampoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodcampoNull()
            Me(Me.tablecampos_capa.codcampoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablecampos_capa.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdataNull()
            Me(Me.tablecampos_capa.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecampos_capa.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tablecampos_capa.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class campos_respostaRow
        Inherits Global.System.Data.DataRow
        
        Private tablecampos_resposta As campos_respostaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecampos_resposta = CType(Me.Table,campos_respostaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecampos_resposta.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'campos_resposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecampos_resposta.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecampos_resposta.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tablecampos_resposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class apoiocamposseguroitemRow
        Inherits Global.System.Data.DataRow
        
        Private tableapoiocamposseguroitem As apoiocamposseguroitemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapoiocamposseguroitem = CType(Me.Table,apoiocamposseguroitemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chavecampo() As Integer
            Get
                Return CType(Me(Me.tableapoiocamposseguroitem.chavecampoColumn),Integer)
            End Get
            Set
                Me(Me.tableapoiocamposseguroitem.chavecampoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableapoiocamposseguroitem.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'apoiocamposseguroitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocamposseguroitem.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiocamposseguroitem.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'apoiocamposseguroitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocamposseguroitem.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tipodado() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiocamposseguroitem.tipodadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipodado' in table 'apoiocamposseguroitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocamposseguroitem.tipodadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableapoiocamposseguroitem.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'apoiocamposseguroitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocamposseguroitem.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property unb_descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiocamposseguroitem.unb_descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unb_descricao' in table 'apoiocamposseguroitem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiocamposseguroitem.unb_descricaoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
