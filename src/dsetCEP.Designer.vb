'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsetCEP"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsetCEP
    Inherits Global.System.Data.DataSet
    
    Private tablecepRUA As cepRUADataTable
    
    Private tablecepIncompleto As cepIncompletoDataTable
    
    Private tablecepcidade As cepcidadeDataTable
    
    Private tablecepBusca As cepBuscaDataTable
    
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
            If (Not (ds.Tables("cepRUA")) Is Nothing) Then
                MyBase.Tables.Add(New cepRUADataTable(ds.Tables("cepRUA")))
            End If
            If (Not (ds.Tables("cepIncompleto")) Is Nothing) Then
                MyBase.Tables.Add(New cepIncompletoDataTable(ds.Tables("cepIncompleto")))
            End If
            If (Not (ds.Tables("cepcidade")) Is Nothing) Then
                MyBase.Tables.Add(New cepcidadeDataTable(ds.Tables("cepcidade")))
            End If
            If (Not (ds.Tables("cepBusca")) Is Nothing) Then
                MyBase.Tables.Add(New cepBuscaDataTable(ds.Tables("cepBusca")))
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
    Public ReadOnly Property cepRUA() As cepRUADataTable
        Get
            Return Me.tablecepRUA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cepIncompleto() As cepIncompletoDataTable
        Get
            Return Me.tablecepIncompleto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cepcidade() As cepcidadeDataTable
        Get
            Return Me.tablecepcidade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cepBusca() As cepBuscaDataTable
        Get
            Return Me.tablecepBusca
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
        Dim cln As dsetCEP = CType(MyBase.Clone,dsetCEP)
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
            If (Not (ds.Tables("cepRUA")) Is Nothing) Then
                MyBase.Tables.Add(New cepRUADataTable(ds.Tables("cepRUA")))
            End If
            If (Not (ds.Tables("cepIncompleto")) Is Nothing) Then
                MyBase.Tables.Add(New cepIncompletoDataTable(ds.Tables("cepIncompleto")))
            End If
            If (Not (ds.Tables("cepcidade")) Is Nothing) Then
                MyBase.Tables.Add(New cepcidadeDataTable(ds.Tables("cepcidade")))
            End If
            If (Not (ds.Tables("cepBusca")) Is Nothing) Then
                MyBase.Tables.Add(New cepBuscaDataTable(ds.Tables("cepBusca")))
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
        Me.tablecepRUA = CType(MyBase.Tables("cepRUA"),cepRUADataTable)
        If (initTable = true) Then
            If (Not (Me.tablecepRUA) Is Nothing) Then
                Me.tablecepRUA.InitVars
            End If
        End If
        Me.tablecepIncompleto = CType(MyBase.Tables("cepIncompleto"),cepIncompletoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecepIncompleto) Is Nothing) Then
                Me.tablecepIncompleto.InitVars
            End If
        End If
        Me.tablecepcidade = CType(MyBase.Tables("cepcidade"),cepcidadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecepcidade) Is Nothing) Then
                Me.tablecepcidade.InitVars
            End If
        End If
        Me.tablecepBusca = CType(MyBase.Tables("cepBusca"),cepBuscaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecepBusca) Is Nothing) Then
                Me.tablecepBusca.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsetCEP"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetCEP.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecepRUA = New cepRUADataTable()
        MyBase.Tables.Add(Me.tablecepRUA)
        Me.tablecepIncompleto = New cepIncompletoDataTable()
        MyBase.Tables.Add(Me.tablecepIncompleto)
        Me.tablecepcidade = New cepcidadeDataTable()
        MyBase.Tables.Add(Me.tablecepcidade)
        Me.tablecepBusca = New cepBuscaDataTable()
        MyBase.Tables.Add(Me.tablecepBusca)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecepRUA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecepIncompleto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecepcidade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecepBusca() As Boolean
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
        Dim ds As dsetCEP = New dsetCEP()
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
    
    Public Delegate Sub cepRUARowChangeEventHandler(ByVal sender As Object, ByVal e As cepRUARowChangeEvent)
    
    Public Delegate Sub cepIncompletoRowChangeEventHandler(ByVal sender As Object, ByVal e As cepIncompletoRowChangeEvent)
    
    Public Delegate Sub cepcidadeRowChangeEventHandler(ByVal sender As Object, ByVal e As cepcidadeRowChangeEvent)
    
    Public Delegate Sub cepBuscaRowChangeEventHandler(ByVal sender As Object, ByVal e As cepBuscaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cepRUADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodigorua As Global.System.Data.DataColumn
        
        Private columnceprua_codigocidade As Global.System.Data.DataColumn
        
        Private columnceprua_codigobairro As Global.System.Data.DataColumn
        
        Private columntiporua As Global.System.Data.DataColumn
        
        Private columnnomerua As Global.System.Data.DataColumn
        
        Private columnnomeruac As Global.System.Data.DataColumn
        
        Private columnceprua As Global.System.Data.DataColumn
        
        Private columncepruac As Global.System.Data.DataColumn
        
        Private columncepcidade_codigocidade As Global.System.Data.DataColumn
        
        Private columnnomecidade As Global.System.Data.DataColumn
        
        Private columncodigouf As Global.System.Data.DataColumn
        
        Private columncepcidade As Global.System.Data.DataColumn
        
        Private columncepcidadec As Global.System.Data.DataColumn
        
        Private columncepbairro_codigobairro As Global.System.Data.DataColumn
        
        Private columnnomebairro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cepRUA"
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
        Public ReadOnly Property codigoruaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigorua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ceprua_codigocidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnceprua_codigocidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ceprua_codigobairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnceprua_codigobairro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tiporuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntiporua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeruaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomerua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeruacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeruac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepruaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnceprua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepruacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepruac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepcidade_codigocidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepcidade_codigocidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomecidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoufColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigouf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepcidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepcidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepcidadecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepcidadec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepbairro_codigobairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepbairro_codigobairro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomebairroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomebairro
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cepRUARow
            Get
                Return CType(Me.Rows(index),cepRUARow)
            End Get
        End Property
        
        Public Event cepRUARowChanging As cepRUARowChangeEventHandler
        
        Public Event cepRUARowChanged As cepRUARowChangeEventHandler
        
        Public Event cepRUARowDeleting As cepRUARowChangeEventHandler
        
        Public Event cepRUARowDeleted As cepRUARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcepRUARow(ByVal row As cepRUARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcepRUARow(ByVal codigorua As Double, ByVal ceprua_codigocidade As Double, ByVal ceprua_codigobairro As Double, ByVal tiporua As String, ByVal nomerua As String, ByVal nomeruac As String, ByVal ceprua As String, ByVal cepruac As Double, ByVal cepcidade_codigocidade As Double, ByVal nomecidade As String, ByVal codigouf As String, ByVal cepcidade As String, ByVal cepcidadec As Double, ByVal cepbairro_codigobairro As Double, ByVal nomebairro As String) As cepRUARow
            Dim rowcepRUARow As cepRUARow = CType(Me.NewRow,cepRUARow)
            Dim columnValuesArray() As Object = New Object() {codigorua, ceprua_codigocidade, ceprua_codigobairro, tiporua, nomerua, nomeruac, ceprua, cepruac, cepcidade_codigocidade, nomecidade, codigouf, cepcidade, cepcidadec, cepbairro_codigobairro, nomebairro}
            rowcepRUARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcepRUARow)
            Return rowcepRUARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cepRUADataTable = CType(MyBase.Clone,cepRUADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cepRUADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodigorua = MyBase.Columns("codigorua")
            Me.columnceprua_codigocidade = MyBase.Columns("ceprua_codigocidade")
            Me.columnceprua_codigobairro = MyBase.Columns("ceprua_codigobairro")
            Me.columntiporua = MyBase.Columns("tiporua")
            Me.columnnomerua = MyBase.Columns("nomerua")
            Me.columnnomeruac = MyBase.Columns("nomeruac")
            Me.columnceprua = MyBase.Columns("ceprua")
            Me.columncepruac = MyBase.Columns("cepruac")
            Me.columncepcidade_codigocidade = MyBase.Columns("cepcidade_codigocidade")
            Me.columnnomecidade = MyBase.Columns("nomecidade")
            Me.columncodigouf = MyBase.Columns("codigouf")
            Me.columncepcidade = MyBase.Columns("cepcidade")
            Me.columncepcidadec = MyBase.Columns("cepcidadec")
            Me.columncepbairro_codigobairro = MyBase.Columns("cepbairro_codigobairro")
            Me.columnnomebairro = MyBase.Columns("nomebairro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodigorua = New Global.System.Data.DataColumn("codigorua", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigorua)
            Me.columnceprua_codigocidade = New Global.System.Data.DataColumn("ceprua_codigocidade", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceprua_codigocidade)
            Me.columnceprua_codigobairro = New Global.System.Data.DataColumn("ceprua_codigobairro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceprua_codigobairro)
            Me.columntiporua = New Global.System.Data.DataColumn("tiporua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntiporua)
            Me.columnnomerua = New Global.System.Data.DataColumn("nomerua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomerua)
            Me.columnnomeruac = New Global.System.Data.DataColumn("nomeruac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeruac)
            Me.columnceprua = New Global.System.Data.DataColumn("ceprua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceprua)
            Me.columncepruac = New Global.System.Data.DataColumn("cepruac", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepruac)
            Me.columncepcidade_codigocidade = New Global.System.Data.DataColumn("cepcidade_codigocidade", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepcidade_codigocidade)
            Me.columnnomecidade = New Global.System.Data.DataColumn("nomecidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomecidade)
            Me.columncodigouf = New Global.System.Data.DataColumn("codigouf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigouf)
            Me.columncepcidade = New Global.System.Data.DataColumn("cepcidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepcidade)
            Me.columncepcidadec = New Global.System.Data.DataColumn("cepcidadec", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepcidadec)
            Me.columncepbairro_codigobairro = New Global.System.Data.DataColumn("cepbairro_codigobairro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepbairro_codigobairro)
            Me.columnnomebairro = New Global.System.Data.DataColumn("nomebairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomebairro)
            Me.columnceprua_codigocidade.Caption = "ceprua.codigocidade"
            Me.columnceprua_codigobairro.Caption = "ceprua.codigobairro"
            Me.columntiporua.MaxLength = 10
            Me.columnnomerua.MaxLength = 60
            Me.columnnomeruac.MaxLength = 30
            Me.columnceprua.MaxLength = 5
            Me.columncepcidade_codigocidade.Caption = "cepcidade.codigocidade"
            Me.columnnomecidade.MaxLength = 45
            Me.columncodigouf.MaxLength = 2
            Me.columncepcidade.MaxLength = 5
            Me.columncepbairro_codigobairro.Caption = "cepbairro.codigobairro"
            Me.columnnomebairro.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcepRUARow() As cepRUARow
            Return CType(Me.NewRow,cepRUARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cepRUARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cepRUARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cepRUARowChangedEvent) Is Nothing) Then
                RaiseEvent cepRUARowChanged(Me, New cepRUARowChangeEvent(CType(e.Row,cepRUARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cepRUARowChangingEvent) Is Nothing) Then
                RaiseEvent cepRUARowChanging(Me, New cepRUARowChangeEvent(CType(e.Row,cepRUARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cepRUARowDeletedEvent) Is Nothing) Then
                RaiseEvent cepRUARowDeleted(Me, New cepRUARowChangeEvent(CType(e.Row,cepRUARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cepRUARowDeletingEvent) Is Nothing) Then
                RaiseEvent cepRUARowDeleting(Me, New cepRUARowChangeEvent(CType(e.Row,cepRUARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecepRUARow(ByVal row As cepRUARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetCEP = New dsetCEP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cepRUADataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cepIncompletoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnExpr1000 As Global.System.Data.DataColumn
        
        Private columnExpr1001 As Global.System.Data.DataColumn
        
        Private columnNOMERUAC As Global.System.Data.DataColumn
        
        Private columnNOMEBAIRRO As Global.System.Data.DataColumn
        
        Private columnNOMECIDADE As Global.System.Data.DataColumn
        
        Private columnCODIGOUF As Global.System.Data.DataColumn
        
        Private columnCEPRUA As Global.System.Data.DataColumn
        
        Private columnCEPRUAC As Global.System.Data.DataColumn
        
        Private columnTIPORUA As Global.System.Data.DataColumn
        
        Private columnNOMERUA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cepIncompleto"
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
        Public ReadOnly Property Expr1000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMERUACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMERUAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMEBAIRROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMEBAIRRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMECIDADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMECIDADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODIGOUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGOUF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEPRUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPRUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEPRUACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPRUAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPORUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPORUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMERUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMERUA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cepIncompletoRow
            Get
                Return CType(Me.Rows(index),cepIncompletoRow)
            End Get
        End Property
        
        Public Event cepIncompletoRowChanging As cepIncompletoRowChangeEventHandler
        
        Public Event cepIncompletoRowChanged As cepIncompletoRowChangeEventHandler
        
        Public Event cepIncompletoRowDeleting As cepIncompletoRowChangeEventHandler
        
        Public Event cepIncompletoRowDeleted As cepIncompletoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcepIncompletoRow(ByVal row As cepIncompletoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcepIncompletoRow(ByVal Expr1000 As String, ByVal Expr1001 As String, ByVal NOMERUAC As String, ByVal NOMEBAIRRO As String, ByVal NOMECIDADE As String, ByVal CODIGOUF As String, ByVal CEPRUA As String, ByVal CEPRUAC As Double, ByVal TIPORUA As String, ByVal NOMERUA As String) As cepIncompletoRow
            Dim rowcepIncompletoRow As cepIncompletoRow = CType(Me.NewRow,cepIncompletoRow)
            Dim columnValuesArray() As Object = New Object() {Expr1000, Expr1001, NOMERUAC, NOMEBAIRRO, NOMECIDADE, CODIGOUF, CEPRUA, CEPRUAC, TIPORUA, NOMERUA}
            rowcepIncompletoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcepIncompletoRow)
            Return rowcepIncompletoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cepIncompletoDataTable = CType(MyBase.Clone,cepIncompletoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cepIncompletoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnExpr1000 = MyBase.Columns("Expr1000")
            Me.columnExpr1001 = MyBase.Columns("Expr1001")
            Me.columnNOMERUAC = MyBase.Columns("NOMERUAC")
            Me.columnNOMEBAIRRO = MyBase.Columns("NOMEBAIRRO")
            Me.columnNOMECIDADE = MyBase.Columns("NOMECIDADE")
            Me.columnCODIGOUF = MyBase.Columns("CODIGOUF")
            Me.columnCEPRUA = MyBase.Columns("CEPRUA")
            Me.columnCEPRUAC = MyBase.Columns("CEPRUAC")
            Me.columnTIPORUA = MyBase.Columns("TIPORUA")
            Me.columnNOMERUA = MyBase.Columns("NOMERUA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnExpr1000 = New Global.System.Data.DataColumn("Expr1000", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1000)
            Me.columnExpr1001 = New Global.System.Data.DataColumn("Expr1001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1001)
            Me.columnNOMERUAC = New Global.System.Data.DataColumn("NOMERUAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMERUAC)
            Me.columnNOMEBAIRRO = New Global.System.Data.DataColumn("NOMEBAIRRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMEBAIRRO)
            Me.columnNOMECIDADE = New Global.System.Data.DataColumn("NOMECIDADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMECIDADE)
            Me.columnCODIGOUF = New Global.System.Data.DataColumn("CODIGOUF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGOUF)
            Me.columnCEPRUA = New Global.System.Data.DataColumn("CEPRUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPRUA)
            Me.columnCEPRUAC = New Global.System.Data.DataColumn("CEPRUAC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPRUAC)
            Me.columnTIPORUA = New Global.System.Data.DataColumn("TIPORUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPORUA)
            Me.columnNOMERUA = New Global.System.Data.DataColumn("NOMERUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMERUA)
            Me.columnExpr1000.MaxLength = 255
            Me.columnExpr1001.MaxLength = 255
            Me.columnNOMERUAC.MaxLength = 30
            Me.columnNOMEBAIRRO.MaxLength = 40
            Me.columnNOMECIDADE.MaxLength = 45
            Me.columnCODIGOUF.MaxLength = 2
            Me.columnCEPRUA.MaxLength = 5
            Me.columnTIPORUA.MaxLength = 10
            Me.columnNOMERUA.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcepIncompletoRow() As cepIncompletoRow
            Return CType(Me.NewRow,cepIncompletoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cepIncompletoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cepIncompletoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cepIncompletoRowChangedEvent) Is Nothing) Then
                RaiseEvent cepIncompletoRowChanged(Me, New cepIncompletoRowChangeEvent(CType(e.Row,cepIncompletoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cepIncompletoRowChangingEvent) Is Nothing) Then
                RaiseEvent cepIncompletoRowChanging(Me, New cepIncompletoRowChangeEvent(CType(e.Row,cepIncompletoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cepIncompletoRowDeletedEvent) Is Nothing) Then
                RaiseEvent cepIncompletoRowDeleted(Me, New cepIncompletoRowChangeEvent(CType(e.Row,cepIncompletoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cepIncompletoRowDeletingEvent) Is Nothing) Then
                RaiseEvent cepIncompletoRowDeleting(Me, New cepIncompletoRowChangeEvent(CType(e.Row,cepIncompletoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecepIncompletoRow(ByVal row As cepIncompletoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetCEP = New dsetCEP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cepIncompletoDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cepcidadeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGOCIDADE As Global.System.Data.DataColumn
        
        Private columnNOMECIDADE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cepcidade"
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
        Public ReadOnly Property CODIGOCIDADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGOCIDADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMECIDADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMECIDADE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cepcidadeRow
            Get
                Return CType(Me.Rows(index),cepcidadeRow)
            End Get
        End Property
        
        Public Event cepcidadeRowChanging As cepcidadeRowChangeEventHandler
        
        Public Event cepcidadeRowChanged As cepcidadeRowChangeEventHandler
        
        Public Event cepcidadeRowDeleting As cepcidadeRowChangeEventHandler
        
        Public Event cepcidadeRowDeleted As cepcidadeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcepcidadeRow(ByVal row As cepcidadeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcepcidadeRow(ByVal CODIGOCIDADE As Integer, ByVal NOMECIDADE As String) As cepcidadeRow
            Dim rowcepcidadeRow As cepcidadeRow = CType(Me.NewRow,cepcidadeRow)
            Dim columnValuesArray() As Object = New Object() {CODIGOCIDADE, NOMECIDADE}
            rowcepcidadeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcepcidadeRow)
            Return rowcepcidadeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cepcidadeDataTable = CType(MyBase.Clone,cepcidadeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cepcidadeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGOCIDADE = MyBase.Columns("CODIGOCIDADE")
            Me.columnNOMECIDADE = MyBase.Columns("NOMECIDADE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGOCIDADE = New Global.System.Data.DataColumn("CODIGOCIDADE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGOCIDADE)
            Me.columnNOMECIDADE = New Global.System.Data.DataColumn("NOMECIDADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMECIDADE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODIGOCIDADE}, false))
            Me.columnCODIGOCIDADE.Unique = true
            Me.columnNOMECIDADE.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcepcidadeRow() As cepcidadeRow
            Return CType(Me.NewRow,cepcidadeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cepcidadeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cepcidadeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cepcidadeRowChangedEvent) Is Nothing) Then
                RaiseEvent cepcidadeRowChanged(Me, New cepcidadeRowChangeEvent(CType(e.Row,cepcidadeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cepcidadeRowChangingEvent) Is Nothing) Then
                RaiseEvent cepcidadeRowChanging(Me, New cepcidadeRowChangeEvent(CType(e.Row,cepcidadeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cepcidadeRowDeletedEvent) Is Nothing) Then
                RaiseEvent cepcidadeRowDeleted(Me, New cepcidadeRowChangeEvent(CType(e.Row,cepcidadeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cepcidadeRowDeletingEvent) Is Nothing) Then
                RaiseEvent cepcidadeRowDeleting(Me, New cepcidadeRowChangeEvent(CType(e.Row,cepcidadeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecepcidadeRow(ByVal row As cepcidadeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetCEP = New dsetCEP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cepcidadeDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cepBuscaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnExpr1000 As Global.System.Data.DataColumn
        
        Private columnExpr1001 As Global.System.Data.DataColumn
        
        Private columnNOMERUAC As Global.System.Data.DataColumn
        
        Private columnNOMEBAIRRO As Global.System.Data.DataColumn
        
        Private columnNOMECIDADE As Global.System.Data.DataColumn
        
        Private columnCODIGOUF As Global.System.Data.DataColumn
        
        Private columnCEPRUA As Global.System.Data.DataColumn
        
        Private columnCEPRUAC As Global.System.Data.DataColumn
        
        Private columnTIPORUA As Global.System.Data.DataColumn
        
        Private columnNOMERUA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cepBusca"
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
        Public ReadOnly Property Expr1000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMERUACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMERUAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMEBAIRROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMEBAIRRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMECIDADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMECIDADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODIGOUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGOUF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEPRUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPRUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEPRUACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPRUAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPORUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPORUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMERUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMERUA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cepBuscaRow
            Get
                Return CType(Me.Rows(index),cepBuscaRow)
            End Get
        End Property
        
        Public Event cepBuscaRowChanging As cepBuscaRowChangeEventHandler
        
        Public Event cepBuscaRowChanged As cepBuscaRowChangeEventHandler
        
        Public Event cepBuscaRowDeleting As cepBuscaRowChangeEventHandler
        
        Public Event cepBuscaRowDeleted As cepBuscaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcepBuscaRow(ByVal row As cepBuscaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcepBuscaRow(ByVal Expr1000 As String, ByVal Expr1001 As String, ByVal NOMERUAC As String, ByVal NOMEBAIRRO As String, ByVal NOMECIDADE As String, ByVal CODIGOUF As String, ByVal CEPRUA As String, ByVal CEPRUAC As Double, ByVal TIPORUA As String, ByVal NOMERUA As String) As cepBuscaRow
            Dim rowcepBuscaRow As cepBuscaRow = CType(Me.NewRow,cepBuscaRow)
            Dim columnValuesArray() As Object = New Object() {Expr1000, Expr1001, NOMERUAC, NOMEBAIRRO, NOMECIDADE, CODIGOUF, CEPRUA, CEPRUAC, TIPORUA, NOMERUA}
            rowcepBuscaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcepBuscaRow)
            Return rowcepBuscaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cepBuscaDataTable = CType(MyBase.Clone,cepBuscaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cepBuscaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnExpr1000 = MyBase.Columns("Expr1000")
            Me.columnExpr1001 = MyBase.Columns("Expr1001")
            Me.columnNOMERUAC = MyBase.Columns("NOMERUAC")
            Me.columnNOMEBAIRRO = MyBase.Columns("NOMEBAIRRO")
            Me.columnNOMECIDADE = MyBase.Columns("NOMECIDADE")
            Me.columnCODIGOUF = MyBase.Columns("CODIGOUF")
            Me.columnCEPRUA = MyBase.Columns("CEPRUA")
            Me.columnCEPRUAC = MyBase.Columns("CEPRUAC")
            Me.columnTIPORUA = MyBase.Columns("TIPORUA")
            Me.columnNOMERUA = MyBase.Columns("NOMERUA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnExpr1000 = New Global.System.Data.DataColumn("Expr1000", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1000)
            Me.columnExpr1001 = New Global.System.Data.DataColumn("Expr1001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1001)
            Me.columnNOMERUAC = New Global.System.Data.DataColumn("NOMERUAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMERUAC)
            Me.columnNOMEBAIRRO = New Global.System.Data.DataColumn("NOMEBAIRRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMEBAIRRO)
            Me.columnNOMECIDADE = New Global.System.Data.DataColumn("NOMECIDADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMECIDADE)
            Me.columnCODIGOUF = New Global.System.Data.DataColumn("CODIGOUF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGOUF)
            Me.columnCEPRUA = New Global.System.Data.DataColumn("CEPRUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPRUA)
            Me.columnCEPRUAC = New Global.System.Data.DataColumn("CEPRUAC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPRUAC)
            Me.columnTIPORUA = New Global.System.Data.DataColumn("TIPORUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPORUA)
            Me.columnNOMERUA = New Global.System.Data.DataColumn("NOMERUA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMERUA)
            Me.columnExpr1000.ReadOnly = true
            Me.columnExpr1000.MaxLength = 255
            Me.columnExpr1001.ReadOnly = true
            Me.columnExpr1001.MaxLength = 255
            Me.columnNOMERUAC.MaxLength = 30
            Me.columnNOMEBAIRRO.MaxLength = 40
            Me.columnNOMECIDADE.MaxLength = 45
            Me.columnCODIGOUF.MaxLength = 2
            Me.columnCEPRUA.MaxLength = 5
            Me.columnTIPORUA.MaxLength = 10
            Me.columnNOMERUA.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcepBuscaRow() As cepBuscaRow
            Return CType(Me.NewRow,cepBuscaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cepBuscaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cepBuscaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cepBuscaRowChangedEvent) Is Nothing) Then
                RaiseEvent cepBuscaRowChanged(Me, New cepBuscaRowChangeEvent(CType(e.Row,cepBuscaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cepBuscaRowChangingEvent) Is Nothing) Then
                RaiseEvent cepBuscaRowChanging(Me, New cepBuscaRowChangeEvent(CType(e.Row,cepBuscaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cepBuscaRowDeletedEvent) Is Nothing) Then
                RaiseEvent cepBuscaRowDeleted(Me, New cepBuscaRowChangeEvent(CType(e.Row,cepBuscaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cepBuscaRowDeletingEvent) Is Nothing) Then
                RaiseEvent cepBuscaRowDeleting(Me, New cepBuscaRowChangeEvent(CType(e.Row,cepBuscaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecepBuscaRow(ByVal row As cepBuscaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetCEP = New dsetCEP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cepBuscaDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class cepRUARow
        Inherits Global.System.Data.DataRow
        
        Private tablecepRUA As cepRUADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecepRUA = CType(Me.Table,cepRUADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigorua() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.codigoruaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigorua' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.codigoruaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ceprua_codigocidade() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.ceprua_codigocidadeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ceprua_codigocidade' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.ceprua_codigocidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ceprua_codigobairro() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.ceprua_codigobairroColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ceprua_codigobairro' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.ceprua_codigobairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiporua() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.tiporuaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tiporua' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.tiporuaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomerua() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.nomeruaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomerua' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.nomeruaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeruac() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.nomeruacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeruac' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.nomeruacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ceprua() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.cepruaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ceprua' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.cepruaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepruac() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.cepruacColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepruac' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.cepruacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepcidade_codigocidade() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.cepcidade_codigocidadeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepcidade_codigocidade' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.cepcidade_codigocidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomecidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.nomecidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomecidade' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.nomecidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigouf() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.codigoufColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigouf' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.codigoufColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepcidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.cepcidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepcidade' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.cepcidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepcidadec() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.cepcidadecColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepcidadec' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.cepcidadecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepbairro_codigobairro() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.cepbairro_codigobairroColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepbairro_codigobairro' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.cepbairro_codigobairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomebairro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepRUA.nomebairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomebairro' in table 'cepRUA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepRUA.nomebairroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoruaNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.codigoruaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoruaNull()
            Me(Me.tablecepRUA.codigoruaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isceprua_codigocidadeNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.ceprua_codigocidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setceprua_codigocidadeNull()
            Me(Me.tablecepRUA.ceprua_codigocidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isceprua_codigobairroNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.ceprua_codigobairroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setceprua_codigobairroNull()
            Me(Me.tablecepRUA.ceprua_codigobairroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiporuaNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.tiporuaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiporuaNull()
            Me(Me.tablecepRUA.tiporuaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeruaNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.nomeruaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeruaNull()
            Me(Me.tablecepRUA.nomeruaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeruacNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.nomeruacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeruacNull()
            Me(Me.tablecepRUA.nomeruacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepruaNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.cepruaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepruaNull()
            Me(Me.tablecepRUA.cepruaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepruacNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.cepruacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepruacNull()
            Me(Me.tablecepRUA.cepruacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscepcidade_codigocidadeNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.cepcidade_codigocidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcepcidade_codigocidadeNull()
            Me(Me.tablecepRUA.cepcidade_codigocidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomecidadeNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.nomecidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomecidadeNull()
            Me(Me.tablecepRUA.nomecidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoufNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.codigoufColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoufNull()
            Me(Me.tablecepRUA.codigoufColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepcidadeNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.cepcidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepcidadeNull()
            Me(Me.tablecepRUA.cepcidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepcidadecNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.cepcidadecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepcidadecNull()
            Me(Me.tablecepRUA.cepcidadecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscepbairro_codigobairroNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.cepbairro_codigobairroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcepbairro_codigobairroNull()
            Me(Me.tablecepRUA.cepbairro_codigobairroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomebairroNull() As Boolean
            Return Me.IsNull(Me.tablecepRUA.nomebairroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomebairroNull()
            Me(Me.tablecepRUA.nomebairroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class cepIncompletoRow
        Inherits Global.System.Data.DataRow
        
        Private tablecepIncompleto As cepIncompletoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecepIncompleto = CType(Me.Table,cepIncompletoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1000() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.Expr1000Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1000' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.Expr1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1001() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.Expr1001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1001' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.Expr1001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMERUAC() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.NOMERUACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMERUAC' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.NOMERUACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMEBAIRRO() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.NOMEBAIRROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMEBAIRRO' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.NOMEBAIRROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMECIDADE() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.NOMECIDADEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMECIDADE' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.NOMECIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGOUF() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.CODIGOUFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGOUF' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.CODIGOUFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEPRUA() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.CEPRUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEPRUA' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.CEPRUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEPRUAC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.CEPRUACColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEPRUAC' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.CEPRUACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPORUA() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.TIPORUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPORUA' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.TIPORUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMERUA() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepIncompleto.NOMERUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMERUA' in table 'cepIncompleto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepIncompleto.NOMERUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1000Null() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.Expr1000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1000Null()
            Me(Me.tablecepIncompleto.Expr1000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1001Null() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.Expr1001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1001Null()
            Me(Me.tablecepIncompleto.Expr1001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMERUACNull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.NOMERUACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMERUACNull()
            Me(Me.tablecepIncompleto.NOMERUACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMEBAIRRONull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.NOMEBAIRROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMEBAIRRONull()
            Me(Me.tablecepIncompleto.NOMEBAIRROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMECIDADENull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.NOMECIDADEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMECIDADENull()
            Me(Me.tablecepIncompleto.NOMECIDADEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGOUFNull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.CODIGOUFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGOUFNull()
            Me(Me.tablecepIncompleto.CODIGOUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCEPRUANull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.CEPRUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCEPRUANull()
            Me(Me.tablecepIncompleto.CEPRUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCEPRUACNull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.CEPRUACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCEPRUACNull()
            Me(Me.tablecepIncompleto.CEPRUACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPORUANull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.TIPORUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPORUANull()
            Me(Me.tablecepIncompleto.TIPORUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMERUANull() As Boolean
            Return Me.IsNull(Me.tablecepIncompleto.NOMERUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMERUANull()
            Me(Me.tablecepIncompleto.NOMERUAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class cepcidadeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecepcidade As cepcidadeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecepcidade = CType(Me.Table,cepcidadeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGOCIDADE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecepcidade.CODIGOCIDADEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGOCIDADE' in table 'cepcidade' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepcidade.CODIGOCIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMECIDADE() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepcidade.NOMECIDADEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMECIDADE' in table 'cepcidade' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepcidade.NOMECIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGOCIDADENull() As Boolean
            Return Me.IsNull(Me.tablecepcidade.CODIGOCIDADEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGOCIDADENull()
            Me(Me.tablecepcidade.CODIGOCIDADEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMECIDADENull() As Boolean
            Return Me.IsNull(Me.tablecepcidade.NOMECIDADEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMECIDADENull()
            Me(Me.tablecepcidade.NOMECIDADEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class cepBuscaRow
        Inherits Global.System.Data.DataRow
        
        Private tablecepBusca As cepBuscaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecepBusca = CType(Me.Table,cepBuscaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1000() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.Expr1000Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1000' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.Expr1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1001() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.Expr1001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1001' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.Expr1001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMERUAC() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.NOMERUACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMERUAC' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.NOMERUACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMEBAIRRO() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.NOMEBAIRROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMEBAIRRO' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.NOMEBAIRROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMECIDADE() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.NOMECIDADEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMECIDADE' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.NOMECIDADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGOUF() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.CODIGOUFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGOUF' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.CODIGOUFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEPRUA() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.CEPRUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEPRUA' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.CEPRUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEPRUAC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.CEPRUACColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEPRUAC' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.CEPRUACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPORUA() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.TIPORUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPORUA' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.TIPORUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMERUA() As String
            Get
                Try 
                    Return CType(Me(Me.tablecepBusca.NOMERUAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMERUA' in table 'cepBusca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecepBusca.NOMERUAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1000Null() As Boolean
            Return Me.IsNull(Me.tablecepBusca.Expr1000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1000Null()
            Me(Me.tablecepBusca.Expr1000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1001Null() As Boolean
            Return Me.IsNull(Me.tablecepBusca.Expr1001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1001Null()
            Me(Me.tablecepBusca.Expr1001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMERUACNull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.NOMERUACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMERUACNull()
            Me(Me.tablecepBusca.NOMERUACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMEBAIRRONull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.NOMEBAIRROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMEBAIRRONull()
            Me(Me.tablecepBusca.NOMEBAIRROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMECIDADENull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.NOMECIDADEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMECIDADENull()
            Me(Me.tablecepBusca.NOMECIDADEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGOUFNull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.CODIGOUFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGOUFNull()
            Me(Me.tablecepBusca.CODIGOUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCEPRUANull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.CEPRUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCEPRUANull()
            Me(Me.tablecepBusca.CEPRUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCEPRUACNull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.CEPRUACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCEPRUACNull()
            Me(Me.tablecepBusca.CEPRUACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPORUANull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.TIPORUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPORUANull()
            Me(Me.tablecepBusca.TIPORUAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMERUANull() As Boolean
            Return Me.IsNull(Me.tablecepBusca.NOMERUAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMERUANull()
            Me(Me.tablecepBusca.NOMERUAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cepRUARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cepRUARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cepRUARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cepRUARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cepIncompletoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cepIncompletoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cepIncompletoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cepIncompletoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cepcidadeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cepcidadeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cepcidadeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cepcidadeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cepBuscaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cepBuscaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cepBuscaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cepBuscaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
