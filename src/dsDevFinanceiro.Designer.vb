'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDevFinanceiro"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet

    Private tablebaixa_comissoes_tb As baixa_comissoes_tbDataTable

    Private tablebaixa_comissao_extra_tb As baixa_comissao_extra_tbDataTable

    Private tableemissao_apolices As emissao_apolicesDataTable

    Private tableimpostos As impostosDataTable

    Private tablepDetalhada As pDetalhadaDataTable

    Private tablecGeral As cGeralDataTable

    Private tableparcelas As parcelasDataTable

    Private tableconsultaparcelas As consultaparcelasDataTable

    Private tablebaixa_comissoes As baixa_comissoesDataTable

    Private tablepropostas_produtor As propostas_produtorDataTable

    Private tablepAcumulada As pAcumuladaDataTable

    Private tabledetalhe_rateio As detalhe_rateioDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("baixa_comissoes_tb")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissoes_tbDataTable(ds.Tables("baixa_comissoes_tb")))
            End If
            If (Not (ds.Tables("baixa_comissao_extra_tb")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissao_extra_tbDataTable(ds.Tables("baixa_comissao_extra_tb")))
            End If
            If (Not (ds.Tables("emissao_apolices")) Is Nothing) Then
                MyBase.Tables.Add(New emissao_apolicesDataTable(ds.Tables("emissao_apolices")))
            End If
            If (Not (ds.Tables("impostos")) Is Nothing) Then
                MyBase.Tables.Add(New impostosDataTable(ds.Tables("impostos")))
            End If
            If (Not (ds.Tables("pDetalhada")) Is Nothing) Then
                MyBase.Tables.Add(New pDetalhadaDataTable(ds.Tables("pDetalhada")))
            End If
            If (Not (ds.Tables("cGeral")) Is Nothing) Then
                MyBase.Tables.Add(New cGeralDataTable(ds.Tables("cGeral")))
            End If
            If (Not (ds.Tables("parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New parcelasDataTable(ds.Tables("parcelas")))
            End If
            If (Not (ds.Tables("consultaparcelas")) Is Nothing) Then
                MyBase.Tables.Add(New consultaparcelasDataTable(ds.Tables("consultaparcelas")))
            End If
            If (Not (ds.Tables("baixa_comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissoesDataTable(ds.Tables("baixa_comissoes")))
            End If
            If (Not (ds.Tables("propostas_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New propostas_produtorDataTable(ds.Tables("propostas_produtor")))
            End If
            If (Not (ds.Tables("pAcumulada")) Is Nothing) Then
                MyBase.Tables.Add(New pAcumuladaDataTable(ds.Tables("pAcumulada")))
            End If
            If (Not (ds.Tables("detalhe_rateio")) Is Nothing) Then
                MyBase.Tables.Add(New detalhe_rateioDataTable(ds.Tables("detalhe_rateio")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property baixa_comissoes_tb() As baixa_comissoes_tbDataTable
        Get
            Return Me.tablebaixa_comissoes_tb
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property baixa_comissao_extra_tb() As baixa_comissao_extra_tbDataTable
        Get
            Return Me.tablebaixa_comissao_extra_tb
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property emissao_apolices() As emissao_apolicesDataTable
        Get
            Return Me.tableemissao_apolices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property impostos() As impostosDataTable
        Get
            Return Me.tableimpostos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property pDetalhada() As pDetalhadaDataTable
        Get
            Return Me.tablepDetalhada
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property cGeral() As cGeralDataTable
        Get
            Return Me.tablecGeral
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property parcelas() As parcelasDataTable
        Get
            Return Me.tableparcelas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property consultaparcelas() As consultaparcelasDataTable
        Get
            Return Me.tableconsultaparcelas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property baixa_comissoes() As baixa_comissoesDataTable
        Get
            Return Me.tablebaixa_comissoes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property propostas_produtor() As propostas_produtorDataTable
        Get
            Return Me.tablepropostas_produtor
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property pAcumulada() As pAcumuladaDataTable
        Get
            Return Me.tablepAcumulada
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property detalhe_rateio() As detalhe_rateioDataTable
        Get
            Return Me.tabledetalhe_rateio
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDevFinanceiro = CType(MyBase.Clone, dsDevFinanceiro)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("baixa_comissoes_tb")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissoes_tbDataTable(ds.Tables("baixa_comissoes_tb")))
            End If
            If (Not (ds.Tables("baixa_comissao_extra_tb")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissao_extra_tbDataTable(ds.Tables("baixa_comissao_extra_tb")))
            End If
            If (Not (ds.Tables("emissao_apolices")) Is Nothing) Then
                MyBase.Tables.Add(New emissao_apolicesDataTable(ds.Tables("emissao_apolices")))
            End If
            If (Not (ds.Tables("impostos")) Is Nothing) Then
                MyBase.Tables.Add(New impostosDataTable(ds.Tables("impostos")))
            End If
            If (Not (ds.Tables("pDetalhada")) Is Nothing) Then
                MyBase.Tables.Add(New pDetalhadaDataTable(ds.Tables("pDetalhada")))
            End If
            If (Not (ds.Tables("cGeral")) Is Nothing) Then
                MyBase.Tables.Add(New cGeralDataTable(ds.Tables("cGeral")))
            End If
            If (Not (ds.Tables("parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New parcelasDataTable(ds.Tables("parcelas")))
            End If
            If (Not (ds.Tables("consultaparcelas")) Is Nothing) Then
                MyBase.Tables.Add(New consultaparcelasDataTable(ds.Tables("consultaparcelas")))
            End If
            If (Not (ds.Tables("baixa_comissoes")) Is Nothing) Then
                MyBase.Tables.Add(New baixa_comissoesDataTable(ds.Tables("baixa_comissoes")))
            End If
            If (Not (ds.Tables("propostas_produtor")) Is Nothing) Then
                MyBase.Tables.Add(New propostas_produtorDataTable(ds.Tables("propostas_produtor")))
            End If
            If (Not (ds.Tables("pAcumulada")) Is Nothing) Then
                MyBase.Tables.Add(New pAcumuladaDataTable(ds.Tables("pAcumulada")))
            End If
            If (Not (ds.Tables("detalhe_rateio")) Is Nothing) Then
                MyBase.Tables.Add(New detalhe_rateioDataTable(ds.Tables("detalhe_rateio")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablebaixa_comissoes_tb = CType(MyBase.Tables("baixa_comissoes_tb"), baixa_comissoes_tbDataTable)
        If (initTable = True) Then
            If (Not (Me.tablebaixa_comissoes_tb) Is Nothing) Then
                Me.tablebaixa_comissoes_tb.InitVars()
            End If
        End If
        Me.tablebaixa_comissao_extra_tb = CType(MyBase.Tables("baixa_comissao_extra_tb"), baixa_comissao_extra_tbDataTable)
        If (initTable = True) Then
            If (Not (Me.tablebaixa_comissao_extra_tb) Is Nothing) Then
                Me.tablebaixa_comissao_extra_tb.InitVars()
            End If
        End If
        Me.tableemissao_apolices = CType(MyBase.Tables("emissao_apolices"), emissao_apolicesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableemissao_apolices) Is Nothing) Then
                Me.tableemissao_apolices.InitVars()
            End If
        End If
        Me.tableimpostos = CType(MyBase.Tables("impostos"), impostosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableimpostos) Is Nothing) Then
                Me.tableimpostos.InitVars()
            End If
        End If
        Me.tablepDetalhada = CType(MyBase.Tables("pDetalhada"), pDetalhadaDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepDetalhada) Is Nothing) Then
                Me.tablepDetalhada.InitVars()
            End If
        End If
        Me.tablecGeral = CType(MyBase.Tables("cGeral"), cGeralDataTable)
        If (initTable = True) Then
            If (Not (Me.tablecGeral) Is Nothing) Then
                Me.tablecGeral.InitVars()
            End If
        End If
        Me.tableparcelas = CType(MyBase.Tables("parcelas"), parcelasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableparcelas) Is Nothing) Then
                Me.tableparcelas.InitVars()
            End If
        End If
        Me.tableconsultaparcelas = CType(MyBase.Tables("consultaparcelas"), consultaparcelasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableconsultaparcelas) Is Nothing) Then
                Me.tableconsultaparcelas.InitVars()
            End If
        End If
        Me.tablebaixa_comissoes = CType(MyBase.Tables("baixa_comissoes"), baixa_comissoesDataTable)
        If (initTable = True) Then
            If (Not (Me.tablebaixa_comissoes) Is Nothing) Then
                Me.tablebaixa_comissoes.InitVars()
            End If
        End If
        Me.tablepropostas_produtor = CType(MyBase.Tables("propostas_produtor"), propostas_produtorDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepropostas_produtor) Is Nothing) Then
                Me.tablepropostas_produtor.InitVars()
            End If
        End If
        Me.tablepAcumulada = CType(MyBase.Tables("pAcumulada"), pAcumuladaDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepAcumulada) Is Nothing) Then
                Me.tablepAcumulada.InitVars()
            End If
        End If
        Me.tabledetalhe_rateio = CType(MyBase.Tables("detalhe_rateio"), detalhe_rateioDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledetalhe_rateio) Is Nothing) Then
                Me.tabledetalhe_rateio.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsDevFinanceiro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDevFinanceiro.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablebaixa_comissoes_tb = New baixa_comissoes_tbDataTable()
        MyBase.Tables.Add(Me.tablebaixa_comissoes_tb)
        Me.tablebaixa_comissao_extra_tb = New baixa_comissao_extra_tbDataTable()
        MyBase.Tables.Add(Me.tablebaixa_comissao_extra_tb)
        Me.tableemissao_apolices = New emissao_apolicesDataTable()
        MyBase.Tables.Add(Me.tableemissao_apolices)
        Me.tableimpostos = New impostosDataTable()
        MyBase.Tables.Add(Me.tableimpostos)
        Me.tablepDetalhada = New pDetalhadaDataTable()
        MyBase.Tables.Add(Me.tablepDetalhada)
        Me.tablecGeral = New cGeralDataTable()
        MyBase.Tables.Add(Me.tablecGeral)
        Me.tableparcelas = New parcelasDataTable()
        MyBase.Tables.Add(Me.tableparcelas)
        Me.tableconsultaparcelas = New consultaparcelasDataTable()
        MyBase.Tables.Add(Me.tableconsultaparcelas)
        Me.tablebaixa_comissoes = New baixa_comissoesDataTable()
        MyBase.Tables.Add(Me.tablebaixa_comissoes)
        Me.tablepropostas_produtor = New propostas_produtorDataTable()
        MyBase.Tables.Add(Me.tablepropostas_produtor)
        Me.tablepAcumulada = New pAcumuladaDataTable()
        MyBase.Tables.Add(Me.tablepAcumulada)
        Me.tabledetalhe_rateio = New detalhe_rateioDataTable()
        MyBase.Tables.Add(Me.tabledetalhe_rateio)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializebaixa_comissoes_tb() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializebaixa_comissao_extra_tb() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeemissao_apolices() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeimpostos() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializepDetalhada() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializecGeral() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeparcelas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeconsultaparcelas() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializebaixa_comissoes() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializepropostas_produtor() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializepAcumulada() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedetalhe_rateio() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsDevFinanceiro = New dsDevFinanceiro()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class baixa_comissoes_tbDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columndtprevista As Global.System.Data.DataColumn

        Private columnvlprevisto As Global.System.Data.DataColumn

        Private columnnparcela As Global.System.Data.DataColumn

        Private columnstatuscomissao As Global.System.Data.DataColumn

        Private columnSeguradora As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columncodchaveproposta As Global.System.Data.DataColumn

        Private columncodchavepasta As Global.System.Data.DataColumn

        Private columntiporamo As Global.System.Data.DataColumn

        Private columnnomeramo As Global.System.Data.DataColumn

        Private columncodramo As Global.System.Data.DataColumn

        Private columntiporamoitem As Global.System.Data.DataColumn

        Private columnnapolice As Global.System.Data.DataColumn

        Private columncodigocliente As Global.System.Data.DataColumn

        Private columnExpr1014 As Global.System.Data.DataColumn

        Private columnchavefatura As Global.System.Data.DataColumn

        Private columnimpostoretido As Global.System.Data.DataColumn

        Private columntipovencimento As Global.System.Data.DataColumn

        Private columnchavecomissao As Global.System.Data.DataColumn

        Private columnqtdparccomissao As Global.System.Data.DataColumn

        Private columnseq As Global.System.Data.DataColumn

        Private columnparcelaextra As Global.System.Data.DataColumn

        Private columnrateioigual As Global.System.Data.DataColumn

        Private columncodprodextra As Global.System.Data.DataColumn

        Private columnrefextra As Global.System.Data.DataColumn

        Private columndescricaotipoproposta As Global.System.Data.DataColumn

        Private columntipoproposta As Global.System.Data.DataColumn

        Private columnnendosso As Global.System.Data.DataColumn

        Private columndtiniciovig As Global.System.Data.DataColumn

        Private columndtfinalvig As Global.System.Data.DataColumn

        Private columnntitulo As Global.System.Data.DataColumn

        Public Event baixa_comissoes_tbRowChanging As baixa_comissoes_tbRowChangeEventHandler

        Public Event baixa_comissoes_tbRowChanged As baixa_comissoes_tbRowChangeEventHandler

        Public Event baixa_comissoes_tbRowDeleting As baixa_comissoes_tbRowChangeEventHandler

        Public Event baixa_comissoes_tbRowDeleted As baixa_comissoes_tbRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "baixa_comissoes_tb"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dtprevistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtprevista
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property vlprevistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlprevisto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property statuscomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatuscomissao
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SeguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeguradora
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property codchavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodchaveproposta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property codchavepastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodchavepasta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tiporamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntiporamo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nomeramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeramo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property codramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodramo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tiporamoitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntiporamoitem
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property codigoclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigocliente
            End Get
        End Property

    End Class

End Class
