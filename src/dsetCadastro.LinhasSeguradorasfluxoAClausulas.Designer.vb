Option Strict Off
Option Explicit On

Partial Public Class dsetCadastro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seguradorasfluxoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtdp() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.qtdpColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdp' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.qtdpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtdc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.qtdcColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdc' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.qtdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipofluxo() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.tipofluxoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipofluxo' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.tipofluxoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pliquida() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.pliquidaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pliquida' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.pliquidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagaadicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.pagaadicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagaadicional' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.pagaadicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property simples() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.simplesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'simples' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.simplesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por01' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por02' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por03' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por04' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por05' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por06() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por06Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por06' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por07() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por07Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por07' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por08() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por08Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por08' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por09() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por09Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por09' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por10' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por11() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por11' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.por12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por12' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.por12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ca_primeira() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.ca_primeiraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ca_primeira' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.ca_primeiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esgotamentodiferente() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.esgotamentodiferenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esgotamentodiferente' in table 'seguradorasfluxo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.esgotamentodiferenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodsegNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.codsegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodsegNull()
            Me(Me.tableseguradorasfluxo.codsegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtdpNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.qtdpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtdpNull()
            Me(Me.tableseguradorasfluxo.qtdpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtdcNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.qtdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtdcNull()
            Me(Me.tableseguradorasfluxo.qtdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipofluxoNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.tipofluxoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipofluxoNull()
            Me(Me.tableseguradorasfluxo.tipofluxoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspliquidaNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.pliquidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpliquidaNull()
            Me(Me.tableseguradorasfluxo.pliquidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagaadicionalNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.pagaadicionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagaadicionalNull()
            Me(Me.tableseguradorasfluxo.pagaadicionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssimplesNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.simplesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsimplesNull()
            Me(Me.tableseguradorasfluxo.simplesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor01Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor01Null()
            Me(Me.tableseguradorasfluxo.por01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor02Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor02Null()
            Me(Me.tableseguradorasfluxo.por02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor03Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor03Null()
            Me(Me.tableseguradorasfluxo.por03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor04Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor04Null()
            Me(Me.tableseguradorasfluxo.por04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor05Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor05Null()
            Me(Me.tableseguradorasfluxo.por05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor06Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor06Null()
            Me(Me.tableseguradorasfluxo.por06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor07Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor07Null()
            Me(Me.tableseguradorasfluxo.por07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor08Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor08Null()
            Me(Me.tableseguradorasfluxo.por08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor09Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor09Null()
            Me(Me.tableseguradorasfluxo.por09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor10Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor10Null()
            Me(Me.tableseguradorasfluxo.por10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor11Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor11Null()
            Me(Me.tableseguradorasfluxo.por11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor12Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.por12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor12Null()
            Me(Me.tableseguradorasfluxo.por12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isca_primeiraNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.ca_primeiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setca_primeiraNull()
            Me(Me.tableseguradorasfluxo.ca_primeiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesgotamentodiferenteNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasfluxo.esgotamentodiferenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesgotamentodiferenteNull()
            Me(Me.tableseguradorasfluxo.esgotamentodiferenteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class seguradorasextraRow
        Inherits Global.System.Data.DataRow
        
        Private tableseguradorasextra As seguradorasextraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradorasextra = CType(Me.Table,seguradorasextraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tableseguradorasextra.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tableseguradorasextra.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasextra.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'seguradorasextra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasextra.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codseg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasextra.codsegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codseg' in table 'seguradorasextra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasextra.codsegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrextra() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasextra.descrextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descrextra' in table 'seguradorasextra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasextra.descrextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlextra() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasextra.vlextraColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlextra' in table 'seguradorasextra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasextra.vlextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodramoNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasextra.codramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodramoNull()
            Me(Me.tableseguradorasextra.codramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodsegNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasextra.codsegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodsegNull()
            Me(Me.tableseguradorasextra.codsegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrextraNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasextra.descrextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrextraNull()
            Me(Me.tableseguradorasextra.descrextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlextraNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasextra.vlextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlextraNull()
            Me(Me.tableseguradorasextra.vlextraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class clausulasRow
        Inherits Global.System.Data.DataRow
        
        Private tableclausulas As clausulasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclausulas = CType(Me.Table,clausulasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveclausula() As Integer
            Get
                Return CType(Me(Me.tableclausulas.chaveclausulaColumn),Integer)
            End Get
            Set
                Me(Me.tableclausulas.chaveclausulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'clausulas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descr() As String
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.descrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descr' in table 'clausulas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property usopadrao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.usopadraoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usopadrao' in table 'clausulas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.usopadraoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulas.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'clausulas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulas.ordemColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
