Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetOutros"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsetOutros
    Inherits Global.System.Data.DataSet
    
    Private tableparametros_opcoes As parametros_opcoesDataTable
    
    Private tableprospect_historico As prospect_historicoDataTable
    
    Private tableusuarios As usuariosDataTable
    
    Private tableacesso_guias As acesso_guiasDataTable
    
    Private tableapoiotipousuario As apoiotipousuarioDataTable
    
    Private tablegrades As gradesDataTable
    
    Private tablegradescomissao As gradescomissaoDataTable
    
    Private tableatalhos_rapidos As atalhos_rapidosDataTable
    
    Private tableprospect As prospectDataTable
    
    Private tableopcoes As opcoesDataTable
    
    Private tableimpressao_proposta As impressao_propostaDataTable
    
    Private tableimpressao_proposta_fatura As impressao_proposta_faturaDataTable
    
    Private tableendereco_avulso As endereco_avulsoDataTable
    
    Private tablegradegrid As gradegridDataTable
    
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
            If (Not (ds.Tables("parametros_opcoes")) Is Nothing) Then
                MyBase.Tables.Add(New parametros_opcoesDataTable(ds.Tables("parametros_opcoes")))
            End If
            If (Not (ds.Tables("prospect_historico")) Is Nothing) Then
                MyBase.Tables.Add(New prospect_historicoDataTable(ds.Tables("prospect_historico")))
            End If
            If (Not (ds.Tables("usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New usuariosDataTable(ds.Tables("usuarios")))
            End If
            If (Not (ds.Tables("acesso_guias")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_guiasDataTable(ds.Tables("acesso_guias")))
            End If
            If (Not (ds.Tables("apoiotipousuario")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipousuarioDataTable(ds.Tables("apoiotipousuario")))
            End If
            If (Not (ds.Tables("grades")) Is Nothing) Then
                MyBase.Tables.Add(New gradesDataTable(ds.Tables("grades")))
            End If
            If (Not (ds.Tables("gradescomissao")) Is Nothing) Then
                MyBase.Tables.Add(New gradescomissaoDataTable(ds.Tables("gradescomissao")))
            End If
            If (Not (ds.Tables("atalhos_rapidos")) Is Nothing) Then
                MyBase.Tables.Add(New atalhos_rapidosDataTable(ds.Tables("atalhos_rapidos")))
            End If
            If (Not (ds.Tables("prospect")) Is Nothing) Then
                MyBase.Tables.Add(New prospectDataTable(ds.Tables("prospect")))
            End If
            If (Not (ds.Tables("opcoes")) Is Nothing) Then
                MyBase.Tables.Add(New opcoesDataTable(ds.Tables("opcoes")))
            End If
            If (Not (ds.Tables("impressao_proposta")) Is Nothing) Then
                MyBase.Tables.Add(New impressao_propostaDataTable(ds.Tables("impressao_proposta")))
            End If
            If (Not (ds.Tables("impressao_proposta_fatura")) Is Nothing) Then
                MyBase.Tables.Add(New impressao_proposta_faturaDataTable(ds.Tables("impressao_proposta_fatura")))
            End If
            If (Not (ds.Tables("endereco_avulso")) Is Nothing) Then
                MyBase.Tables.Add(New endereco_avulsoDataTable(ds.Tables("endereco_avulso")))
            End If
            If (Not (ds.Tables("gradegrid")) Is Nothing) Then
                MyBase.Tables.Add(New gradegridDataTable(ds.Tables("gradegrid")))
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
    Public ReadOnly Property parametros_opcoes() As parametros_opcoesDataTable
        Get
            Return Me.tableparametros_opcoes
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
    Public ReadOnly Property usuarios() As usuariosDataTable
        Get
            Return Me.tableusuarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_guias() As acesso_guiasDataTable
        Get
            Return Me.tableacesso_guias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiotipousuario() As apoiotipousuarioDataTable
        Get
            Return Me.tableapoiotipousuario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grades() As gradesDataTable
        Get
            Return Me.tablegrades
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gradescomissao() As gradescomissaoDataTable
        Get
            Return Me.tablegradescomissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property atalhos_rapidos() As atalhos_rapidosDataTable
        Get
            Return Me.tableatalhos_rapidos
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
    Public ReadOnly Property opcoes() As opcoesDataTable
        Get
            Return Me.tableopcoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property impressao_proposta() As impressao_propostaDataTable
        Get
            Return Me.tableimpressao_proposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property impressao_proposta_fatura() As impressao_proposta_faturaDataTable
        Get
            Return Me.tableimpressao_proposta_fatura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property endereco_avulso() As endereco_avulsoDataTable
        Get
            Return Me.tableendereco_avulso
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gradegrid() As gradegridDataTable
        Get
            Return Me.tablegradegrid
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
        Dim cln As dsetOutros = CType(MyBase.Clone,dsetOutros)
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
            If (Not (ds.Tables("parametros_opcoes")) Is Nothing) Then
                MyBase.Tables.Add(New parametros_opcoesDataTable(ds.Tables("parametros_opcoes")))
            End If
            If (Not (ds.Tables("prospect_historico")) Is Nothing) Then
                MyBase.Tables.Add(New prospect_historicoDataTable(ds.Tables("prospect_historico")))
            End If
            If (Not (ds.Tables("usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New usuariosDataTable(ds.Tables("usuarios")))
            End If
            If (Not (ds.Tables("acesso_guias")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_guiasDataTable(ds.Tables("acesso_guias")))
            End If
            If (Not (ds.Tables("apoiotipousuario")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipousuarioDataTable(ds.Tables("apoiotipousuario")))
            End If
            If (Not (ds.Tables("grades")) Is Nothing) Then
                MyBase.Tables.Add(New gradesDataTable(ds.Tables("grades")))
            End If
            If (Not (ds.Tables("gradescomissao")) Is Nothing) Then
                MyBase.Tables.Add(New gradescomissaoDataTable(ds.Tables("gradescomissao")))
            End If
            If (Not (ds.Tables("atalhos_rapidos")) Is Nothing) Then
                MyBase.Tables.Add(New atalhos_rapidosDataTable(ds.Tables("atalhos_rapidos")))
            End If
            If (Not (ds.Tables("prospect")) Is Nothing) Then
                MyBase.Tables.Add(New prospectDataTable(ds.Tables("prospect")))
            End If
            If (Not (ds.Tables("opcoes")) Is Nothing) Then
                MyBase.Tables.Add(New opcoesDataTable(ds.Tables("opcoes")))
            End If
            If (Not (ds.Tables("impressao_proposta")) Is Nothing) Then
                MyBase.Tables.Add(New impressao_propostaDataTable(ds.Tables("impressao_proposta")))
            End If
            If (Not (ds.Tables("impressao_proposta_fatura")) Is Nothing) Then
                MyBase.Tables.Add(New impressao_proposta_faturaDataTable(ds.Tables("impressao_proposta_fatura")))
            End If
            If (Not (ds.Tables("endereco_avulso")) Is Nothing) Then
                MyBase.Tables.Add(New endereco_avulsoDataTable(ds.Tables("endereco_avulso")))
            End If
            If (Not (ds.Tables("gradegrid")) Is Nothing) Then
                MyBase.Tables.Add(New gradegridDataTable(ds.Tables("gradegrid")))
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
        Me.tableparametros_opcoes = CType(MyBase.Tables("parametros_opcoes"),parametros_opcoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparametros_opcoes) Is Nothing) Then
                Me.tableparametros_opcoes.InitVars
            End If
        End If
        Me.tableprospect_historico = CType(MyBase.Tables("prospect_historico"),prospect_historicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprospect_historico) Is Nothing) Then
                Me.tableprospect_historico.InitVars
            End If
        End If
        Me.tableusuarios = CType(MyBase.Tables("usuarios"),usuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuarios) Is Nothing) Then
                Me.tableusuarios.InitVars
            End If
        End If
        Me.tableacesso_guias = CType(MyBase.Tables("acesso_guias"),acesso_guiasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_guias) Is Nothing) Then
                Me.tableacesso_guias.InitVars
            End If
        End If
        Me.tableapoiotipousuario = CType(MyBase.Tables("apoiotipousuario"),apoiotipousuarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiotipousuario) Is Nothing) Then
                Me.tableapoiotipousuario.InitVars
            End If
        End If
        Me.tablegrades = CType(MyBase.Tables("grades"),gradesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrades) Is Nothing) Then
                Me.tablegrades.InitVars
            End If
        End If
        Me.tablegradescomissao = CType(MyBase.Tables("gradescomissao"),gradescomissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegradescomissao) Is Nothing) Then
                Me.tablegradescomissao.InitVars
            End If
        End If
        Me.tableatalhos_rapidos = CType(MyBase.Tables("atalhos_rapidos"),atalhos_rapidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableatalhos_rapidos) Is Nothing) Then
                Me.tableatalhos_rapidos.InitVars
            End If
        End If
        Me.tableprospect = CType(MyBase.Tables("prospect"),prospectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprospect) Is Nothing) Then
                Me.tableprospect.InitVars
            End If
        End If
        Me.tableopcoes = CType(MyBase.Tables("opcoes"),opcoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopcoes) Is Nothing) Then
                Me.tableopcoes.InitVars
            End If
        End If
        Me.tableimpressao_proposta = CType(MyBase.Tables("impressao_proposta"),impressao_propostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimpressao_proposta) Is Nothing) Then
                Me.tableimpressao_proposta.InitVars
            End If
        End If
        Me.tableimpressao_proposta_fatura = CType(MyBase.Tables("impressao_proposta_fatura"),impressao_proposta_faturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimpressao_proposta_fatura) Is Nothing) Then
                Me.tableimpressao_proposta_fatura.InitVars
            End If
        End If
        Me.tableendereco_avulso = CType(MyBase.Tables("endereco_avulso"),endereco_avulsoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableendereco_avulso) Is Nothing) Then
                Me.tableendereco_avulso.InitVars
            End If
        End If
        Me.tablegradegrid = CType(MyBase.Tables("gradegrid"),gradegridDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegradegrid) Is Nothing) Then
                Me.tablegradegrid.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsetOutros"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetOutros.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableparametros_opcoes = New parametros_opcoesDataTable()
        MyBase.Tables.Add(Me.tableparametros_opcoes)
        Me.tableprospect_historico = New prospect_historicoDataTable()
        MyBase.Tables.Add(Me.tableprospect_historico)
        Me.tableusuarios = New usuariosDataTable()
        MyBase.Tables.Add(Me.tableusuarios)
        Me.tableacesso_guias = New acesso_guiasDataTable()
        MyBase.Tables.Add(Me.tableacesso_guias)
        Me.tableapoiotipousuario = New apoiotipousuarioDataTable()
        MyBase.Tables.Add(Me.tableapoiotipousuario)
        Me.tablegrades = New gradesDataTable()
        MyBase.Tables.Add(Me.tablegrades)
        Me.tablegradescomissao = New gradescomissaoDataTable()
        MyBase.Tables.Add(Me.tablegradescomissao)
        Me.tableatalhos_rapidos = New atalhos_rapidosDataTable()
        MyBase.Tables.Add(Me.tableatalhos_rapidos)
        Me.tableprospect = New prospectDataTable()
        MyBase.Tables.Add(Me.tableprospect)
        Me.tableopcoes = New opcoesDataTable()
        MyBase.Tables.Add(Me.tableopcoes)
        Me.tableimpressao_proposta = New impressao_propostaDataTable()
        MyBase.Tables.Add(Me.tableimpressao_proposta)
        Me.tableimpressao_proposta_fatura = New impressao_proposta_faturaDataTable()
        MyBase.Tables.Add(Me.tableimpressao_proposta_fatura)
        Me.tableendereco_avulso = New endereco_avulsoDataTable()
        MyBase.Tables.Add(Me.tableendereco_avulso)
        Me.tablegradegrid = New gradegridDataTable()
        MyBase.Tables.Add(Me.tablegradegrid)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeparametros_opcoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprospect_historico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeusuarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeacesso_guias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiotipousuario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegrades() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegradescomissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeatalhos_rapidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprospect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeopcoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeimpressao_proposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeimpressao_proposta_fatura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeendereco_avulso() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegradegrid() As Boolean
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
        Dim ds As dsetOutros = New dsetOutros()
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
    Partial Public Class parametros_opcoesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columnok As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "parametros_opcoes"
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
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property okColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnok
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As parametros_opcoesRow
            Get
                Return CType(Me.Rows(index),parametros_opcoesRow)
            End Get
        End Property
        
        Public Event parametros_opcoesRowChanging As parametros_opcoesRowChangeEventHandler
        
        Public Event parametros_opcoesRowChanged As parametros_opcoesRowChangeEventHandler
        
    End Class
    
End Class
