'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCarta"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsCarta
    Inherits Global.System.Data.DataSet
    
    Private tableCartas As CartasDataTable
    
    Private tablelicenciamento As licenciamentoDataTable
    
    Private tablecnh As cnhDataTable
    
    Private tablemala As malaDataTable
    
    Private tableemissaoapolice As emissaoapoliceDataTable
    
    Private tablerelatorio_licenciamento As relatorio_licenciamentoDataTable
    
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
            If (Not (ds.Tables("Cartas")) Is Nothing) Then
                MyBase.Tables.Add(New CartasDataTable(ds.Tables("Cartas")))
            End If
            If (Not (ds.Tables("licenciamento")) Is Nothing) Then
                MyBase.Tables.Add(New licenciamentoDataTable(ds.Tables("licenciamento")))
            End If
            If (Not (ds.Tables("cnh")) Is Nothing) Then
                MyBase.Tables.Add(New cnhDataTable(ds.Tables("cnh")))
            End If
            If (Not (ds.Tables("mala")) Is Nothing) Then
                MyBase.Tables.Add(New malaDataTable(ds.Tables("mala")))
            End If
            If (Not (ds.Tables("emissaoapolice")) Is Nothing) Then
                MyBase.Tables.Add(New emissaoapoliceDataTable(ds.Tables("emissaoapolice")))
            End If
            If (Not (ds.Tables("relatorio_licenciamento")) Is Nothing) Then
                MyBase.Tables.Add(New relatorio_licenciamentoDataTable(ds.Tables("relatorio_licenciamento")))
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
    Public ReadOnly Property Cartas() As CartasDataTable
        Get
            Return Me.tableCartas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property licenciamento() As licenciamentoDataTable
        Get
            Return Me.tablelicenciamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cnh() As cnhDataTable
        Get
            Return Me.tablecnh
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mala() As malaDataTable
        Get
            Return Me.tablemala
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property emissaoapolice() As emissaoapoliceDataTable
        Get
            Return Me.tableemissaoapolice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property relatorio_licenciamento() As relatorio_licenciamentoDataTable
        Get
            Return Me.tablerelatorio_licenciamento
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
        Dim cln As dsCarta = CType(MyBase.Clone,dsCarta)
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
            If (Not (ds.Tables("Cartas")) Is Nothing) Then
                MyBase.Tables.Add(New CartasDataTable(ds.Tables("Cartas")))
            End If
            If (Not (ds.Tables("licenciamento")) Is Nothing) Then
                MyBase.Tables.Add(New licenciamentoDataTable(ds.Tables("licenciamento")))
            End If
            If (Not (ds.Tables("cnh")) Is Nothing) Then
                MyBase.Tables.Add(New cnhDataTable(ds.Tables("cnh")))
            End If
            If (Not (ds.Tables("mala")) Is Nothing) Then
                MyBase.Tables.Add(New malaDataTable(ds.Tables("mala")))
            End If
            If (Not (ds.Tables("emissaoapolice")) Is Nothing) Then
                MyBase.Tables.Add(New emissaoapoliceDataTable(ds.Tables("emissaoapolice")))
            End If
            If (Not (ds.Tables("relatorio_licenciamento")) Is Nothing) Then
                MyBase.Tables.Add(New relatorio_licenciamentoDataTable(ds.Tables("relatorio_licenciamento")))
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
        Me.tableCartas = CType(MyBase.Tables("Cartas"),CartasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCartas) Is Nothing) Then
                Me.tableCartas.InitVars
            End If
        End If
        Me.tablelicenciamento = CType(MyBase.Tables("licenciamento"),licenciamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelicenciamento) Is Nothing) Then
                Me.tablelicenciamento.InitVars
            End If
        End If
        Me.tablecnh = CType(MyBase.Tables("cnh"),cnhDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecnh) Is Nothing) Then
                Me.tablecnh.InitVars
            End If
        End If
        Me.tablemala = CType(MyBase.Tables("mala"),malaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemala) Is Nothing) Then
                Me.tablemala.InitVars
            End If
        End If
        Me.tableemissaoapolice = CType(MyBase.Tables("emissaoapolice"),emissaoapoliceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemissaoapolice) Is Nothing) Then
                Me.tableemissaoapolice.InitVars
            End If
        End If
        Me.tablerelatorio_licenciamento = CType(MyBase.Tables("relatorio_licenciamento"),relatorio_licenciamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerelatorio_licenciamento) Is Nothing) Then
                Me.tablerelatorio_licenciamento.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCarta"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCarta.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCartas = New CartasDataTable()
        MyBase.Tables.Add(Me.tableCartas)
        Me.tablelicenciamento = New licenciamentoDataTable()
        MyBase.Tables.Add(Me.tablelicenciamento)
        Me.tablecnh = New cnhDataTable()
        MyBase.Tables.Add(Me.tablecnh)
        Me.tablemala = New malaDataTable()
        MyBase.Tables.Add(Me.tablemala)
        Me.tableemissaoapolice = New emissaoapoliceDataTable()
        MyBase.Tables.Add(Me.tableemissaoapolice)
        Me.tablerelatorio_licenciamento = New relatorio_licenciamentoDataTable()
        MyBase.Tables.Add(Me.tablerelatorio_licenciamento)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCartas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelicenciamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecnh() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemala() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeemissaoapolice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerelatorio_licenciamento() As Boolean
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
        Dim ds As dsCarta = New dsCarta()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CartasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnTit1 As Global.System.Data.DataColumn
        
        Private columnTit2 As Global.System.Data.DataColumn
        
        Private columnTit3 As Global.System.Data.DataColumn
        
        Private columnTit4 As Global.System.Data.DataColumn
        
        Private columnTit5 As Global.System.Data.DataColumn
        
        Private columnDes1 As Global.System.Data.DataColumn
        
        Private columnDes2 As Global.System.Data.DataColumn
        
        Private columnDes3 As Global.System.Data.DataColumn
        
        Private columnDes4 As Global.System.Data.DataColumn
        
        Private columnDes5 As Global.System.Data.DataColumn
        
        Private columnLogoAssina As Global.System.Data.DataColumn
        
        Private columnLinhaAssina As Global.System.Data.DataColumn
        
        Private columnNomeAssina As Global.System.Data.DataColumn
        
        Private columnProdutor As Global.System.Data.DataColumn
        
        Private columnFoneProdutor As Global.System.Data.DataColumn
        
        Private columnEmailProdutor As Global.System.Data.DataColumn
        
        Private columnEndereco As Global.System.Data.DataColumn
        
        Private columnBairro As Global.System.Data.DataColumn
        
        Private columnCidade As Global.System.Data.DataColumn
        
        Private columnCEP As Global.System.Data.DataColumn
        
        Private columnCarne As Global.System.Data.DataColumn
        
        Private columnTit6 As Global.System.Data.DataColumn
        
        Private columnTit7 As Global.System.Data.DataColumn
        
        Private columnTit8 As Global.System.Data.DataColumn
        
        Private columnDes6 As Global.System.Data.DataColumn
        
        Private columnDes7 As Global.System.Data.DataColumn
        
        Private columnDes8 As Global.System.Data.DataColumn
        
        Private columndatacarta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Cartas"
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
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoAssinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoAssina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinhaAssinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinhaAssina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeAssinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeAssina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProdutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoneProdutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoneProdutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailProdutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailProdutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnderecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndereco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CarneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tit8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTit8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Des8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datacartaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatacarta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CartasRow
            Get
                Return CType(Me.Rows(index),CartasRow)
            End Get
        End Property
        
        Public Event CartasRowChanging As CartasRowChangeEventHandler
        
        Public Event CartasRowChanged As CartasRowChangeEventHandler
        
        Public Event CartasRowDeleting As CartasRowChangeEventHandler
        
        Public Event CartasRowDeleted As CartasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCartasRow(ByVal row As CartasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCartasRow( _
                    ByVal Cliente As String,  _
                    ByVal Tit1 As String,  _
                    ByVal Tit2 As String,  _
                    ByVal Tit3 As String,  _
                    ByVal Tit4 As String,  _
                    ByVal Tit5 As String,  _
                    ByVal Des1 As String,  _
                    ByVal Des2 As String,  _
                    ByVal Des3 As String,  _
                    ByVal Des4 As String,  _
                    ByVal Des5 As String,  _
                    ByVal LogoAssina As String,  _
                    ByVal LinhaAssina As String,  _
                    ByVal NomeAssina As String,  _
                    ByVal Produtor As String,  _
                    ByVal FoneProdutor As String,  _
                    ByVal EmailProdutor As String,  _
                    ByVal Endereco As String,  _
                    ByVal Bairro As String,  _
                    ByVal Cidade As String,  _
                    ByVal CEP As String,  _
                    ByVal Carne As String,  _
                    ByVal Tit6 As String,  _
                    ByVal Tit7 As String,  _
                    ByVal Tit8 As String,  _
                    ByVal Des6 As String,  _
                    ByVal Des7 As String,  _
                    ByVal Des8 As String,  _
                    ByVal datacarta As String) As CartasRow
            Dim rowCartasRow As CartasRow = CType(Me.NewRow,CartasRow)
            Dim columnValuesArray() As Object = New Object() {Cliente, Tit1, Tit2, Tit3, Tit4, Tit5, Des1, Des2, Des3, Des4, Des5, LogoAssina, LinhaAssina, NomeAssina, Produtor, FoneProdutor, EmailProdutor, Endereco, Bairro, Cidade, CEP, Carne, Tit6, Tit7, Tit8, Des6, Des7, Des8, datacarta}
            rowCartasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCartasRow)
            Return rowCartasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CartasDataTable = CType(MyBase.Clone,CartasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CartasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnTit1 = MyBase.Columns("Tit1")
            Me.columnTit2 = MyBase.Columns("Tit2")
            Me.columnTit3 = MyBase.Columns("Tit3")
            Me.columnTit4 = MyBase.Columns("Tit4")
            Me.columnTit5 = MyBase.Columns("Tit5")
            Me.columnDes1 = MyBase.Columns("Des1")
            Me.columnDes2 = MyBase.Columns("Des2")
            Me.columnDes3 = MyBase.Columns("Des3")
            Me.columnDes4 = MyBase.Columns("Des4")
            Me.columnDes5 = MyBase.Columns("Des5")
            Me.columnLogoAssina = MyBase.Columns("LogoAssina")
            Me.columnLinhaAssina = MyBase.Columns("LinhaAssina")
            Me.columnNomeAssina = MyBase.Columns("NomeAssina")
            Me.columnProdutor = MyBase.Columns("Produtor")
            Me.columnFoneProdutor = MyBase.Columns("FoneProdutor")
            Me.columnEmailProdutor = MyBase.Columns("EmailProdutor")
            Me.columnEndereco = MyBase.Columns("Endereco")
            Me.columnBairro = MyBase.Columns("Bairro")
            Me.columnCidade = MyBase.Columns("Cidade")
            Me.columnCEP = MyBase.Columns("CEP")
            Me.columnCarne = MyBase.Columns("Carne")
            Me.columnTit6 = MyBase.Columns("Tit6")
            Me.columnTit7 = MyBase.Columns("Tit7")
            Me.columnTit8 = MyBase.Columns("Tit8")
            Me.columnDes6 = MyBase.Columns("Des6")
            Me.columnDes7 = MyBase.Columns("Des7")
            Me.columnDes8 = MyBase.Columns("Des8")
            Me.columndatacarta = MyBase.Columns("datacarta")
        End Sub
        
    End Class
    
End Class
