Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetFinanceiroProposta"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsetFinanceiroProposta
    Inherits Global.System.Data.DataSet
    
    Private tableseg_parcelas As seg_parcelasDataTable
    
    Private tablecom_rateio As com_rateioDataTable
    
    Private tablecom_parcelas_oficial As com_parcelas_oficialDataTable
    
    Private tablecom_parcelas_extra As com_parcelas_extraDataTable
    
    Private tablefaturas As faturasDataTable
    
    Private tablerateio As rateioDataTable
    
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
            If (Not (ds.Tables("seg_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New seg_parcelasDataTable(ds.Tables("seg_parcelas")))
            End If
            If (Not (ds.Tables("com_rateio")) Is Nothing) Then
                MyBase.Tables.Add(New com_rateioDataTable(ds.Tables("com_rateio")))
            End If
            If (Not (ds.Tables("com_parcelas_oficial")) Is Nothing) Then
                MyBase.Tables.Add(New com_parcelas_oficialDataTable(ds.Tables("com_parcelas_oficial")))
            End If
            If (Not (ds.Tables("com_parcelas_extra")) Is Nothing) Then
                MyBase.Tables.Add(New com_parcelas_extraDataTable(ds.Tables("com_parcelas_extra")))
            End If
            If (Not (ds.Tables("faturas")) Is Nothing) Then
                MyBase.Tables.Add(New faturasDataTable(ds.Tables("faturas")))
            End If
            If (Not (ds.Tables("rateio")) Is Nothing) Then
                MyBase.Tables.Add(New rateioDataTable(ds.Tables("rateio")))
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
    Public ReadOnly Property seg_parcelas() As seg_parcelasDataTable
        Get
            Return Me.tableseg_parcelas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_rateio() As com_rateioDataTable
        Get
            Return Me.tablecom_rateio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_parcelas_oficial() As com_parcelas_oficialDataTable
        Get
            Return Me.tablecom_parcelas_oficial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property com_parcelas_extra() As com_parcelas_extraDataTable
        Get
            Return Me.tablecom_parcelas_extra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property faturas() As faturasDataTable
        Get
            Return Me.tablefaturas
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
        Dim cln As dsetFinanceiroProposta = CType(MyBase.Clone,dsetFinanceiroProposta)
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
            If (Not (ds.Tables("seg_parcelas")) Is Nothing) Then
                MyBase.Tables.Add(New seg_parcelasDataTable(ds.Tables("seg_parcelas")))
            End If
            If (Not (ds.Tables("com_rateio")) Is Nothing) Then
                MyBase.Tables.Add(New com_rateioDataTable(ds.Tables("com_rateio")))
            End If
            If (Not (ds.Tables("com_parcelas_oficial")) Is Nothing) Then
                MyBase.Tables.Add(New com_parcelas_oficialDataTable(ds.Tables("com_parcelas_oficial")))
            End If
            If (Not (ds.Tables("com_parcelas_extra")) Is Nothing) Then
                MyBase.Tables.Add(New com_parcelas_extraDataTable(ds.Tables("com_parcelas_extra")))
            End If
            If (Not (ds.Tables("faturas")) Is Nothing) Then
                MyBase.Tables.Add(New faturasDataTable(ds.Tables("faturas")))
            End If
            If (Not (ds.Tables("rateio")) Is Nothing) Then
                MyBase.Tables.Add(New rateioDataTable(ds.Tables("rateio")))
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
        Me.tableseg_parcelas = CType(MyBase.Tables("seg_parcelas"),seg_parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseg_parcelas) Is Nothing) Then
                Me.tableseg_parcelas.InitVars
            End If
        End If
        Me.tablecom_rateio = CType(MyBase.Tables("com_rateio"),com_rateioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_rateio) Is Nothing) Then
                Me.tablecom_rateio.InitVars
            End If
        End If
        Me.tablecom_parcelas_oficial = CType(MyBase.Tables("com_parcelas_oficial"),com_parcelas_oficialDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_parcelas_oficial) Is Nothing) Then
                Me.tablecom_parcelas_oficial.InitVars
            End If
        End If
        Me.tablecom_parcelas_extra = CType(MyBase.Tables("com_parcelas_extra"),com_parcelas_extraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecom_parcelas_extra) Is Nothing) Then
                Me.tablecom_parcelas_extra.InitVars
            End If
        End If
        Me.tablefaturas = CType(MyBase.Tables("faturas"),faturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefaturas) Is Nothing) Then
                Me.tablefaturas.InitVars
            End If
        End If
        Me.tablerateio = CType(MyBase.Tables("rateio"),rateioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerateio) Is Nothing) Then
                Me.tablerateio.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsetFinanceiroProposta"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetFinanceiroProposta.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseg_parcelas = New seg_parcelasDataTable()
        MyBase.Tables.Add(Me.tableseg_parcelas)
        Me.tablecom_rateio = New com_rateioDataTable()
        MyBase.Tables.Add(Me.tablecom_rateio)
        Me.tablecom_parcelas_oficial = New com_parcelas_oficialDataTable()
        MyBase.Tables.Add(Me.tablecom_parcelas_oficial)
        Me.tablecom_parcelas_extra = New com_parcelas_extraDataTable()
        MyBase.Tables.Add(Me.tablecom_parcelas_extra)
        Me.tablefaturas = New faturasDataTable()
        MyBase.Tables.Add(Me.tablefaturas)
        Me.tablerateio = New rateioDataTable()
        MyBase.Tables.Add(Me.tablerateio)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseg_parcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecom_rateio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecom_parcelas_oficial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecom_parcelas_extra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefaturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerateio() As Boolean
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
        Dim ds As dsetFinanceiroProposta = New dsetFinanceiroProposta()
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
    Partial Public Class seg_parcelasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchaveparcela As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columnchavefatura As Global.System.Data.DataColumn
        
        Private columnnparcela As Global.System.Data.DataColumn
        
        Private columnvencimento As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columnformapag As Global.System.Data.DataColumn
        
        Private columncodbanco As Global.System.Data.DataColumn
        
        Private columnagencia As Global.System.Data.DataColumn
        
        Private columnconta As Global.System.Data.DataColumn
        
        Private columnpessoa As Global.System.Data.DataColumn
        
        Private columncpfcnpj As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnpropostacancela As Global.System.Data.DataColumn
        
        Private columndtpagamento As Global.System.Data.DataColumn
        
        Private columnimpostoretido As Global.System.Data.DataColumn
        
        Private columnntitulo As Global.System.Data.DataColumn
        
        Private columnparcelacalculo As Global.System.Data.DataColumn
        
        Private columncodbandeira As Global.System.Data.DataColumn
        
        Private columnncartao As Global.System.Data.DataColumn
        
        Private columnvalidadecartao As Global.System.Data.DataColumn
        
        Private columnobscartao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seg_parcelas"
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
        Public ReadOnly Property chaveparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavefaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavefatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formapagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformapag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codbancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodbanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpessoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpfcnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpfcnpj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property propostacancelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpropostacancela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtpagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property impostoretidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpostoretido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ntituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnntitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parcelacalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelacalculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codbandeiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodbandeira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ncartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnncartao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property validadecartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidadecartao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obscartaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobscartao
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_parcelasRow
            Get
                Return CType(Me.Rows(index),seg_parcelasRow)
            End Get
        End Property
        
        Public Event seg_parcelasRowChanging As seg_parcelasRowChangeEventHandler
        
        Public Event seg_parcelasRowChanged As seg_parcelasRowChangeEventHandler
        
        Public Event seg_parcelasRowDeleting As seg_parcelasRowChangeEventHandler
        
        Public Event seg_parcelasRowDeleted As seg_parcelasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addseg_parcelasRow(ByVal row As seg_parcelasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addseg_parcelasRow( _
                    ByVal chaveproposta As Integer,  _
                    ByVal chavefatura As Integer,  _
                    ByVal nparcela As Byte,  _
                    ByVal vencimento As Date,  _
                    ByVal valor As Double,  _
                    ByVal formapag As Integer,  _
                    ByVal codbanco As Integer,  _
                    ByVal agencia As String,  _
                    ByVal conta As String,  _
                    ByVal pessoa As String,  _
                    ByVal cpfcnpj As String,  _
                    ByVal status As Byte,  _
                    ByVal propostacancela As Integer,  _
                    ByVal dtpagamento As Date,  _
                    ByVal impostoretido As Single,  _
                    ByVal ntitulo As String,  _
                    ByVal parcelacalculo As Double,  _
                    ByVal codbandeira As Integer,  _
                    ByVal ncartao As String,  _
                    ByVal validadecartao As String,  _
                    ByVal obscartao As String) As seg_parcelasRow
            Dim rowseg_parcelasRow As seg_parcelasRow = CType(Me.NewRow,seg_parcelasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chaveproposta, chavefatura, nparcela, vencimento, valor, formapag, codbanco, agencia, conta, pessoa, cpfcnpj, status, propostacancela, dtpagamento, impostoretido, ntitulo, parcelacalculo, codbandeira, ncartao, validadecartao, obscartao}
            rowseg_parcelasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowseg_parcelasRow)
            Return rowseg_parcelasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychaveparcela(ByVal chaveparcela As Integer) As seg_parcelasRow
            Return CType(Me.Rows.Find(New Object() {chaveparcela}),seg_parcelasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_parcelasDataTable = CType(MyBase.Clone,seg_parcelasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_parcelasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchaveparcela = MyBase.Columns("chaveparcela")
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columnchavefatura = MyBase.Columns("chavefatura")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columnvencimento = MyBase.Columns("vencimento")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columnformapag = MyBase.Columns("formapag")
            Me.columncodbanco = MyBase.Columns("codbanco")
            Me.columnagencia = MyBase.Columns("agencia")
            Me.columnconta = MyBase.Columns("conta")
            Me.columnpessoa = MyBase.Columns("pessoa")
            Me.columncpfcnpj = MyBase.Columns("cpfcnpj")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnpropostacancela = MyBase.Columns("propostacancela")
            Me.columndtpagamento = MyBase.Columns("dtpagamento")
            Me.columnimpostoretido = MyBase.Columns("impostoretido")
            Me.columnntitulo = MyBase.Columns("ntitulo")
            Me.columnparcelacalculo = MyBase.Columns("parcelacalculo")
            Me.columncodbandeira = MyBase.Columns("codbandeira")
            Me.columnncartao = MyBase.Columns("ncartao")
            Me.columnvalidadecartao = MyBase.Columns("validadecartao")
            Me.columnobscartao = MyBase.Columns("obscartao")
        End Sub
        
    End Class
    
End Class
