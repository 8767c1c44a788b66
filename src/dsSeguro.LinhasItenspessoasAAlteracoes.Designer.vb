Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class itenspessoasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ci() As String
            Get
                Try 
                    Return CType(Me(Me.tableitenspessoas.ciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ci' in table 'itenspessoas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitenspessoas.ciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mae() As String
            Get
                Try 
                    Return CType(Me(Me.tableitenspessoas.maeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mae' in table 'itenspessoas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitenspessoas.maeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableitenspessoas.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstitularNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.titularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettitularNull()
            Me(Me.tableitenspessoas.titularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tableitenspessoas.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.nascimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnascimentoNull()
            Me(Me.tableitenspessoas.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecivilNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.ecivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecivilNull()
            Me(Me.tableitenspessoas.ecivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtinclusaoNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.dtinclusaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtinclusaoNull()
            Me(Me.tableitenspessoas.dtinclusaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtinicioNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.dtinicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtinicioNull()
            Me(Me.tableitenspessoas.dtinicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsciNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.ciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetciNull()
            Me(Me.tableitenspessoas.ciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmaeNull() As Boolean
            Return Me.IsNull(Me.tableitenspessoas.maeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmaeNull()
            Me(Me.tableitenspessoas.maeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcoberturaspRows() As coberturaspRow()
            If (Me.Table.ChildRelations("itenspessoas_coberturasp") Is Nothing) Then
                Return New coberturaspRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itenspessoas_coberturasp")),coberturaspRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetclausulaspRows() As clausulaspRow()
            If (Me.Table.ChildRelations("itenspessoas_clausulasp") Is Nothing) Then
                Return New clausulaspRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itenspessoas_clausulasp")),clausulaspRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetdependentesRows() As dependentesRow()
            If (Me.Table.ChildRelations("itenspessoas_dependentes") Is Nothing) Then
                Return New dependentesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itenspessoas_dependentes")),dependentesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetalteracoesRows() As alteracoesRow()
            If (Me.Table.ChildRelations("itenspessoas_alteracoes") Is Nothing) Then
                Return New alteracoesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itenspessoas_alteracoes")),alteracoesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetbeneficiariosRows() As beneficiariosRow()
            If (Me.Table.ChildRelations("itenspessoas_beneficiarios") Is Nothing) Then
                Return New beneficiariosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itenspessoas_beneficiarios")),beneficiariosRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetextraitempRows() As extraitempRow()
            If (Me.Table.ChildRelations("itenspessoas_extraitemp") Is Nothing) Then
                Return New extraitempRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itenspessoas_extraitemp")),extraitempRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetobsitempRows() As obsitempRow()
            If (Me.Table.ChildRelations("itenspessoas_obsitemp") Is Nothing) Then
                Return New obsitempRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itenspessoas_obsitemp")),obsitempRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class coberturaspRow
        Inherits Global.System.Data.DataRow
        
        Private tablecoberturasp As coberturaspDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecoberturasp = CType(Me.Table,coberturaspDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasp.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'coberturasp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasp.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasp.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'coberturasp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasp.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valorsegurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasp.valorseguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorsegurado' in table 'coberturasp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasp.valorseguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contribuicao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecoberturasp.contribuicaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contribuicao' in table 'coberturasp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecoberturasp.contribuicaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itenspessoasRow() As itenspessoasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itenspessoas_coberturasp")),itenspessoasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itenspessoas_coberturasp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasp.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tablecoberturasp.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasp.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablecoberturasp.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorseguradoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasp.valorseguradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorseguradoNull()
            Me(Me.tablecoberturasp.valorseguradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontribuicaoNull() As Boolean
            Return Me.IsNull(Me.tablecoberturasp.contribuicaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontribuicaoNull()
            Me(Me.tablecoberturasp.contribuicaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class clausulaspRow
        Inherits Global.System.Data.DataRow
        
        Private tableclausulasp As clausulaspDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclausulasp = CType(Me.Table,clausulaspDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclausulasp.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'clausulasp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulasp.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableclausulasp.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'clausulasp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclausulasp.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itenspessoasRow() As itenspessoasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itenspessoas_clausulasp")),itenspessoasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itenspessoas_clausulasp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableclausulasp.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableclausulasp.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableclausulasp.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableclausulasp.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class comissoespessoasRow
        Inherits Global.System.Data.DataRow
        
        Private tablecomissoespessoas As comissoespessoasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecomissoespessoas = CType(Me.Table,comissoespessoasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parcela() As String
            Get
                Try 
                    Return CType(Me(Me.tablecomissoespessoas.parcelaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcela' in table 'comissoespessoas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomissoespessoas.parcelaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablecomissoespessoas.vencimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'comissoespessoas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomissoespessoas.vencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecomissoespessoas.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor' in table 'comissoespessoas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomissoespessoas.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparcelaNull() As Boolean
            Return Me.IsNull(Me.tablecomissoespessoas.parcelaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparcelaNull()
            Me(Me.tablecomissoespessoas.parcelaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimentoNull() As Boolean
            Return Me.IsNull(Me.tablecomissoespessoas.vencimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimentoNull()
            Me(Me.tablecomissoespessoas.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablecomissoespessoas.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablecomissoespessoas.valorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dependentesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledependentes As dependentesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledependentes = CType(Me.Table,dependentesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relacao() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.relacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacao' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.relacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dependente() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.dependenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dependente' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.dependenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomemae() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.nomemaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomemae' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.nomemaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.nascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nascimento' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.nascimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sexo' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecivil() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.ecivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecivil' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.ecivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtinclusao() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.dtinclusaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtinclusao' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.dtinclusaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtiniciovig() As String
            Get
                Try 
                    Return CType(Me(Me.tabledependentes.dtiniciovigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtiniciovig' in table 'dependentes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledependentes.dtiniciovigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property itenspessoasRow() As itenspessoasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("itenspessoas_dependentes")),itenspessoasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("itenspessoas_dependentes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tabledependentes.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrelacaoNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.relacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrelacaoNull()
            Me(Me.tabledependentes.relacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdependenteNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.dependenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdependenteNull()
            Me(Me.tabledependentes.dependenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomemaeNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.nomemaeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomemaeNull()
            Me(Me.tabledependentes.nomemaeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.nascimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnascimentoNull()
            Me(Me.tabledependentes.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tabledependentes.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecivilNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.ecivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecivilNull()
            Me(Me.tabledependentes.ecivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtinclusaoNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.dtinclusaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtinclusaoNull()
            Me(Me.tabledependentes.dtinclusaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtiniciovigNull() As Boolean
            Return Me.IsNull(Me.tabledependentes.dtiniciovigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtiniciovigNull()
            Me(Me.tabledependentes.dtiniciovigColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class alteracoesRow
        Inherits Global.System.Data.DataRow
        
        Private tablealteracoes As alteracoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablealteracoes = CType(Me.Table,alteracoesDataTable)
        End Sub
        
    End Class
    
End Class
