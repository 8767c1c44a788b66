'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetAuto"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet
    
    Private tableseg_itensauto As seg_itensautoDataTable
    
    Private tableseg_itenscobertura As seg_itenscoberturaDataTable
    
    Private tableseg_itenscondutor As seg_itenscondutorDataTable
    
    Private tablecores As coresDataTable
    
    Private tableusoveiculo As usoveiculoDataTable
    
    Private tablecombustivel As combustivelDataTable
    
    Private tableapoiotipofranquia As apoiotipofranquiaDataTable
    
    Private tableapoiokitgas As apoiokitgasDataTable
    
    Private tableapoiorastreador As apoiorastreadorDataTable
    
    Private tableapoiolicencia As apoiolicenciaDataTable
    
    Private tableseg_itensclausula As seg_itensclausulaDataTable
    
    Private tableperguntas As perguntasDataTable
    
    Private tablequestionario As questionarioDataTable
    
    Private tableperfil As perfilDataTable
    
    Private tableresposta As respostaDataTable
    
    Private tableacessorios As acessoriosDataTable
    
    Private tableveiculos As veiculosDataTable
    
    Private relationseg_itensauto_seg_itenscobertura As Global.System.Data.DataRelation
    
    Private relationseg_itensauto_seg_itensclausula As Global.System.Data.DataRelation
    
    Private relationseg_itensauto_seg_itenscondutor As Global.System.Data.DataRelation
    
    Private relationseg_itensauto_acessorios As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("seg_itensauto")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensautoDataTable(ds.Tables("seg_itensauto")))
            End If
            If (Not (ds.Tables("seg_itenscobertura")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itenscoberturaDataTable(ds.Tables("seg_itenscobertura")))
            End If
            If (Not (ds.Tables("seg_itenscondutor")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itenscondutorDataTable(ds.Tables("seg_itenscondutor")))
            End If
            If (Not (ds.Tables("cores")) Is Nothing) Then
                MyBase.Tables.Add(New coresDataTable(ds.Tables("cores")))
            End If
            If (Not (ds.Tables("usoveiculo")) Is Nothing) Then
                MyBase.Tables.Add(New usoveiculoDataTable(ds.Tables("usoveiculo")))
            End If
            If (Not (ds.Tables("combustivel")) Is Nothing) Then
                MyBase.Tables.Add(New combustivelDataTable(ds.Tables("combustivel")))
            End If
            If (Not (ds.Tables("apoiotipofranquia")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipofranquiaDataTable(ds.Tables("apoiotipofranquia")))
            End If
            If (Not (ds.Tables("apoiokitgas")) Is Nothing) Then
                MyBase.Tables.Add(New apoiokitgasDataTable(ds.Tables("apoiokitgas")))
            End If
            If (Not (ds.Tables("apoiorastreador")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorastreadorDataTable(ds.Tables("apoiorastreador")))
            End If
            If (Not (ds.Tables("apoiolicencia")) Is Nothing) Then
                MyBase.Tables.Add(New apoiolicenciaDataTable(ds.Tables("apoiolicencia")))
            End If
            If (Not (ds.Tables("seg_itensclausula")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensclausulaDataTable(ds.Tables("seg_itensclausula")))
            End If
            If (Not (ds.Tables("perguntas")) Is Nothing) Then
                MyBase.Tables.Add(New perguntasDataTable(ds.Tables("perguntas")))
            End If
            If (Not (ds.Tables("questionario")) Is Nothing) Then
                MyBase.Tables.Add(New questionarioDataTable(ds.Tables("questionario")))
            End If
            If (Not (ds.Tables("perfil")) Is Nothing) Then
                MyBase.Tables.Add(New perfilDataTable(ds.Tables("perfil")))
            End If
            If (Not (ds.Tables("resposta")) Is Nothing) Then
                MyBase.Tables.Add(New respostaDataTable(ds.Tables("resposta")))
            End If
            If (Not (ds.Tables("acessorios")) Is Nothing) Then
                MyBase.Tables.Add(New acessoriosDataTable(ds.Tables("acessorios")))
            End If
            If (Not (ds.Tables("veiculos")) Is Nothing) Then
                MyBase.Tables.Add(New veiculosDataTable(ds.Tables("veiculos")))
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
    Public ReadOnly Property seg_itensauto() As seg_itensautoDataTable
        Get
            Return Me.tableseg_itensauto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itenscobertura() As seg_itenscoberturaDataTable
        Get
            Return Me.tableseg_itenscobertura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itenscondutor() As seg_itenscondutorDataTable
        Get
            Return Me.tableseg_itenscondutor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cores() As coresDataTable
        Get
            Return Me.tablecores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property usoveiculo() As usoveiculoDataTable
        Get
            Return Me.tableusoveiculo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property combustivel() As combustivelDataTable
        Get
            Return Me.tablecombustivel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiotipofranquia() As apoiotipofranquiaDataTable
        Get
            Return Me.tableapoiotipofranquia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiokitgas() As apoiokitgasDataTable
        Get
            Return Me.tableapoiokitgas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiorastreador() As apoiorastreadorDataTable
        Get
            Return Me.tableapoiorastreador
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiolicencia() As apoiolicenciaDataTable
        Get
            Return Me.tableapoiolicencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_itensclausula() As seg_itensclausulaDataTable
        Get
            Return Me.tableseg_itensclausula
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property perguntas() As perguntasDataTable
        Get
            Return Me.tableperguntas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property questionario() As questionarioDataTable
        Get
            Return Me.tablequestionario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property perfil() As perfilDataTable
        Get
            Return Me.tableperfil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property resposta() As respostaDataTable
        Get
            Return Me.tableresposta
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
    Public ReadOnly Property veiculos() As veiculosDataTable
        Get
            Return Me.tableveiculos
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
        Dim cln As dsetAuto = CType(MyBase.Clone,dsetAuto)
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
            If (Not (ds.Tables("seg_itensauto")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensautoDataTable(ds.Tables("seg_itensauto")))
            End If
            If (Not (ds.Tables("seg_itenscobertura")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itenscoberturaDataTable(ds.Tables("seg_itenscobertura")))
            End If
            If (Not (ds.Tables("seg_itenscondutor")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itenscondutorDataTable(ds.Tables("seg_itenscondutor")))
            End If
            If (Not (ds.Tables("cores")) Is Nothing) Then
                MyBase.Tables.Add(New coresDataTable(ds.Tables("cores")))
            End If
            If (Not (ds.Tables("usoveiculo")) Is Nothing) Then
                MyBase.Tables.Add(New usoveiculoDataTable(ds.Tables("usoveiculo")))
            End If
            If (Not (ds.Tables("combustivel")) Is Nothing) Then
                MyBase.Tables.Add(New combustivelDataTable(ds.Tables("combustivel")))
            End If
            If (Not (ds.Tables("apoiotipofranquia")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipofranquiaDataTable(ds.Tables("apoiotipofranquia")))
            End If
            If (Not (ds.Tables("apoiokitgas")) Is Nothing) Then
                MyBase.Tables.Add(New apoiokitgasDataTable(ds.Tables("apoiokitgas")))
            End If
            If (Not (ds.Tables("apoiorastreador")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorastreadorDataTable(ds.Tables("apoiorastreador")))
            End If
            If (Not (ds.Tables("apoiolicencia")) Is Nothing) Then
                MyBase.Tables.Add(New apoiolicenciaDataTable(ds.Tables("apoiolicencia")))
            End If
            If (Not (ds.Tables("seg_itensclausula")) Is Nothing) Then
                MyBase.Tables.Add(New seg_itensclausulaDataTable(ds.Tables("seg_itensclausula")))
            End If
            If (Not (ds.Tables("perguntas")) Is Nothing) Then
                MyBase.Tables.Add(New perguntasDataTable(ds.Tables("perguntas")))
            End If
            If (Not (ds.Tables("questionario")) Is Nothing) Then
                MyBase.Tables.Add(New questionarioDataTable(ds.Tables("questionario")))
            End If
            If (Not (ds.Tables("perfil")) Is Nothing) Then
                MyBase.Tables.Add(New perfilDataTable(ds.Tables("perfil")))
            End If
            If (Not (ds.Tables("resposta")) Is Nothing) Then
                MyBase.Tables.Add(New respostaDataTable(ds.Tables("resposta")))
            End If
            If (Not (ds.Tables("acessorios")) Is Nothing) Then
                MyBase.Tables.Add(New acessoriosDataTable(ds.Tables("acessorios")))
            End If
            If (Not (ds.Tables("veiculos")) Is Nothing) Then
                MyBase.Tables.Add(New veiculosDataTable(ds.Tables("veiculos")))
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
        Me.tableseg_itensauto = CType(MyBase.Tables("seg_itensauto"),seg_itensautoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itensauto) Is Nothing) Then
                Me.tableseg_itensauto.InitVars
            End If
        End If
        Me.tableseg_itenscobertura = CType(MyBase.Tables("seg_itenscobertura"),seg_itenscoberturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itenscobertura) Is Nothing) Then
                Me.tableseg_itenscobertura.InitVars
            End If
        End If
        Me.tableseg_itenscondutor = CType(MyBase.Tables("seg_itenscondutor"),seg_itenscondutorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itenscondutor) Is Nothing) Then
                Me.tableseg_itenscondutor.InitVars
            End If
        End If
        Me.tablecores = CType(MyBase.Tables("cores"),coresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecores) Is Nothing) Then
                Me.tablecores.InitVars
            End If
        End If
        Me.tableusoveiculo = CType(MyBase.Tables("usoveiculo"),usoveiculoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusoveiculo) Is Nothing) Then
                Me.tableusoveiculo.InitVars
            End If
        End If
        Me.tablecombustivel = CType(MyBase.Tables("combustivel"),combustivelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecombustivel) Is Nothing) Then
                Me.tablecombustivel.InitVars
            End If
        End If
        Me.tableapoiotipofranquia = CType(MyBase.Tables("apoiotipofranquia"),apoiotipofranquiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiotipofranquia) Is Nothing) Then
                Me.tableapoiotipofranquia.InitVars
            End If
        End If
        Me.tableapoiokitgas = CType(MyBase.Tables("apoiokitgas"),apoiokitgasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiokitgas) Is Nothing) Then
                Me.tableapoiokitgas.InitVars
            End If
        End If
        Me.tableapoiorastreador = CType(MyBase.Tables("apoiorastreador"),apoiorastreadorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiorastreador) Is Nothing) Then
                Me.tableapoiorastreador.InitVars
            End If
        End If
        Me.tableapoiolicencia = CType(MyBase.Tables("apoiolicencia"),apoiolicenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiolicencia) Is Nothing) Then
                Me.tableapoiolicencia.InitVars
            End If
        End If
        Me.tableseg_itensclausula = CType(MyBase.Tables("seg_itensclausula"),seg_itensclausulaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_itensclausula) Is Nothing) Then
                Me.tableseg_itensclausula.InitVars
            End If
        End If
        Me.tableperguntas = CType(MyBase.Tables("perguntas"),perguntasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableperguntas) Is Nothing) Then
                Me.tableperguntas.InitVars
            End If
        End If
        Me.tablequestionario = CType(MyBase.Tables("questionario"),questionarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequestionario) Is Nothing) Then
                Me.tablequestionario.InitVars
            End If
        End If
        Me.tableperfil = CType(MyBase.Tables("perfil"),perfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableperfil) Is Nothing) Then
                Me.tableperfil.InitVars
            End If
        End If
        Me.tableresposta = CType(MyBase.Tables("resposta"),respostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresposta) Is Nothing) Then
                Me.tableresposta.InitVars
            End If
        End If
        Me.tableacessorios = CType(MyBase.Tables("acessorios"),acessoriosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacessorios) Is Nothing) Then
                Me.tableacessorios.InitVars
            End If
        End If
        Me.tableveiculos = CType(MyBase.Tables("veiculos"),veiculosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableveiculos) Is Nothing) Then
                Me.tableveiculos.InitVars
            End If
        End If
        Me.relationseg_itensauto_seg_itenscobertura = Me.Relations("seg_itensauto_seg_itenscobertura")
        Me.relationseg_itensauto_seg_itensclausula = Me.Relations("seg_itensauto_seg_itensclausula")
        Me.relationseg_itensauto_seg_itenscondutor = Me.Relations("seg_itensauto_seg_itenscondutor")
        Me.relationseg_itensauto_acessorios = Me.Relations("seg_itensauto_acessorios")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsetAuto"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetAuto.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseg_itensauto = New seg_itensautoDataTable()
        MyBase.Tables.Add(Me.tableseg_itensauto)
        Me.tableseg_itenscobertura = New seg_itenscoberturaDataTable()
        MyBase.Tables.Add(Me.tableseg_itenscobertura)
        Me.tableseg_itenscondutor = New seg_itenscondutorDataTable()
        MyBase.Tables.Add(Me.tableseg_itenscondutor)
        Me.tablecores = New coresDataTable()
        MyBase.Tables.Add(Me.tablecores)
        Me.tableusoveiculo = New usoveiculoDataTable()
        MyBase.Tables.Add(Me.tableusoveiculo)
        Me.tablecombustivel = New combustivelDataTable()
        MyBase.Tables.Add(Me.tablecombustivel)
        Me.tableapoiotipofranquia = New apoiotipofranquiaDataTable()
        MyBase.Tables.Add(Me.tableapoiotipofranquia)
        Me.tableapoiokitgas = New apoiokitgasDataTable()
        MyBase.Tables.Add(Me.tableapoiokitgas)
        Me.tableapoiorastreador = New apoiorastreadorDataTable()
        MyBase.Tables.Add(Me.tableapoiorastreador)
        Me.tableapoiolicencia = New apoiolicenciaDataTable()
        MyBase.Tables.Add(Me.tableapoiolicencia)
        Me.tableseg_itensclausula = New seg_itensclausulaDataTable()
        MyBase.Tables.Add(Me.tableseg_itensclausula)
        Me.tableperguntas = New perguntasDataTable()
        MyBase.Tables.Add(Me.tableperguntas)
        Me.tablequestionario = New questionarioDataTable()
        MyBase.Tables.Add(Me.tablequestionario)
        Me.tableperfil = New perfilDataTable()
        MyBase.Tables.Add(Me.tableperfil)
        Me.tableresposta = New respostaDataTable()
        MyBase.Tables.Add(Me.tableresposta)
        Me.tableacessorios = New acessoriosDataTable()
        MyBase.Tables.Add(Me.tableacessorios)
        Me.tableveiculos = New veiculosDataTable()
        MyBase.Tables.Add(Me.tableveiculos)
        Me.relationseg_itensauto_seg_itenscobertura = New Global.System.Data.DataRelation("seg_itensauto_seg_itenscobertura", New Global.System.Data.DataColumn() {Me.tableseg_itensauto.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableseg_itenscobertura.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationseg_itensauto_seg_itenscobertura)
        Me.relationseg_itensauto_seg_itensclausula = New Global.System.Data.DataRelation("seg_itensauto_seg_itensclausula", New Global.System.Data.DataColumn() {Me.tableseg_itensauto.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableseg_itensclausula.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationseg_itensauto_seg_itensclausula)
        Me.relationseg_itensauto_seg_itenscondutor = New Global.System.Data.DataRelation("seg_itensauto_seg_itenscondutor", New Global.System.Data.DataColumn() {Me.tableseg_itensauto.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableseg_itenscondutor.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationseg_itensauto_seg_itenscondutor)
        Me.relationseg_itensauto_acessorios = New Global.System.Data.DataRelation("seg_itensauto_acessorios", New Global.System.Data.DataColumn() {Me.tableseg_itensauto.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableacessorios.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationseg_itensauto_acessorios)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseg_itensauto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseg_itenscobertura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseg_itenscondutor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeusoveiculo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecombustivel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiotipofranquia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiokitgas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiorastreador() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiolicencia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseg_itensclausula() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperguntas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializequestionario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperfil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeresposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeacessorios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeveiculos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
