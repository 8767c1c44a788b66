Option Strict Off
Option Explicit On

Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cabecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estadocivil() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.estadocivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estadocivil' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.estadocivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sexo' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relacaosegurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.relacaoseguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relacaosegurado' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.relacaoseguradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fonescondutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.fonescondutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fonescondutor' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.fonescondutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obs() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.obsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.obsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeoficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.nomeoficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeoficina' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.nomeoficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contatooficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.contatooficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contatooficina' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.contatooficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fonesoficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.fonesoficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fonesoficina' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.fonesoficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailoficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.emailoficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailoficina' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.emailoficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enderecooficina() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.enderecooficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enderecooficina' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.enderecooficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property endcondutor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.endcondutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endcondutor' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.endcondutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numdoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.numdocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numdoc' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.numdocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emissaorg() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.emissaorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emissaorg' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.emissaorgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgaorg() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.orgaorgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orgaorg' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.orgaorgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mskcpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabec.mskcpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mskcpf' in table 'cabec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabec.mskcpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeclienteNull() As Boolean
            Return Me.IsNull(Me.tablecabec.nomeclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeclienteNull()
            Me(Me.tablecabec.nomeclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvigenciaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.vigenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvigenciaNull()
            Me(Me.tablecabec.vigenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspropostaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.propostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpropostaNull()
            Me(Me.tablecabec.propostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapoliceNull() As Boolean
            Return Me.IsNull(Me.tablecabec.apoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapoliceNull()
            Me(Me.tablecabec.apoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsendossoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.endossoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetendossoNull()
            Me(Me.tablecabec.endossoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsitemNull() As Boolean
            Return Me.IsNull(Me.tablecabec.itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetitemNull()
            Me(Me.tablecabec.itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbonusNull() As Boolean
            Return Me.IsNull(Me.tablecabec.bonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbonusNull()
            Me(Me.tablecabec.bonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseguradoraNull() As Boolean
            Return Me.IsNull(Me.tablecabec.seguradoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseguradoraNull()
            Me(Me.tablecabec.seguradoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfranquiaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.franquiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfranquiaNull()
            Me(Me.tablecabec.franquiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsveiculoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.veiculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetveiculoNull()
            Me(Me.tablecabec.veiculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.placaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacaNull()
            Me(Me.tablecabec.placaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschassiNull() As Boolean
            Return Me.IsNull(Me.tablecabec.chassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchassiNull()
            Me(Me.tablecabec.chassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataavisoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.dataavisoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataavisoNull()
            Me(Me.tablecabec.dataavisoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroavisoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.numeroavisoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroavisoNull()
            Me(Me.tablecabec.numeroavisoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumerovistoriaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.numerovistoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumerovistoriaNull()
            Me(Me.tablecabec.numerovistoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnaturezasinistroNull() As Boolean
            Return Me.IsNull(Me.tablecabec.naturezasinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnaturezasinistroNull()
            Me(Me.tablecabec.naturezasinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusprocessoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.statusprocessoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusprocessoNull()
            Me(Me.tablecabec.statusprocessoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatasinistroNull() As Boolean
            Return Me.IsNull(Me.tablecabec.datasinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatasinistroNull()
            Me(Me.tablecabec.datasinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshorasinistroNull() As Boolean
            Return Me.IsNull(Me.tablecabec.horasinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethorasinistroNull()
            Me(Me.tablecabec.horasinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroboNull() As Boolean
            Return Me.IsNull(Me.tablecabec.numeroboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroboNull()
            Me(Me.tablecabec.numeroboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalboNull() As Boolean
            Return Me.IsNull(Me.tablecabec.localboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalboNull()
            Me(Me.tablecabec.localboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsculpadoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.culpadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetculpadoNull()
            Me(Me.tablecabec.culpadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsguinchoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.guinchoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetguinchoNull()
            Me(Me.tablecabec.guinchoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalsinistroNull() As Boolean
            Return Me.IsNull(Me.tablecabec.localsinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalsinistroNull()
            Me(Me.tablecabec.localsinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescricaosinistroNull() As Boolean
            Return Me.IsNull(Me.tablecabec.descricaosinistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescricaosinistroNull()
            Me(Me.tablecabec.descricaosinistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdanoscausadosNull() As Boolean
            Return Me.IsNull(Me.tablecabec.danoscausadosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdanoscausadosNull()
            Me(Me.tablecabec.danoscausadosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomecondutorNull() As Boolean
            Return Me.IsNull(Me.tablecabec.nomecondutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomecondutorNull()
            Me(Me.tablecabec.nomecondutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumerocnhNull() As Boolean
            Return Me.IsNull(Me.tablecabec.numerocnhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumerocnhNull()
            Me(Me.tablecabec.numerocnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalidadecnhNull() As Boolean
            Return Me.IsNull(Me.tablecabec.validadecnhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalidadecnhNull()
            Me(Me.tablecabec.validadecnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscategoriacnhNull() As Boolean
            Return Me.IsNull(Me.tablecabec.categoriacnhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcategoriacnhNull()
            Me(Me.tablecabec.categoriacnhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnascimentoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.nascimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnascimentoNull()
            Me(Me.tablecabec.nascimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadocivilNull() As Boolean
            Return Me.IsNull(Me.tablecabec.estadocivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadocivilNull()
            Me(Me.tablecabec.estadocivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tablecabec.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrelacaoseguradoNull() As Boolean
            Return Me.IsNull(Me.tablecabec.relacaoseguradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrelacaoseguradoNull()
            Me(Me.tablecabec.relacaoseguradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfonescondutorNull() As Boolean
            Return Me.IsNull(Me.tablecabec.fonescondutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfonescondutorNull()
            Me(Me.tablecabec.fonescondutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobsNull() As Boolean
            Return Me.IsNull(Me.tablecabec.obsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobsNull()
            Me(Me.tablecabec.obsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeoficinaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.nomeoficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeoficinaNull()
            Me(Me.tablecabec.nomeoficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontatooficinaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.contatooficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontatooficinaNull()
            Me(Me.tablecabec.contatooficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfonesoficinaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.fonesoficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfonesoficinaNull()
            Me(Me.tablecabec.fonesoficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailoficinaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.emailoficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailoficinaNull()
            Me(Me.tablecabec.emailoficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenderecooficinaNull() As Boolean
            Return Me.IsNull(Me.tablecabec.enderecooficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenderecooficinaNull()
            Me(Me.tablecabec.enderecooficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsendcondutorNull() As Boolean
            Return Me.IsNull(Me.tablecabec.endcondutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetendcondutorNull()
            Me(Me.tablecabec.endcondutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumdocNull() As Boolean
            Return Me.IsNull(Me.tablecabec.numdocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumdocNull()
            Me(Me.tablecabec.numdocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemissaorgNull() As Boolean
            Return Me.IsNull(Me.tablecabec.emissaorgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemissaorgNull()
            Me(Me.tablecabec.emissaorgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsorgaorgNull() As Boolean
            Return Me.IsNull(Me.tablecabec.orgaorgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetorgaorgNull()
            Me(Me.tablecabec.orgaorgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmskcpfNull() As Boolean
            Return Me.IsNull(Me.tablecabec.mskcpfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmskcpfNull()
            Me(Me.tablecabec.mskcpfColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sinistro_coberturasRow
        Inherits Global.System.Data.DataRow
        
        Private tablesinistro_coberturas As sinistro_coberturasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinistro_coberturas = CType(Me.Table,sinistro_coberturasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecobertura() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_coberturas.nomecoberturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecobertura' in table 'sinistro_coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_coberturas.nomecoberturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valorsegurado() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinistro_coberturas.valorseguradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorsegurado' in table 'sinistro_coberturas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinistro_coberturas.valorseguradoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
