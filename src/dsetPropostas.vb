Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetPropostas"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsetPropostas
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each table field is set by InitClass or rebound by name in InitVars. After deserializing a
    ''' schema that has no table of that name, the field is Nothing and so is its property.
    ''' </summary>
    Private tableproposta As propostaDataTable
    
    Private tableseg_pasta As seg_pastaDataTable
    
    Private tableapoiocampossegurocapa As apoiocampossegurocapaDataTable
    
    Private tablecampos_capa As campos_capaDataTable
    
    Private tablecampos_resposta As campos_respostaDataTable
    
    Private tableapoiocamposseguroitem As apoiocamposseguroitemDataTable
    
    Private tablecampos_resposta_item As campos_resposta_itemDataTable
    
    Private tablecamposseguroitem As camposseguroitemDataTable
    
    Private tablecamposseguroitemRE As camposseguroitemREDataTable
    
    Private tablecamposseguroitemPessoas As camposseguroitemPessoasDataTable
    
    Private tableitens_excluir As itens_excluirDataTable
    
    ''' <summary>
    ''' The relation is built in InitClass with createConstraints set to false, so it adds no unique
    ''' or foreign-key constraint to either table. InitVars finds it again by its name,
    ''' seg_pastaseg_proposta.
    ''' </summary>
    Private relationseg_pastaseg_proposta As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Starts as IncludeSchema and is read and written only through the SchemaSerializationMode
    ''' property. Clone copies it because the base DataSet does not know about this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass so that the tables and the relation are added as
        ' one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' The handlers are attached only after InitClass has added every table and the relation.
        ' SchemaChanged therefore runs only for changes made later, and it acts only on removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The final false asks the base DataSet not to build the schema itself, because the code
        ' below rebuilds it in one of two ways.
        MyBase.New(info, context, false)
        ' In binary form the base constructor has already restored the typed tables, and each
        ' table's own serialization constructor calls its InitVars. For that reason only the
        ' dataset-level fields are rebound here, with initTable set to false.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML schema string under the key XmlSchema. The row data is read
        ' separately by GetSerializationData below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first parsed into a plain DataSet. A typed table is
        ' created only for each known table name that the schema contains, and names that are not
        ' listed here are left to Merge.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("proposta")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings such as name, locale and
                ' prefix. The columns arrive through the Merge call further down.
                MyBase.Tables.Add(New propostaDataTable(ds.Tables("proposta")))
            End If
            If (Not (ds.Tables("seg_pasta")) Is Nothing) Then
                MyBase.Tables.Add(New seg_pastaDataTable(ds.Tables("seg_pasta")))
            End If
            If (Not (ds.Tables("apoiocampossegurocapa")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocampossegurocapaDataTable(ds.Tables("apoiocampossegurocapa")))
            End If
            If (Not (ds.Tables("campos_capa")) Is Nothing) Then
                MyBase.Tables.Add(New campos_capaDataTable(ds.Tables("campos_capa")))
            End If
            If (Not (ds.Tables("campos_resposta")) Is Nothing) Then
                MyBase.Tables.Add(New campos_respostaDataTable(ds.Tables("campos_resposta")))
            End If
            If (Not (ds.Tables("apoiocamposseguroitem")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocamposseguroitemDataTable(ds.Tables("apoiocamposseguroitem")))
            End If
            If (Not (ds.Tables("campos_resposta_item")) Is Nothing) Then
                MyBase.Tables.Add(New campos_resposta_itemDataTable(ds.Tables("campos_resposta_item")))
            End If
            If (Not (ds.Tables("camposseguroitem")) Is Nothing) Then
                MyBase.Tables.Add(New camposseguroitemDataTable(ds.Tables("camposseguroitem")))
            End If
            If (Not (ds.Tables("camposseguroitemRE")) Is Nothing) Then
                MyBase.Tables.Add(New camposseguroitemREDataTable(ds.Tables("camposseguroitemRE")))
            End If
            If (Not (ds.Tables("camposseguroitemPessoas")) Is Nothing) Then
                MyBase.Tables.Add(New camposseguroitemPessoasDataTable(ds.Tables("camposseguroitemPessoas")))
            End If
            If (Not (ds.Tables("itens_excluir")) Is Nothing) Then
                MyBase.Tables.Add(New itens_excluirDataTable(ds.Tables("itens_excluir")))
            End If
            ' The dataset-level settings are copied before Merge so that the merged tables and
            ' columns are created under the same name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add the columns, and any tables and relations the
            ' typed tables lack. InitVars then binds the typed fields, including each table's
            ' column fields, to the merged result.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the stored schema is read straight into this instance, and no
            ' typed tables are created here from the string.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The rows are read only after the schema exists, because they must land in columns that
        ' are already defined.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property proposta() As propostaDataTable
        Get
            ' Returns the bound field directly, with no lookup in Tables. It depends on InitVars
            ' having run after any change that replaced the table.
            Return Me.tableproposta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property seg_pasta() As seg_pastaDataTable
        Get
            ' seg_pasta is the parent side of the only relation in this dataset.
            Return Me.tableseg_pasta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiocampossegurocapa() As apoiocampossegurocapaDataTable
        Get
            Return Me.tableapoiocampossegurocapa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property campos_capa() As campos_capaDataTable
        Get
            Return Me.tablecampos_capa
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
    Public ReadOnly Property apoiocamposseguroitem() As apoiocamposseguroitemDataTable
        Get
            Return Me.tableapoiocamposseguroitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property campos_resposta_item() As campos_resposta_itemDataTable
        Get
            Return Me.tablecampos_resposta_item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property camposseguroitem() As camposseguroitemDataTable
        Get
            Return Me.tablecamposseguroitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property camposseguroitemRE() As camposseguroitemREDataTable
        Get
            Return Me.tablecamposseguroitemRE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property camposseguroitemPessoas() As camposseguroitemPessoasDataTable
        Get
            Return Me.tablecamposseguroitemPessoas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itens_excluir() As itens_excluirDataTable
        Get
            Return Me.tableitens_excluir
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Overridden so the mode lives in the typed field, which starts as IncludeSchema. Both
            ' deserialization paths ask DetermineSchemaSerializationMode for the mode in use.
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
        ' The base Clone copies the schema into a new dsetPropostas. InitVars then points every
        ' typed field of the copy at the copy's own tables and relation.
        Dim cln As dsetPropostas = CType(MyBase.Clone,dsetPropostas)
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
        ' Used when the dataset is read through XML serialization. The reader's content decides
        ' whether an inline schema is present.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes all existing tables and relations first. The removals fire
            ' SchemaChanged, so the typed fields are Nothing until the InitVars call at the end.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain DataSet reads both the inline schema and the rows, so Merge
            ' below brings in data as well as columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("proposta")) Is Nothing) Then
                MyBase.Tables.Add(New propostaDataTable(ds.Tables("proposta")))
            End If
            If (Not (ds.Tables("seg_pasta")) Is Nothing) Then
                MyBase.Tables.Add(New seg_pastaDataTable(ds.Tables("seg_pasta")))
            End If
            If (Not (ds.Tables("apoiocampossegurocapa")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocampossegurocapaDataTable(ds.Tables("apoiocampossegurocapa")))
            End If
            If (Not (ds.Tables("campos_capa")) Is Nothing) Then
                MyBase.Tables.Add(New campos_capaDataTable(ds.Tables("campos_capa")))
            End If
            If (Not (ds.Tables("campos_resposta")) Is Nothing) Then
                MyBase.Tables.Add(New campos_respostaDataTable(ds.Tables("campos_resposta")))
            End If
            If (Not (ds.Tables("apoiocamposseguroitem")) Is Nothing) Then
                MyBase.Tables.Add(New apoiocamposseguroitemDataTable(ds.Tables("apoiocamposseguroitem")))
            End If
            If (Not (ds.Tables("campos_resposta_item")) Is Nothing) Then
                MyBase.Tables.Add(New campos_resposta_itemDataTable(ds.Tables("campos_resposta_item")))
            End If
            If (Not (ds.Tables("camposseguroitem")) Is Nothing) Then
                MyBase.Tables.Add(New camposseguroitemDataTable(ds.Tables("camposseguroitem")))
            End If
            If (Not (ds.Tables("camposseguroitemRE")) Is Nothing) Then
                MyBase.Tables.Add(New camposseguroitemREDataTable(ds.Tables("camposseguroitemRE")))
            End If
            If (Not (ds.Tables("camposseguroitemPessoas")) Is Nothing) Then
                MyBase.Tables.Add(New camposseguroitemPessoasDataTable(ds.Tables("camposseguroitemPessoas")))
            End If
            If (Not (ds.Tables("itens_excluir")) Is Nothing) Then
                MyBase.Tables.Add(New itens_excluirDataTable(ds.Tables("itens_excluir")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges set to false, the incoming rows from ds take precedence when
            ' they are merged into the typed tables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema the XML is read into the existing typed schema, and
            ' InitVars rebinds the fields afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes this dataset's schema into memory and parses it back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing. Otherwise the reader would start at the end
        ' and parse no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Rebinds both the dataset fields and each table's own fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Each table is looked up by name. A missing name yields Nothing, and the null check below
        ' then skips it. A table of that name that is not of the typed class makes CType throw.
        Me.tableproposta = CType(MyBase.Tables("proposta"),propostaDataTable)
        ' Passing initTable as false skips the tables' own InitVars. The binary deserialization
        ' path does this because each table has already bound itself.
        If (initTable = true) Then
            If (Not (Me.tableproposta) Is Nothing) Then
                Me.tableproposta.InitVars
            End If
        End If
        Me.tableseg_pasta = CType(MyBase.Tables("seg_pasta"),seg_pastaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_pasta) Is Nothing) Then
                Me.tableseg_pasta.InitVars
            End If
        End If
        Me.tableapoiocampossegurocapa = CType(MyBase.Tables("apoiocampossegurocapa"),apoiocampossegurocapaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiocampossegurocapa) Is Nothing) Then
                Me.tableapoiocampossegurocapa.InitVars
            End If
        End If
        Me.tablecampos_capa = CType(MyBase.Tables("campos_capa"),campos_capaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecampos_capa) Is Nothing) Then
                Me.tablecampos_capa.InitVars
            End If
        End If
        Me.tablecampos_resposta = CType(MyBase.Tables("campos_resposta"),campos_respostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecampos_resposta) Is Nothing) Then
                Me.tablecampos_resposta.InitVars
            End If
        End If
        Me.tableapoiocamposseguroitem = CType(MyBase.Tables("apoiocamposseguroitem"),apoiocamposseguroitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiocamposseguroitem) Is Nothing) Then
                Me.tableapoiocamposseguroitem.InitVars
            End If
        End If
        Me.tablecampos_resposta_item = CType(MyBase.Tables("campos_resposta_item"),campos_resposta_itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecampos_resposta_item) Is Nothing) Then
                Me.tablecampos_resposta_item.InitVars
            End If
        End If
        Me.tablecamposseguroitem = CType(MyBase.Tables("camposseguroitem"),camposseguroitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecamposseguroitem) Is Nothing) Then
                Me.tablecamposseguroitem.InitVars
            End If
        End If
        Me.tablecamposseguroitemRE = CType(MyBase.Tables("camposseguroitemRE"),camposseguroitemREDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecamposseguroitemRE) Is Nothing) Then
                Me.tablecamposseguroitemRE.InitVars
            End If
        End If
        Me.tablecamposseguroitemPessoas = CType(MyBase.Tables("camposseguroitemPessoas"),camposseguroitemPessoasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecamposseguroitemPessoas) Is Nothing) Then
                Me.tablecamposseguroitemPessoas.InitVars
            End If
        End If
        Me.tableitens_excluir = CType(MyBase.Tables("itens_excluir"),itens_excluirDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitens_excluir) Is Nothing) Then
                Me.tableitens_excluir.InitVars
            End If
        End If
        ' Looked up by name through the shadowed Relations property. If no relation has that name,
        ' the field stays unbound.
        Me.relationseg_pastaseg_proposta = Me.Relations("seg_pastaseg_proposta")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' The dataset name and namespace set here become the root element and target namespace of
        ' the schema that GetSchemaSerializable writes.
        Me.DataSetName = "dsetPropostas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetPropostas.xsd"
        ' Constraints are enforced on the tables' own constraints. The relation below adds no
        ' constraints.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Every table must be created and added before the relation, because the relation takes
        ' its columns from seg_pasta and proposta.
        Me.tableproposta = New propostaDataTable()
        MyBase.Tables.Add(Me.tableproposta)
        Me.tableseg_pasta = New seg_pastaDataTable()
        MyBase.Tables.Add(Me.tableseg_pasta)
        Me.tableapoiocampossegurocapa = New apoiocampossegurocapaDataTable()
        MyBase.Tables.Add(Me.tableapoiocampossegurocapa)
        Me.tablecampos_capa = New campos_capaDataTable()
        MyBase.Tables.Add(Me.tablecampos_capa)
        Me.tablecampos_resposta = New campos_respostaDataTable()
        MyBase.Tables.Add(Me.tablecampos_resposta)
        Me.tableapoiocamposseguroitem = New apoiocamposseguroitemDataTable()
        MyBase.Tables.Add(Me.tableapoiocamposseguroitem)
        Me.tablecampos_resposta_item = New campos_resposta_itemDataTable()
        MyBase.Tables.Add(Me.tablecampos_resposta_item)
        Me.tablecamposseguroitem = New camposseguroitemDataTable()
        MyBase.Tables.Add(Me.tablecamposseguroitem)
        Me.tablecamposseguroitemRE = New camposseguroitemREDataTable()
        MyBase.Tables.Add(Me.tablecamposseguroitemRE)
        Me.tablecamposseguroitemPessoas = New camposseguroitemPessoasDataTable()
        MyBase.Tables.Add(Me.tablecamposseguroitemPessoas)
        Me.tableitens_excluir = New itens_excluirDataTable()
        MyBase.Tables.Add(Me.tableitens_excluir)
        ' The parent is seg_pasta.chavepasta and the child is proposta.chavepasta. For example, a
        ' seg_pasta row with chavepasta 7 has as its children every proposta row whose chavepasta
        ' is 7. With no constraint created, proposta rows may hold chavepasta values that have no
        ' parent row.
        Me.relationseg_pastaseg_proposta = New Global.System.Data.DataRelation("seg_pastaseg_proposta", New Global.System.Data.DataColumn() {Me.tableseg_pasta.chavepastaColumn}, New Global.System.Data.DataColumn() {Me.tableproposta.chavepastaColumn}, false)
        Me.Relations.Add(Me.relationseg_pastaseg_proposta)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseg_pasta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiocampossegurocapa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecampos_capa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecampos_resposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiocamposseguroitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecampos_resposta_item() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecamposseguroitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecamposseguroitemRE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecamposseguroitemPessoas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeitens_excluir() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Serializers call this function, through XmlSchemaProviderAttribute, to describe the type. It
    ''' returns a complex type made of one sequence holding an xs:any element in this dataset's
    ''' namespace, and it puts the real schema in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain the schema, so the returned type never
        ' depends on any existing dataset's contents.
        Dim ds As dsetPropostas = New dsetPropostas()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the schema set already holds schemas for this target namespace, each one is compared
        ' with this schema byte for byte, so the same schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this dataset's schema once. s2 is cleared and refilled for each
                ' candidate schema in the set.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas whose serialized lengths differ are skipped without reading any
                    ' bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops at the first differing byte or at
                        ' the end of s1. For example, with two 10-byte streams that differ at the
                        ' fourth byte, the loop stops with the position at 4, which is not 10, so
                        ' the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means the candidate matched, so the type is
                        ' returned without adding to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams whether a match returned early or
                ' the search ran to the end.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no candidate matched.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class propostaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field holds the DataColumn of the same name that the typed column properties
        ''' return. It stays Nothing until it is assigned.
        ''' </summary>
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columnorigem As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This column is the child side of the seg_pastaseg_proposta relation. InitClass in the
        ''' dataset reads it through chavepastaColumn.
        ''' </summary>
        Private columnchavepasta As Global.System.Data.DataColumn
        
        Private columncodseg As Global.System.Data.DataColumn
        
        Private columncodprod As Global.System.Data.DataColumn
        
        Private columntipoproposta As Global.System.Data.DataColumn
        
        Private columntipoendosso As Global.System.Data.DataColumn
        
        Private columncmpendosso As Global.System.Data.DataColumn
        
        Private columndtemissao As Global.System.Data.DataColumn
        
        Private columnautomatica As Global.System.Data.DataColumn
        
        Private columndtiniciovig As Global.System.Data.DataColumn
        
        Private columndtfinalvig As Global.System.Data.DataColumn
        
        Private columnnproposta As Global.System.Data.DataColumn
        
        Private columnnapolice As Global.System.Data.DataColumn
        
        Private columnnendosso As Global.System.Data.DataColumn
        
        Private columndesccorretor As Global.System.Data.DataColumn
        
        Private columnemitido As Global.System.Data.DataColumn
        
        Private columnfrota As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columntipomovimento As Global.System.Data.DataColumn
        
        Private columnpremioliquido As Global.System.Data.DataColumn
        
        Private columncomissaotrab As Global.System.Data.DataColumn
        
        Private columnimpostoretido As Global.System.Data.DataColumn
        
        Private columnqtdparccomissao As Global.System.Data.DataColumn
        
        Private columndtparccomissao As Global.System.Data.DataColumn
        
        Private columnqtdparcseguro As Global.System.Data.DataColumn
        
        Private columntipovencimento As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnmotivonaorenova As Global.System.Data.DataColumn
        
        Private columnprospect As Global.System.Data.DataColumn
        
        Private columndataprospect As Global.System.Data.DataColumn
        
        Private columnobsprospect As Global.System.Data.DataColumn
        
        Private columnstatusprospect As Global.System.Data.DataColumn
        
        Private columnca As Global.System.Data.DataColumn
        
        Private columnadicional As Global.System.Data.DataColumn
        
        Private columniof As Global.System.Data.DataColumn
        
        Private columnvisivel As Global.System.Data.DataColumn
        
        Private columnnumeropasta As Global.System.Data.DataColumn
        
        Private columnbloqueio As Global.System.Data.DataColumn
        
        Private columncodigogrupo As Global.System.Data.DataColumn
        
        Private columndatacadastroproposta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass so that the dataset's name lookups and the
            ' schema find the table as proposta.
            Me.TableName = "proposta"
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
            ' Prefix and MinimumCapacity are always copied. No columns are created here, and none
            ' exist until the owning dataset's Merge adds them.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows, and InitVars then binds the
            ' column fields. This is why the dataset's binary path rebinds with initTable set to
            ' false.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                ' Like every column property here, this returns the cached field, which stays
                ' Nothing until that field is bound.
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property origemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorigem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavepastaColumn() As Global.System.Data.DataColumn
            Get
                ' The dataset's InitClass passes this column to the relation as the child key, so
                ' it must already exist when the relation is created.
                Return Me.columnchavepasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codsegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodseg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codprodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodprod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property automaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnautomatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property npropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desccorretorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesccorretor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemitido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property frotaColumn() As Global.System.Data.DataColumn
            Get
                ' frota is the last column property in this class. Its backing field is declared
                ' after it among the column fields, and the fields from obs onward have no
                ' matching property.
                Return Me.columnfrota
            End Get
        End Property
        
    End Class
    
End Class
