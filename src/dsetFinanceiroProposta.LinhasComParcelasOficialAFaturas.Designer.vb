Partial Public Class dsetFinanceiroProposta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class com_parcelas_oficialRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tablecom_parcelas_oficial.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tablecom_parcelas_oficial.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspropostacancelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.propostacancelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpropostacancelaNull()
            Me(Me.tablecom_parcelas_oficial.propostacancelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtrecebimentoNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.dtrecebimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtrecebimentoNull()
            Me(Me.tablecom_parcelas_oficial.dtrecebimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlrecebidoNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.vlrecebidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlrecebidoNull()
            Me(Me.tablecom_parcelas_oficial.vlrecebidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgerouparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.gerouparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgerouparcelaNull()
            Me(Me.tablecom_parcelas_oficial.gerouparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaextraNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.parcelaextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaextraNull()
            Me(Me.tablecom_parcelas_oficial.parcelaextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateioigualNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.rateioigualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateioigualNull()
            Me(Me.tablecom_parcelas_oficial.rateioigualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodextraNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.codprodextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodextraNull()
            Me(Me.tablecom_parcelas_oficial.codprodextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrefextraNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.refextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrefextraNull()
            Me(Me.tablecom_parcelas_oficial.refextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsntituloNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.ntituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetntituloNull()
            Me(Me.tablecom_parcelas_oficial.ntituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslancamentocaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.lancamentocaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlancamentocaNull()
            Me(Me.tablecom_parcelas_oficial.lancamentocaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstatus_parcelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_oficial.status_parcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstatus_parcelaNull()
            Me(Me.tablecom_parcelas_oficial.status_parcelaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class com_parcelas_extraRow
        Inherits Global.System.Data.DataRow
        
        Private tablecom_parcelas_extra As com_parcelas_extraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecom_parcelas_extra = CType(Me.Table,com_parcelas_extraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavecomissao() As Integer
            Get
                Return CType(Me(Me.tablecom_parcelas_extra.chavecomissaoColumn),Integer)
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.chavecomissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.chavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveproposta' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.chavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavefatura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.chavefaturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavefatura' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.chavefaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seq' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.nparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nparcela' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.nparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.valorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.statusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property propostacancela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.propostacancelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'propostacancela' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.propostacancelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtrecebimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.dtrecebimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtrecebimento' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.dtrecebimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlrecebido() As Single
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.vlrecebidoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlrecebido' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.vlrecebidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gerouparcela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.gerouparcelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gerouparcela' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.gerouparcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcelaextra() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.parcelaextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcelaextra' in table 'com_parcelas_extra' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.parcelaextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rateioigual() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.rateioigualColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rateioigual' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.rateioigualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprodextra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.codprodextraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprodextra' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.codprodextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refextra() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.refextraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'refextra' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.refextraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ntitulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.ntituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ntitulo' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.ntituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lancamentoca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.lancamentocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lancamentoca' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.lancamentocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unb_vlbruto() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.unb_vlbrutoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unb_vlbruto' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.unb_vlbrutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unb_rateio() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.unb_rateioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unb_rateio' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.unb_rateioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unb_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablecom_parcelas_extra.unb_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unb_status' in table 'com_parcelas_extra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecom_parcelas_extra.unb_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavepropostaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.chavepropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavepropostaNull()
            Me(Me.tablecom_parcelas_extra.chavepropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavefaturaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.chavefaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavefaturaNull()
            Me(Me.tablecom_parcelas_extra.chavefaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseqNull()
            Me(Me.tablecom_parcelas_extra.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.nparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnparcelaNull()
            Me(Me.tablecom_parcelas_extra.nparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablecom_parcelas_extra.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tablecom_parcelas_extra.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tablecom_parcelas_extra.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspropostacancelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.propostacancelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpropostacancelaNull()
            Me(Me.tablecom_parcelas_extra.propostacancelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtrecebimentoNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.dtrecebimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtrecebimentoNull()
            Me(Me.tablecom_parcelas_extra.dtrecebimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlrecebidoNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.vlrecebidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlrecebidoNull()
            Me(Me.tablecom_parcelas_extra.vlrecebidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgerouparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.gerouparcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgerouparcelaNull()
            Me(Me.tablecom_parcelas_extra.gerouparcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaextraNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.parcelaextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaextraNull()
            Me(Me.tablecom_parcelas_extra.parcelaextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateioigualNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.rateioigualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateioigualNull()
            Me(Me.tablecom_parcelas_extra.rateioigualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprodextraNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.codprodextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprodextraNull()
            Me(Me.tablecom_parcelas_extra.codprodextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrefextraNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.refextraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrefextraNull()
            Me(Me.tablecom_parcelas_extra.refextraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsntituloNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.ntituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetntituloNull()
            Me(Me.tablecom_parcelas_extra.ntituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslancamentocaNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.lancamentocaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlancamentocaNull()
            Me(Me.tablecom_parcelas_extra.lancamentocaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunb_vlbrutoNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.unb_vlbrutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunb_vlbrutoNull()
            Me(Me.tablecom_parcelas_extra.unb_vlbrutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunb_rateioNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.unb_rateioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunb_rateioNull()
            Me(Me.tablecom_parcelas_extra.unb_rateioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunb_statusNull() As Boolean
            Return Me.IsNull(Me.tablecom_parcelas_extra.unb_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunb_statusNull()
            Me(Me.tablecom_parcelas_extra.unb_statusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class faturasRow
        Inherits Global.System.Data.DataRow
        
        Private tablefaturas As faturasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefaturas = CType(Me.Table,faturasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavefatura() As Integer
            Get
                Return CType(Me(Me.tablefaturas.chavefaturaColumn),Integer)
            End Get
            Set
                Me(Me.tablefaturas.chavefaturaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
