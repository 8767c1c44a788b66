Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRelatorios"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsRelatorios
    Inherits Global.System.Data.DataSet
    
    Private tablelancamentos As lancamentosDataTable
    
    Private tablecheques As chequesDataTable
    
    Private tablechequesterceiros1 As chequesterceiros1DataTable
    
    Private tablechequesterceiros2 As chequesterceiros2DataTable
    
    Private tableacumulado As acumuladoDataTable
    
    Private tablesemanal As semanalDataTable
    
    Private tablepizza As pizzaDataTable
    
    Private tablefluxodecaixa As fluxodecaixaDataTable
    
    Private tablefluxodecaixarel As fluxodecaixarelDataTable
    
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
            If (Not (ds.Tables("lancamentos")) Is Nothing) Then
                MyBase.Tables.Add(New lancamentosDataTable(ds.Tables("lancamentos")))
            End If
            If (Not (ds.Tables("cheques")) Is Nothing) Then
                MyBase.Tables.Add(New chequesDataTable(ds.Tables("cheques")))
            End If
            If (Not (ds.Tables("chequesterceiros1")) Is Nothing) Then
                MyBase.Tables.Add(New chequesterceiros1DataTable(ds.Tables("chequesterceiros1")))
            End If
            If (Not (ds.Tables("chequesterceiros2")) Is Nothing) Then
                MyBase.Tables.Add(New chequesterceiros2DataTable(ds.Tables("chequesterceiros2")))
            End If
            If (Not (ds.Tables("acumulado")) Is Nothing) Then
                MyBase.Tables.Add(New acumuladoDataTable(ds.Tables("acumulado")))
            End If
            If (Not (ds.Tables("semanal")) Is Nothing) Then
                MyBase.Tables.Add(New semanalDataTable(ds.Tables("semanal")))
            End If
            If (Not (ds.Tables("pizza")) Is Nothing) Then
                MyBase.Tables.Add(New pizzaDataTable(ds.Tables("pizza")))
            End If
            If (Not (ds.Tables("fluxodecaixa")) Is Nothing) Then
                MyBase.Tables.Add(New fluxodecaixaDataTable(ds.Tables("fluxodecaixa")))
            End If
            If (Not (ds.Tables("fluxodecaixarel")) Is Nothing) Then
                MyBase.Tables.Add(New fluxodecaixarelDataTable(ds.Tables("fluxodecaixarel")))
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
    Public ReadOnly Property lancamentos() As lancamentosDataTable
        Get
            Return Me.tablelancamentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cheques() As chequesDataTable
        Get
            Return Me.tablecheques
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chequesterceiros1() As chequesterceiros1DataTable
        Get
            Return Me.tablechequesterceiros1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chequesterceiros2() As chequesterceiros2DataTable
        Get
            Return Me.tablechequesterceiros2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acumulado() As acumuladoDataTable
        Get
            Return Me.tableacumulado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property semanal() As semanalDataTable
        Get
            Return Me.tablesemanal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pizza() As pizzaDataTable
        Get
            Return Me.tablepizza
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fluxodecaixa() As fluxodecaixaDataTable
        Get
            Return Me.tablefluxodecaixa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fluxodecaixarel() As fluxodecaixarelDataTable
        Get
            Return Me.tablefluxodecaixarel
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
        Dim cln As dsRelatorios = CType(MyBase.Clone,dsRelatorios)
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
            If (Not (ds.Tables("lancamentos")) Is Nothing) Then
                MyBase.Tables.Add(New lancamentosDataTable(ds.Tables("lancamentos")))
            End If
            If (Not (ds.Tables("cheques")) Is Nothing) Then
                MyBase.Tables.Add(New chequesDataTable(ds.Tables("cheques")))
            End If
            If (Not (ds.Tables("chequesterceiros1")) Is Nothing) Then
                MyBase.Tables.Add(New chequesterceiros1DataTable(ds.Tables("chequesterceiros1")))
            End If
            If (Not (ds.Tables("chequesterceiros2")) Is Nothing) Then
                MyBase.Tables.Add(New chequesterceiros2DataTable(ds.Tables("chequesterceiros2")))
            End If
            If (Not (ds.Tables("acumulado")) Is Nothing) Then
                MyBase.Tables.Add(New acumuladoDataTable(ds.Tables("acumulado")))
            End If
            If (Not (ds.Tables("semanal")) Is Nothing) Then
                MyBase.Tables.Add(New semanalDataTable(ds.Tables("semanal")))
            End If
            If (Not (ds.Tables("pizza")) Is Nothing) Then
                MyBase.Tables.Add(New pizzaDataTable(ds.Tables("pizza")))
            End If
            If (Not (ds.Tables("fluxodecaixa")) Is Nothing) Then
                MyBase.Tables.Add(New fluxodecaixaDataTable(ds.Tables("fluxodecaixa")))
            End If
            If (Not (ds.Tables("fluxodecaixarel")) Is Nothing) Then
                MyBase.Tables.Add(New fluxodecaixarelDataTable(ds.Tables("fluxodecaixarel")))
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
        Me.tablelancamentos = CType(MyBase.Tables("lancamentos"),lancamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelancamentos) Is Nothing) Then
                Me.tablelancamentos.InitVars
            End If
        End If
        Me.tablecheques = CType(MyBase.Tables("cheques"),chequesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheques) Is Nothing) Then
                Me.tablecheques.InitVars
            End If
        End If
        Me.tablechequesterceiros1 = CType(MyBase.Tables("chequesterceiros1"),chequesterceiros1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechequesterceiros1) Is Nothing) Then
                Me.tablechequesterceiros1.InitVars
            End If
        End If
        Me.tablechequesterceiros2 = CType(MyBase.Tables("chequesterceiros2"),chequesterceiros2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechequesterceiros2) Is Nothing) Then
                Me.tablechequesterceiros2.InitVars
            End If
        End If
        Me.tableacumulado = CType(MyBase.Tables("acumulado"),acumuladoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacumulado) Is Nothing) Then
                Me.tableacumulado.InitVars
            End If
        End If
        Me.tablesemanal = CType(MyBase.Tables("semanal"),semanalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesemanal) Is Nothing) Then
                Me.tablesemanal.InitVars
            End If
        End If
        Me.tablepizza = CType(MyBase.Tables("pizza"),pizzaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepizza) Is Nothing) Then
                Me.tablepizza.InitVars
            End If
        End If
        Me.tablefluxodecaixa = CType(MyBase.Tables("fluxodecaixa"),fluxodecaixaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefluxodecaixa) Is Nothing) Then
                Me.tablefluxodecaixa.InitVars
            End If
        End If
        Me.tablefluxodecaixarel = CType(MyBase.Tables("fluxodecaixarel"),fluxodecaixarelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefluxodecaixarel) Is Nothing) Then
                Me.tablefluxodecaixarel.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRelatorios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRelatorios.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelancamentos = New lancamentosDataTable
        MyBase.Tables.Add(Me.tablelancamentos)
        Me.tablecheques = New chequesDataTable
        MyBase.Tables.Add(Me.tablecheques)
        Me.tablechequesterceiros1 = New chequesterceiros1DataTable
        MyBase.Tables.Add(Me.tablechequesterceiros1)
        Me.tablechequesterceiros2 = New chequesterceiros2DataTable
        MyBase.Tables.Add(Me.tablechequesterceiros2)
        Me.tableacumulado = New acumuladoDataTable
        MyBase.Tables.Add(Me.tableacumulado)
        Me.tablesemanal = New semanalDataTable
        MyBase.Tables.Add(Me.tablesemanal)
        Me.tablepizza = New pizzaDataTable
        MyBase.Tables.Add(Me.tablepizza)
        Me.tablefluxodecaixa = New fluxodecaixaDataTable
        MyBase.Tables.Add(Me.tablefluxodecaixa)
        Me.tablefluxodecaixarel = New fluxodecaixarelDataTable
        MyBase.Tables.Add(Me.tablefluxodecaixarel)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelancamentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecheques() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializechequesterceiros1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializechequesterceiros2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeacumulado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesemanal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepizza() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefluxodecaixa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefluxodecaixarel() As Boolean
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
        Dim ds As dsRelatorios = New dsRelatorios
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
    Partial Public Class lancamentosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchavecpagar As Global.System.Data.DataColumn
        
        Private columntipo As Global.System.Data.DataColumn
        
        Private columnloja As Global.System.Data.DataColumn
        
        Private columnconta As Global.System.Data.DataColumn
        
        Private columnfornecedor As Global.System.Data.DataColumn
        
        Private columndocumento As Global.System.Data.DataColumn
        
        Private columnemissao As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columnparcelas As Global.System.Data.DataColumn
        
        Private columnvencimento As Global.System.Data.DataColumn
        
        Private columnpagamento As Global.System.Data.DataColumn
        
        Private columnvlpago As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lancamentos"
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
        Public ReadOnly Property chavecpagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavecpagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fornecedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfornecedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlpagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlpago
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lancamentosRow
            Get
                Return CType(Me.Rows(index),lancamentosRow)
            End Get
        End Property
        
        Public Event lancamentosRowChanging As lancamentosRowChangeEventHandler
        
        Public Event lancamentosRowChanged As lancamentosRowChangeEventHandler
        
        Public Event lancamentosRowDeleting As lancamentosRowChangeEventHandler
        
        Public Event lancamentosRowDeleted As lancamentosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddlancamentosRow(ByVal row As lancamentosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddlancamentosRow(ByVal chavecpagar As String, ByVal tipo As String, ByVal loja As String, ByVal conta As String, ByVal fornecedor As String, ByVal documento As String, ByVal emissao As String, ByVal valor As String, ByVal parcelas As String, ByVal vencimento As String, ByVal pagamento As String, ByVal vlpago As String) As lancamentosRow
            Dim rowlancamentosRow As lancamentosRow = CType(Me.NewRow,lancamentosRow)
            Dim columnValuesArray() As Object = New Object() {chavecpagar, tipo, loja, conta, fornecedor, documento, emissao, valor, parcelas, vencimento, pagamento, vlpago}
            rowlancamentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlancamentosRow)
            Return rowlancamentosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lancamentosDataTable = CType(MyBase.Clone,lancamentosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lancamentosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchavecpagar = MyBase.Columns("chavecpagar")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnloja = MyBase.Columns("loja")
            Me.columnconta = MyBase.Columns("conta")
            Me.columnfornecedor = MyBase.Columns("fornecedor")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columnemissao = MyBase.Columns("emissao")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columnparcelas = MyBase.Columns("parcelas")
            Me.columnvencimento = MyBase.Columns("vencimento")
            Me.columnpagamento = MyBase.Columns("pagamento")
            Me.columnvlpago = MyBase.Columns("vlpago")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchavecpagar = New Global.System.Data.DataColumn("chavecpagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavecpagar)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columnloja = New Global.System.Data.DataColumn("loja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloja)
            Me.columnconta = New Global.System.Data.DataColumn("conta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconta)
            Me.columnfornecedor = New Global.System.Data.DataColumn("fornecedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfornecedor)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columnemissao = New Global.System.Data.DataColumn("emissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemissao)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columnparcelas = New Global.System.Data.DataColumn("parcelas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcelas)
            Me.columnvencimento = New Global.System.Data.DataColumn("vencimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvencimento)
            Me.columnpagamento = New Global.System.Data.DataColumn("pagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagamento)
            Me.columnvlpago = New Global.System.Data.DataColumn("vlpago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlpago)
        End Sub
        
    End Class
    
End Class
