'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetApoio"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsetApoio
    Inherits Global.System.Data.DataSet
    
    Private tableapoiotipoendosso As apoiotipoendossoDataTable
    
    Private tableapoioformapag As apoioformapagDataTable
    
    Private tableapoiobanco As apoiobancoDataTable
    
    Private tableapoiotipomovimento As apoiotipomovimentoDataTable
    
    Private tableapoiobandeiracartao As apoiobandeiracartaoDataTable
    
    Private tableapoiotipoproposta As apoiotipopropostaDataTable
    
    Private tableapoiooperacaoproposta As apoiooperacaopropostaDataTable
    
    Private tableapoioecivil As apoioecivilDataTable
    
    Private tableapoiorelacao As apoiorelacaoDataTable
    
    Private tableapoionaorenova As apoionaorenovaDataTable
    
    Private tableapoiostatuscliente As apoiostatusclienteDataTable
    
    Private tableapoiotipodocumento As apoiotipodocumentoDataTable
    
    Private tableapoioatividade As apoioatividadeDataTable
    
    Private tableapoioprofissao As apoioprofissaoDataTable
    
    Private tableapoioendereco As apoioenderecoDataTable
    
    Private tableapoiotipologradouro As apoiotipologradouroDataTable
    
    Private tableapoioestado As apoioestadoDataTable
    
    Private tableapoiofone As apoiofoneDataTable
    
    Private tableapoiointernet As apoiointernetDataTable
    
    Private tableapoiocomissaotipo As apoiocomissaotipoDataTable
    
    Private tableapoiocomissaoad As apoiocomissaoadDataTable
    
    Private tableapoiocomissaodivide As apoiocomissaodivideDataTable
    
    Private tableapoiocomissaoqtd As apoiocomissaoqtdDataTable
    
    Private tableapoioformapagcmp As apoioformapagcmpDataTable
    
    Private tablecartas_cores As cartas_coresDataTable
    
    Private tableapoiogrupoacessorio As apoiogrupoacessorioDataTable
    
    Private tableapoiostatusprospect As apoiostatusprospectDataTable
    
    Private tableapoiorenda As apoiorendaDataTable
    
    Private tableapoiostatustitular As apoiostatustitularDataTable
    
    Private tableapoiosexotitular As apoiosexotitularDataTable
    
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
            If (Not (ds.Tables("apoiotipoendosso")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipoendossoDataTable(ds.Tables("apoiotipoendosso")))
            End If
            If (Not (ds.Tables("apoioformapag")) Is Nothing) Then
                MyBase.Tables.Add(New apoioformapagDataTable(ds.Tables("apoioformapag")))
            End If
            If (Not (ds.Tables("apoiobanco")) Is Nothing) Then
                MyBase.Tables.Add(New apoiobancoDataTable(ds.Tables("apoiobanco")))
            End If
            If (Not (ds.Tables("apoiotipomovimento")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipomovimentoDataTable(ds.Tables("apoiotipomovimento")))
            End If
            If (Not (ds.Tables("apoiobandeiracartao")) Is Nothing) Then
                MyBase.Tables.Add(New apoiobandeiracartaoDataTable(ds.Tables("apoiobandeiracartao")))
            End If
            If (Not (ds.Tables("apoiotipoproposta")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipopropostaDataTable(ds.Tables("apoiotipoproposta")))
            End If
            If (Not (ds.Tables("apoiooperacaoproposta")) Is Nothing) Then
                MyBase.Tables.Add(New apoiooperacaopropostaDataTable(ds.Tables("apoiooperacaoproposta")))
            End If
            If (Not (ds.Tables("apoioecivil")) Is Nothing) Then
                MyBase.Tables.Add(New apoioecivilDataTable(ds.Tables("apoioecivil")))
            End If
            If (Not (ds.Tables("apoiorelacao")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorelacaoDataTable(ds.Tables("apoiorelacao")))
            End If
            If (Not (ds.Tables("apoionaorenova")) Is Nothing) Then
                MyBase.Tables.Add(New apoionaorenovaDataTable(ds.Tables("apoionaorenova")))
            End If
            If (Not (ds.Tables("apoiostatuscliente")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusclienteDataTable(ds.Tables("apoiostatuscliente")))
            End If
            If (Not (ds.Tables("apoiotipodocumento")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipodocumentoDataTable(ds.Tables("apoiotipodocumento")))
            End If
            If (Not (ds.Tables("apoioatividade")) Is Nothing) Then
                MyBase.Tables.Add(New apoioatividadeDataTable(ds.Tables("apoioatividade")))
            End If
            If (Not (ds.Tables("apoioprofissao")) Is Nothing) Then
                MyBase.Tables.Add(New apoioprofissaoDataTable(ds.Tables("apoioprofissao")))
            End If
            If (Not (ds.Tables("apoioendereco")) Is Nothing) Then
                MyBase.Tables.Add(New apoioenderecoDataTable(ds.Tables("apoioendereco")))
            End If
            If (Not (ds.Tables("apoiotipologradouro")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipologradouroDataTable(ds.Tables("apoiotipologradouro")))
            End If
            If (Not (ds.Tables("apoioestado")) Is Nothing) Then
                MyBase.Tables.Add(New apoioestadoDataTable(ds.Tables("apoioestado")))
            End If
            If (Not (ds.Tables("apoiofone")) Is Nothing) Then
                MyBase.Tables.Add(New apoiofoneDataTable(ds.Tables("apoiofone")))
            End If
            If (Not (ds.Tables("apoiointernet")) Is Nothing) Then
                MyBase.Tables.Add(New apoiointernetDataTable(ds.Tables("apoiointernet")))
            End If
            If (Not (ds.Tables("apoiocomissaotipo")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaotipoDataTable(ds.Tables("apoiocomissaotipo")))
            End If
            If (Not (ds.Tables("apoiocomissaoad")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaoadDataTable(ds.Tables("apoiocomissaoad")))
            End If
            If (Not (ds.Tables("apoiocomissaodivide")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaodivideDataTable(ds.Tables("apoiocomissaodivide")))
            End If
            If (Not (ds.Tables("apoiocomissaoqtd")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaoqtdDataTable(ds.Tables("apoiocomissaoqtd")))
            End If
            If (Not (ds.Tables("apoioformapagcmp")) Is Nothing) Then
                MyBase.Tables.Add(New apoioformapagcmpDataTable(ds.Tables("apoioformapagcmp")))
            End If
            If (Not (ds.Tables("cartas_cores")) Is Nothing) Then
                MyBase.Tables.Add(New cartas_coresDataTable(ds.Tables("cartas_cores")))
            End If
            If (Not (ds.Tables("apoiogrupoacessorio")) Is Nothing) Then
                MyBase.Tables.Add(New apoiogrupoacessorioDataTable(ds.Tables("apoiogrupoacessorio")))
            End If
            If (Not (ds.Tables("apoiostatusprospect")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusprospectDataTable(ds.Tables("apoiostatusprospect")))
            End If
            If (Not (ds.Tables("apoiorenda")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorendaDataTable(ds.Tables("apoiorenda")))
            End If
            If (Not (ds.Tables("apoiostatustitular")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatustitularDataTable(ds.Tables("apoiostatustitular")))
            End If
            If (Not (ds.Tables("apoiosexotitular")) Is Nothing) Then
                MyBase.Tables.Add(New apoiosexotitularDataTable(ds.Tables("apoiosexotitular")))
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
    Public ReadOnly Property apoiotipoendosso() As apoiotipoendossoDataTable
        Get
            Return Me.tableapoiotipoendosso
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioformapag() As apoioformapagDataTable
        Get
            Return Me.tableapoioformapag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiobanco() As apoiobancoDataTable
        Get
            Return Me.tableapoiobanco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiotipomovimento() As apoiotipomovimentoDataTable
        Get
            Return Me.tableapoiotipomovimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiobandeiracartao() As apoiobandeiracartaoDataTable
        Get
            Return Me.tableapoiobandeiracartao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiotipoproposta() As apoiotipopropostaDataTable
        Get
            Return Me.tableapoiotipoproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiooperacaoproposta() As apoiooperacaopropostaDataTable
        Get
            Return Me.tableapoiooperacaoproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioecivil() As apoioecivilDataTable
        Get
            Return Me.tableapoioecivil
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiorelacao() As apoiorelacaoDataTable
        Get
            Return Me.tableapoiorelacao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoionaorenova() As apoionaorenovaDataTable
        Get
            Return Me.tableapoionaorenova
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiostatuscliente() As apoiostatusclienteDataTable
        Get
            Return Me.tableapoiostatuscliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiotipodocumento() As apoiotipodocumentoDataTable
        Get
            Return Me.tableapoiotipodocumento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioatividade() As apoioatividadeDataTable
        Get
            Return Me.tableapoioatividade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioprofissao() As apoioprofissaoDataTable
        Get
            Return Me.tableapoioprofissao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioendereco() As apoioenderecoDataTable
        Get
            Return Me.tableapoioendereco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiotipologradouro() As apoiotipologradouroDataTable
        Get
            Return Me.tableapoiotipologradouro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioestado() As apoioestadoDataTable
        Get
            Return Me.tableapoioestado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiofone() As apoiofoneDataTable
        Get
            Return Me.tableapoiofone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiointernet() As apoiointernetDataTable
        Get
            Return Me.tableapoiointernet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiocomissaotipo() As apoiocomissaotipoDataTable
        Get
            Return Me.tableapoiocomissaotipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiocomissaoad() As apoiocomissaoadDataTable
        Get
            Return Me.tableapoiocomissaoad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiocomissaodivide() As apoiocomissaodivideDataTable
        Get
            Return Me.tableapoiocomissaodivide
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiocomissaoqtd() As apoiocomissaoqtdDataTable
        Get
            Return Me.tableapoiocomissaoqtd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioformapagcmp() As apoioformapagcmpDataTable
        Get
            Return Me.tableapoioformapagcmp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cartas_cores() As cartas_coresDataTable
        Get
            Return Me.tablecartas_cores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiogrupoacessorio() As apoiogrupoacessorioDataTable
        Get
            Return Me.tableapoiogrupoacessorio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiostatusprospect() As apoiostatusprospectDataTable
        Get
            Return Me.tableapoiostatusprospect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiorenda() As apoiorendaDataTable
        Get
            Return Me.tableapoiorenda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiostatustitular() As apoiostatustitularDataTable
        Get
            Return Me.tableapoiostatustitular
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiosexotitular() As apoiosexotitularDataTable
        Get
            Return Me.tableapoiosexotitular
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
        Dim cln As dsetApoio = CType(MyBase.Clone,dsetApoio)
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
            If (Not (ds.Tables("apoiotipoendosso")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipoendossoDataTable(ds.Tables("apoiotipoendosso")))
            End If
            If (Not (ds.Tables("apoioformapag")) Is Nothing) Then
                MyBase.Tables.Add(New apoioformapagDataTable(ds.Tables("apoioformapag")))
            End If
            If (Not (ds.Tables("apoiobanco")) Is Nothing) Then
                MyBase.Tables.Add(New apoiobancoDataTable(ds.Tables("apoiobanco")))
            End If
            If (Not (ds.Tables("apoiotipomovimento")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipomovimentoDataTable(ds.Tables("apoiotipomovimento")))
            End If
            If (Not (ds.Tables("apoiobandeiracartao")) Is Nothing) Then
                MyBase.Tables.Add(New apoiobandeiracartaoDataTable(ds.Tables("apoiobandeiracartao")))
            End If
            If (Not (ds.Tables("apoiotipoproposta")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipopropostaDataTable(ds.Tables("apoiotipoproposta")))
            End If
            If (Not (ds.Tables("apoiooperacaoproposta")) Is Nothing) Then
                MyBase.Tables.Add(New apoiooperacaopropostaDataTable(ds.Tables("apoiooperacaoproposta")))
            End If
            If (Not (ds.Tables("apoioecivil")) Is Nothing) Then
                MyBase.Tables.Add(New apoioecivilDataTable(ds.Tables("apoioecivil")))
            End If
            If (Not (ds.Tables("apoiorelacao")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorelacaoDataTable(ds.Tables("apoiorelacao")))
            End If
            If (Not (ds.Tables("apoionaorenova")) Is Nothing) Then
                MyBase.Tables.Add(New apoionaorenovaDataTable(ds.Tables("apoionaorenova")))
            End If
            If (Not (ds.Tables("apoiostatuscliente")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusclienteDataTable(ds.Tables("apoiostatuscliente")))
            End If
            If (Not (ds.Tables("apoiotipodocumento")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipodocumentoDataTable(ds.Tables("apoiotipodocumento")))
            End If
            If (Not (ds.Tables("apoioatividade")) Is Nothing) Then
                MyBase.Tables.Add(New apoioatividadeDataTable(ds.Tables("apoioatividade")))
            End If
            If (Not (ds.Tables("apoioprofissao")) Is Nothing) Then
                MyBase.Tables.Add(New apoioprofissaoDataTable(ds.Tables("apoioprofissao")))
            End If
            If (Not (ds.Tables("apoioendereco")) Is Nothing) Then
                MyBase.Tables.Add(New apoioenderecoDataTable(ds.Tables("apoioendereco")))
            End If
            If (Not (ds.Tables("apoiotipologradouro")) Is Nothing) Then
                MyBase.Tables.Add(New apoiotipologradouroDataTable(ds.Tables("apoiotipologradouro")))
            End If
            If (Not (ds.Tables("apoioestado")) Is Nothing) Then
                MyBase.Tables.Add(New apoioestadoDataTable(ds.Tables("apoioestado")))
            End If
            If (Not (ds.Tables("apoiofone")) Is Nothing) Then
                MyBase.Tables.Add(New apoiofoneDataTable(ds.Tables("apoiofone")))
            End If
            If (Not (ds.Tables("apoiointernet")) Is Nothing) Then
                MyBase.Tables.Add(New apoiointernetDataTable(ds.Tables("apoiointernet")))
            End If
            If (Not (ds.Tables("apoiocomissaotipo")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaotipoDataTable(ds.Tables("apoiocomissaotipo")))
            End If
            If (Not (ds.Tables("apoiocomissaoad")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaoadDataTable(ds.Tables("apoiocomissaoad")))
            End If
            If (Not (ds.Tables("apoiocomissaodivide")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaodivideDataTable(ds.Tables("apoiocomissaodivide")))
            End If
            If (Not (ds.Tables("apoiocomissaoqtd")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocomissaoqtdDataTable(ds.Tables("apoiocomissaoqtd")))
            End If
            If (Not (ds.Tables("apoioformapagcmp")) Is Nothing) Then
                MyBase.Tables.Add(New apoioformapagcmpDataTable(ds.Tables("apoioformapagcmp")))
            End If
            If (Not (ds.Tables("cartas_cores")) Is Nothing) Then
                MyBase.Tables.Add(New cartas_coresDataTable(ds.Tables("cartas_cores")))
            End If
            If (Not (ds.Tables("apoiogrupoacessorio")) Is Nothing) Then
                MyBase.Tables.Add(New apoiogrupoacessorioDataTable(ds.Tables("apoiogrupoacessorio")))
            End If
            If (Not (ds.Tables("apoiostatusprospect")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusprospectDataTable(ds.Tables("apoiostatusprospect")))
            End If
            If (Not (ds.Tables("apoiorenda")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorendaDataTable(ds.Tables("apoiorenda")))
            End If
            If (Not (ds.Tables("apoiostatustitular")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatustitularDataTable(ds.Tables("apoiostatustitular")))
            End If
            If (Not (ds.Tables("apoiosexotitular")) Is Nothing) Then
                MyBase.Tables.Add(New apoiosexotitularDataTable(ds.Tables("apoiosexotitular")))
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
    
End Class
