Option Strict Off
Option Explicit On

Partial Public Class dsNFE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class nfe_prestadoresRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cep() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_prestadores.cepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cep' in table 'nfe_prestadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.cepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cidade_emissao() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_prestadores.cidade_emissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cidade_emissao' in table 'nfe_prestadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.cidade_emissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ultimo_recibo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_prestadores.ultimo_reciboColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ultimo_recibo' in table 'nfe_prestadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.ultimo_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serie() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_prestadores.serieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serie' in table 'nfe_prestadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_prestadores.serieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.cnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcnpjNull()
            Me(Me.tablenfe_prestadores.cnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.razaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrazaoNull()
            Me(Me.tablenfe_prestadores.razaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipologradouroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.tipologradouroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipologradouroNull()
            Me(Me.tablenfe_prestadores.tipologradouroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogradouroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.logradouroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogradouroNull()
            Me(Me.tablenfe_prestadores.logradouroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.numeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroNull()
            Me(Me.tablenfe_prestadores.numeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.complementoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementoNull()
            Me(Me.tablenfe_prestadores.complementoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbairroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.bairroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbairroNull()
            Me(Me.tablenfe_prestadores.bairroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscidadeNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.cidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcidadeNull()
            Me(Me.tablenfe_prestadores.cidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tablenfe_prestadores.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.cepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepNull()
            Me(Me.tablenfe_prestadores.cepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscidade_emissaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.cidade_emissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcidade_emissaoNull()
            Me(Me.tablenfe_prestadores.cidade_emissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isultimo_reciboNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.ultimo_reciboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setultimo_reciboNull()
            Me(Me.tablenfe_prestadores.ultimo_reciboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsserieNull() As Boolean
            Return Me.IsNull(Me.tablenfe_prestadores.serieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetserieNull()
            Me(Me.tablenfe_prestadores.serieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class nfe_tomadoresRow
        Inherits Global.System.Data.DataRow
        
        Private tablenfe_tomadores As nfe_tomadoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_tomadores = CType(Me.Table,nfe_tomadoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tablenfe_tomadores.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tablenfe_tomadores.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cnpj() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.cnpjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cnpj' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.cnpjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property razao() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.razaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'razao' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.razaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipologradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.tipologradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipologradouro' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.tipologradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logradouro() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.logradouroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logradouro' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.logradouroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numero() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numero' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complemento() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.complementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complemento' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.complementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bairro() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.bairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bairro' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.bairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.cidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cidade' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.cidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estado' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cep() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_tomadores.cepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cep' in table 'nfe_tomadores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_tomadores.cepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscnpjNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.cnpjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcnpjNull()
            Me(Me.tablenfe_tomadores.cnpjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.razaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrazaoNull()
            Me(Me.tablenfe_tomadores.razaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipologradouroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.tipologradouroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipologradouroNull()
            Me(Me.tablenfe_tomadores.tipologradouroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogradouroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.logradouroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogradouroNull()
            Me(Me.tablenfe_tomadores.logradouroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.numeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroNull()
            Me(Me.tablenfe_tomadores.numeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.complementoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementoNull()
            Me(Me.tablenfe_tomadores.complementoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbairroNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.bairroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbairroNull()
            Me(Me.tablenfe_tomadores.bairroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscidadeNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.cidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcidadeNull()
            Me(Me.tablenfe_tomadores.cidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tablenfe_tomadores.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepNull() As Boolean
            Return Me.IsNull(Me.tablenfe_tomadores.cepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepNull()
            Me(Me.tablenfe_tomadores.cepColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class nfe_rpsRow
        Inherits Global.System.Data.DataRow
        
        Private tablenfe_rps As nfe_rpsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablenfe_rps = CType(Me.Table,nfe_rpsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chave() As Integer
            Get
                Return CType(Me(Me.tablenfe_rps.chaveColumn),Integer)
            End Get
            Set
                Me(Me.tablenfe_rps.chaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nrps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.nrpsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nrps' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.nrpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serie() As String
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.serieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serie' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.serieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtemissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.dtemissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtemissao' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.dtemissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesref() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.mesrefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mesref' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.mesrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anoref() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.anorefColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anoref' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.anorefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Double
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.valorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_prestador() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.cod_prestadorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_prestador' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.cod_prestadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_tomador() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.cod_tomadorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_tomador' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.cod_tomadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_servico() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenfe_rps.cod_servicoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_servico' in table 'nfe_rps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenfe_rps.cod_servicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnrpsNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.nrpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnrpsNull()
            Me(Me.tablenfe_rps.nrpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsserieNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.serieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetserieNull()
            Me(Me.tablenfe_rps.serieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.dtemissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtemissaoNull()
            Me(Me.tablenfe_rps.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmesrefNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.mesrefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmesrefNull()
            Me(Me.tablenfe_rps.mesrefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanorefNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.anorefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanorefNull()
            Me(Me.tablenfe_rps.anorefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablenfe_rps.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_prestadorNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.cod_prestadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_prestadorNull()
            Me(Me.tablenfe_rps.cod_prestadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_tomadorNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.cod_tomadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_tomadorNull()
            Me(Me.tablenfe_rps.cod_tomadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_servicoNull() As Boolean
            Return Me.IsNull(Me.tablenfe_rps.cod_servicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_servicoNull()
            Me(Me.tablenfe_rps.cod_servicoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class nfe_codigoservicoRow
        Inherits Global.System.Data.DataRow
        
        Private tablenfe_codigoservico As nfe_codigoservicoDataTable
        
    End Class
    
End Class
