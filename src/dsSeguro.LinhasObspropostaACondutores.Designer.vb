Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class obspropostaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableobsproposta.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'obsproposta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobsproposta.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableobsproposta.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableobsproposta.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class itensRow
        Inherits Global.System.Data.DataRow
        
        Private tableitens As itensDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableitens = CType(Me.Table,itensDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nitem() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.nitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nitem' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.nitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anofab() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.anofabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anofab' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.anofabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anomod() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.anomodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anomod' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.anomodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descr() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.descrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descr' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property placa() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placa' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.placaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chassi() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.chassiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chassi' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.chassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property renavam() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.renavamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'renavam' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.renavamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ci() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.ciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ci' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.ciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bonus() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.bonusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bonus' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.bonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property combustivel() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.combustivelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combustivel' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.combustivelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cor() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.corColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cor' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.corColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property passageiros() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.passageirosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passageiros' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.passageirosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uso() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.usoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uso' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.usoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipofranquia() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.tipofranquiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipofranquia' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.tipofranquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlfranquia() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.vlfranquiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlfranquia' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.vlfranquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kitgas() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.kitgasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kitgas' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.kitgasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rastreador() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.rastreadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rastreador' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.rastreadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property licenciamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.licenciamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'licenciamento' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.licenciamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blindado() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.blindadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blindado' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.blindadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableitens.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigofipe() As String
            Get
                Try 
                    Return CType(Me(Me.tableitens.codigofipeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigofipe' in table 'itens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableitens.codigofipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnitemNull() As Boolean
            Return Me.IsNull(Me.tableitens.nitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnitemNull()
            Me(Me.tableitens.nitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanofabNull() As Boolean
            Return Me.IsNull(Me.tableitens.anofabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanofabNull()
            Me(Me.tableitens.anofabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanomodNull() As Boolean
            Return Me.IsNull(Me.tableitens.anomodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanomodNull()
            Me(Me.tableitens.anomodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrNull() As Boolean
            Return Me.IsNull(Me.tableitens.descrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrNull()
            Me(Me.tableitens.descrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacaNull() As Boolean
            Return Me.IsNull(Me.tableitens.placaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacaNull()
            Me(Me.tableitens.placaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschassiNull() As Boolean
            Return Me.IsNull(Me.tableitens.chassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchassiNull()
            Me(Me.tableitens.chassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrenavamNull() As Boolean
            Return Me.IsNull(Me.tableitens.renavamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrenavamNull()
            Me(Me.tableitens.renavamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsciNull() As Boolean
            Return Me.IsNull(Me.tableitens.ciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetciNull()
            Me(Me.tableitens.ciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbonusNull() As Boolean
            Return Me.IsNull(Me.tableitens.bonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbonusNull()
            Me(Me.tableitens.bonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscombustivelNull() As Boolean
            Return Me.IsNull(Me.tableitens.combustivelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcombustivelNull()
            Me(Me.tableitens.combustivelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscorNull() As Boolean
            Return Me.IsNull(Me.tableitens.corColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcorNull()
            Me(Me.tableitens.corColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspassageirosNull() As Boolean
            Return Me.IsNull(Me.tableitens.passageirosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpassageirosNull()
            Me(Me.tableitens.passageirosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusoNull() As Boolean
            Return Me.IsNull(Me.tableitens.usoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusoNull()
            Me(Me.tableitens.usoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipofranquiaNull() As Boolean
            Return Me.IsNull(Me.tableitens.tipofranquiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipofranquiaNull()
            Me(Me.tableitens.tipofranquiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlfranquiaNull() As Boolean
            Return Me.IsNull(Me.tableitens.vlfranquiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlfranquiaNull()
            Me(Me.tableitens.vlfranquiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskitgasNull() As Boolean
            Return Me.IsNull(Me.tableitens.kitgasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkitgasNull()
            Me(Me.tableitens.kitgasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrastreadorNull() As Boolean
            Return Me.IsNull(Me.tableitens.rastreadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrastreadorNull()
            Me(Me.tableitens.rastreadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslicenciamentoNull() As Boolean
            Return Me.IsNull(Me.tableitens.licenciamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlicenciamentoNull()
            Me(Me.tableitens.licenciamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblindadoNull() As Boolean
            Return Me.IsNull(Me.tableitens.blindadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblindadoNull()
            Me(Me.tableitens.blindadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaveitemNull() As Boolean
            Return Me.IsNull(Me.tableitens.chaveitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaveitemNull()
            Me(Me.tableitens.chaveitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigofipeNull() As Boolean
            Return Me.IsNull(Me.tableitens.codigofipeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigofipeNull()
            Me(Me.tableitens.codigofipeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcoberturasRows() As coberturasRow()
            If (Me.Table.ChildRelations("itens_coberturas") Is Nothing) Then
                Return New coberturasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itens_coberturas")),coberturasRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetclausulasRows() As clausulasRow()
            If (Me.Table.ChildRelations("itens_clausulas") Is Nothing) Then
                Return New clausulasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itens_clausulas")),clausulasRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetcondutoresRows() As condutoresRow()
            If (Me.Table.ChildRelations("itens_condutores") Is Nothing) Then
                Return New condutoresRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itens_condutores")),condutoresRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetperfilRows() As perfilRow()
            If (Me.Table.ChildRelations("itens_perfil") Is Nothing) Then
                Return New perfilRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itens_perfil")),perfilRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetacessoriosRows() As acessoriosRow()
            If (Me.Table.ChildRelations("itens_acessorios") Is Nothing) Then
                Return New acessoriosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itens_acessorios")),acessoriosRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetextraitemRows() As extraitemRow()
            If (Me.Table.ChildRelations("itens_extraitem") Is Nothing) Then
                Return New extraitemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itens_extraitem")),extraitemRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetobsitemRows() As obsitemRow()
            If (Me.Table.ChildRelations("itens_obsitem") Is Nothing) Then
                Return New obsitemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("itens_obsitem")),obsitemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class condutoresRow
        Inherits Global.System.Data.DataRow
        
        Private tablecondutores As condutoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecondutores = CType(Me.Table,condutoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaveitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.chaveitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveitem' in table 'condutores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.relacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacao' in table 'condutores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.relacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'condutores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpf' in table 'condutores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rg() As String
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.rgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rg' in table 'condutores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.rgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.nascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nascimento' in table 'condutores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.nascimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecondutores.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sexo' in table 'condutores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecondutores.sexoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
