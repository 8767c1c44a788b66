Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetCadastro"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsetCadastro
    Inherits Global.System.Data.DataSet
    
    Private tableramos As ramosDataTable
    
    Private tablegruposproposta As grupospropostaDataTable
    
    Private tableseguradoras As seguradorasDataTable
    
    Private tableprodutores As produtoresDataTable
    
    Private tableseguradorascomissao As seguradorascomissaoDataTable
    
    Private tableseguradorasramosfluxo As seguradorasramosfluxoDataTable
    
    Private tableseguradorasfluxo As seguradorasfluxoDataTable
    
    Private tableseguradorasextra As seguradorasextraDataTable
    
    Private tableclausulas As clausulasDataTable
    
    Private tableperfil_seguradora As perfil_seguradoraDataTable
    
    Private tableacessorios As acessoriosDataTable
    
    Private tableenderecosprodutor As enderecosprodutorDataTable
    
    Private tablefonesprodutor As fonesprodutorDataTable
    
    Private tableinternetprodutor As internetprodutorDataTable
    
    Private tableenderecosseguradora As enderecosseguradoraDataTable
    
    Private tablefonesseguradora As fonesseguradoraDataTable
    
    Private tableinternetseguradora As internetseguradoraDataTable
    
    Private tablecoberturas As coberturasDataTable
    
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
            If (Not (ds.Tables("ramos")) Is Nothing) Then
                MyBase.Tables.Add(New ramosDataTable(ds.Tables("ramos")))
            End If
            If (Not (ds.Tables("gruposproposta")) Is Nothing) Then
                MyBase.Tables.Add(New grupospropostaDataTable(ds.Tables("gruposproposta")))
            End If
            If (Not (ds.Tables("seguradoras")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasDataTable(ds.Tables("seguradoras")))
            End If
            If (Not (ds.Tables("produtores")) Is Nothing) Then
                MyBase.Tables.Add(New produtoresDataTable(ds.Tables("produtores")))
            End If
            If (Not (ds.Tables("seguradorascomissao")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorascomissaoDataTable(ds.Tables("seguradorascomissao")))
            End If
            If (Not (ds.Tables("seguradorasramosfluxo")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasramosfluxoDataTable(ds.Tables("seguradorasramosfluxo")))
            End If
            If (Not (ds.Tables("seguradorasfluxo")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasfluxoDataTable(ds.Tables("seguradorasfluxo")))
            End If
            If (Not (ds.Tables("seguradorasextra")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasextraDataTable(ds.Tables("seguradorasextra")))
            End If
            If (Not (ds.Tables("clausulas")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasDataTable(ds.Tables("clausulas")))
            End If
            If (Not (ds.Tables("perfil_seguradora")) Is Nothing) Then
                MyBase.Tables.Add(New perfil_seguradoraDataTable(ds.Tables("perfil_seguradora")))
            End If
            If (Not (ds.Tables("acessorios")) Is Nothing) Then
                MyBase.Tables.Add(New acessoriosDataTable(ds.Tables("acessorios")))
            End If
            If (Not (ds.Tables("enderecosprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New enderecosprodutorDataTable(ds.Tables("enderecosprodutor")))
            End If
            If (Not (ds.Tables("fonesprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New fonesprodutorDataTable(ds.Tables("fonesprodutor")))
            End If
            If (Not (ds.Tables("internetprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New internetprodutorDataTable(ds.Tables("internetprodutor")))
            End If
            If (Not (ds.Tables("enderecosseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New enderecosseguradoraDataTable(ds.Tables("enderecosseguradora")))
            End If
            If (Not (ds.Tables("fonesseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New fonesseguradoraDataTable(ds.Tables("fonesseguradora")))
            End If
            If (Not (ds.Tables("internetseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New internetseguradoraDataTable(ds.Tables("internetseguradora")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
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
    Public ReadOnly Property ramos() As ramosDataTable
        Get
            Return Me.tableramos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gruposproposta() As grupospropostaDataTable
        Get
            Return Me.tablegruposproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seguradoras() As seguradorasDataTable
        Get
            Return Me.tableseguradoras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produtores() As produtoresDataTable
        Get
            Return Me.tableprodutores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seguradorascomissao() As seguradorascomissaoDataTable
        Get
            Return Me.tableseguradorascomissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seguradorasramosfluxo() As seguradorasramosfluxoDataTable
        Get
            Return Me.tableseguradorasramosfluxo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seguradorasfluxo() As seguradorasfluxoDataTable
        Get
            Return Me.tableseguradorasfluxo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seguradorasextra() As seguradorasextraDataTable
        Get
            Return Me.tableseguradorasextra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clausulas() As clausulasDataTable
        Get
            Return Me.tableclausulas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property perfil_seguradora() As perfil_seguradoraDataTable
        Get
            Return Me.tableperfil_seguradora
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acessorios() As acessoriosDataTable
        Get
            Return Me.tableacessorios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property enderecosprodutor() As enderecosprodutorDataTable
        Get
            Return Me.tableenderecosprodutor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fonesprodutor() As fonesprodutorDataTable
        Get
            Return Me.tablefonesprodutor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property internetprodutor() As internetprodutorDataTable
        Get
            Return Me.tableinternetprodutor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property enderecosseguradora() As enderecosseguradoraDataTable
        Get
            Return Me.tableenderecosseguradora
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fonesseguradora() As fonesseguradoraDataTable
        Get
            Return Me.tablefonesseguradora
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property internetseguradora() As internetseguradoraDataTable
        Get
            Return Me.tableinternetseguradora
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
        Dim cln As dsetCadastro = CType(MyBase.Clone,dsetCadastro)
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
            If (Not (ds.Tables("ramos")) Is Nothing) Then
                MyBase.Tables.Add(New ramosDataTable(ds.Tables("ramos")))
            End If
            If (Not (ds.Tables("gruposproposta")) Is Nothing) Then
                MyBase.Tables.Add(New grupospropostaDataTable(ds.Tables("gruposproposta")))
            End If
            If (Not (ds.Tables("seguradoras")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasDataTable(ds.Tables("seguradoras")))
            End If
            If (Not (ds.Tables("produtores")) Is Nothing) Then
                MyBase.Tables.Add(New produtoresDataTable(ds.Tables("produtores")))
            End If
            If (Not (ds.Tables("seguradorascomissao")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorascomissaoDataTable(ds.Tables("seguradorascomissao")))
            End If
            If (Not (ds.Tables("seguradorasramosfluxo")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasramosfluxoDataTable(ds.Tables("seguradorasramosfluxo")))
            End If
            If (Not (ds.Tables("seguradorasfluxo")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasfluxoDataTable(ds.Tables("seguradorasfluxo")))
            End If
            If (Not (ds.Tables("seguradorasextra")) Is Nothing) Then
                MyBase.Tables.Add(New seguradorasextraDataTable(ds.Tables("seguradorasextra")))
            End If
            If (Not (ds.Tables("clausulas")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasDataTable(ds.Tables("clausulas")))
            End If
            If (Not (ds.Tables("perfil_seguradora")) Is Nothing) Then
                MyBase.Tables.Add(New perfil_seguradoraDataTable(ds.Tables("perfil_seguradora")))
            End If
            If (Not (ds.Tables("acessorios")) Is Nothing) Then
                MyBase.Tables.Add(New acessoriosDataTable(ds.Tables("acessorios")))
            End If
            If (Not (ds.Tables("enderecosprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New enderecosprodutorDataTable(ds.Tables("enderecosprodutor")))
            End If
            If (Not (ds.Tables("fonesprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New fonesprodutorDataTable(ds.Tables("fonesprodutor")))
            End If
            If (Not (ds.Tables("internetprodutor")) Is Nothing) Then
                MyBase.Tables.Add(New internetprodutorDataTable(ds.Tables("internetprodutor")))
            End If
            If (Not (ds.Tables("enderecosseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New enderecosseguradoraDataTable(ds.Tables("enderecosseguradora")))
            End If
            If (Not (ds.Tables("fonesseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New fonesseguradoraDataTable(ds.Tables("fonesseguradora")))
            End If
            If (Not (ds.Tables("internetseguradora")) Is Nothing) Then
                MyBase.Tables.Add(New internetseguradoraDataTable(ds.Tables("internetseguradora")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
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
        Me.tableramos = CType(MyBase.Tables("ramos"),ramosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableramos) Is Nothing) Then
                Me.tableramos.InitVars
            End If
        End If
        Me.tablegruposproposta = CType(MyBase.Tables("gruposproposta"),grupospropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegruposproposta) Is Nothing) Then
                Me.tablegruposproposta.InitVars
            End If
        End If
        Me.tableseguradoras = CType(MyBase.Tables("seguradoras"),seguradorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseguradoras) Is Nothing) Then
                Me.tableseguradoras.InitVars
            End If
        End If
        Me.tableprodutores = CType(MyBase.Tables("produtores"),produtoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprodutores) Is Nothing) Then
                Me.tableprodutores.InitVars
            End If
        End If
        Me.tableseguradorascomissao = CType(MyBase.Tables("seguradorascomissao"),seguradorascomissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseguradorascomissao) Is Nothing) Then
                Me.tableseguradorascomissao.InitVars
            End If
        End If
        Me.tableseguradorasramosfluxo = CType(MyBase.Tables("seguradorasramosfluxo"),seguradorasramosfluxoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseguradorasramosfluxo) Is Nothing) Then
                Me.tableseguradorasramosfluxo.InitVars
            End If
        End If
        Me.tableseguradorasfluxo = CType(MyBase.Tables("seguradorasfluxo"),seguradorasfluxoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseguradorasfluxo) Is Nothing) Then
                Me.tableseguradorasfluxo.InitVars
            End If
        End If
        Me.tableseguradorasextra = CType(MyBase.Tables("seguradorasextra"),seguradorasextraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseguradorasextra) Is Nothing) Then
                Me.tableseguradorasextra.InitVars
            End If
        End If
        Me.tableclausulas = CType(MyBase.Tables("clausulas"),clausulasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclausulas) Is Nothing) Then
                Me.tableclausulas.InitVars
            End If
        End If
        Me.tableperfil_seguradora = CType(MyBase.Tables("perfil_seguradora"),perfil_seguradoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableperfil_seguradora) Is Nothing) Then
                Me.tableperfil_seguradora.InitVars
            End If
        End If
        Me.tableacessorios = CType(MyBase.Tables("acessorios"),acessoriosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacessorios) Is Nothing) Then
                Me.tableacessorios.InitVars
            End If
        End If
        Me.tableenderecosprodutor = CType(MyBase.Tables("enderecosprodutor"),enderecosprodutorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableenderecosprodutor) Is Nothing) Then
                Me.tableenderecosprodutor.InitVars
            End If
        End If
        Me.tablefonesprodutor = CType(MyBase.Tables("fonesprodutor"),fonesprodutorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefonesprodutor) Is Nothing) Then
                Me.tablefonesprodutor.InitVars
            End If
        End If
        Me.tableinternetprodutor = CType(MyBase.Tables("internetprodutor"),internetprodutorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinternetprodutor) Is Nothing) Then
                Me.tableinternetprodutor.InitVars
            End If
        End If
        Me.tableenderecosseguradora = CType(MyBase.Tables("enderecosseguradora"),enderecosseguradoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableenderecosseguradora) Is Nothing) Then
                Me.tableenderecosseguradora.InitVars
            End If
        End If
        Me.tablefonesseguradora = CType(MyBase.Tables("fonesseguradora"),fonesseguradoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefonesseguradora) Is Nothing) Then
                Me.tablefonesseguradora.InitVars
            End If
        End If
        Me.tableinternetseguradora = CType(MyBase.Tables("internetseguradora"),internetseguradoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinternetseguradora) Is Nothing) Then
                Me.tableinternetseguradora.InitVars
            End If
        End If
        Me.tablecoberturas = CType(MyBase.Tables("coberturas"),coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturas) Is Nothing) Then
                Me.tablecoberturas.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsetCadastro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetCadastro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableramos = New ramosDataTable()
        MyBase.Tables.Add(Me.tableramos)
        Me.tablegruposproposta = New grupospropostaDataTable()
        MyBase.Tables.Add(Me.tablegruposproposta)
        Me.tableseguradoras = New seguradorasDataTable()
        MyBase.Tables.Add(Me.tableseguradoras)
        Me.tableprodutores = New produtoresDataTable()
        MyBase.Tables.Add(Me.tableprodutores)
        Me.tableseguradorascomissao = New seguradorascomissaoDataTable()
        MyBase.Tables.Add(Me.tableseguradorascomissao)
        Me.tableseguradorasramosfluxo = New seguradorasramosfluxoDataTable()
        MyBase.Tables.Add(Me.tableseguradorasramosfluxo)
        Me.tableseguradorasfluxo = New seguradorasfluxoDataTable()
        MyBase.Tables.Add(Me.tableseguradorasfluxo)
        Me.tableseguradorasextra = New seguradorasextraDataTable()
        MyBase.Tables.Add(Me.tableseguradorasextra)
        Me.tableclausulas = New clausulasDataTable()
        MyBase.Tables.Add(Me.tableclausulas)
        Me.tableperfil_seguradora = New perfil_seguradoraDataTable()
        MyBase.Tables.Add(Me.tableperfil_seguradora)
        Me.tableacessorios = New acessoriosDataTable()
        MyBase.Tables.Add(Me.tableacessorios)
        Me.tableenderecosprodutor = New enderecosprodutorDataTable()
        MyBase.Tables.Add(Me.tableenderecosprodutor)
        Me.tablefonesprodutor = New fonesprodutorDataTable()
        MyBase.Tables.Add(Me.tablefonesprodutor)
        Me.tableinternetprodutor = New internetprodutorDataTable()
        MyBase.Tables.Add(Me.tableinternetprodutor)
        Me.tableenderecosseguradora = New enderecosseguradoraDataTable()
        MyBase.Tables.Add(Me.tableenderecosseguradora)
        Me.tablefonesseguradora = New fonesseguradoraDataTable()
        MyBase.Tables.Add(Me.tablefonesseguradora)
        Me.tableinternetseguradora = New internetseguradoraDataTable()
        MyBase.Tables.Add(Me.tableinternetseguradora)
        Me.tablecoberturas = New coberturasDataTable()
        MyBase.Tables.Add(Me.tablecoberturas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeramos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegruposproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseguradoras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprodutores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseguradorascomissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseguradorasramosfluxo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseguradorasfluxo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseguradorasextra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclausulas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperfil_seguradora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeacessorios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeenderecosprodutor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefonesprodutor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinternetprodutor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeenderecosseguradora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefonesseguradora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinternetseguradora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoberturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
