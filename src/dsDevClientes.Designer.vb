'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDevClientes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsDevClientes
    Inherits Global.System.Data.DataSet
    
    Private tableclientes As clientesDataTable
    
    Private tableclientes_endereco As clientes_enderecoDataTable
    
    Private tableclientes_fones As clientes_fonesDataTable
    
    Private tableclientes_internet As clientes_internetDataTable
    
    Private tablerelacaocliente As relacaoclienteDataTable
    
    Private tableatendimentocliente As atendimentoclienteDataTable
    
    Private tablescore As scoreDataTable
    
    Private tableitens As itensDataTable
    
    Private tablecoberturas As coberturasDataTable
    
    Private tablerelacionamento_detalhe As relacionamento_detalheDataTable
    
    Private tableclientes_relatorio As clientes_relatorioDataTable
    
    Private relationItens As Global.System.Data.DataRelation
    
    Private relationCoberturas As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("clientes_endereco")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_enderecoDataTable(ds.Tables("clientes_endereco")))
            End If
            If (Not (ds.Tables("clientes_fones")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_fonesDataTable(ds.Tables("clientes_fones")))
            End If
            If (Not (ds.Tables("clientes_internet")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_internetDataTable(ds.Tables("clientes_internet")))
            End If
            If (Not (ds.Tables("relacaocliente")) Is Nothing) Then
                MyBase.Tables.Add(New relacaoclienteDataTable(ds.Tables("relacaocliente")))
            End If
            If (Not (ds.Tables("atendimentocliente")) Is Nothing) Then
                MyBase.Tables.Add(New atendimentoclienteDataTable(ds.Tables("atendimentocliente")))
            End If
            If (Not (ds.Tables("score")) Is Nothing) Then
                MyBase.Tables.Add(New scoreDataTable(ds.Tables("score")))
            End If
            If (Not (ds.Tables("itens")) Is Nothing) Then
                MyBase.Tables.Add(New itensDataTable(ds.Tables("itens")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("relacionamento_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New relacionamento_detalheDataTable(ds.Tables("relacionamento_detalhe")))
            End If
            If (Not (ds.Tables("clientes_relatorio")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_relatorioDataTable(ds.Tables("clientes_relatorio")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes() As clientesDataTable
        Get
            Return Me.tableclientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_endereco() As clientes_enderecoDataTable
        Get
            Return Me.tableclientes_endereco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_fones() As clientes_fonesDataTable
        Get
            Return Me.tableclientes_fones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_internet() As clientes_internetDataTable
        Get
            Return Me.tableclientes_internet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relacaocliente() As relacaoclienteDataTable
        Get
            Return Me.tablerelacaocliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property atendimentocliente() As atendimentoclienteDataTable
        Get
            Return Me.tableatendimentocliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property score() As scoreDataTable
        Get
            Return Me.tablescore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itens() As itensDataTable
        Get
            Return Me.tableitens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property coberturas() As coberturasDataTable
        Get
            Return Me.tablecoberturas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relacionamento_detalhe() As relacionamento_detalheDataTable
        Get
            Return Me.tablerelacionamento_detalhe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes_relatorio() As clientes_relatorioDataTable
        Get
            Return Me.tableclientes_relatorio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDevClientes = CType(MyBase.Clone,dsDevClientes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("clientes_endereco")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_enderecoDataTable(ds.Tables("clientes_endereco")))
            End If
            If (Not (ds.Tables("clientes_fones")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_fonesDataTable(ds.Tables("clientes_fones")))
            End If
            If (Not (ds.Tables("clientes_internet")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_internetDataTable(ds.Tables("clientes_internet")))
            End If
            If (Not (ds.Tables("relacaocliente")) Is Nothing) Then
                MyBase.Tables.Add(New relacaoclienteDataTable(ds.Tables("relacaocliente")))
            End If
            If (Not (ds.Tables("atendimentocliente")) Is Nothing) Then
                MyBase.Tables.Add(New atendimentoclienteDataTable(ds.Tables("atendimentocliente")))
            End If
            If (Not (ds.Tables("score")) Is Nothing) Then
                MyBase.Tables.Add(New scoreDataTable(ds.Tables("score")))
            End If
            If (Not (ds.Tables("itens")) Is Nothing) Then
                MyBase.Tables.Add(New itensDataTable(ds.Tables("itens")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("relacionamento_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New relacionamento_detalheDataTable(ds.Tables("relacionamento_detalhe")))
            End If
            If (Not (ds.Tables("clientes_relatorio")) Is Nothing) Then
                MyBase.Tables.Add(New clientes_relatorioDataTable(ds.Tables("clientes_relatorio")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableclientes = CType(MyBase.Tables("clientes"),clientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes) Is Nothing) Then
                Me.tableclientes.InitVars
            End If
        End If
        Me.tableclientes_endereco = CType(MyBase.Tables("clientes_endereco"),clientes_enderecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_endereco) Is Nothing) Then
                Me.tableclientes_endereco.InitVars
            End If
        End If
        Me.tableclientes_fones = CType(MyBase.Tables("clientes_fones"),clientes_fonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_fones) Is Nothing) Then
                Me.tableclientes_fones.InitVars
            End If
        End If
        Me.tableclientes_internet = CType(MyBase.Tables("clientes_internet"),clientes_internetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_internet) Is Nothing) Then
                Me.tableclientes_internet.InitVars
            End If
        End If
        Me.tablerelacaocliente = CType(MyBase.Tables("relacaocliente"),relacaoclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelacaocliente) Is Nothing) Then
                Me.tablerelacaocliente.InitVars
            End If
        End If
        Me.tableatendimentocliente = CType(MyBase.Tables("atendimentocliente"),atendimentoclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableatendimentocliente) Is Nothing) Then
                Me.tableatendimentocliente.InitVars
            End If
        End If
        Me.tablescore = CType(MyBase.Tables("score"),scoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tablescore) Is Nothing) Then
                Me.tablescore.InitVars
            End If
        End If
        Me.tableitens = CType(MyBase.Tables("itens"),itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitens) Is Nothing) Then
                Me.tableitens.InitVars
            End If
        End If
        Me.tablecoberturas = CType(MyBase.Tables("coberturas"),coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturas) Is Nothing) Then
                Me.tablecoberturas.InitVars
            End If
        End If
        Me.tablerelacionamento_detalhe = CType(MyBase.Tables("relacionamento_detalhe"),relacionamento_detalheDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelacionamento_detalhe) Is Nothing) Then
                Me.tablerelacionamento_detalhe.InitVars
            End If
        End If
        Me.tableclientes_relatorio = CType(MyBase.Tables("clientes_relatorio"),clientes_relatorioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes_relatorio) Is Nothing) Then
                Me.tableclientes_relatorio.InitVars
            End If
        End If
        Me.relationItens = Me.Relations("Itens")
        Me.relationCoberturas = Me.Relations("Coberturas")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDevClientes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDevClientes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableclientes = New clientesDataTable()
        MyBase.Tables.Add(Me.tableclientes)
        Me.tableclientes_endereco = New clientes_enderecoDataTable()
        MyBase.Tables.Add(Me.tableclientes_endereco)
        Me.tableclientes_fones = New clientes_fonesDataTable()
        MyBase.Tables.Add(Me.tableclientes_fones)
        Me.tableclientes_internet = New clientes_internetDataTable()
        MyBase.Tables.Add(Me.tableclientes_internet)
        Me.tablerelacaocliente = New relacaoclienteDataTable()
        MyBase.Tables.Add(Me.tablerelacaocliente)
        Me.tableatendimentocliente = New atendimentoclienteDataTable()
        MyBase.Tables.Add(Me.tableatendimentocliente)
        Me.tablescore = New scoreDataTable()
        MyBase.Tables.Add(Me.tablescore)
        Me.tableitens = New itensDataTable()
        MyBase.Tables.Add(Me.tableitens)
        Me.tablecoberturas = New coberturasDataTable()
        MyBase.Tables.Add(Me.tablecoberturas)
        Me.tablerelacionamento_detalhe = New relacionamento_detalheDataTable()
        MyBase.Tables.Add(Me.tablerelacionamento_detalhe)
        Me.tableclientes_relatorio = New clientes_relatorioDataTable()
        MyBase.Tables.Add(Me.tableclientes_relatorio)
        Me.relationItens = New Global.System.Data.DataRelation("Itens", New Global.System.Data.DataColumn() {Me.tablescore.chavepropostaColumn}, New Global.System.Data.DataColumn() {Me.tableitens.chavepropostaColumn}, false)
        Me.Relations.Add(Me.relationItens)
        Me.relationCoberturas = New Global.System.Data.DataRelation("Coberturas", New Global.System.Data.DataColumn() {Me.tableitens.coditemColumn, Me.tableitens.codramoColumn}, New Global.System.Data.DataColumn() {Me.tablecoberturas.coditemColumn, Me.tablecoberturas.codramoColumn}, false)
        Me.Relations.Add(Me.relationCoberturas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientes_endereco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientes_fones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientes_internet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerelacaocliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeatendimentocliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializescore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeitens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoberturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerelacionamento_detalhe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientes_relatorio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsDevClientes = New dsDevClientes()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class clientesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columnpessoa As Global.System.Data.DataColumn
        
        Private columncodcli As Global.System.Data.DataColumn
        
        Private columnprodutor As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columncodigocliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "clientes"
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
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpessoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprodutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigocliente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As clientesRow
            Get
                Return CType(Me.Rows(index),clientesRow)
            End Get
        End Property
        
        Public Event clientesRowChanging As clientesRowChangeEventHandler
        
        Public Event clientesRowChanged As clientesRowChangeEventHandler
        
        Public Event clientesRowDeleting As clientesRowChangeEventHandler
        
        Public Event clientesRowDeleted As clientesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddclientesRow(ByVal row As clientesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddclientesRow(ByVal nome As String, ByVal pessoa As String, ByVal produtor As Integer, ByVal status As Integer, ByVal codigocliente As String) As clientesRow
            Dim rowclientesRow As clientesRow = CType(Me.NewRow,clientesRow)
            Dim columnValuesArray() As Object = New Object() {nome, pessoa, Nothing, produtor, status, codigocliente}
            rowclientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowclientesRow)
            Return rowclientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodcli(ByVal codcli As Integer) As clientesRow
            Return CType(Me.Rows.Find(New Object() {codcli}),clientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clientesDataTable = CType(MyBase.Clone,clientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clientesDataTable()
        End Function
        
    End Class
    
End Class
