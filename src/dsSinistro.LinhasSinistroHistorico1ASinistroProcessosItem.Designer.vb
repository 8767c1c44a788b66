Option Strict Off
Option Explicit On

Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sinistro_historico1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavesinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico1.chavesinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavesinistroNull()
            Me(Me.tablesinistro_historico1.chavesinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdthistoricoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico1.dthistoricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdthistoricoNull()
            Me(Me.tablesinistro_historico1.dthistoricoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshorahistoricoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico1.horahistoricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethorahistoricoNull()
            Me(Me.tablesinistro_historico1.horahistoricoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrhistoricoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_historico1.descrhistoricoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrhistoricoNull()
            Me(Me.tablesinistro_historico1.descrhistoricoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class coberturasRow
        Inherits Global.System.Data.DataRow
        
        Private tablecoberturas As coberturasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecoberturas = CType(Me.Table,coberturasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavecobertura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.chavecoberturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavecobertura' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.chavecoberturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valorsegurado() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.valorseguradoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorsegurado' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.valorseguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descr() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.descrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descr' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property afetada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.afetadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'afetada' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.afetadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property franquia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.franquiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'franquia' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.franquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prejuizo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecoberturas.prejuizoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prejuizo' in table 'coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturas.prejuizoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodramoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.codramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodramoNull()
            Me(Me.tablecoberturas.codramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tablecoberturas.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavecoberturaNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.chavecoberturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavecoberturaNull()
            Me(Me.tablecoberturas.chavecoberturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorseguradoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.valorseguradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorseguradoNull()
            Me(Me.tablecoberturas.valorseguradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.descrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrNull()
            Me(Me.tablecoberturas.descrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsafetadaNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.afetadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetafetadaNull()
            Me(Me.tablecoberturas.afetadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfranquiaNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.franquiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfranquiaNull()
            Me(Me.tablecoberturas.franquiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprejuizoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturas.prejuizoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprejuizoNull()
            Me(Me.tablecoberturas.prejuizoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sinistro_terceiros1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesinistro_terceiros1 As sinistro_terceiros1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_terceiros1 = CType(Me.Table,sinistro_terceiros1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveterceiro() As Integer
            Get
                Return CType(Me(Me.tablesinistro_terceiros1.chaveterceiroColumn),Integer)
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.chaveterceiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavesinistro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.chavesinistroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavesinistro' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.chavesinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property veiculo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.veiculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'veiculo' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.veiculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fones() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fones' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.fonesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codcor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.codcorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codcor' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.codcorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property placa() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placa' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.placaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codseg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.codsegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codseg' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.codsegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property danos() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.danosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'danos' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.danosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codoficina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.codoficinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codoficina' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.codoficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contato() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.contatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contato' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.contatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aviso() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.avisoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aviso' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.avisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_terceiros1.statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'sinistro_terceiros1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_terceiros1.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavesinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.chavesinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavesinistroNull()
            Me(Me.tablesinistro_terceiros1.chavesinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tablesinistro_terceiros1.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsveiculoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.veiculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetveiculoNull()
            Me(Me.tablesinistro_terceiros1.veiculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfonesNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.fonesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfonesNull()
            Me(Me.tablesinistro_terceiros1.fonesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodcorNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.codcorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodcorNull()
            Me(Me.tablesinistro_terceiros1.codcorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacaNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.placaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacaNull()
            Me(Me.tablesinistro_terceiros1.placaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodsegNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.codsegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodsegNull()
            Me(Me.tablesinistro_terceiros1.codsegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablesinistro_terceiros1.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdanosNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.danosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdanosNull()
            Me(Me.tablesinistro_terceiros1.danosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodoficinaNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.codoficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodoficinaNull()
            Me(Me.tablesinistro_terceiros1.codoficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontatoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.contatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontatoNull()
            Me(Me.tablesinistro_terceiros1.contatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.avisoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisoNull()
            Me(Me.tablesinistro_terceiros1.avisoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_terceiros1.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tablesinistro_terceiros1.statusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sinistro_processos_itemRow
        Inherits Global.System.Data.DataRow
        
        Private tablesinistro_processos_item As sinistro_processos_itemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_processos_item = CType(Me.Table,sinistro_processos_itemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao_natureza() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processos_item.descricao_naturezaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao_natureza' in table 'sinistro_processos_item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processos_item.descricao_naturezaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processos_item.descricao_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao_status' in table 'sinistro_processos_item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processos_item.descricao_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavesinistro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processos_item.chavesinistroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavesinistro' in table 'sinistro_processos_item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processos_item.chavesinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processos_item.chavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveproposta' in table 'sinistro_processos_item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processos_item.chavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processos_item.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'sinistro_processos_item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processos_item.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtsinistro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processos_item.dtsinistroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtsinistro' in table 'sinistro_processos_item' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processos_item.dtsinistroColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
