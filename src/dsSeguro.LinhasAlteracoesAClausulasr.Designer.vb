Option Strict Off
Option Explicit On

Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class alteracoesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablealteracoes.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'alteracoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealteracoes.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datamovimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablealteracoes.datamovimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datamovimento' in table 'alteracoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealteracoes.datamovimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricaomovimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablealteracoes.descricaomovimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricaomovimento' in table 'alteracoes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablealteracoes.descricaomovimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itenspessoasRow() As itenspessoasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itenspessoas_alteracoes")),itenspessoasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itenspessoas_alteracoes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tablealteracoes.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tablealteracoes.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatamovimentoNull() As Boolean
            Return Me.IsNull(Me.tablealteracoes.datamovimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatamovimentoNull()
            Me(Me.tablealteracoes.datamovimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaomovimentoNull() As Boolean
            Return Me.IsNull(Me.tablealteracoes.descricaomovimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaomovimentoNull()
            Me(Me.tablealteracoes.descricaomovimentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class beneficiariosRow
        Inherits Global.System.Data.DataRow
        
        Private tablebeneficiarios As beneficiariosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebeneficiarios = CType(Me.Table,beneficiariosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebeneficiarios.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'beneficiarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebeneficiarios.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablebeneficiarios.relacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacao' in table 'beneficiarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebeneficiarios.relacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beneficiario() As String
            Get
                Try 
                    Return CType(Me(Me.tablebeneficiarios.beneficiarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'beneficiario' in table 'beneficiarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebeneficiarios.beneficiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablebeneficiarios.nascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nascimento' in table 'beneficiarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebeneficiarios.nascimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percentual() As String
            Get
                Try 
                    Return CType(Me(Me.tablebeneficiarios.percentualColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'percentual' in table 'beneficiarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebeneficiarios.percentualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itenspessoasRow() As itenspessoasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itenspessoas_beneficiarios")),itenspessoasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itenspessoas_beneficiarios"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tablebeneficiarios.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tablebeneficiarios.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrelacaoNull() As Boolean
            Return Me.IsNull(Me.tablebeneficiarios.relacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrelacaoNull()
            Me(Me.tablebeneficiarios.relacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbeneficiarioNull() As Boolean
            Return Me.IsNull(Me.tablebeneficiarios.beneficiarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbeneficiarioNull()
            Me(Me.tablebeneficiarios.beneficiarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tablebeneficiarios.nascimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnascimentoNull()
            Me(Me.tablebeneficiarios.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercentualNull() As Boolean
            Return Me.IsNull(Me.tablebeneficiarios.percentualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpercentualNull()
            Me(Me.tablebeneficiarios.percentualColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class extraitempRow
        Inherits Global.System.Data.DataRow
        
        Private tableextraitemp As extraitempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableextraitemp = CType(Me.Table,extraitempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableextraitemp.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'extraitemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableextraitemp.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property literal() As String
            Get
                Try 
                    Return CType(Me(Me.tableextraitemp.literalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'literal' in table 'extraitemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableextraitemp.literalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableextraitemp.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'extraitemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableextraitemp.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itenspessoasRow() As itenspessoasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itenspessoas_extraitemp")),itenspessoasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itenspessoas_extraitemp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableextraitemp.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableextraitemp.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsliteralNull() As Boolean
            Return Me.IsNull(Me.tableextraitemp.literalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetliteralNull()
            Me(Me.tableextraitemp.literalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableextraitemp.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableextraitemp.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class obsitempRow
        Inherits Global.System.Data.DataRow
        
        Private tableobsitemp As obsitempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableobsitemp = CType(Me.Table,obsitempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableobsitemp.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'obsitemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobsitemp.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableobsitemp.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'obsitemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobsitemp.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itenspessoasRow() As itenspessoasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itenspessoas_obsitemp")),itenspessoasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itenspessoas_obsitemp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableobsitemp.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableobsitemp.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableobsitemp.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableobsitemp.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class itensreRow
        Inherits Global.System.Data.DataRow
        
        Private tableitensre As itensreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableitensre = CType(Me.Table,itensreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableitensre.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'itensre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitensre.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableitensre.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'itensre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitensre.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ci() As String
            Get
                Try 
                    Return CType(Me(Me.tableitensre.ciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ci' in table 'itensre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitensre.ciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nitem() As String
            Get
                Try 
                    Return CType(Me(Me.tableitensre.nitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nitem' in table 'itensre' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitensre.nitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableitensre.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableitensre.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableitensre.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableitensre.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsciNull() As Boolean
            Return Me.IsNull(Me.tableitensre.ciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetciNull()
            Me(Me.tableitensre.ciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnitemNull() As Boolean
            Return Me.IsNull(Me.tableitensre.nitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnitemNull()
            Me(Me.tableitensre.nitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcoberturasrRows() As coberturasrRow()
            If (Me.Table.ChildRelations("itensre_coberturasr") Is Nothing) Then
                Return New coberturasrRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itensre_coberturasr")),coberturasrRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetclausulasrRows() As clausulasrRow()
            If (Me.Table.ChildRelations("itensre_clausulasr") Is Nothing) Then
                Return New clausulasrRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itensre_clausulasr")),clausulasrRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetextraitemrRows() As extraitemrRow()
            If (Me.Table.ChildRelations("itensre_extraitemr") Is Nothing) Then
                Return New extraitemrRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itensre_extraitemr")),extraitemrRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetobsitemrRows() As obsitemrRow()
            If (Me.Table.ChildRelations("itensre_obsitemr") Is Nothing) Then
                Return New obsitemrRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itensre_obsitemr")),obsitemrRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class coberturasrRow
        Inherits Global.System.Data.DataRow
        
        Private tablecoberturasr As coberturasrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecoberturasr = CType(Me.Table,coberturasrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasr.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'coberturasr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasr.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasr.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'coberturasr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasr.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valorsegurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasr.valorseguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorsegurado' in table 'coberturasr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasr.valorseguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property franquiapadrao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasr.franquiapadraoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'franquiapadrao' in table 'coberturasr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasr.franquiapadraoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itensreRow() As itensreRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itensre_coberturasr")),itensreRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itensre_coberturasr"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasr.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tablecoberturasr.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasr.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablecoberturasr.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorseguradoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasr.valorseguradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorseguradoNull()
            Me(Me.tablecoberturasr.valorseguradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfranquiapadraoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasr.franquiapadraoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfranquiapadraoNull()
            Me(Me.tablecoberturasr.franquiapadraoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class clausulasrRow
        Inherits Global.System.Data.DataRow
        
        Private tableclausulasr As clausulasrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclausulasr = CType(Me.Table,clausulasrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulasr.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'clausulasr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulasr.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclausulasr.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'clausulasr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulasr.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itensreRow() As itensreRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itensre_clausulasr")),itensreRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itensre_clausulasr"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableclausulasr.chaveitemColumn)
        End Function
        
    End Class
    
End Class
