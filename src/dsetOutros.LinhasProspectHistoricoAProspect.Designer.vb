Partial Public Class dsetOutros
    Inherits Global.System.Data.DataSet
    
    Partial Public Class prospect_historicoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveprospectNull()
            Me(Me.tableprospect_historico.chaveprospectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdthistoricoNull() As Boolean
            Return Me.IsNull(Me.tableprospect_historico.dthistoricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdthistoricoNull()
            Me(Me.tableprospect_historico.dthistoricoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshorahistoricoNull() As Boolean
            Return Me.IsNull(Me.tableprospect_historico.horahistoricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethorahistoricoNull()
            Me(Me.tableprospect_historico.horahistoricoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrhistoricoNull() As Boolean
            Return Me.IsNull(Me.tableprospect_historico.descrhistoricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrhistoricoNull()
            Me(Me.tableprospect_historico.descrhistoricoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class usuariosRow
        Inherits Global.System.Data.DataRow
        
        Private tableusuarios As usuariosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusuarios = CType(Me.Table,usuariosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codusuario() As Integer
            Get
                Return CType(Me(Me.tableusuarios.codusuarioColumn),Integer)
            End Get
            Set
                Me(Me.tableusuarios.codusuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeusuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.nomeusuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeusuario' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.nomeusuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipousuario() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.tipousuarioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipousuario' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.tipousuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprodutor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.codprodutorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprodutor' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.codprodutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property senhausuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.senhausuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'senhausuario' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.senhausuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adm() As String
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.admColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adm' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.admColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property letragrid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.letragridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'letragrid' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.letragridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property autoagenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.autoagendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'autoagenda' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.autoagendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visualagenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.visualagendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visualagenda' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.visualagendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icone_lista() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusuarios.icone_listaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icone_lista' in table 'usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuarios.icone_listaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeusuarioNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.nomeusuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeusuarioNull()
            Me(Me.tableusuarios.nomeusuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipousuarioNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.tipousuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipousuarioNull()
            Me(Me.tableusuarios.tipousuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodutorNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.codprodutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodutorNull()
            Me(Me.tableusuarios.codprodutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssenhausuarioNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.senhausuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsenhausuarioNull()
            Me(Me.tableusuarios.senhausuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordemNull()
            Me(Me.tableusuarios.ordemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadmNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.admColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadmNull()
            Me(Me.tableusuarios.admColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsletragridNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.letragridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetletragridNull()
            Me(Me.tableusuarios.letragridColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsautoagendaNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.autoagendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetautoagendaNull()
            Me(Me.tableusuarios.autoagendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvisualagendaNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.visualagendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvisualagendaNull()
            Me(Me.tableusuarios.visualagendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isicone_listaNull() As Boolean
            Return Me.IsNull(Me.tableusuarios.icone_listaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seticone_listaNull()
            Me(Me.tableusuarios.icone_listaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class acesso_guiasRow
        Inherits Global.System.Data.DataRow
        
        Private tableacesso_guias As acesso_guiasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacesso_guias = CType(Me.Table,acesso_guiasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveguia() As Integer
            Get
                Return CType(Me(Me.tableacesso_guias.chaveguiaColumn),Integer)
            End Get
            Set
                Me(Me.tableacesso_guias.chaveguiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableacesso_guias.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'acesso_guias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacesso_guias.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableacesso_guias.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableacesso_guias.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoiotipousuarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableapoiotipousuario As apoiotipousuarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapoiotipousuario = CType(Me.Table,apoiotipousuarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Byte
            Get
                Return CType(Me(Me.tableapoiotipousuario.codigoColumn),Byte)
            End Get
            Set
                Me(Me.tableapoiotipousuario.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiotipousuario.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'apoiotipousuario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiotipousuario.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableapoiotipousuario.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableapoiotipousuario.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gradesRow
        Inherits Global.System.Data.DataRow
        
        Private tablegrades As gradesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegrades = CType(Me.Table,gradesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavegrade() As Integer
            Get
                Return CType(Me(Me.tablegrades.chavegradeColumn),Integer)
            End Get
            Set
                Me(Me.tablegrades.chavegradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegrades.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'grades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrades.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codseg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegrades.codsegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codseg' in table 'grades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrades.codsegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomegrade() As String
            Get
                Try 
                    Return CType(Me(Me.tablegrades.nomegradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomegrade' in table 'grades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrades.nomegradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodramoNull() As Boolean
            Return Me.IsNull(Me.tablegrades.codramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodramoNull()
            Me(Me.tablegrades.codramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodsegNull() As Boolean
            Return Me.IsNull(Me.tablegrades.codsegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodsegNull()
            Me(Me.tablegrades.codsegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomegradeNull() As Boolean
            Return Me.IsNull(Me.tablegrades.nomegradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomegradeNull()
            Me(Me.tablegrades.nomegradeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gradescomissaoRow
        Inherits Global.System.Data.DataRow
        
        Private tablegradescomissao As gradescomissaoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegradescomissao = CType(Me.Table,gradescomissaoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tablegradescomissao.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tablegradescomissao.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavegrade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegradescomissao.chavegradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavegrade' in table 'gradescomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegradescomissao.chavegradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcela() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablegradescomissao.parcelaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcela' in table 'gradescomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegradescomissao.parcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comissao() As Single
            Get
                Try 
                    Return CType(Me(Me.tablegradescomissao.comissaoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comissao' in table 'gradescomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegradescomissao.comissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavegradeNull() As Boolean
            Return Me.IsNull(Me.tablegradescomissao.chavegradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavegradeNull()
            Me(Me.tablegradescomissao.chavegradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablegradescomissao.parcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaNull()
            Me(Me.tablegradescomissao.parcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomissaoNull() As Boolean
            Return Me.IsNull(Me.tablegradescomissao.comissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomissaoNull()
            Me(Me.tablegradescomissao.comissaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class atalhos_rapidosRow
        Inherits Global.System.Data.DataRow
        
        Private tableatalhos_rapidos As atalhos_rapidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableatalhos_rapidos = CType(Me.Table,atalhos_rapidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coluna1() As String
            Get
                Try 
                    Return CType(Me(Me.tableatalhos_rapidos.coluna1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coluna1' in table 'atalhos_rapidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatalhos_rapidos.coluna1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coluna2() As String
            Get
                Try 
                    Return CType(Me(Me.tableatalhos_rapidos.coluna2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coluna2' in table 'atalhos_rapidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatalhos_rapidos.coluna2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coluna3() As String
            Get
                Try 
                    Return CType(Me(Me.tableatalhos_rapidos.coluna3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coluna3' in table 'atalhos_rapidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableatalhos_rapidos.coluna3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscoluna1Null() As Boolean
            Return Me.IsNull(Me.tableatalhos_rapidos.coluna1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcoluna1Null()
            Me(Me.tableatalhos_rapidos.coluna1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscoluna2Null() As Boolean
            Return Me.IsNull(Me.tableatalhos_rapidos.coluna2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcoluna2Null()
            Me(Me.tableatalhos_rapidos.coluna2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscoluna3Null() As Boolean
            Return Me.IsNull(Me.tableatalhos_rapidos.coluna3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcoluna3Null()
            Me(Me.tableatalhos_rapidos.coluna3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class prospectRow
        Inherits Global.System.Data.DataRow
        
        Private tableprospect As prospectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprospect = CType(Me.Table,prospectDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprospect.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'prospect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprospect.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableprospect.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'prospect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprospect.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ramo() As String
            Get
                Try 
                    Return CType(Me(Me.tableprospect.ramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramo' in table 'prospect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprospect.ramoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
