Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetCliente"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsetCliente
    Inherits Global.System.Data.DataSet
    
    Private tableclientes As clientesDataTable
    
    Private tablecontasdocliente As contasdoclienteDataTable
    
    Private tablecartoescliente As cartoesclienteDataTable
    
    Private tablerelacao_cliente As relacao_clienteDataTable
    
    Private tableapoiocamposcliente As apoiocamposclienteDataTable
    
    Private tableenderecoscliente As enderecosclienteDataTable
    
    Private tablefonescliente As fonesclienteDataTable
    
    Private tableinternetcliente As internetclienteDataTable
    
    Private tablecampos_resposta As campos_respostaDataTable
    
    Private tablecamposcliente As camposclienteDataTable
    
    Private relationclientes_contasdocliente As Global.System.Data.DataRelation
    
    Private relationclientes_cartoescliente As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("contasdocliente")) Is Nothing) Then
                MyBase.Tables.Add(New contasdoclienteDataTable(ds.Tables("contasdocliente")))
            End If
            If (Not (ds.Tables("cartoescliente")) Is Nothing) Then
                MyBase.Tables.Add(New cartoesclienteDataTable(ds.Tables("cartoescliente")))
            End If
            If (Not (ds.Tables("relacao_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New relacao_clienteDataTable(ds.Tables("relacao_cliente")))
            End If
            If (Not (ds.Tables("apoiocamposcliente")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocamposclienteDataTable(ds.Tables("apoiocamposcliente")))
            End If
            If (Not (ds.Tables("enderecoscliente")) Is Nothing) Then
                MyBase.Tables.Add(New enderecosclienteDataTable(ds.Tables("enderecoscliente")))
            End If
            If (Not (ds.Tables("fonescliente")) Is Nothing) Then
                MyBase.Tables.Add(New fonesclienteDataTable(ds.Tables("fonescliente")))
            End If
            If (Not (ds.Tables("internetcliente")) Is Nothing) Then
                MyBase.Tables.Add(New internetclienteDataTable(ds.Tables("internetcliente")))
            End If
            If (Not (ds.Tables("campos_resposta")) Is Nothing) Then
                MyBase.Tables.Add(New campos_respostaDataTable(ds.Tables("campos_resposta")))
            End If
            If (Not (ds.Tables("camposcliente")) Is Nothing) Then
                MyBase.Tables.Add(New camposclienteDataTable(ds.Tables("camposcliente")))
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
    Public ReadOnly Property contasdocliente() As contasdoclienteDataTable
        Get
            Return Me.tablecontasdocliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cartoescliente() As cartoesclienteDataTable
        Get
            Return Me.tablecartoescliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relacao_cliente() As relacao_clienteDataTable
        Get
            Return Me.tablerelacao_cliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiocamposcliente() As apoiocamposclienteDataTable
        Get
            Return Me.tableapoiocamposcliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property enderecoscliente() As enderecosclienteDataTable
        Get
            Return Me.tableenderecoscliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fonescliente() As fonesclienteDataTable
        Get
            Return Me.tablefonescliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property internetcliente() As internetclienteDataTable
        Get
            Return Me.tableinternetcliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property campos_resposta() As campos_respostaDataTable
        Get
            Return Me.tablecampos_resposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property camposcliente() As camposclienteDataTable
        Get
            Return Me.tablecamposcliente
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
        Dim cln As dsetCliente = CType(MyBase.Clone,dsetCliente)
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
            If (Not (ds.Tables("contasdocliente")) Is Nothing) Then
                MyBase.Tables.Add(New contasdoclienteDataTable(ds.Tables("contasdocliente")))
            End If
            If (Not (ds.Tables("cartoescliente")) Is Nothing) Then
                MyBase.Tables.Add(New cartoesclienteDataTable(ds.Tables("cartoescliente")))
            End If
            If (Not (ds.Tables("relacao_cliente")) Is Nothing) Then
                MyBase.Tables.Add(New relacao_clienteDataTable(ds.Tables("relacao_cliente")))
            End If
            If (Not (ds.Tables("apoiocamposcliente")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocamposclienteDataTable(ds.Tables("apoiocamposcliente")))
            End If
            If (Not (ds.Tables("enderecoscliente")) Is Nothing) Then
                MyBase.Tables.Add(New enderecosclienteDataTable(ds.Tables("enderecoscliente")))
            End If
            If (Not (ds.Tables("fonescliente")) Is Nothing) Then
                MyBase.Tables.Add(New fonesclienteDataTable(ds.Tables("fonescliente")))
            End If
            If (Not (ds.Tables("internetcliente")) Is Nothing) Then
                MyBase.Tables.Add(New internetclienteDataTable(ds.Tables("internetcliente")))
            End If
            If (Not (ds.Tables("campos_resposta")) Is Nothing) Then
                MyBase.Tables.Add(New campos_respostaDataTable(ds.Tables("campos_resposta")))
            End If
            If (Not (ds.Tables("camposcliente")) Is Nothing) Then
                MyBase.Tables.Add(New camposclienteDataTable(ds.Tables("camposcliente")))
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
        Me.tablecontasdocliente = CType(MyBase.Tables("contasdocliente"),contasdoclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontasdocliente) Is Nothing) Then
                Me.tablecontasdocliente.InitVars
            End If
        End If
        Me.tablecartoescliente = CType(MyBase.Tables("cartoescliente"),cartoesclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecartoescliente) Is Nothing) Then
                Me.tablecartoescliente.InitVars
            End If
        End If
        Me.tablerelacao_cliente = CType(MyBase.Tables("relacao_cliente"),relacao_clienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelacao_cliente) Is Nothing) Then
                Me.tablerelacao_cliente.InitVars
            End If
        End If
        Me.tableapoiocamposcliente = CType(MyBase.Tables("apoiocamposcliente"),apoiocamposclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiocamposcliente) Is Nothing) Then
                Me.tableapoiocamposcliente.InitVars
            End If
        End If
        Me.tableenderecoscliente = CType(MyBase.Tables("enderecoscliente"),enderecosclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableenderecoscliente) Is Nothing) Then
                Me.tableenderecoscliente.InitVars
            End If
        End If
        Me.tablefonescliente = CType(MyBase.Tables("fonescliente"),fonesclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefonescliente) Is Nothing) Then
                Me.tablefonescliente.InitVars
            End If
        End If
        Me.tableinternetcliente = CType(MyBase.Tables("internetcliente"),internetclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinternetcliente) Is Nothing) Then
                Me.tableinternetcliente.InitVars
            End If
        End If
        Me.tablecampos_resposta = CType(MyBase.Tables("campos_resposta"),campos_respostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecampos_resposta) Is Nothing) Then
                Me.tablecampos_resposta.InitVars
            End If
        End If
        Me.tablecamposcliente = CType(MyBase.Tables("camposcliente"),camposclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecamposcliente) Is Nothing) Then
                Me.tablecamposcliente.InitVars
            End If
        End If
        Me.relationclientes_contasdocliente = Me.Relations("clientes_contasdocliente")
        Me.relationclientes_cartoescliente = Me.Relations("clientes_cartoescliente")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsetCliente"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetCliente.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableclientes = New clientesDataTable()
        MyBase.Tables.Add(Me.tableclientes)
        Me.tablecontasdocliente = New contasdoclienteDataTable()
        MyBase.Tables.Add(Me.tablecontasdocliente)
        Me.tablecartoescliente = New cartoesclienteDataTable()
        MyBase.Tables.Add(Me.tablecartoescliente)
        Me.tablerelacao_cliente = New relacao_clienteDataTable()
        MyBase.Tables.Add(Me.tablerelacao_cliente)
        Me.tableapoiocamposcliente = New apoiocamposclienteDataTable()
        MyBase.Tables.Add(Me.tableapoiocamposcliente)
        Me.tableenderecoscliente = New enderecosclienteDataTable()
        MyBase.Tables.Add(Me.tableenderecoscliente)
        Me.tablefonescliente = New fonesclienteDataTable()
        MyBase.Tables.Add(Me.tablefonescliente)
        Me.tableinternetcliente = New internetclienteDataTable()
        MyBase.Tables.Add(Me.tableinternetcliente)
        Me.tablecampos_resposta = New campos_respostaDataTable()
        MyBase.Tables.Add(Me.tablecampos_resposta)
        Me.tablecamposcliente = New camposclienteDataTable()
        MyBase.Tables.Add(Me.tablecamposcliente)
        Me.relationclientes_contasdocliente = New Global.System.Data.DataRelation("clientes_contasdocliente", New Global.System.Data.DataColumn() {Me.tableclientes.codcliColumn}, New Global.System.Data.DataColumn() {Me.tablecontasdocliente.codcliColumn}, false)
        Me.Relations.Add(Me.relationclientes_contasdocliente)
        Me.relationclientes_cartoescliente = New Global.System.Data.DataRelation("clientes_cartoescliente", New Global.System.Data.DataColumn() {Me.tableclientes.codcliColumn}, New Global.System.Data.DataColumn() {Me.tablecartoescliente.codcliColumn}, false)
        Me.Relations.Add(Me.relationclientes_cartoescliente)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecontasdocliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecartoescliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerelacao_cliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiocamposcliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeenderecoscliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefonescliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinternetcliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecampos_resposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecamposcliente() As Boolean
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
        Dim ds As dsetCliente = New dsetCliente()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class clientesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodcli As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columncpf As Global.System.Data.DataColumn
        
        Private columncnpj As Global.System.Data.DataColumn
        
        Private columnpessoa As Global.System.Data.DataColumn
        
        Private columntipodoc As Global.System.Data.DataColumn
        
        Private columnnumdoc As Global.System.Data.DataColumn
        
        Private columndatadoc As Global.System.Data.DataColumn
        
        Private columnorgaodoc As Global.System.Data.DataColumn
        
        Private columnnascimento As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columncontato As Global.System.Data.DataColumn
        
        Private columnsexo As Global.System.Data.DataColumn
        
        Private columnecivil As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnprodutor As Global.System.Data.DataColumn
        
        Private columndatacadastro As Global.System.Data.DataColumn
        
        Private columnnumerocnh As Global.System.Data.DataColumn
        
        Private columnvalidadecnh As Global.System.Data.DataColumn
        
        Private columncategoriacnh As Global.System.Data.DataColumn
        
        Private columnprimeiracnh As Global.System.Data.DataColumn
        
        Private columnramoatividade As Global.System.Data.DataColumn
        
        Private columnprofissao As Global.System.Data.DataColumn
        
        Private columncodigocliente As Global.System.Data.DataColumn
        
        Private columnrenda As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpessoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipodocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipodoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumdoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datadocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatadoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgaodocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgaodoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnascimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecivil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property produtorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprodutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datacadastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatacadastro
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
        Public ReadOnly Property primeiracnhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprimeiracnh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ramoatividadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnramoatividade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property profissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigocliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenda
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
        
    End Class
    
End Class
