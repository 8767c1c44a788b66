Option Strict Off
Option Explicit On

Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class veiculosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetAuto = New dsetAuto()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "veiculosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class seg_itensautoRow
        Inherits Global.System.Data.DataRow
        
        Private tableseg_itensauto As seg_itensautoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseg_itensauto = CType(Me.Table,seg_itensautoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chaveitem() As Integer
            Get
                Return CType(Me(Me.tableseg_itensauto.chaveitemColumn),Integer)
            End Get
            Set
                Me(Me.tableseg_itensauto.chaveitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chaveproposta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.chavepropostaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaveproposta' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.chavepropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.nitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nitem' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.nitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descr() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.descrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descr' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property anofab() As Short
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.anofabColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anofab' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.anofabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property anomod() As Short
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.anomodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anomod' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.anomodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property zero() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.zeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zero' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.zeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property portas() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.portasColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'portas' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.portasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property placa() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placa' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.placaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chassi() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.chassiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chassi' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.chassiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property combustivel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.combustivelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'combustivel' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.combustivelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.corColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cor' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.corColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property uso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.usoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uso' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.usoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property passageiros() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.passageirosColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passageiros' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.passageirosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bonus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.bonusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bonus' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.bonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tipofranquia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.tipofranquiaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipofranquia' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.tipofranquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vlfranquia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.vlfranquiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlfranquia' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.vlfranquiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property kitgas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.kitgasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kitgas' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.kitgasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rastreador() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.rastreadorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rastreador' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.rastreadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property blindado() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.blindadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blindado' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.blindadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property chavequest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.chavequestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chavequest' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.chavequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property obsitem() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.obsitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obsitem' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.obsitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property licenciamento() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.licenciamentoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'licenciamento' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.licenciamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property finalplaca() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.finalplacaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'finalplaca' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.finalplacaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property renavam() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.renavamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'renavam' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.renavamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ci() As String
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.ciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ci' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.ciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codigofipe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.codigofipeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigofipe' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.codigofipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property valorfipe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.valorfipeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorfipe' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.valorfipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property zerovf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.zerovfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zerovf' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.zerovfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property blindadovf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableseg_itensauto.blindadovfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blindadovf' in table 'seg_itensauto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseg_itensauto.blindadovfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IschavepropostaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.chavepropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetchavepropostaNull()
            Me(Me.tableseg_itensauto.chavepropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnitemNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.nitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnitemNull()
            Me(Me.tableseg_itensauto.nitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescrNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.descrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescrNull()
            Me(Me.tableseg_itensauto.descrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsanofabNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.anofabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetanofabNull()
            Me(Me.tableseg_itensauto.anofabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsanomodNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.anomodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetanomodNull()
            Me(Me.tableseg_itensauto.anomodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IszeroNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.zeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetzeroNull()
            Me(Me.tableseg_itensauto.zeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsportasNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.portasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetportasNull()
            Me(Me.tableseg_itensauto.portasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsplacaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.placaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetplacaNull()
            Me(Me.tableseg_itensauto.placaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IschassiNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.chassiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetchassiNull()
            Me(Me.tableseg_itensauto.chassiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscombustivelNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.combustivelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcombustivelNull()
            Me(Me.tableseg_itensauto.combustivelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscorNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.corColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcorNull()
            Me(Me.tableseg_itensauto.corColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsusoNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.usoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetusoNull()
            Me(Me.tableseg_itensauto.usoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspassageirosNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.passageirosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpassageirosNull()
            Me(Me.tableseg_itensauto.passageirosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbonusNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.bonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbonusNull()
            Me(Me.tableseg_itensauto.bonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstipofranquiaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.tipofranquiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettipofranquiaNull()
            Me(Me.tableseg_itensauto.tipofranquiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvlfranquiaNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.vlfranquiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvlfranquiaNull()
            Me(Me.tableseg_itensauto.vlfranquiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IskitgasNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.kitgasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetkitgasNull()
            Me(Me.tableseg_itensauto.kitgasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrastreadorNull() As Boolean
            Return Me.IsNull(Me.tableseg_itensauto.rastreadorColumn)
        End Function
        
    End Class
    
End Class
