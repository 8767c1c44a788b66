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
 Global.System.Xml.Serialization.XmlRootAttribute("dsSeguro"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    Private tablecoberturas As coberturasDataTable
    
    Private tableclausulas As clausulasDataTable
    
    Private tablecapa As capaDataTable
    
    Private tableclientepf As clientepfDataTable
    
    Private tableclientepj As clientepjDataTable
    
    Private tablecontatos As contatosDataTable
    
    Private tableparcelas As parcelasDataTable
    
    Private tablepremios As premiosDataTable
    
    Private tablecomissoes As comissoesDataTable
    
    Private tableextraproposta As extrapropostaDataTable
    
    Private tableobsproposta As obspropostaDataTable
    
    Private tableitens As itensDataTable
    
    Private tablecondutores As condutoresDataTable
    
    Private tableperfil As perfilDataTable
    
    Private tableacessorios As acessoriosDataTable
    
    Private tableextraitem As extraitemDataTable
    
    Private tableobsitem As obsitemDataTable
    
    Private tableassina As assinaDataTable
    
    Private tableitenspessoas As itenspessoasDataTable
    
    Private tablecoberturasp As coberturaspDataTable
    
    Private tableclausulasp As clausulaspDataTable
    
    Private tablecomissoespessoas As comissoespessoasDataTable
    
    Private tabledependentes As dependentesDataTable
    
    Private tablealteracoes As alteracoesDataTable
    
    Private tablebeneficiarios As beneficiariosDataTable
    
    Private tableextraitemp As extraitempDataTable
    
    Private tableobsitemp As obsitempDataTable
    
    Private tableitensre As itensreDataTable
    
    Private tablecoberturasr As coberturasrDataTable
    
    Private tableclausulasr As clausulasrDataTable
    
    Private tableextraitemr As extraitemrDataTable
    
    Private tableobsitemr As obsitemrDataTable
    
    Private relationitens_coberturas As Global.System.Data.DataRelation
    
    Private relationitens_clausulas As Global.System.Data.DataRelation
    
    Private relationitens_condutores As Global.System.Data.DataRelation
    
    Private relationitens_perfil As Global.System.Data.DataRelation
    
    Private relationitens_acessorios As Global.System.Data.DataRelation
    
    Private relationitens_extraitem As Global.System.Data.DataRelation
    
    Private relationitens_obsitem As Global.System.Data.DataRelation
    
    Private relationitenspessoas_coberturasp As Global.System.Data.DataRelation
    
    Private relationitenspessoas_clausulasp As Global.System.Data.DataRelation
    
    Private relationitenspessoas_dependentes As Global.System.Data.DataRelation
    
    Private relationitenspessoas_alteracoes As Global.System.Data.DataRelation
    
    Private relationitenspessoas_beneficiarios As Global.System.Data.DataRelation
    
    Private relationitenspessoas_extraitemp As Global.System.Data.DataRelation
    
    Private relationitenspessoas_obsitemp As Global.System.Data.DataRelation
    
    Private relationitensre_coberturasr As Global.System.Data.DataRelation
    
    Private relationitensre_clausulasr As Global.System.Data.DataRelation
    
    Private relationitensre_extraitemr As Global.System.Data.DataRelation
    
    Private relationitensre_obsitemr As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("clausulas")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasDataTable(ds.Tables("clausulas")))
            End If
            If (Not (ds.Tables("capa")) Is Nothing) Then
                MyBase.Tables.Add(New capaDataTable(ds.Tables("capa")))
            End If
            If (Not (ds.Tables("clientepf")) Is Nothing) Then
                MyBase.Tables.Add(New clientepfDataTable(ds.Tables("clientepf")))
            End If
            If (Not (ds.Tables("clientepj")) Is Nothing) Then
                MyBase.Tables.Add(New clientepjDataTable(ds.Tables("clientepj")))
            End If
            If (Not (ds.Tables("contatos")) Is Nothing) Then
                MyBase.Tables.Add(New contatosDataTable(ds.Tables("contatos")))
            End If
            If (Not (ds.Tables("parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New parcelasDataTable(ds.Tables("parcelas")))
            End If
            If (Not (ds.Tables("premios")) Is Nothing) Then
                MyBase.Tables.Add(New premiosDataTable(ds.Tables("premios")))
            End If
            If (Not (ds.Tables("comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesDataTable(ds.Tables("comissoes")))
            End If
            If (Not (ds.Tables("extraproposta")) Is Nothing) Then
                MyBase.Tables.Add(New extrapropostaDataTable(ds.Tables("extraproposta")))
            End If
            If (Not (ds.Tables("obsproposta")) Is Nothing) Then
                MyBase.Tables.Add(New obspropostaDataTable(ds.Tables("obsproposta")))
            End If
            If (Not (ds.Tables("itens")) Is Nothing) Then
                MyBase.Tables.Add(New itensDataTable(ds.Tables("itens")))
            End If
            If (Not (ds.Tables("condutores")) Is Nothing) Then
                MyBase.Tables.Add(New condutoresDataTable(ds.Tables("condutores")))
            End If
            If (Not (ds.Tables("perfil")) Is Nothing) Then
                MyBase.Tables.Add(New perfilDataTable(ds.Tables("perfil")))
            End If
            If (Not (ds.Tables("acessorios")) Is Nothing) Then
                MyBase.Tables.Add(New acessoriosDataTable(ds.Tables("acessorios")))
            End If
            If (Not (ds.Tables("extraitem")) Is Nothing) Then
                MyBase.Tables.Add(New extraitemDataTable(ds.Tables("extraitem")))
            End If
            If (Not (ds.Tables("obsitem")) Is Nothing) Then
                MyBase.Tables.Add(New obsitemDataTable(ds.Tables("obsitem")))
            End If
            If (Not (ds.Tables("assina")) Is Nothing) Then
                MyBase.Tables.Add(New assinaDataTable(ds.Tables("assina")))
            End If
            If (Not (ds.Tables("itenspessoas")) Is Nothing) Then
                MyBase.Tables.Add(New itenspessoasDataTable(ds.Tables("itenspessoas")))
            End If
            If (Not (ds.Tables("coberturasp")) Is Nothing) Then
                MyBase.Tables.Add(New coberturaspDataTable(ds.Tables("coberturasp")))
            End If
            If (Not (ds.Tables("clausulasp")) Is Nothing) Then
                MyBase.Tables.Add(New clausulaspDataTable(ds.Tables("clausulasp")))
            End If
            If (Not (ds.Tables("comissoespessoas")) Is Nothing) Then
                MyBase.Tables.Add(New comissoespessoasDataTable(ds.Tables("comissoespessoas")))
            End If
            If (Not (ds.Tables("dependentes")) Is Nothing) Then
                MyBase.Tables.Add(New dependentesDataTable(ds.Tables("dependentes")))
            End If
            If (Not (ds.Tables("alteracoes")) Is Nothing) Then
                MyBase.Tables.Add(New alteracoesDataTable(ds.Tables("alteracoes")))
            End If
            If (Not (ds.Tables("beneficiarios")) Is Nothing) Then
                MyBase.Tables.Add(New beneficiariosDataTable(ds.Tables("beneficiarios")))
            End If
            If (Not (ds.Tables("extraitemp")) Is Nothing) Then
                MyBase.Tables.Add(New extraitempDataTable(ds.Tables("extraitemp")))
            End If
            If (Not (ds.Tables("obsitemp")) Is Nothing) Then
                MyBase.Tables.Add(New obsitempDataTable(ds.Tables("obsitemp")))
            End If
            If (Not (ds.Tables("itensre")) Is Nothing) Then
                MyBase.Tables.Add(New itensreDataTable(ds.Tables("itensre")))
            End If
            If (Not (ds.Tables("coberturasr")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasrDataTable(ds.Tables("coberturasr")))
            End If
            If (Not (ds.Tables("clausulasr")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasrDataTable(ds.Tables("clausulasr")))
            End If
            If (Not (ds.Tables("extraitemr")) Is Nothing) Then
                MyBase.Tables.Add(New extraitemrDataTable(ds.Tables("extraitemr")))
            End If
            If (Not (ds.Tables("obsitemr")) Is Nothing) Then
                MyBase.Tables.Add(New obsitemrDataTable(ds.Tables("obsitemr")))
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
    Public ReadOnly Property coberturas() As coberturasDataTable
        Get
            Return Me.tablecoberturas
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
    Public ReadOnly Property capa() As capaDataTable
        Get
            Return Me.tablecapa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientepf() As clientepfDataTable
        Get
            Return Me.tableclientepf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientepj() As clientepjDataTable
        Get
            Return Me.tableclientepj
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contatos() As contatosDataTable
        Get
            Return Me.tablecontatos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parcelas() As parcelasDataTable
        Get
            Return Me.tableparcelas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property premios() As premiosDataTable
        Get
            Return Me.tablepremios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoes() As comissoesDataTable
        Get
            Return Me.tablecomissoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extraproposta() As extrapropostaDataTable
        Get
            Return Me.tableextraproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obsproposta() As obspropostaDataTable
        Get
            Return Me.tableobsproposta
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
    Public ReadOnly Property condutores() As condutoresDataTable
        Get
            Return Me.tablecondutores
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
    Public ReadOnly Property acessorios() As acessoriosDataTable
        Get
            Return Me.tableacessorios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extraitem() As extraitemDataTable
        Get
            Return Me.tableextraitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obsitem() As obsitemDataTable
        Get
            Return Me.tableobsitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property assina() As assinaDataTable
        Get
            Return Me.tableassina
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itenspessoas() As itenspessoasDataTable
        Get
            Return Me.tableitenspessoas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property coberturasp() As coberturaspDataTable
        Get
            Return Me.tablecoberturasp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clausulasp() As clausulaspDataTable
        Get
            Return Me.tableclausulasp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comissoespessoas() As comissoespessoasDataTable
        Get
            Return Me.tablecomissoespessoas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dependentes() As dependentesDataTable
        Get
            Return Me.tabledependentes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alteracoes() As alteracoesDataTable
        Get
            Return Me.tablealteracoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property beneficiarios() As beneficiariosDataTable
        Get
            Return Me.tablebeneficiarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extraitemp() As extraitempDataTable
        Get
            Return Me.tableextraitemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obsitemp() As obsitempDataTable
        Get
            Return Me.tableobsitemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itensre() As itensreDataTable
        Get
            Return Me.tableitensre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property coberturasr() As coberturasrDataTable
        Get
            Return Me.tablecoberturasr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clausulasr() As clausulasrDataTable
        Get
            Return Me.tableclausulasr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property extraitemr() As extraitemrDataTable
        Get
            Return Me.tableextraitemr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obsitemr() As obsitemrDataTable
        Get
            Return Me.tableobsitemr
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
        Dim cln As dsSeguro = CType(MyBase.Clone,dsSeguro)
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
            If (Not (ds.Tables("coberturas")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasDataTable(ds.Tables("coberturas")))
            End If
            If (Not (ds.Tables("clausulas")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasDataTable(ds.Tables("clausulas")))
            End If
            If (Not (ds.Tables("capa")) Is Nothing) Then
                MyBase.Tables.Add(New capaDataTable(ds.Tables("capa")))
            End If
            If (Not (ds.Tables("clientepf")) Is Nothing) Then
                MyBase.Tables.Add(New clientepfDataTable(ds.Tables("clientepf")))
            End If
            If (Not (ds.Tables("clientepj")) Is Nothing) Then
                MyBase.Tables.Add(New clientepjDataTable(ds.Tables("clientepj")))
            End If
            If (Not (ds.Tables("contatos")) Is Nothing) Then
                MyBase.Tables.Add(New contatosDataTable(ds.Tables("contatos")))
            End If
            If (Not (ds.Tables("parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New parcelasDataTable(ds.Tables("parcelas")))
            End If
            If (Not (ds.Tables("premios")) Is Nothing) Then
                MyBase.Tables.Add(New premiosDataTable(ds.Tables("premios")))
            End If
            If (Not (ds.Tables("comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New comissoesDataTable(ds.Tables("comissoes")))
            End If
            If (Not (ds.Tables("extraproposta")) Is Nothing) Then
                MyBase.Tables.Add(New extrapropostaDataTable(ds.Tables("extraproposta")))
            End If
            If (Not (ds.Tables("obsproposta")) Is Nothing) Then
                MyBase.Tables.Add(New obspropostaDataTable(ds.Tables("obsproposta")))
            End If
            If (Not (ds.Tables("itens")) Is Nothing) Then
                MyBase.Tables.Add(New itensDataTable(ds.Tables("itens")))
            End If
            If (Not (ds.Tables("condutores")) Is Nothing) Then
                MyBase.Tables.Add(New condutoresDataTable(ds.Tables("condutores")))
            End If
            If (Not (ds.Tables("perfil")) Is Nothing) Then
                MyBase.Tables.Add(New perfilDataTable(ds.Tables("perfil")))
            End If
            If (Not (ds.Tables("acessorios")) Is Nothing) Then
                MyBase.Tables.Add(New acessoriosDataTable(ds.Tables("acessorios")))
            End If
            If (Not (ds.Tables("extraitem")) Is Nothing) Then
                MyBase.Tables.Add(New extraitemDataTable(ds.Tables("extraitem")))
            End If
            If (Not (ds.Tables("obsitem")) Is Nothing) Then
                MyBase.Tables.Add(New obsitemDataTable(ds.Tables("obsitem")))
            End If
            If (Not (ds.Tables("assina")) Is Nothing) Then
                MyBase.Tables.Add(New assinaDataTable(ds.Tables("assina")))
            End If
            If (Not (ds.Tables("itenspessoas")) Is Nothing) Then
                MyBase.Tables.Add(New itenspessoasDataTable(ds.Tables("itenspessoas")))
            End If
            If (Not (ds.Tables("coberturasp")) Is Nothing) Then
                MyBase.Tables.Add(New coberturaspDataTable(ds.Tables("coberturasp")))
            End If
            If (Not (ds.Tables("clausulasp")) Is Nothing) Then
                MyBase.Tables.Add(New clausulaspDataTable(ds.Tables("clausulasp")))
            End If
            If (Not (ds.Tables("comissoespessoas")) Is Nothing) Then
                MyBase.Tables.Add(New comissoespessoasDataTable(ds.Tables("comissoespessoas")))
            End If
            If (Not (ds.Tables("dependentes")) Is Nothing) Then
                MyBase.Tables.Add(New dependentesDataTable(ds.Tables("dependentes")))
            End If
            If (Not (ds.Tables("alteracoes")) Is Nothing) Then
                MyBase.Tables.Add(New alteracoesDataTable(ds.Tables("alteracoes")))
            End If
            If (Not (ds.Tables("beneficiarios")) Is Nothing) Then
                MyBase.Tables.Add(New beneficiariosDataTable(ds.Tables("beneficiarios")))
            End If
            If (Not (ds.Tables("extraitemp")) Is Nothing) Then
                MyBase.Tables.Add(New extraitempDataTable(ds.Tables("extraitemp")))
            End If
            If (Not (ds.Tables("obsitemp")) Is Nothing) Then
                MyBase.Tables.Add(New obsitempDataTable(ds.Tables("obsitemp")))
            End If
            If (Not (ds.Tables("itensre")) Is Nothing) Then
                MyBase.Tables.Add(New itensreDataTable(ds.Tables("itensre")))
            End If
            If (Not (ds.Tables("coberturasr")) Is Nothing) Then
                MyBase.Tables.Add(New coberturasrDataTable(ds.Tables("coberturasr")))
            End If
            If (Not (ds.Tables("clausulasr")) Is Nothing) Then
                MyBase.Tables.Add(New clausulasrDataTable(ds.Tables("clausulasr")))
            End If
            If (Not (ds.Tables("extraitemr")) Is Nothing) Then
                MyBase.Tables.Add(New extraitemrDataTable(ds.Tables("extraitemr")))
            End If
            If (Not (ds.Tables("obsitemr")) Is Nothing) Then
                MyBase.Tables.Add(New obsitemrDataTable(ds.Tables("obsitemr")))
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
    
End Class
