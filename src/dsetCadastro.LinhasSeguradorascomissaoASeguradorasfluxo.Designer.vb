Partial Public Class dsetCadastro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seguradorascomissaoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percentualiss() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorascomissao.percentualissColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'percentualiss' in table 'seguradorascomissao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorascomissao.percentualissColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcomissaoNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.pcomissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcomissaoNull()
            Me(Me.tableseguradorascomissao.pcomissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscaNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.caColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcaNull()
            Me(Me.tableseguradorascomissao.caColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagacaNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.pagacaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagacaNull()
            Me(Me.tableseguradorascomissao.pagacaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcaNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.pcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcaNull()
            Me(Me.tableseguradorascomissao.pcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimpostoNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.impostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimpostoNull()
            Me(Me.tableseguradorascomissao.impostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiporateioNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.tiporateioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiporateioNull()
            Me(Me.tableseguradorascomissao.tiporateioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.codprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodNull()
            Me(Me.tableseguradorascomissao.codprodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparceladaNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.parceladaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparceladaNull()
            Me(Me.tableseguradorascomissao.parceladaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercentualissNull() As Boolean
            Return Me.IsNull(Me.tableseguradorascomissao.percentualissColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpercentualissNull()
            Me(Me.tableseguradorascomissao.percentualissColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class seguradorasramosfluxoRow
        Inherits Global.System.Data.DataRow
        
        Private tableseguradorasramosfluxo As seguradorasramosfluxoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradorasramosfluxo = CType(Me.Table,seguradorasramosfluxoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codramo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.codramoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codramo' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.codramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codseg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.codsegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codseg' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.codsegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtdp() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.qtdpColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdp' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.qtdpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtdc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.qtdcColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtdc' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.qtdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipofluxo() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.tipofluxoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipofluxo' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.tipofluxoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pliquida() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.pliquidaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pliquida' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.pliquidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagaadicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.pagaadicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagaadicional' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.pagaadicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property simples() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.simplesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'simples' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.simplesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por01' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por02' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por03' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por04' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por05' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por06() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por06Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por06' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por07() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por07Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por07' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por08() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por08Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por08' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por09() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por09Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por09' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por10' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por11() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por11' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property por12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.por12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por12' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.por12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ca_primeira() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.ca_primeiraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ca_primeira' in table 'seguradorasramosfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.ca_primeiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esgotamentodiferente() As String
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasramosfluxo.esgotamentodiferenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esgotamentodiferente' in table 'seguradorasramosfluxo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasramosfluxo.esgotamentodiferenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodramoNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.codramoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodramoNull()
            Me(Me.tableseguradorasramosfluxo.codramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodsegNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.codsegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodsegNull()
            Me(Me.tableseguradorasramosfluxo.codsegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtdpNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.qtdpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtdpNull()
            Me(Me.tableseguradorasramosfluxo.qtdpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtdcNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.qtdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtdcNull()
            Me(Me.tableseguradorasramosfluxo.qtdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipofluxoNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.tipofluxoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipofluxoNull()
            Me(Me.tableseguradorasramosfluxo.tipofluxoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspliquidaNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.pliquidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpliquidaNull()
            Me(Me.tableseguradorasramosfluxo.pliquidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagaadicionalNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.pagaadicionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagaadicionalNull()
            Me(Me.tableseguradorasramosfluxo.pagaadicionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssimplesNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.simplesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsimplesNull()
            Me(Me.tableseguradorasramosfluxo.simplesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor01Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor01Null()
            Me(Me.tableseguradorasramosfluxo.por01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor02Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor02Null()
            Me(Me.tableseguradorasramosfluxo.por02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor03Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor03Null()
            Me(Me.tableseguradorasramosfluxo.por03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor04Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor04Null()
            Me(Me.tableseguradorasramosfluxo.por04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor05Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor05Null()
            Me(Me.tableseguradorasramosfluxo.por05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor06Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor06Null()
            Me(Me.tableseguradorasramosfluxo.por06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor07Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor07Null()
            Me(Me.tableseguradorasramosfluxo.por07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor08Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor08Null()
            Me(Me.tableseguradorasramosfluxo.por08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor09Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor09Null()
            Me(Me.tableseguradorasramosfluxo.por09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor10Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor10Null()
            Me(Me.tableseguradorasramosfluxo.por10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor11Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor11Null()
            Me(Me.tableseguradorasramosfluxo.por11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispor12Null() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.por12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpor12Null()
            Me(Me.tableseguradorasramosfluxo.por12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isca_primeiraNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.ca_primeiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setca_primeiraNull()
            Me(Me.tableseguradorasramosfluxo.ca_primeiraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesgotamentodiferenteNull() As Boolean
            Return Me.IsNull(Me.tableseguradorasramosfluxo.esgotamentodiferenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesgotamentodiferenteNull()
            Me(Me.tableseguradorasramosfluxo.esgotamentodiferenteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class seguradorasfluxoRow
        Inherits Global.System.Data.DataRow
        
        Private tableseguradorasfluxo As seguradorasfluxoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseguradorasfluxo = CType(Me.Table,seguradorasfluxoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codseg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseguradorasfluxo.codsegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codseg' in table 'seguradorasfluxo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseguradorasfluxo.codsegColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
