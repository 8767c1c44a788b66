Option Strict Off
Option Explicit On

Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seg_itenscondutorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumerocnhNull()
            Me(Me.tableseg_itenscondutor.numerocnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalidadecnhNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.validadecnhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalidadecnhNull()
            Me(Me.tableseg_itenscondutor.validadecnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscategoriacnhNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.categoriacnhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcategoriacnhNull()
            Me(Me.tableseg_itenscondutor.categoriacnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprimeiracnhNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.primeiracnhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprimeiracnhNull()
            Me(Me.tableseg_itenscondutor.primeiracnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisoanivNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.avisoanivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisoanivNull()
            Me(Me.tableseg_itenscondutor.avisoanivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisocnhNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.avisocnhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisocnhNull()
            Me(Me.tableseg_itenscondutor.avisocnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tableseg_itenscondutor.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescricao_apoioecivilNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.descricao_apoioecivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescricao_apoioecivilNull()
            Me(Me.tableseg_itenscondutor.descricao_apoioecivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescricao_apoiorelacaoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itenscondutor.descricao_apoiorelacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescricao_apoiorelacaoNull()
            Me(Me.tableseg_itenscondutor.descricao_apoiorelacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class coresRow
        Inherits Global.System.Data.DataRow
        
        Private tablecores As coresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecores = CType(Me.Table,coresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codcor() As Integer
            Get
                Return CType(Me(Me.tablecores.codcorColumn),Integer)
            End Get
            Set
                Me(Me.tablecores.codcorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecores.nomecorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecor' in table 'cores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecores.nomecorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecores.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'cores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecores.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomecorNull() As Boolean
            Return Me.IsNull(Me.tablecores.nomecorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomecorNull()
            Me(Me.tablecores.nomecorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tablecores.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordemNull()
            Me(Me.tablecores.ordemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class usoveiculoRow
        Inherits Global.System.Data.DataRow
        
        Private tableusoveiculo As usoveiculoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusoveiculo = CType(Me.Table,usoveiculoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coduso() As Integer
            Get
                Return CType(Me(Me.tableusoveiculo.codusoColumn),Integer)
            End Get
            Set
                Me(Me.tableusoveiculo.codusoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descruso() As String
            Get
                Try 
                    Return CType(Me(Me.tableusoveiculo.descrusoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descruso' in table 'usoveiculo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusoveiculo.descrusoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableusoveiculo.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'usoveiculo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusoveiculo.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrusoNull() As Boolean
            Return Me.IsNull(Me.tableusoveiculo.descrusoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrusoNull()
            Me(Me.tableusoveiculo.descrusoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordemNull() As Boolean
            Return Me.IsNull(Me.tableusoveiculo.ordemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordemNull()
            Me(Me.tableusoveiculo.ordemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class combustivelRow
        Inherits Global.System.Data.DataRow
        
        Private tablecombustivel As combustivelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecombustivel = CType(Me.Table,combustivelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codcomb() As Byte
            Get
                Return CType(Me(Me.tablecombustivel.codcombColumn),Byte)
            End Get
            Set
                Me(Me.tablecombustivel.codcombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descomb() As String
            Get
                Try 
                    Return CType(Me(Me.tablecombustivel.descombColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descomb' in table 'combustivel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecombustivel.descombColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescombNull() As Boolean
            Return Me.IsNull(Me.tablecombustivel.descombColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescombNull()
            Me(Me.tablecombustivel.descombColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoiotipofranquiaRow
        Inherits Global.System.Data.DataRow
        
        Private tableapoiotipofranquia As apoiotipofranquiaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapoiotipofranquia = CType(Me.Table,apoiotipofranquiaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codfranquia() As Integer
            Get
                Return CType(Me(Me.tableapoiotipofranquia.codfranquiaColumn),Integer)
            End Get
            Set
                Me(Me.tableapoiotipofranquia.codfranquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrfranquia() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiotipofranquia.descrfranquiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descrfranquia' in table 'apoiotipofranquia' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiotipofranquia.descrfranquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_importacao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableapoiotipofranquia.id_importacaoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_importacao' in table 'apoiotipofranquia' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableapoiotipofranquia.id_importacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrfranquiaNull() As Boolean
            Return Me.IsNull(Me.tableapoiotipofranquia.descrfranquiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrfranquiaNull()
            Me(Me.tableapoiotipofranquia.descrfranquiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_importacaoNull() As Boolean
            Return Me.IsNull(Me.tableapoiotipofranquia.id_importacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_importacaoNull()
            Me(Me.tableapoiotipofranquia.id_importacaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoiokitgasRow
        Inherits Global.System.Data.DataRow
        
        Private tableapoiokitgas As apoiokitgasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapoiokitgas = CType(Me.Table,apoiokitgasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codkit() As Integer
            Get
                Return CType(Me(Me.tableapoiokitgas.codkitColumn),Integer)
            End Get
            Set
                Me(Me.tableapoiokitgas.codkitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrkit() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiokitgas.descrkitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descrkit' in table 'apoiokitgas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiokitgas.descrkitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrkitNull() As Boolean
            Return Me.IsNull(Me.tableapoiokitgas.descrkitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrkitNull()
            Me(Me.tableapoiokitgas.descrkitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoiorastreadorRow
        Inherits Global.System.Data.DataRow
        
        Private tableapoiorastreador As apoiorastreadorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapoiorastreador = CType(Me.Table,apoiorastreadorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tableapoiorastreador.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tableapoiorastreador.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiorastreador.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'apoiorastreador' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiorastreador.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableapoiorastreador.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableapoiorastreador.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apoiolicenciaRow
        Inherits Global.System.Data.DataRow
        
        Private tableapoiolicencia As apoiolicenciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapoiolicencia = CType(Me.Table,apoiolicenciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tableapoiolicencia.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tableapoiolicencia.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableapoiolicencia.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'apoiolicencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapoiolicencia.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableapoiolicencia.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableapoiolicencia.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class seg_itensclausulaRow
        Inherits Global.System.Data.DataRow
        
        Private tableseg_itensclausula As seg_itensclausulaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itensclausula = CType(Me.Table,seg_itensclausulaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensclausula.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'seg_itensclausula' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensclausula.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveclausula() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensclausula.chaveclausulaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveclausula' in table 'seg_itensclausula' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensclausula.chaveclausulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descr() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensclausula.descrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descr' in table 'seg_itensclausula' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensclausula.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seg_itensautoRow() As seg_itensautoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("seg_itensauto_seg_itensclausula")),seg_itensautoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("seg_itensauto_seg_itensclausula"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensclausula.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableseg_itensclausula.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveclausulaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensclausula.chaveclausulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveclausulaNull()
            Me(Me.tableseg_itensclausula.chaveclausulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensclausula.descrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrNull()
            Me(Me.tableseg_itensclausula.descrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class perguntasRow
        Inherits Global.System.Data.DataRow
        
        Private tableperguntas As perguntasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableperguntas = CType(Me.Table,perguntasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavequestpergunta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableperguntas.chavequestperguntaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavequestpergunta' in table 'perguntas' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableperguntas.chavequestperguntaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavequest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableperguntas.chavequestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavequest' in table 'perguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperguntas.chavequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chavepergunta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableperguntas.chaveperguntaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavepergunta' in table 'perguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperguntas.chaveperguntaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableperguntas.ordemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ordem' in table 'perguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperguntas.ordemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pergunta() As String
            Get
                Try 
                    Return CType(Me(Me.tableperguntas.perguntaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pergunta' in table 'perguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperguntas.perguntaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resposta() As String
            Get
                Try 
                    Return CType(Me(Me.tableperguntas.respostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resposta' in table 'perguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperguntas.respostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipopergunta() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableperguntas.tipoperguntaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipopergunta' in table 'perguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperguntas.tipoperguntaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavequestperguntaNull() As Boolean
            Return Me.IsNull(Me.tableperguntas.chavequestperguntaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavequestperguntaNull()
            Me(Me.tableperguntas.chavequestperguntaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschavequestNull() As Boolean
            Return Me.IsNull(Me.tableperguntas.chavequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchavequestNull()
            Me(Me.tableperguntas.chavequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveperguntaNull() As Boolean
            Return Me.IsNull(Me.tableperguntas.chaveperguntaColumn)
        End Function
        
    End Class
    
End Class
