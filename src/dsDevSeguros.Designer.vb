'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDevSeguros"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDevSeguros
    Inherits Global.System.Data.DataSet
    
    Private tableimprecibos As imprecibosDataTable
    
    Private tableseg_parcelas As seg_parcelasDataTable
    
    Private tableapoioformapag As apoioformapagDataTable
    
    Private tableapoiobanco As apoiobancoDataTable
    
    Private tablerenovacoes As renovacoesDataTable
    
    Private tablerateio As rateioDataTable
    
    Private tablevideo As videoDataTable
    
    Private tablegrupo_ativo As grupo_ativoDataTable
    
    Private tablegrupo_movimento As grupo_movimentoDataTable
    
    Private tableitens_auto As itens_autoDataTable
    
    Private tableitens_re As itens_reDataTable
    
    Private tableproposta As propostaDataTable
    
    Private tablefatura_detalhe As fatura_detalheDataTable
    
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
            If (Not (ds.Tables("imprecibos")) Is Nothing) Then
                MyBase.Tables.Add(New imprecibosDataTable(ds.Tables("imprecibos")))
            End If
            If (Not (ds.Tables("seg_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New seg_parcelasDataTable(ds.Tables("seg_parcelas")))
            End If
            If (Not (ds.Tables("apoioformapag")) Is Nothing) Then
                MyBase.Tables.Add(New apoioformapagDataTable(ds.Tables("apoioformapag")))
            End If
            If (Not (ds.Tables("apoiobanco")) Is Nothing) Then
                MyBase.Tables.Add(New apoiobancoDataTable(ds.Tables("apoiobanco")))
            End If
            If (Not (ds.Tables("renovacoes")) Is Nothing) Then
                MyBase.Tables.Add(New renovacoesDataTable(ds.Tables("renovacoes")))
            End If
            If (Not (ds.Tables("rateio")) Is Nothing) Then
                MyBase.Tables.Add(New rateioDataTable(ds.Tables("rateio")))
            End If
            If (Not (ds.Tables("video")) Is Nothing) Then
                MyBase.Tables.Add(New videoDataTable(ds.Tables("video")))
            End If
            If (Not (ds.Tables("grupo_ativo")) Is Nothing) Then
                MyBase.Tables.Add(New grupo_ativoDataTable(ds.Tables("grupo_ativo")))
            End If
            If (Not (ds.Tables("grupo_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New grupo_movimentoDataTable(ds.Tables("grupo_movimento")))
            End If
            If (Not (ds.Tables("itens_auto")) Is Nothing) Then
                MyBase.Tables.Add(New itens_autoDataTable(ds.Tables("itens_auto")))
            End If
            If (Not (ds.Tables("itens_re")) Is Nothing) Then
                MyBase.Tables.Add(New itens_reDataTable(ds.Tables("itens_re")))
            End If
            If (Not (ds.Tables("proposta")) Is Nothing) Then
                MyBase.Tables.Add(New propostaDataTable(ds.Tables("proposta")))
            End If
            If (Not (ds.Tables("fatura_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New fatura_detalheDataTable(ds.Tables("fatura_detalhe")))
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
    Public ReadOnly Property imprecibos() As imprecibosDataTable
        Get
            Return Me.tableimprecibos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_parcelas() As seg_parcelasDataTable
        Get
            Return Me.tableseg_parcelas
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
    Public ReadOnly Property renovacoes() As renovacoesDataTable
        Get
            Return Me.tablerenovacoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rateio() As rateioDataTable
        Get
            Return Me.tablerateio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property video() As videoDataTable
        Get
            Return Me.tablevideo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grupo_ativo() As grupo_ativoDataTable
        Get
            Return Me.tablegrupo_ativo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grupo_movimento() As grupo_movimentoDataTable
        Get
            Return Me.tablegrupo_movimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itens_auto() As itens_autoDataTable
        Get
            Return Me.tableitens_auto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itens_re() As itens_reDataTable
        Get
            Return Me.tableitens_re
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property proposta() As propostaDataTable
        Get
            Return Me.tableproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fatura_detalhe() As fatura_detalheDataTable
        Get
            Return Me.tablefatura_detalhe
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
        Dim cln As dsDevSeguros = CType(MyBase.Clone,dsDevSeguros)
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
            If (Not (ds.Tables("imprecibos")) Is Nothing) Then
                MyBase.Tables.Add(New imprecibosDataTable(ds.Tables("imprecibos")))
            End If
            If (Not (ds.Tables("seg_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New seg_parcelasDataTable(ds.Tables("seg_parcelas")))
            End If
            If (Not (ds.Tables("apoioformapag")) Is Nothing) Then
                MyBase.Tables.Add(New apoioformapagDataTable(ds.Tables("apoioformapag")))
            End If
            If (Not (ds.Tables("apoiobanco")) Is Nothing) Then
                MyBase.Tables.Add(New apoiobancoDataTable(ds.Tables("apoiobanco")))
            End If
            If (Not (ds.Tables("renovacoes")) Is Nothing) Then
                MyBase.Tables.Add(New renovacoesDataTable(ds.Tables("renovacoes")))
            End If
            If (Not (ds.Tables("rateio")) Is Nothing) Then
                MyBase.Tables.Add(New rateioDataTable(ds.Tables("rateio")))
            End If
            If (Not (ds.Tables("video")) Is Nothing) Then
                MyBase.Tables.Add(New videoDataTable(ds.Tables("video")))
            End If
            If (Not (ds.Tables("grupo_ativo")) Is Nothing) Then
                MyBase.Tables.Add(New grupo_ativoDataTable(ds.Tables("grupo_ativo")))
            End If
            If (Not (ds.Tables("grupo_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New grupo_movimentoDataTable(ds.Tables("grupo_movimento")))
            End If
            If (Not (ds.Tables("itens_auto")) Is Nothing) Then
                MyBase.Tables.Add(New itens_autoDataTable(ds.Tables("itens_auto")))
            End If
            If (Not (ds.Tables("itens_re")) Is Nothing) Then
                MyBase.Tables.Add(New itens_reDataTable(ds.Tables("itens_re")))
            End If
            If (Not (ds.Tables("proposta")) Is Nothing) Then
                MyBase.Tables.Add(New propostaDataTable(ds.Tables("proposta")))
            End If
            If (Not (ds.Tables("fatura_detalhe")) Is Nothing) Then
                MyBase.Tables.Add(New fatura_detalheDataTable(ds.Tables("fatura_detalhe")))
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
        Me.tableimprecibos = CType(MyBase.Tables("imprecibos"),imprecibosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimprecibos) Is Nothing) Then
                Me.tableimprecibos.InitVars
            End If
        End If
        Me.tableseg_parcelas = CType(MyBase.Tables("seg_parcelas"),seg_parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_parcelas) Is Nothing) Then
                Me.tableseg_parcelas.InitVars
            End If
        End If
        Me.tableapoioformapag = CType(MyBase.Tables("apoioformapag"),apoioformapagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioformapag) Is Nothing) Then
                Me.tableapoioformapag.InitVars
            End If
        End If
        Me.tableapoiobanco = CType(MyBase.Tables("apoiobanco"),apoiobancoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiobanco) Is Nothing) Then
                Me.tableapoiobanco.InitVars
            End If
        End If
        Me.tablerenovacoes = CType(MyBase.Tables("renovacoes"),renovacoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerenovacoes) Is Nothing) Then
                Me.tablerenovacoes.InitVars
            End If
        End If
        Me.tablerateio = CType(MyBase.Tables("rateio"),rateioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerateio) Is Nothing) Then
                Me.tablerateio.InitVars
            End If
        End If
        Me.tablevideo = CType(MyBase.Tables("video"),videoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevideo) Is Nothing) Then
                Me.tablevideo.InitVars
            End If
        End If
        Me.tablegrupo_ativo = CType(MyBase.Tables("grupo_ativo"),grupo_ativoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrupo_ativo) Is Nothing) Then
                Me.tablegrupo_ativo.InitVars
            End If
        End If
        Me.tablegrupo_movimento = CType(MyBase.Tables("grupo_movimento"),grupo_movimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrupo_movimento) Is Nothing) Then
                Me.tablegrupo_movimento.InitVars
            End If
        End If
        Me.tableitens_auto = CType(MyBase.Tables("itens_auto"),itens_autoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitens_auto) Is Nothing) Then
                Me.tableitens_auto.InitVars
            End If
        End If
        Me.tableitens_re = CType(MyBase.Tables("itens_re"),itens_reDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitens_re) Is Nothing) Then
                Me.tableitens_re.InitVars
            End If
        End If
        Me.tableproposta = CType(MyBase.Tables("proposta"),propostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproposta) Is Nothing) Then
                Me.tableproposta.InitVars
            End If
        End If
        Me.tablefatura_detalhe = CType(MyBase.Tables("fatura_detalhe"),fatura_detalheDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefatura_detalhe) Is Nothing) Then
                Me.tablefatura_detalhe.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDevSeguros"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDevSeguros.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableimprecibos = New imprecibosDataTable()
        MyBase.Tables.Add(Me.tableimprecibos)
        Me.tableseg_parcelas = New seg_parcelasDataTable()
        MyBase.Tables.Add(Me.tableseg_parcelas)
        Me.tableapoioformapag = New apoioformapagDataTable()
        MyBase.Tables.Add(Me.tableapoioformapag)
        Me.tableapoiobanco = New apoiobancoDataTable()
        MyBase.Tables.Add(Me.tableapoiobanco)
        Me.tablerenovacoes = New renovacoesDataTable()
        MyBase.Tables.Add(Me.tablerenovacoes)
        Me.tablerateio = New rateioDataTable()
        MyBase.Tables.Add(Me.tablerateio)
        Me.tablevideo = New videoDataTable()
        MyBase.Tables.Add(Me.tablevideo)
        Me.tablegrupo_ativo = New grupo_ativoDataTable()
        MyBase.Tables.Add(Me.tablegrupo_ativo)
        Me.tablegrupo_movimento = New grupo_movimentoDataTable()
        MyBase.Tables.Add(Me.tablegrupo_movimento)
        Me.tableitens_auto = New itens_autoDataTable()
        MyBase.Tables.Add(Me.tableitens_auto)
        Me.tableitens_re = New itens_reDataTable()
        MyBase.Tables.Add(Me.tableitens_re)
        Me.tableproposta = New propostaDataTable()
        MyBase.Tables.Add(Me.tableproposta)
        Me.tablefatura_detalhe = New fatura_detalheDataTable()
        MyBase.Tables.Add(Me.tablefatura_detalhe)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeimprecibos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseg_parcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioformapag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiobanco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerenovacoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerateio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevideo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegrupo_ativo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegrupo_movimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeitens_auto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeitens_re() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefatura_detalhe() As Boolean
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
        Dim ds As dsDevSeguros = New dsDevSeguros()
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
    Partial Public Class imprecibosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchaverecibo As Global.System.Data.DataColumn
        
        Private columnnomerecibo As Global.System.Data.DataColumn
        
        Private columntitulorecibo As Global.System.Data.DataColumn
        
        Private columnobsrecibo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "imprecibos"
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
        Public ReadOnly Property chavereciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaverecibo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomereciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomerecibo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tituloreciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitulorecibo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsreciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobsrecibo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As imprecibosRow
            Get
                Return CType(Me.Rows(index),imprecibosRow)
            End Get
        End Property
        
        Public Event imprecibosRowChanging As imprecibosRowChangeEventHandler
        
        Public Event imprecibosRowChanged As imprecibosRowChangeEventHandler
        
        Public Event imprecibosRowDeleting As imprecibosRowChangeEventHandler
        
        Public Event imprecibosRowDeleted As imprecibosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddimprecibosRow(ByVal row As imprecibosRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
