Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCadAux"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsCadAux
    Inherits Global.System.Data.DataSet
    
    Private tableseguradoras_agenda As seguradoras_agendaDataTable
    
    Private tableusoveiculo As usoveiculoDataTable
    
    Private tableprodutores As produtoresDataTable
    
    Private tableapoiorateio As apoiorateioDataTable
    
    Private tablegruposproposta As grupospropostaDataTable
    
    Private tableapoiostatusprospect As apoiostatusprospectDataTable
    
    Private tableapoiostatusatendimento As apoiostatusatendimentoDataTable
    
    Private tableapoioatendimento As apoioatendimentoDataTable
    
    Private tableapoiofluxoca As apoiofluxocaDataTable
    
    Private tableconfigura_ca As configura_caDataTable
    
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
            If (Not (ds.Tables("seguradoras_agenda")) Is Nothing) Then
                MyBase.Tables.Add(New seguradoras_agendaDataTable(ds.Tables("seguradoras_agenda")))
            End If
            If (Not (ds.Tables("usoveiculo")) Is Nothing) Then
                MyBase.Tables.Add(New usoveiculoDataTable(ds.Tables("usoveiculo")))
            End If
            If (Not (ds.Tables("produtores")) Is Nothing) Then
                MyBase.Tables.Add(New produtoresDataTable(ds.Tables("produtores")))
            End If
            If (Not (ds.Tables("apoiorateio")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorateioDataTable(ds.Tables("apoiorateio")))
            End If
            If (Not (ds.Tables("gruposproposta")) Is Nothing) Then
                MyBase.Tables.Add(New grupospropostaDataTable(ds.Tables("gruposproposta")))
            End If
            If (Not (ds.Tables("apoiostatusprospect")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusprospectDataTable(ds.Tables("apoiostatusprospect")))
            End If
            If (Not (ds.Tables("apoiostatusatendimento")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusatendimentoDataTable(ds.Tables("apoiostatusatendimento")))
            End If
            If (Not (ds.Tables("apoioatendimento")) Is Nothing) Then
                MyBase.Tables.Add(New apoioatendimentoDataTable(ds.Tables("apoioatendimento")))
            End If
            If (Not (ds.Tables("apoiofluxoca")) Is Nothing) Then
                MyBase.Tables.Add(New apoiofluxocaDataTable(ds.Tables("apoiofluxoca")))
            End If
            If (Not (ds.Tables("configura_ca")) Is Nothing) Then
                MyBase.Tables.Add(New configura_caDataTable(ds.Tables("configura_ca")))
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
    Public ReadOnly Property seguradoras_agenda() As seguradoras_agendaDataTable
        Get
            Return Me.tableseguradoras_agenda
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
    Public ReadOnly Property produtores() As produtoresDataTable
        Get
            Return Me.tableprodutores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiorateio() As apoiorateioDataTable
        Get
            Return Me.tableapoiorateio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gruposproposta() As grupospropostaDataTable
        Get
            Return Me.tablegruposproposta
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
    Public ReadOnly Property apoiostatusatendimento() As apoiostatusatendimentoDataTable
        Get
            Return Me.tableapoiostatusatendimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoioatendimento() As apoioatendimentoDataTable
        Get
            Return Me.tableapoioatendimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property apoiofluxoca() As apoiofluxocaDataTable
        Get
            Return Me.tableapoiofluxoca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property configura_ca() As configura_caDataTable
        Get
            Return Me.tableconfigura_ca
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
        Dim cln As dsCadAux = CType(MyBase.Clone,dsCadAux)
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
            If (Not (ds.Tables("seguradoras_agenda")) Is Nothing) Then
                MyBase.Tables.Add(New seguradoras_agendaDataTable(ds.Tables("seguradoras_agenda")))
            End If
            If (Not (ds.Tables("usoveiculo")) Is Nothing) Then
                MyBase.Tables.Add(New usoveiculoDataTable(ds.Tables("usoveiculo")))
            End If
            If (Not (ds.Tables("produtores")) Is Nothing) Then
                MyBase.Tables.Add(New produtoresDataTable(ds.Tables("produtores")))
            End If
            If (Not (ds.Tables("apoiorateio")) Is Nothing) Then
                MyBase.Tables.Add(New apoiorateioDataTable(ds.Tables("apoiorateio")))
            End If
            If (Not (ds.Tables("gruposproposta")) Is Nothing) Then
                MyBase.Tables.Add(New grupospropostaDataTable(ds.Tables("gruposproposta")))
            End If
            If (Not (ds.Tables("apoiostatusprospect")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusprospectDataTable(ds.Tables("apoiostatusprospect")))
            End If
            If (Not (ds.Tables("apoiostatusatendimento")) Is Nothing) Then
                MyBase.Tables.Add(New apoiostatusatendimentoDataTable(ds.Tables("apoiostatusatendimento")))
            End If
            If (Not (ds.Tables("apoioatendimento")) Is Nothing) Then
                MyBase.Tables.Add(New apoioatendimentoDataTable(ds.Tables("apoioatendimento")))
            End If
            If (Not (ds.Tables("apoiofluxoca")) Is Nothing) Then
                MyBase.Tables.Add(New apoiofluxocaDataTable(ds.Tables("apoiofluxoca")))
            End If
            If (Not (ds.Tables("configura_ca")) Is Nothing) Then
                MyBase.Tables.Add(New configura_caDataTable(ds.Tables("configura_ca")))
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
        Me.tableseguradoras_agenda = CType(MyBase.Tables("seguradoras_agenda"),seguradoras_agendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableseguradoras_agenda) Is Nothing) Then
                Me.tableseguradoras_agenda.InitVars
            End If
        End If
        Me.tableusoveiculo = CType(MyBase.Tables("usoveiculo"),usoveiculoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusoveiculo) Is Nothing) Then
                Me.tableusoveiculo.InitVars
            End If
        End If
        Me.tableprodutores = CType(MyBase.Tables("produtores"),produtoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprodutores) Is Nothing) Then
                Me.tableprodutores.InitVars
            End If
        End If
        Me.tableapoiorateio = CType(MyBase.Tables("apoiorateio"),apoiorateioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiorateio) Is Nothing) Then
                Me.tableapoiorateio.InitVars
            End If
        End If
        Me.tablegruposproposta = CType(MyBase.Tables("gruposproposta"),grupospropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegruposproposta) Is Nothing) Then
                Me.tablegruposproposta.InitVars
            End If
        End If
        Me.tableapoiostatusprospect = CType(MyBase.Tables("apoiostatusprospect"),apoiostatusprospectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiostatusprospect) Is Nothing) Then
                Me.tableapoiostatusprospect.InitVars
            End If
        End If
        Me.tableapoiostatusatendimento = CType(MyBase.Tables("apoiostatusatendimento"),apoiostatusatendimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiostatusatendimento) Is Nothing) Then
                Me.tableapoiostatusatendimento.InitVars
            End If
        End If
        Me.tableapoioatendimento = CType(MyBase.Tables("apoioatendimento"),apoioatendimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioatendimento) Is Nothing) Then
                Me.tableapoioatendimento.InitVars
            End If
        End If
        Me.tableapoiofluxoca = CType(MyBase.Tables("apoiofluxoca"),apoiofluxocaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiofluxoca) Is Nothing) Then
                Me.tableapoiofluxoca.InitVars
            End If
        End If
        Me.tableconfigura_ca = CType(MyBase.Tables("configura_ca"),configura_caDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconfigura_ca) Is Nothing) Then
                Me.tableconfigura_ca.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCadAux"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCadAux.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableseguradoras_agenda = New seguradoras_agendaDataTable()
        MyBase.Tables.Add(Me.tableseguradoras_agenda)
        Me.tableusoveiculo = New usoveiculoDataTable()
        MyBase.Tables.Add(Me.tableusoveiculo)
        Me.tableprodutores = New produtoresDataTable()
        MyBase.Tables.Add(Me.tableprodutores)
        Me.tableapoiorateio = New apoiorateioDataTable()
        MyBase.Tables.Add(Me.tableapoiorateio)
        Me.tablegruposproposta = New grupospropostaDataTable()
        MyBase.Tables.Add(Me.tablegruposproposta)
        Me.tableapoiostatusprospect = New apoiostatusprospectDataTable()
        MyBase.Tables.Add(Me.tableapoiostatusprospect)
        Me.tableapoiostatusatendimento = New apoiostatusatendimentoDataTable()
        MyBase.Tables.Add(Me.tableapoiostatusatendimento)
        Me.tableapoioatendimento = New apoioatendimentoDataTable()
        MyBase.Tables.Add(Me.tableapoioatendimento)
        Me.tableapoiofluxoca = New apoiofluxocaDataTable()
        MyBase.Tables.Add(Me.tableapoiofluxoca)
        Me.tableconfigura_ca = New configura_caDataTable()
        MyBase.Tables.Add(Me.tableconfigura_ca)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeseguradoras_agenda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeusoveiculo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprodutores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiorateio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegruposproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiostatusprospect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiostatusatendimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioatendimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiofluxoca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeconfigura_ca() As Boolean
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
        Dim ds As dsCadAux = New dsCadAux()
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
    Partial Public Class seguradoras_agendaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchagenda As Global.System.Data.DataColumn
        
        Private columncodseg As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columndepto As Global.System.Data.DataColumn
        
        Private columnfones As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seguradoras_agenda"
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
        Public ReadOnly Property chagendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchagenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codsegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodseg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As seguradoras_agendaRow
            Get
                Return CType(Me.Rows(index),seguradoras_agendaRow)
            End Get
        End Property
        
        Public Event seguradoras_agendaRowChanging As seguradoras_agendaRowChangeEventHandler
        
        Public Event seguradoras_agendaRowChanged As seguradoras_agendaRowChangeEventHandler
        
        Public Event seguradoras_agendaRowDeleting As seguradoras_agendaRowChangeEventHandler
        
        Public Event seguradoras_agendaRowDeleted As seguradoras_agendaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addseguradoras_agendaRow(ByVal row As seguradoras_agendaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addseguradoras_agendaRow(ByVal codseg As Integer, ByVal nome As String, ByVal depto As String, ByVal fones As String, ByVal email As String, ByVal obs As String) As seguradoras_agendaRow
            Dim rowseguradoras_agendaRow As seguradoras_agendaRow = CType(Me.NewRow,seguradoras_agendaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, codseg, nome, depto, fones, email, obs}
            rowseguradoras_agendaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowseguradoras_agendaRow)
            Return rowseguradoras_agendaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychagenda(ByVal chagenda As Integer) As seguradoras_agendaRow
            Return CType(Me.Rows.Find(New Object() {chagenda}),seguradoras_agendaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seguradoras_agendaDataTable = CType(MyBase.Clone,seguradoras_agendaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seguradoras_agendaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchagenda = MyBase.Columns("chagenda")
            Me.columncodseg = MyBase.Columns("codseg")
            Me.columnnome = MyBase.Columns("nome")
            Me.columndepto = MyBase.Columns("depto")
            Me.columnfones = MyBase.Columns("fones")
            Me.columnemail = MyBase.Columns("email")
            Me.columnobs = MyBase.Columns("obs")
        End Sub
        
    End Class
    
End Class
