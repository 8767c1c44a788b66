Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRenovacoes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsRenovacoes
    Inherits Global.System.Data.DataSet
    
    Private tablerecibos As recibosDataTable
    
    Private tableRenovacoes As RenovacoesDataTable
    
    Private tablecomissoesrecebergeral As comissoesrecebergeralDataTable
    
    Private tablecomissoesrecebidasgeral As comissoesrecebidasgeralDataTable
    
    Private tableextrato As extratoDataTable
    
    Private tablerecibocomissao As recibocomissaoDataTable
    
    Private tableproducaodetalhada As producaodetalhadaDataTable
    
    Private tableparcelascliente As parcelasclienteDataTable
    
    Private tableprospect As prospectDataTable
    
    Private tablegrupoativo As grupoativoDataTable
    
    Private tableitensauto As itensautoDataTable
    
    Private tableclientes As clientesDataTable
    
    Private tableendereco As enderecoDataTable
    
    Private tablefone As foneDataTable
    
    Private tableemail As emailDataTable
    
    Private tablerelacao As relacaoDataTable
    
    Private tableextra As extraDataTable
    
    Private tablecontas As contasDataTable
    
    Private tableimpostos As impostosDataTable
    
    Private tablependencias As pendenciasDataTable
    
    Private tablereciboapolice As reciboapoliceDataTable
    
    Private tableproducao As producaoDataTable
    
    Private tableprospect_historico As prospect_historicoDataTable
    
    Private tablecartoes As cartoesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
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
            If (Not (ds.Tables("recibos")) Is Nothing) Then
                MyBase.Tables.Add(New recibosDataTable(ds.Tables("recibos")))
            End If
            If (Not (ds.Tables("Renovacoes")) Is Nothing) Then
                MyBase.Tables.Add(New RenovacoesDataTable(ds.Tables("Renovacoes")))
            End If
            If (Not (ds.Tables("comissoesrecebergeral")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesrecebergeralDataTable(ds.Tables("comissoesrecebergeral")))
            End If
            If (Not (ds.Tables("comissoesrecebidasgeral")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesrecebidasgeralDataTable(ds.Tables("comissoesrecebidasgeral")))
            End If
            If (Not (ds.Tables("extrato")) Is Nothing) Then
                MyBase.Tables.Add(New extratoDataTable(ds.Tables("extrato")))
            End If
            If (Not (ds.Tables("recibocomissao")) Is Nothing) Then
                MyBase.Tables.Add(New recibocomissaoDataTable(ds.Tables("recibocomissao")))
            End If
            If (Not (ds.Tables("producaodetalhada")) Is Nothing) Then
                MyBase.Tables.Add(New producaodetalhadaDataTable(ds.Tables("producaodetalhada")))
            End If
            If (Not (ds.Tables("parcelascliente")) Is Nothing) Then
                MyBase.Tables.Add(New parcelasclienteDataTable(ds.Tables("parcelascliente")))
            End If
            If (Not (ds.Tables("prospect")) Is Nothing) Then
                MyBase.Tables.Add(New prospectDataTable(ds.Tables("prospect")))
            End If
            If (Not (ds.Tables("grupoativo")) Is Nothing) Then
                MyBase.Tables.Add(New grupoativoDataTable(ds.Tables("grupoativo")))
            End If
            If (Not (ds.Tables("itensauto")) Is Nothing) Then
                MyBase.Tables.Add(New itensautoDataTable(ds.Tables("itensauto")))
            End If
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("endereco")) Is Nothing) Then
                MyBase.Tables.Add(New enderecoDataTable(ds.Tables("endereco")))
            End If
            If (Not (ds.Tables("fone")) Is Nothing) Then
                MyBase.Tables.Add(New foneDataTable(ds.Tables("fone")))
            End If
            If (Not (ds.Tables("email")) Is Nothing) Then
                MyBase.Tables.Add(New emailDataTable(ds.Tables("email")))
            End If
            If (Not (ds.Tables("relacao")) Is Nothing) Then
                MyBase.Tables.Add(New relacaoDataTable(ds.Tables("relacao")))
            End If
            If (Not (ds.Tables("extra")) Is Nothing) Then
                MyBase.Tables.Add(New extraDataTable(ds.Tables("extra")))
            End If
            If (Not (ds.Tables("contas")) Is Nothing) Then
                MyBase.Tables.Add(New contasDataTable(ds.Tables("contas")))
            End If
            If (Not (ds.Tables("impostos")) Is Nothing) Then
                MyBase.Tables.Add(New impostosDataTable(ds.Tables("impostos")))
            End If
            If (Not (ds.Tables("pendencias")) Is Nothing) Then
                MyBase.Tables.Add(New pendenciasDataTable(ds.Tables("pendencias")))
            End If
            If (Not (ds.Tables("reciboapolice")) Is Nothing) Then
                MyBase.Tables.Add(New reciboapoliceDataTable(ds.Tables("reciboapolice")))
            End If
            If (Not (ds.Tables("producao")) Is Nothing) Then
                MyBase.Tables.Add(New producaoDataTable(ds.Tables("producao")))
            End If
            If (Not (ds.Tables("prospect_historico")) Is Nothing) Then
                MyBase.Tables.Add(New prospect_historicoDataTable(ds.Tables("prospect_historico")))
            End If
            If (Not (ds.Tables("cartoes")) Is Nothing) Then
                MyBase.Tables.Add(New cartoesDataTable(ds.Tables("cartoes")))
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
    Public ReadOnly Property recibos() As recibosDataTable
        Get
            Return Me.tablerecibos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Renovacoes() As RenovacoesDataTable
        Get
            Return Me.tableRenovacoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoesrecebergeral() As comissoesrecebergeralDataTable
        Get
            Return Me.tablecomissoesrecebergeral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoesrecebidasgeral() As comissoesrecebidasgeralDataTable
        Get
            Return Me.tablecomissoesrecebidasgeral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extrato() As extratoDataTable
        Get
            Return Me.tableextrato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recibocomissao() As recibocomissaoDataTable
        Get
            Return Me.tablerecibocomissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property producaodetalhada() As producaodetalhadaDataTable
        Get
            Return Me.tableproducaodetalhada
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parcelascliente() As parcelasclienteDataTable
        Get
            Return Me.tableparcelascliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property prospect() As prospectDataTable
        Get
            Return Me.tableprospect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grupoativo() As grupoativoDataTable
        Get
            Return Me.tablegrupoativo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itensauto() As itensautoDataTable
        Get
            Return Me.tableitensauto
        End Get
    End Property
    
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
    Public ReadOnly Property endereco() As enderecoDataTable
        Get
            Return Me.tableendereco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fone() As foneDataTable
        Get
            Return Me.tablefone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property email() As emailDataTable
        Get
            Return Me.tableemail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relacao() As relacaoDataTable
        Get
            Return Me.tablerelacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extra() As extraDataTable
        Get
            Return Me.tableextra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contas() As contasDataTable
        Get
            Return Me.tablecontas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property impostos() As impostosDataTable
        Get
            Return Me.tableimpostos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pendencias() As pendenciasDataTable
        Get
            Return Me.tablependencias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reciboapolice() As reciboapoliceDataTable
        Get
            Return Me.tablereciboapolice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property producao() As producaoDataTable
        Get
            Return Me.tableproducao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property prospect_historico() As prospect_historicoDataTable
        Get
            Return Me.tableprospect_historico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cartoes() As cartoesDataTable
        Get
            Return Me.tablecartoes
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
        Dim cln As dsRenovacoes = CType(MyBase.Clone,dsRenovacoes)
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
            If (Not (ds.Tables("recibos")) Is Nothing) Then
                MyBase.Tables.Add(New recibosDataTable(ds.Tables("recibos")))
            End If
            If (Not (ds.Tables("Renovacoes")) Is Nothing) Then
                MyBase.Tables.Add(New RenovacoesDataTable(ds.Tables("Renovacoes")))
            End If
            If (Not (ds.Tables("comissoesrecebergeral")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesrecebergeralDataTable(ds.Tables("comissoesrecebergeral")))
            End If
            If (Not (ds.Tables("comissoesrecebidasgeral")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesrecebidasgeralDataTable(ds.Tables("comissoesrecebidasgeral")))
            End If
            If (Not (ds.Tables("extrato")) Is Nothing) Then
                MyBase.Tables.Add(New extratoDataTable(ds.Tables("extrato")))
            End If
            If (Not (ds.Tables("recibocomissao")) Is Nothing) Then
                MyBase.Tables.Add(New recibocomissaoDataTable(ds.Tables("recibocomissao")))
            End If
            If (Not (ds.Tables("producaodetalhada")) Is Nothing) Then
                MyBase.Tables.Add(New producaodetalhadaDataTable(ds.Tables("producaodetalhada")))
            End If
            If (Not (ds.Tables("parcelascliente")) Is Nothing) Then
                MyBase.Tables.Add(New parcelasclienteDataTable(ds.Tables("parcelascliente")))
            End If
            If (Not (ds.Tables("prospect")) Is Nothing) Then
                MyBase.Tables.Add(New prospectDataTable(ds.Tables("prospect")))
            End If
            If (Not (ds.Tables("grupoativo")) Is Nothing) Then
                MyBase.Tables.Add(New grupoativoDataTable(ds.Tables("grupoativo")))
            End If
            If (Not (ds.Tables("itensauto")) Is Nothing) Then
                MyBase.Tables.Add(New itensautoDataTable(ds.Tables("itensauto")))
            End If
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("endereco")) Is Nothing) Then
                MyBase.Tables.Add(New enderecoDataTable(ds.Tables("endereco")))
            End If
            If (Not (ds.Tables("fone")) Is Nothing) Then
                MyBase.Tables.Add(New foneDataTable(ds.Tables("fone")))
            End If
            If (Not (ds.Tables("email")) Is Nothing) Then
                MyBase.Tables.Add(New emailDataTable(ds.Tables("email")))
            End If
            If (Not (ds.Tables("relacao")) Is Nothing) Then
                MyBase.Tables.Add(New relacaoDataTable(ds.Tables("relacao")))
            End If
            If (Not (ds.Tables("extra")) Is Nothing) Then
                MyBase.Tables.Add(New extraDataTable(ds.Tables("extra")))
            End If
            If (Not (ds.Tables("contas")) Is Nothing) Then
                MyBase.Tables.Add(New contasDataTable(ds.Tables("contas")))
            End If
            If (Not (ds.Tables("impostos")) Is Nothing) Then
                MyBase.Tables.Add(New impostosDataTable(ds.Tables("impostos")))
            End If
            If (Not (ds.Tables("pendencias")) Is Nothing) Then
                MyBase.Tables.Add(New pendenciasDataTable(ds.Tables("pendencias")))
            End If
            If (Not (ds.Tables("reciboapolice")) Is Nothing) Then
                MyBase.Tables.Add(New reciboapoliceDataTable(ds.Tables("reciboapolice")))
            End If
            If (Not (ds.Tables("producao")) Is Nothing) Then
                MyBase.Tables.Add(New producaoDataTable(ds.Tables("producao")))
            End If
            If (Not (ds.Tables("prospect_historico")) Is Nothing) Then
                MyBase.Tables.Add(New prospect_historicoDataTable(ds.Tables("prospect_historico")))
            End If
            If (Not (ds.Tables("cartoes")) Is Nothing) Then
                MyBase.Tables.Add(New cartoesDataTable(ds.Tables("cartoes")))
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
        Me.tablerecibos = CType(MyBase.Tables("recibos"),recibosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecibos) Is Nothing) Then
                Me.tablerecibos.InitVars
            End If
        End If
        Me.tableRenovacoes = CType(MyBase.Tables("Renovacoes"),RenovacoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRenovacoes) Is Nothing) Then
                Me.tableRenovacoes.InitVars
            End If
        End If
        Me.tablecomissoesrecebergeral = CType(MyBase.Tables("comissoesrecebergeral"),comissoesrecebergeralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoesrecebergeral) Is Nothing) Then
                Me.tablecomissoesrecebergeral.InitVars
            End If
        End If
        Me.tablecomissoesrecebidasgeral = CType(MyBase.Tables("comissoesrecebidasgeral"),comissoesrecebidasgeralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoesrecebidasgeral) Is Nothing) Then
                Me.tablecomissoesrecebidasgeral.InitVars
            End If
        End If
        Me.tableextrato = CType(MyBase.Tables("extrato"),extratoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextrato) Is Nothing) Then
                Me.tableextrato.InitVars
            End If
        End If
        Me.tablerecibocomissao = CType(MyBase.Tables("recibocomissao"),recibocomissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecibocomissao) Is Nothing) Then
                Me.tablerecibocomissao.InitVars
            End If
        End If
        Me.tableproducaodetalhada = CType(MyBase.Tables("producaodetalhada"),producaodetalhadaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproducaodetalhada) Is Nothing) Then
                Me.tableproducaodetalhada.InitVars
            End If
        End If
        Me.tableparcelascliente = CType(MyBase.Tables("parcelascliente"),parcelasclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparcelascliente) Is Nothing) Then
                Me.tableparcelascliente.InitVars
            End If
        End If
        Me.tableprospect = CType(MyBase.Tables("prospect"),prospectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprospect) Is Nothing) Then
                Me.tableprospect.InitVars
            End If
        End If
        Me.tablegrupoativo = CType(MyBase.Tables("grupoativo"),grupoativoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrupoativo) Is Nothing) Then
                Me.tablegrupoativo.InitVars
            End If
        End If
        Me.tableitensauto = CType(MyBase.Tables("itensauto"),itensautoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitensauto) Is Nothing) Then
                Me.tableitensauto.InitVars
            End If
        End If
        Me.tableclientes = CType(MyBase.Tables("clientes"),clientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes) Is Nothing) Then
                Me.tableclientes.InitVars
            End If
        End If
        Me.tableendereco = CType(MyBase.Tables("endereco"),enderecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableendereco) Is Nothing) Then
                Me.tableendereco.InitVars
            End If
        End If
        Me.tablefone = CType(MyBase.Tables("fone"),foneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefone) Is Nothing) Then
                Me.tablefone.InitVars
            End If
        End If
        Me.tableemail = CType(MyBase.Tables("email"),emailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemail) Is Nothing) Then
                Me.tableemail.InitVars
            End If
        End If
        Me.tablerelacao = CType(MyBase.Tables("relacao"),relacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelacao) Is Nothing) Then
                Me.tablerelacao.InitVars
            End If
        End If
        Me.tableextra = CType(MyBase.Tables("extra"),extraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextra) Is Nothing) Then
                Me.tableextra.InitVars
            End If
        End If
        Me.tablecontas = CType(MyBase.Tables("contas"),contasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontas) Is Nothing) Then
                Me.tablecontas.InitVars
            End If
        End If
        Me.tableimpostos = CType(MyBase.Tables("impostos"),impostosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimpostos) Is Nothing) Then
                Me.tableimpostos.InitVars
            End If
        End If
        Me.tablependencias = CType(MyBase.Tables("pendencias"),pendenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablependencias) Is Nothing) Then
                Me.tablependencias.InitVars
            End If
        End If
        Me.tablereciboapolice = CType(MyBase.Tables("reciboapolice"),reciboapoliceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereciboapolice) Is Nothing) Then
                Me.tablereciboapolice.InitVars
            End If
        End If
        Me.tableproducao = CType(MyBase.Tables("producao"),producaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproducao) Is Nothing) Then
                Me.tableproducao.InitVars
            End If
        End If
        Me.tableprospect_historico = CType(MyBase.Tables("prospect_historico"),prospect_historicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprospect_historico) Is Nothing) Then
                Me.tableprospect_historico.InitVars
            End If
        End If
        Me.tablecartoes = CType(MyBase.Tables("cartoes"),cartoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecartoes) Is Nothing) Then
                Me.tablecartoes.InitVars
            End If
        End If
    End Sub
    
End Class
