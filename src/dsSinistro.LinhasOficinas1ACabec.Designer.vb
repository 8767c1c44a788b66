Option Strict Off
Option Explicit On

Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class oficinas1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complemento() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.complementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complemento' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.complementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bairro() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.bairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bairro' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.bairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.cidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cidade' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.cidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estado' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fones() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fones' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.fonesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contato() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.contatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contato' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.contatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tableoficinas1.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'oficinas1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableoficinas1.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeoficinaNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.nomeoficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeoficinaNull()
            Me(Me.tableoficinas1.nomeoficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.cepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepNull()
            Me(Me.tableoficinas1.cepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipologradouroNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.tipologradouroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipologradouroNull()
            Me(Me.tableoficinas1.tipologradouroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogradouroNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.logradouroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogradouroNull()
            Me(Me.tableoficinas1.logradouroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.numeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroNull()
            Me(Me.tableoficinas1.numeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementoNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.complementoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementoNull()
            Me(Me.tableoficinas1.complementoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbairroNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.bairroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbairroNull()
            Me(Me.tableoficinas1.bairroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscidadeNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.cidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcidadeNull()
            Me(Me.tableoficinas1.cidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tableoficinas1.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfonesNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.fonesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfonesNull()
            Me(Me.tableoficinas1.fonesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tableoficinas1.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontatoNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.contatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontatoNull()
            Me(Me.tableoficinas1.contatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tableoficinas1.obsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsNull()
            Me(Me.tableoficinas1.obsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class cabecRow
        Inherits Global.System.Data.DataRow
        
        Private tablecabec As cabecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecabec = CType(Me.Table,cabecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nomeclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecliente' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nomeclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vigencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.vigenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vigencia' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.vigenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proposta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.propostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proposta' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.propostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.apoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apolice' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.apoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property endosso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.endossoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endosso' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.endossoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bonus() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.bonusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bonus' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.bonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.seguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seguradora' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.seguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property franquia() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.franquiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'franquia' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.franquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property veiculo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.veiculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'veiculo' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.veiculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property placa() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placa' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.placaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chassi() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.chassiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chassi' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.chassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataaviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.dataavisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataaviso' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.dataavisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroaviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numeroavisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroaviso' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numeroavisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numerovistoria() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numerovistoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numerovistoria' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numerovistoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property naturezasinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.naturezasinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naturezasinistro' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.naturezasinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statusprocesso() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.statusprocessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statusprocesso' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.statusprocessoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datasinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.datasinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datasinistro' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.datasinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property horasinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.horasinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'horasinistro' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.horasinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numerobo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numeroboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numerobo' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numeroboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localbo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.localboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'localbo' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.localboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property culpado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.culpadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'culpado' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.culpadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property guincho() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.guinchoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'guincho' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.guinchoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localsinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.localsinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'localsinistro' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.localsinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaosinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.descricaosinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaosinistro' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.descricaosinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property danoscausados() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.danoscausadosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'danoscausados' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.danoscausadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecondutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nomecondutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecondutor' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nomecondutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numerocnh() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numerocnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numerocnh' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numerocnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property validadecnh() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.validadecnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'validadecnh' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.validadecnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property categoriacnh() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.categoriacnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'categoriacnh' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.categoriacnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nascimento' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nascimentoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
