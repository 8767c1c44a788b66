Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seg_itensautoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrastreadorNull()
            Me(Me.tableseg_itensauto.rastreadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblindadoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.blindadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblindadoNull()
            Me(Me.tableseg_itensauto.blindadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavequestNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.chavequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavequestNull()
            Me(Me.tableseg_itensauto.chavequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsitemNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.obsitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsitemNull()
            Me(Me.tableseg_itensauto.obsitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslicenciamentoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.licenciamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlicenciamentoNull()
            Me(Me.tableseg_itensauto.licenciamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfinalplacaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.finalplacaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfinalplacaNull()
            Me(Me.tableseg_itensauto.finalplacaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrenavamNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.renavamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrenavamNull()
            Me(Me.tableseg_itensauto.renavamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsciNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.ciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetciNull()
            Me(Me.tableseg_itensauto.ciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigofipeNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.codigofipeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigofipeNull()
            Me(Me.tableseg_itensauto.codigofipeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorfipeNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.valorfipeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorfipeNull()
            Me(Me.tableseg_itensauto.valorfipeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszerovfNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.zerovfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzerovfNull()
            Me(Me.tableseg_itensauto.zerovfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblindadovfNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.blindadovfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblindadovfNull()
            Me(Me.tableseg_itensauto.blindadovfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getseg_itenscoberturaRows() As seg_itenscoberturaRow()
            If (Me.Table.ChildRelations("seg_itensauto_seg_itenscobertura") Is Nothing) Then
                Return New seg_itenscoberturaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("seg_itensauto_seg_itenscobertura")),seg_itenscoberturaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getseg_itensclausulaRows() As seg_itensclausulaRow()
            If (Me.Table.ChildRelations("seg_itensauto_seg_itensclausula") Is Nothing) Then
                Return New seg_itensclausulaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("seg_itensauto_seg_itensclausula")),seg_itensclausulaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getseg_itenscondutorRows() As seg_itenscondutorRow()
            If (Me.Table.ChildRelations("seg_itensauto_seg_itenscondutor") Is Nothing) Then
                Return New seg_itenscondutorRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("seg_itensauto_seg_itenscondutor")),seg_itenscondutorRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetacessoriosRows() As acessoriosRow()
            If (Me.Table.ChildRelations("seg_itensauto_acessorios") Is Nothing) Then
                Return New acessoriosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("seg_itensauto_acessorios")),acessoriosRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class seg_itenscoberturaRow
        Inherits Global.System.Data.DataRow
        
        Private tableseg_itenscobertura As seg_itenscoberturaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itenscobertura = CType(Me.Table,seg_itenscoberturaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'seg_itenscobertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavecobertura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.chavecoberturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavecobertura' in table 'seg_itenscobertura' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.chavecoberturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valorsegurado() As Double
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.valorseguradoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorsegurado' in table 'seg_itenscobertura' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.valorseguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descr() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.descrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descr' in table 'seg_itenscobertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_importacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscobertura.id_importacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_importacao' in table 'seg_itenscobertura' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscobertura.id_importacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seg_itensautoRow() As seg_itensautoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("seg_itensauto_seg_itenscobertura")),seg_itensautoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("seg_itensauto_seg_itenscobertura"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscobertura.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableseg_itenscobertura.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavecoberturaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscobertura.chavecoberturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavecoberturaNull()
            Me(Me.tableseg_itenscobertura.chavecoberturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorseguradoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscobertura.valorseguradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorseguradoNull()
            Me(Me.tableseg_itenscobertura.valorseguradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscobertura.descrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrNull()
            Me(Me.tableseg_itenscobertura.descrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_importacaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscobertura.id_importacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_importacaoNull()
            Me(Me.tableseg_itenscobertura.id_importacaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class seg_itenscondutorRow
        Inherits Global.System.Data.DataRow
        
        Private tableseg_itenscondutor As seg_itenscondutorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itenscondutor = CType(Me.Table,seg_itenscondutorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nascimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.nascimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nascimento' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.nascimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpf' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rg() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.rgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rg' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.rgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sexo' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecivil() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.ecivilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecivil' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.ecivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.relacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacao' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.relacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numerocnh() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.numerocnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numerocnh' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.numerocnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property validadecnh() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.validadecnhColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'validadecnh' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.validadecnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property categoriacnh() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.categoriacnhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'categoriacnh' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.categoriacnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property primeiracnh() As Date
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.primeiracnhColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'primeiracnh' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.primeiracnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avisoaniv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.avisoanivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avisoaniv' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.avisoanivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avisocnh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.avisocnhColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avisocnh' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.avisocnhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'seg_itenscondutor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao_apoioecivil() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.descricao_apoioecivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao_apoioecivil' in table 'seg_itenscondutor' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.descricao_apoioecivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao_apoiorelacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itenscondutor.descricao_apoiorelacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao_apoiorelacao' in table 'seg_itenscondutor' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itenscondutor.descricao_apoiorelacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seg_itensautoRow() As seg_itensautoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("seg_itensauto_seg_itenscondutor")),seg_itensautoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("seg_itensauto_seg_itenscondutor"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableseg_itenscondutor.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tableseg_itenscondutor.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.nascimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnascimentoNull()
            Me(Me.tableseg_itenscondutor.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.cpfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpfNull()
            Me(Me.tableseg_itenscondutor.cpfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrgNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.rgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrgNull()
            Me(Me.tableseg_itenscondutor.rgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tableseg_itenscondutor.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecivilNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.ecivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecivilNull()
            Me(Me.tableseg_itenscondutor.ecivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrelacaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.relacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrelacaoNull()
            Me(Me.tableseg_itenscondutor.relacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordemNull()
            Me(Me.tableseg_itenscondutor.ordemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumerocnhNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.numerocnhColumn)
        End Function
        
    End Class
    
End Class
