Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class oficinas1DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchaveoficina = New Global.System.Data.DataColumn("chaveoficina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveoficina)
            Me.columnnomeoficina = New Global.System.Data.DataColumn("nomeoficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeoficina)
            Me.columncep = New Global.System.Data.DataColumn("cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncep)
            Me.columntipologradouro = New Global.System.Data.DataColumn("tipologradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipologradouro)
            Me.columnlogradouro = New Global.System.Data.DataColumn("logradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogradouro)
            Me.columnnumero = New Global.System.Data.DataColumn("numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero)
            Me.columncomplemento = New Global.System.Data.DataColumn("complemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplemento)
            Me.columnbairro = New Global.System.Data.DataColumn("bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairro)
            Me.columncidade = New Global.System.Data.DataColumn("cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidade)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnfones = New Global.System.Data.DataColumn("fones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfones)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columncontato = New Global.System.Data.DataColumn("contato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontato)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchaveoficina}, true))
            Me.columnchaveoficina.AutoIncrement = true
            Me.columnchaveoficina.AllowDBNull = false
            Me.columnchaveoficina.Unique = true
            Me.columnnomeoficina.MaxLength = 60
            Me.columncep.MaxLength = 9
            Me.columntipologradouro.MaxLength = 10
            Me.columnlogradouro.MaxLength = 60
            Me.columnnumero.MaxLength = 10
            Me.columncomplemento.MaxLength = 20
            Me.columnbairro.MaxLength = 40
            Me.columncidade.MaxLength = 40
            Me.columnestado.MaxLength = 2
            Me.columnfones.MaxLength = 100
            Me.columnemail.MaxLength = 100
            Me.columncontato.MaxLength = 30
            Me.columnobs.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newoficinas1Row() As oficinas1Row
            Return CType(Me.NewRow,oficinas1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New oficinas1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(oficinas1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent oficinas1RowChanged(Me, New oficinas1RowChangeEvent(CType(e.Row,oficinas1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent oficinas1RowChanging(Me, New oficinas1RowChangeEvent(CType(e.Row,oficinas1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent oficinas1RowDeleted(Me, New oficinas1RowChangeEvent(CType(e.Row,oficinas1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent oficinas1RowDeleting(Me, New oficinas1RowChangeEvent(CType(e.Row,oficinas1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeoficinas1Row(ByVal row As oficinas1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSinistro = New dsSinistro()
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
            attribute2.FixedValue = "oficinas1DataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cabecDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnomecliente As Global.System.Data.DataColumn
        
        Private columnvigencia As Global.System.Data.DataColumn
        
        Private columnproposta As Global.System.Data.DataColumn
        
        Private columnapolice As Global.System.Data.DataColumn
        
        Private columnendosso As Global.System.Data.DataColumn
        
        Private columnitem As Global.System.Data.DataColumn
        
        Private columnbonus As Global.System.Data.DataColumn
        
        Private columnseguradora As Global.System.Data.DataColumn
        
        Private columnfranquia As Global.System.Data.DataColumn
        
        Private columnveiculo As Global.System.Data.DataColumn
        
        Private columnplaca As Global.System.Data.DataColumn
        
        Private columnchassi As Global.System.Data.DataColumn
        
        Private columndataaviso As Global.System.Data.DataColumn
        
        Private columnnumeroaviso As Global.System.Data.DataColumn
        
        Private columnnumerovistoria As Global.System.Data.DataColumn
        
        Private columnnaturezasinistro As Global.System.Data.DataColumn
        
        Private columnstatusprocesso As Global.System.Data.DataColumn
        
        Private columndatasinistro As Global.System.Data.DataColumn
        
        Private columnhorasinistro As Global.System.Data.DataColumn
        
        Private columnnumerobo As Global.System.Data.DataColumn
        
        Private columnlocalbo As Global.System.Data.DataColumn
        
        Private columnculpado As Global.System.Data.DataColumn
        
        Private columnguincho As Global.System.Data.DataColumn
        
        Private columnlocalsinistro As Global.System.Data.DataColumn
        
        Private columndescricaosinistro As Global.System.Data.DataColumn
        
        Private columndanoscausados As Global.System.Data.DataColumn
        
        Private columnnomecondutor As Global.System.Data.DataColumn
        
        Private columnnumerocnh As Global.System.Data.DataColumn
        
        Private columnvalidadecnh As Global.System.Data.DataColumn
        
        Private columncategoriacnh As Global.System.Data.DataColumn
        
        Private columnnascimento As Global.System.Data.DataColumn
        
        Private columnestadocivil As Global.System.Data.DataColumn
        
        Private columnsexo As Global.System.Data.DataColumn
        
        Private columnrelacaosegurado As Global.System.Data.DataColumn
        
        Private columnfonescondutor As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columnnomeoficina As Global.System.Data.DataColumn
        
        Private columncontatooficina As Global.System.Data.DataColumn
        
        Private columnfonesoficina As Global.System.Data.DataColumn
        
        Private columnemailoficina As Global.System.Data.DataColumn
        
        Private columnenderecooficina As Global.System.Data.DataColumn
        
        Private columnendcondutor As Global.System.Data.DataColumn
        
        Private columnnumdoc As Global.System.Data.DataColumn
        
        Private columnemissaorg As Global.System.Data.DataColumn
        
        Private columnorgaorg As Global.System.Data.DataColumn
        
        Private columnmskcpf As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cabec"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vigenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvigencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property propostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapolice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property endossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property itemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property seguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseguradora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property franquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfranquia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property veiculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnveiculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chassiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchassi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataavisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataaviso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroavisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroaviso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numerovistoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerovistoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property naturezasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaturezasinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusprocessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusprocesso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatasinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property horasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhorasinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerobo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property culpadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnculpado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property guinchoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnguincho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localsinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalsinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaosinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaosinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property danoscausadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndanoscausados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomecondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecondutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numerocnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerocnh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property validadecnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidadecnh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property categoriacnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoriacnh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadocivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestadocivil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property relacaoseguradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelacaosegurado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fonescondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfonescondutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeoficina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contatooficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontatooficina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fonesoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfonesoficina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailoficina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enderecooficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenderecooficina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property endcondutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendcondutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumdoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emissaorgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemissaorg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgaorgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgaorg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mskcpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmskcpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As cabecRow
            Get
                Return CType(Me.Rows(index),cabecRow)
            End Get
        End Property
        
        Public Event cabecRowChanging As cabecRowChangeEventHandler
        
        Public Event cabecRowChanged As cabecRowChangeEventHandler
        
        Public Event cabecRowDeleting As cabecRowChangeEventHandler
        
        Public Event cabecRowDeleted As cabecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcabecRow(ByVal row As cabecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcabecRow( _
                    ByVal nomecliente As String,  _
                    ByVal vigencia As String,  _
                    ByVal proposta As String,  _
                    ByVal apolice As String,  _
                    ByVal endosso As String,  _
                    ByVal item As String,  _
                    ByVal bonus As String,  _
                    ByVal seguradora As String,  _
                    ByVal franquia As String,  _
                    ByVal veiculo As String,  _
                    ByVal placa As String,  _
                    ByVal chassi As String,  _
                    ByVal dataaviso As String,  _
                    ByVal numeroaviso As String,  _
                    ByVal numerovistoria As String,  _
                    ByVal naturezasinistro As String,  _
                    ByVal statusprocesso As String,  _
                    ByVal datasinistro As String,  _
                    ByVal horasinistro As String,  _
                    ByVal numerobo As String,  _
                    ByVal localbo As String,  _
                    ByVal culpado As String,  _
                    ByVal guincho As String,  _
                    ByVal localsinistro As String,  _
                    ByVal descricaosinistro As String,  _
                    ByVal danoscausados As String,  _
                    ByVal nomecondutor As String,  _
                    ByVal numerocnh As String,  _
                    ByVal validadecnh As String,  _
                    ByVal categoriacnh As String,  _
                    ByVal nascimento As String,  _
                    ByVal estadocivil As String,  _
                    ByVal sexo As String,  _
                    ByVal relacaosegurado As String,  _
                    ByVal fonescondutor As String,  _
                    ByVal obs As String,  _
                    ByVal nomeoficina As String,  _
                    ByVal contatooficina As String,  _
                    ByVal fonesoficina As String,  _
                    ByVal emailoficina As String,  _
                    ByVal enderecooficina As String,  _
                    ByVal endcondutor As String,  _
                    ByVal numdoc As String,  _
                    ByVal emissaorg As String,  _
                    ByVal orgaorg As String,  _
                    ByVal mskcpf As String) As cabecRow
            Dim rowcabecRow As cabecRow = CType(Me.NewRow,cabecRow)
            Dim columnValuesArray() As Object = New Object() {nomecliente, vigencia, proposta, apolice, endosso, item, bonus, seguradora, franquia, veiculo, placa, chassi, dataaviso, numeroaviso, numerovistoria, naturezasinistro, statusprocesso, datasinistro, horasinistro, numerobo, localbo, culpado, guincho, localsinistro, descricaosinistro, danoscausados, nomecondutor, numerocnh, validadecnh, categoriacnh, nascimento, estadocivil, sexo, relacaosegurado, fonescondutor, obs, nomeoficina, contatooficina, fonesoficina, emailoficina, enderecooficina, endcondutor, numdoc, emissaorg, orgaorg, mskcpf}
            rowcabecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcabecRow)
            Return rowcabecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cabecDataTable = CType(MyBase.Clone,cabecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cabecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnomecliente = MyBase.Columns("nomecliente")
            Me.columnvigencia = MyBase.Columns("vigencia")
            Me.columnproposta = MyBase.Columns("proposta")
            Me.columnapolice = MyBase.Columns("apolice")
            Me.columnendosso = MyBase.Columns("endosso")
            Me.columnitem = MyBase.Columns("item")
            Me.columnbonus = MyBase.Columns("bonus")
            Me.columnseguradora = MyBase.Columns("seguradora")
            Me.columnfranquia = MyBase.Columns("franquia")
            Me.columnveiculo = MyBase.Columns("veiculo")
            Me.columnplaca = MyBase.Columns("placa")
            Me.columnchassi = MyBase.Columns("chassi")
            Me.columndataaviso = MyBase.Columns("dataaviso")
            Me.columnnumeroaviso = MyBase.Columns("numeroaviso")
            Me.columnnumerovistoria = MyBase.Columns("numerovistoria")
            Me.columnnaturezasinistro = MyBase.Columns("naturezasinistro")
            Me.columnstatusprocesso = MyBase.Columns("statusprocesso")
            Me.columndatasinistro = MyBase.Columns("datasinistro")
            Me.columnhorasinistro = MyBase.Columns("horasinistro")
            Me.columnnumerobo = MyBase.Columns("numerobo")
            Me.columnlocalbo = MyBase.Columns("localbo")
            Me.columnculpado = MyBase.Columns("culpado")
            Me.columnguincho = MyBase.Columns("guincho")
            Me.columnlocalsinistro = MyBase.Columns("localsinistro")
            Me.columndescricaosinistro = MyBase.Columns("descricaosinistro")
            Me.columndanoscausados = MyBase.Columns("danoscausados")
            Me.columnnomecondutor = MyBase.Columns("nomecondutor")
            Me.columnnumerocnh = MyBase.Columns("numerocnh")
            Me.columnvalidadecnh = MyBase.Columns("validadecnh")
            Me.columncategoriacnh = MyBase.Columns("categoriacnh")
            Me.columnnascimento = MyBase.Columns("nascimento")
            Me.columnestadocivil = MyBase.Columns("estadocivil")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columnrelacaosegurado = MyBase.Columns("relacaosegurado")
            Me.columnfonescondutor = MyBase.Columns("fonescondutor")
            Me.columnobs = MyBase.Columns("obs")
            Me.columnnomeoficina = MyBase.Columns("nomeoficina")
            Me.columncontatooficina = MyBase.Columns("contatooficina")
            Me.columnfonesoficina = MyBase.Columns("fonesoficina")
            Me.columnemailoficina = MyBase.Columns("emailoficina")
            Me.columnenderecooficina = MyBase.Columns("enderecooficina")
            Me.columnendcondutor = MyBase.Columns("endcondutor")
            Me.columnnumdoc = MyBase.Columns("numdoc")
            Me.columnemissaorg = MyBase.Columns("emissaorg")
            Me.columnorgaorg = MyBase.Columns("orgaorg")
            Me.columnmskcpf = MyBase.Columns("mskcpf")
        End Sub
        
    End Class
    
End Class
