Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSinistro"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Private tablesinistro_processo As sinistro_processoDataTable
    
    Private tablesinistro_historico1 As sinistro_historico1DataTable
    
    Private tablecoberturas As coberturasDataTable
    
    Private tablesinistro_terceiros1 As sinistro_terceiros1DataTable
    
    Private tablesinistro_processos_item As sinistro_processos_itemDataTable
    
    Private tablesinistro_natureza As sinistro_naturezaDataTable
    
    Private tableapoiostatussinistro As apoiostatussinistroDataTable
    
    Private tableoficinas_sinistro As oficinas_sinistroDataTable
    
    Private tableoficinas1 As oficinas1DataTable
    
    Private tablecabec As cabecDataTable
    
    Private tablesinistro_coberturas As sinistro_coberturasDataTable
    
    Private tablesinistro_terceiros As sinistro_terceirosDataTable
    
    Private tablesinistro_historico As sinistro_historicoDataTable
    
    Private tableoficinas As oficinasDataTable
    
    Private tablesinistro_itens As sinistro_itensDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("sinistro_processo")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_processoDataTable(ds.Tables("sinistro_processo")))
            End If
            If (Not (ds.Tables("sinistro_historico1")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_historico1DataTable(ds.Tables("sinistro_historico1")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("sinistro_terceiros1")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceiros1DataTable(ds.Tables("sinistro_terceiros1")))
            End If
            If (Not (ds.Tables("sinistro_processos_item")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_processos_itemDataTable(ds.Tables("sinistro_processos_item")))
            End If
            If (Not (ds.Tables("sinistro_natureza")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_naturezaDataTable(ds.Tables("sinistro_natureza")))
            End If
            If (Not (ds.Tables("apoiostatussinistro")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatussinistroDataTable(ds.Tables("apoiostatussinistro")))
            End If
            If (Not (ds.Tables("oficinas_sinistro")) Is Nothing) Then
                MyBase.Tables.Add(New oficinas_sinistroDataTable(ds.Tables("oficinas_sinistro")))
            End If
            If (Not (ds.Tables("oficinas1")) Is Nothing) Then
                MyBase.Tables.Add(New oficinas1DataTable(ds.Tables("oficinas1")))
            End If
            If (Not (ds.Tables("cabec")) Is Nothing) Then
                MyBase.Tables.Add(New cabecDataTable(ds.Tables("cabec")))
            End If
            If (Not (ds.Tables("sinistro_coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_coberturasDataTable(ds.Tables("sinistro_coberturas")))
            End If
            If (Not (ds.Tables("sinistro_terceiros")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceirosDataTable(ds.Tables("sinistro_terceiros")))
            End If
            If (Not (ds.Tables("sinistro_historico")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_historicoDataTable(ds.Tables("sinistro_historico")))
            End If
            If (Not (ds.Tables("oficinas")) Is Nothing) Then
                MyBase.Tables.Add(New oficinasDataTable(ds.Tables("oficinas")))
            End If
            If (Not (ds.Tables("sinistro_itens")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_itensDataTable(ds.Tables("sinistro_itens")))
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
    Public ReadOnly Property sinistro_processo() As sinistro_processoDataTable
        Get
            Return Me.tablesinistro_processo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sinistro_historico1() As sinistro_historico1DataTable
        Get
            Return Me.tablesinistro_historico1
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
    Public ReadOnly Property sinistro_terceiros1() As sinistro_terceiros1DataTable
        Get
            Return Me.tablesinistro_terceiros1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sinistro_processos_item() As sinistro_processos_itemDataTable
        Get
            Return Me.tablesinistro_processos_item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sinistro_natureza() As sinistro_naturezaDataTable
        Get
            Return Me.tablesinistro_natureza
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiostatussinistro() As apoiostatussinistroDataTable
        Get
            Return Me.tableapoiostatussinistro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property oficinas_sinistro() As oficinas_sinistroDataTable
        Get
            Return Me.tableoficinas_sinistro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property oficinas1() As oficinas1DataTable
        Get
            Return Me.tableoficinas1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cabec() As cabecDataTable
        Get
            Return Me.tablecabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sinistro_coberturas() As sinistro_coberturasDataTable
        Get
            Return Me.tablesinistro_coberturas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sinistro_terceiros() As sinistro_terceirosDataTable
        Get
            Return Me.tablesinistro_terceiros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sinistro_historico() As sinistro_historicoDataTable
        Get
            Return Me.tablesinistro_historico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property oficinas() As oficinasDataTable
        Get
            Return Me.tableoficinas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sinistro_itens() As sinistro_itensDataTable
        Get
            Return Me.tablesinistro_itens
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
        Dim cln As dsSinistro = CType(MyBase.Clone,dsSinistro)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("sinistro_processo")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_processoDataTable(ds.Tables("sinistro_processo")))
            End If
            If (Not (ds.Tables("sinistro_historico1")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_historico1DataTable(ds.Tables("sinistro_historico1")))
            End If
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("sinistro_terceiros1")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceiros1DataTable(ds.Tables("sinistro_terceiros1")))
            End If
            If (Not (ds.Tables("sinistro_processos_item")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_processos_itemDataTable(ds.Tables("sinistro_processos_item")))
            End If
            If (Not (ds.Tables("sinistro_natureza")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_naturezaDataTable(ds.Tables("sinistro_natureza")))
            End If
            If (Not (ds.Tables("apoiostatussinistro")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatussinistroDataTable(ds.Tables("apoiostatussinistro")))
            End If
            If (Not (ds.Tables("oficinas_sinistro")) Is Nothing) Then
                MyBase.Tables.Add(New oficinas_sinistroDataTable(ds.Tables("oficinas_sinistro")))
            End If
            If (Not (ds.Tables("oficinas1")) Is Nothing) Then
                MyBase.Tables.Add(New oficinas1DataTable(ds.Tables("oficinas1")))
            End If
            If (Not (ds.Tables("cabec")) Is Nothing) Then
                MyBase.Tables.Add(New cabecDataTable(ds.Tables("cabec")))
            End If
            If (Not (ds.Tables("sinistro_coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_coberturasDataTable(ds.Tables("sinistro_coberturas")))
            End If
            If (Not (ds.Tables("sinistro_terceiros")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_terceirosDataTable(ds.Tables("sinistro_terceiros")))
            End If
            If (Not (ds.Tables("sinistro_historico")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_historicoDataTable(ds.Tables("sinistro_historico")))
            End If
            If (Not (ds.Tables("oficinas")) Is Nothing) Then
                MyBase.Tables.Add(New oficinasDataTable(ds.Tables("oficinas")))
            End If
            If (Not (ds.Tables("sinistro_itens")) Is Nothing) Then
                MyBase.Tables.Add(New sinistro_itensDataTable(ds.Tables("sinistro_itens")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablesinistro_processo = CType(MyBase.Tables("sinistro_processo"),sinistro_processoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_processo) Is Nothing) Then
                Me.tablesinistro_processo.InitVars
            End If
        End If
        Me.tablesinistro_historico1 = CType(MyBase.Tables("sinistro_historico1"),sinistro_historico1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_historico1) Is Nothing) Then
                Me.tablesinistro_historico1.InitVars
            End If
        End If
        Me.tablecoberturas = CType(MyBase.Tables("coberturas"),coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturas) Is Nothing) Then
                Me.tablecoberturas.InitVars
            End If
        End If
        Me.tablesinistro_terceiros1 = CType(MyBase.Tables("sinistro_terceiros1"),sinistro_terceiros1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_terceiros1) Is Nothing) Then
                Me.tablesinistro_terceiros1.InitVars
            End If
        End If
        Me.tablesinistro_processos_item = CType(MyBase.Tables("sinistro_processos_item"),sinistro_processos_itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_processos_item) Is Nothing) Then
                Me.tablesinistro_processos_item.InitVars
            End If
        End If
        Me.tablesinistro_natureza = CType(MyBase.Tables("sinistro_natureza"),sinistro_naturezaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_natureza) Is Nothing) Then
                Me.tablesinistro_natureza.InitVars
            End If
        End If
        Me.tableapoiostatussinistro = CType(MyBase.Tables("apoiostatussinistro"),apoiostatussinistroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiostatussinistro) Is Nothing) Then
                Me.tableapoiostatussinistro.InitVars
            End If
        End If
        Me.tableoficinas_sinistro = CType(MyBase.Tables("oficinas_sinistro"),oficinas_sinistroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoficinas_sinistro) Is Nothing) Then
                Me.tableoficinas_sinistro.InitVars
            End If
        End If
        Me.tableoficinas1 = CType(MyBase.Tables("oficinas1"),oficinas1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableoficinas1) Is Nothing) Then
                Me.tableoficinas1.InitVars
            End If
        End If
        Me.tablecabec = CType(MyBase.Tables("cabec"),cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecabec) Is Nothing) Then
                Me.tablecabec.InitVars
            End If
        End If
        Me.tablesinistro_coberturas = CType(MyBase.Tables("sinistro_coberturas"),sinistro_coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_coberturas) Is Nothing) Then
                Me.tablesinistro_coberturas.InitVars
            End If
        End If
        Me.tablesinistro_terceiros = CType(MyBase.Tables("sinistro_terceiros"),sinistro_terceirosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_terceiros) Is Nothing) Then
                Me.tablesinistro_terceiros.InitVars
            End If
        End If
        Me.tablesinistro_historico = CType(MyBase.Tables("sinistro_historico"),sinistro_historicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_historico) Is Nothing) Then
                Me.tablesinistro_historico.InitVars
            End If
        End If
        Me.tableoficinas = CType(MyBase.Tables("oficinas"),oficinasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoficinas) Is Nothing) Then
                Me.tableoficinas.InitVars
            End If
        End If
        Me.tablesinistro_itens = CType(MyBase.Tables("sinistro_itens"),sinistro_itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesinistro_itens) Is Nothing) Then
                Me.tablesinistro_itens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSinistro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSinistro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesinistro_processo = New sinistro_processoDataTable
        MyBase.Tables.Add(Me.tablesinistro_processo)
        Me.tablesinistro_historico1 = New sinistro_historico1DataTable
        MyBase.Tables.Add(Me.tablesinistro_historico1)
        Me.tablecoberturas = New coberturasDataTable
        MyBase.Tables.Add(Me.tablecoberturas)
        Me.tablesinistro_terceiros1 = New sinistro_terceiros1DataTable
        MyBase.Tables.Add(Me.tablesinistro_terceiros1)
        Me.tablesinistro_processos_item = New sinistro_processos_itemDataTable
        MyBase.Tables.Add(Me.tablesinistro_processos_item)
        Me.tablesinistro_natureza = New sinistro_naturezaDataTable
        MyBase.Tables.Add(Me.tablesinistro_natureza)
        Me.tableapoiostatussinistro = New apoiostatussinistroDataTable
        MyBase.Tables.Add(Me.tableapoiostatussinistro)
        Me.tableoficinas_sinistro = New oficinas_sinistroDataTable
        MyBase.Tables.Add(Me.tableoficinas_sinistro)
        Me.tableoficinas1 = New oficinas1DataTable
        MyBase.Tables.Add(Me.tableoficinas1)
        Me.tablecabec = New cabecDataTable
        MyBase.Tables.Add(Me.tablecabec)
        Me.tablesinistro_coberturas = New sinistro_coberturasDataTable
        MyBase.Tables.Add(Me.tablesinistro_coberturas)
        Me.tablesinistro_terceiros = New sinistro_terceirosDataTable
        MyBase.Tables.Add(Me.tablesinistro_terceiros)
        Me.tablesinistro_historico = New sinistro_historicoDataTable
        MyBase.Tables.Add(Me.tablesinistro_historico)
        Me.tableoficinas = New oficinasDataTable
        MyBase.Tables.Add(Me.tableoficinas)
        Me.tablesinistro_itens = New sinistro_itensDataTable
        MyBase.Tables.Add(Me.tablesinistro_itens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_processo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_historico1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoberturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_terceiros1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_processos_item() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_natureza() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiostatussinistro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeoficinas_sinistro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeoficinas1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_coberturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_terceiros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_historico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeoficinas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesinistro_itens() As Boolean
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
        Dim ds As dsSinistro = New dsSinistro
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sinistro_processoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnobssinistro As Global.System.Data.DataColumn
        
        Private columndtsinistro As Global.System.Data.DataColumn
        
        Private columnavisosinistro As Global.System.Data.DataColumn
        
        Private columnvistoriasinistro As Global.System.Data.DataColumn
        
        Private columnxcodstatus As Global.System.Data.DataColumn
        
        Private columnxnaturezasinistro As Global.System.Data.DataColumn
        
        Private columnxnatureza As Global.System.Data.DataColumn
        
        Private columnxstatus As Global.System.Data.DataColumn
        
        Private columnxnomeramo As Global.System.Data.DataColumn
        
        Private columnxnomeseguradora As Global.System.Data.DataColumn
        
        Private columnxnomeprodutor As Global.System.Data.DataColumn
        
        Private columnxnomecliente As Global.System.Data.DataColumn
        
        Private columncodchaveproposta As Global.System.Data.DataColumn
        
        Private columncodchavesinistro As Global.System.Data.DataColumn
        
        Private columntiporamo As Global.System.Data.DataColumn
        
        Private columnchaveitem As Global.System.Data.DataColumn
        
        Private columntiporamoitem As Global.System.Data.DataColumn
        
        Private columncodramox As Global.System.Data.DataColumn
        
        Private columncodoficina As Global.System.Data.DataColumn
        
        Private columnimpactobonus As Global.System.Data.DataColumn
        
        Private columndescricaoseguro As Global.System.Data.DataColumn
        
        Private columnprejuizobruto As Global.System.Data.DataColumn
        
        Private columnprejuizoliquido As Global.System.Data.DataColumn
        
        Private columnnapolice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_processo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event sinistro_processoRowChanging As sinistro_processoRowChangeEventHandler
        
        Public Event sinistro_processoRowChanged As sinistro_processoRowChangeEventHandler
        
        Public Event sinistro_processoRowDeleting As sinistro_processoRowChangeEventHandler
        
        Public Event sinistro_processoRowDeleted As sinistro_processoRowChangeEventHandler
        
    End Class
    
End Class
