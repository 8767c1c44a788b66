Option Strict Off
Option Explicit On

Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sinistro_processoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obssinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.obssinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obssinistro' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.obssinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtsinistro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.dtsinistroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtsinistro' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.dtsinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avisosinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.avisosinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avisosinistro' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.avisosinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vistoriasinistro() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.vistoriasinistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vistoriasinistro' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.vistoriasinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xcodstatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xcodstatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xcodstatus' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xcodstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xnaturezasinistro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xnaturezasinistroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xnaturezasinistro' in table 'sinistro_processo' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xnaturezasinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xnatureza() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xnaturezaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xnatureza' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xnaturezaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xstatus' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xnomeramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xnomeramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xnomeramo' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xnomeramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xnomeseguradora() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xnomeseguradoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xnomeseguradora' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xnomeseguradoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xnomeprodutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xnomeprodutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xnomeprodutor' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xnomeprodutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xnomecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.xnomeclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xnomecliente' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.xnomeclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codchaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.codchavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codchaveproposta' in table 'sinistro_processo' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.codchavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codchavesinistro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.codchavesinistroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codchavesinistro' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.codchavesinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiporamo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.tiporamoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tiporamo' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.tiporamoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiporamoitem() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.tiporamoitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tiporamoitem' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.tiporamoitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramox() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.codramoxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramox' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.codramoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codoficina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.codoficinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codoficina' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.codoficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property impactobonus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.impactobonusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'impactobonus' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.impactobonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaoseguro() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.descricaoseguroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaoseguro' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.descricaoseguroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prejuizobruto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.prejuizobrutoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prejuizobruto' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.prejuizobrutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prejuizoliquido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.prejuizoliquidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prejuizoliquido' in table 'sinistro_processo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.prejuizoliquidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property napolice() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_processo.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'napolice' in table 'sinistro_processo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_processo.napoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobssinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.obssinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobssinistroNull()
            Me(Me.tablesinistro_processo.obssinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtsinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.dtsinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtsinistroNull()
            Me(Me.tablesinistro_processo.dtsinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisosinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.avisosinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisosinistroNull()
            Me(Me.tablesinistro_processo.avisosinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvistoriasinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.vistoriasinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvistoriasinistroNull()
            Me(Me.tablesinistro_processo.vistoriasinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxcodstatusNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xcodstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxcodstatusNull()
            Me(Me.tablesinistro_processo.xcodstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxnaturezasinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xnaturezasinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxnaturezasinistroNull()
            Me(Me.tablesinistro_processo.xnaturezasinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxnaturezaNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xnaturezaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxnaturezaNull()
            Me(Me.tablesinistro_processo.xnaturezaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxstatusNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxstatusNull()
            Me(Me.tablesinistro_processo.xstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxnomeramoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xnomeramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxnomeramoNull()
            Me(Me.tablesinistro_processo.xnomeramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxnomeseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xnomeseguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxnomeseguradoraNull()
            Me(Me.tablesinistro_processo.xnomeseguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxnomeprodutorNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xnomeprodutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxnomeprodutorNull()
            Me(Me.tablesinistro_processo.xnomeprodutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsxnomeclienteNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.xnomeclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetxnomeclienteNull()
            Me(Me.tablesinistro_processo.xnomeclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodchavepropostaNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.codchavepropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodchavepropostaNull()
            Me(Me.tablesinistro_processo.codchavepropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodchavesinistroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.codchavesinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodchavesinistroNull()
            Me(Me.tablesinistro_processo.codchavesinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiporamoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.tiporamoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiporamoNull()
            Me(Me.tablesinistro_processo.tiporamoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tablesinistro_processo.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiporamoitemNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.tiporamoitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiporamoitemNull()
            Me(Me.tablesinistro_processo.tiporamoitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodramoxNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.codramoxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodramoxNull()
            Me(Me.tablesinistro_processo.codramoxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodoficinaNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.codoficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodoficinaNull()
            Me(Me.tablesinistro_processo.codoficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimpactobonusNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.impactobonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimpactobonusNull()
            Me(Me.tablesinistro_processo.impactobonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoseguroNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.descricaoseguroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoseguroNull()
            Me(Me.tablesinistro_processo.descricaoseguroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprejuizobrutoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.prejuizobrutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprejuizobrutoNull()
            Me(Me.tablesinistro_processo.prejuizobrutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprejuizoliquidoNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.prejuizoliquidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprejuizoliquidoNull()
            Me(Me.tablesinistro_processo.prejuizoliquidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnapoliceNull() As Boolean
            Return Me.IsNull(Me.tablesinistro_processo.napoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnapoliceNull()
            Me(Me.tablesinistro_processo.napoliceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sinistro_historico1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesinistro_historico1 As sinistro_historico1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_historico1 = CType(Me.Table,sinistro_historico1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavehistorico() As Integer
            Get
                Return CType(Me(Me.tablesinistro_historico1.chavehistoricoColumn),Integer)
            End Get
            Set
                Me(Me.tablesinistro_historico1.chavehistoricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavesinistro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico1.chavesinistroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavesinistro' in table 'sinistro_historico1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico1.chavesinistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dthistorico() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico1.dthistoricoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dthistorico' in table 'sinistro_historico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico1.dthistoricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property horahistorico() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico1.horahistoricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'horahistorico' in table 'sinistro_historico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico1.horahistoricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrhistorico() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_historico1.descrhistoricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descrhistorico' in table 'sinistro_historico1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_historico1.descrhistoricoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
