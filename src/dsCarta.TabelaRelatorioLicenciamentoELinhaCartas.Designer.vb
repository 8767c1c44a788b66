Option Strict Off
Option Explicit On

Partial Public Class dsCarta
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class relatorio_licenciamentoDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsCarta = New dsCarta
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "relatorio_licenciamentoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class CartasRow
        Inherits Global.System.Data.DataRow
        
        Private tableCartas As CartasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCartas = CType(Me.Table,CartasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit1' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit2' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit3' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit4' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit5' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des1' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des2' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des3' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des4' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des5' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogoAssina() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.LogoAssinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogoAssina' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.LogoAssinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinhaAssina() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.LinhaAssinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinhaAssina' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.LinhaAssinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NomeAssina() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.NomeAssinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeAssina' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.NomeAssinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Produtor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.ProdutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Produtor' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.ProdutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FoneProdutor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.FoneProdutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoneProdutor' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.FoneProdutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailProdutor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.EmailProdutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailProdutor' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.EmailProdutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Endereco() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.EnderecoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Endereco' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.EnderecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bairro() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.BairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bairro' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.BairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cidade() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.CidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cidade' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.CidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CEP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.CEPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEP' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.CEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Carne() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.CarneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carne' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.CarneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit6' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit7' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tit8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Tit8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tit8' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Tit8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des6' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des7' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Des8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.Des8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des8' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.Des8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property datacarta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartas.datacartaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datacarta' in table 'Cartas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartas.datacartaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tableCartas.ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClienteNull()
            Me(Me.tableCartas.ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit1Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit1Null()
            Me(Me.tableCartas.Tit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit2Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit2Null()
            Me(Me.tableCartas.Tit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit3Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit3Null()
            Me(Me.tableCartas.Tit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit4Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit4Null()
            Me(Me.tableCartas.Tit4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTit5Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Tit5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTit5Null()
            Me(Me.tableCartas.Tit5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes1Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes1Null()
            Me(Me.tableCartas.Des1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes2Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes2Null()
            Me(Me.tableCartas.Des2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes3Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes3Null()
            Me(Me.tableCartas.Des3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes4Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes4Null()
            Me(Me.tableCartas.Des4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDes5Null() As Boolean
            Return Me.IsNull(Me.tableCartas.Des5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDes5Null()
            Me(Me.tableCartas.Des5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogoAssinaNull() As Boolean
            Return Me.IsNull(Me.tableCartas.LogoAssinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogoAssinaNull()
            Me(Me.tableCartas.LogoAssinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLinhaAssinaNull() As Boolean
            Return Me.IsNull(Me.tableCartas.LinhaAssinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLinhaAssinaNull()
            Me(Me.tableCartas.LinhaAssinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNomeAssinaNull() As Boolean
            Return Me.IsNull(Me.tableCartas.NomeAssinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNomeAssinaNull()
            Me(Me.tableCartas.NomeAssinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdutorNull() As Boolean
            Return Me.IsNull(Me.tableCartas.ProdutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdutorNull()
            Me(Me.tableCartas.ProdutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFoneProdutorNull() As Boolean
            Return Me.IsNull(Me.tableCartas.FoneProdutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFoneProdutorNull()
            Me(Me.tableCartas.FoneProdutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmailProdutorNull() As Boolean
            Return Me.IsNull(Me.tableCartas.EmailProdutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmailProdutorNull()
            Me(Me.tableCartas.EmailProdutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEnderecoNull() As Boolean
            Return Me.IsNull(Me.tableCartas.EnderecoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEnderecoNull()
            Me(Me.tableCartas.EnderecoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBairroNull() As Boolean
            Return Me.IsNull(Me.tableCartas.BairroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBairroNull()
            Me(Me.tableCartas.BairroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCidadeNull() As Boolean
            Return Me.IsNull(Me.tableCartas.CidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCidadeNull()
            Me(Me.tableCartas.CidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCEPNull() As Boolean
            Return Me.IsNull(Me.tableCartas.CEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCEPNull()
            Me(Me.tableCartas.CEPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
