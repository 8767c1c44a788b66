Partial Public Class dsetApoio
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableapoiotipoendosso = CType(MyBase.Tables("apoiotipoendosso"),apoiotipoendossoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiotipoendosso) Is Nothing) Then
                Me.tableapoiotipoendosso.InitVars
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
        Me.tableapoiotipomovimento = CType(MyBase.Tables("apoiotipomovimento"),apoiotipomovimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiotipomovimento) Is Nothing) Then
                Me.tableapoiotipomovimento.InitVars
            End If
        End If
        Me.tableapoiobandeiracartao = CType(MyBase.Tables("apoiobandeiracartao"),apoiobandeiracartaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiobandeiracartao) Is Nothing) Then
                Me.tableapoiobandeiracartao.InitVars
            End If
        End If
        Me.tableapoiotipoproposta = CType(MyBase.Tables("apoiotipoproposta"),apoiotipopropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiotipoproposta) Is Nothing) Then
                Me.tableapoiotipoproposta.InitVars
            End If
        End If
        Me.tableapoiooperacaoproposta = CType(MyBase.Tables("apoiooperacaoproposta"),apoiooperacaopropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiooperacaoproposta) Is Nothing) Then
                Me.tableapoiooperacaoproposta.InitVars
            End If
        End If
        Me.tableapoioecivil = CType(MyBase.Tables("apoioecivil"),apoioecivilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioecivil) Is Nothing) Then
                Me.tableapoioecivil.InitVars
            End If
        End If
        Me.tableapoiorelacao = CType(MyBase.Tables("apoiorelacao"),apoiorelacaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiorelacao) Is Nothing) Then
                Me.tableapoiorelacao.InitVars
            End If
        End If
        Me.tableapoionaorenova = CType(MyBase.Tables("apoionaorenova"),apoionaorenovaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoionaorenova) Is Nothing) Then
                Me.tableapoionaorenova.InitVars
            End If
        End If
        Me.tableapoiostatuscliente = CType(MyBase.Tables("apoiostatuscliente"),apoiostatusclienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiostatuscliente) Is Nothing) Then
                Me.tableapoiostatuscliente.InitVars
            End If
        End If
        Me.tableapoiotipodocumento = CType(MyBase.Tables("apoiotipodocumento"),apoiotipodocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiotipodocumento) Is Nothing) Then
                Me.tableapoiotipodocumento.InitVars
            End If
        End If
        Me.tableapoioatividade = CType(MyBase.Tables("apoioatividade"),apoioatividadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioatividade) Is Nothing) Then
                Me.tableapoioatividade.InitVars
            End If
        End If
        Me.tableapoioprofissao = CType(MyBase.Tables("apoioprofissao"),apoioprofissaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioprofissao) Is Nothing) Then
                Me.tableapoioprofissao.InitVars
            End If
        End If
        Me.tableapoioendereco = CType(MyBase.Tables("apoioendereco"),apoioenderecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioendereco) Is Nothing) Then
                Me.tableapoioendereco.InitVars
            End If
        End If
        Me.tableapoiotipologradouro = CType(MyBase.Tables("apoiotipologradouro"),apoiotipologradouroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiotipologradouro) Is Nothing) Then
                Me.tableapoiotipologradouro.InitVars
            End If
        End If
        Me.tableapoioestado = CType(MyBase.Tables("apoioestado"),apoioestadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioestado) Is Nothing) Then
                Me.tableapoioestado.InitVars
            End If
        End If
        Me.tableapoiofone = CType(MyBase.Tables("apoiofone"),apoiofoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiofone) Is Nothing) Then
                Me.tableapoiofone.InitVars
            End If
        End If
        Me.tableapoiointernet = CType(MyBase.Tables("apoiointernet"),apoiointernetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiointernet) Is Nothing) Then
                Me.tableapoiointernet.InitVars
            End If
        End If
        Me.tableapoiocomissaotipo = CType(MyBase.Tables("apoiocomissaotipo"),apoiocomissaotipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiocomissaotipo) Is Nothing) Then
                Me.tableapoiocomissaotipo.InitVars
            End If
        End If
        Me.tableapoiocomissaoad = CType(MyBase.Tables("apoiocomissaoad"),apoiocomissaoadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiocomissaoad) Is Nothing) Then
                Me.tableapoiocomissaoad.InitVars
            End If
        End If
        Me.tableapoiocomissaodivide = CType(MyBase.Tables("apoiocomissaodivide"),apoiocomissaodivideDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiocomissaodivide) Is Nothing) Then
                Me.tableapoiocomissaodivide.InitVars
            End If
        End If
        Me.tableapoiocomissaoqtd = CType(MyBase.Tables("apoiocomissaoqtd"),apoiocomissaoqtdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiocomissaoqtd) Is Nothing) Then
                Me.tableapoiocomissaoqtd.InitVars
            End If
        End If
        Me.tableapoioformapagcmp = CType(MyBase.Tables("apoioformapagcmp"),apoioformapagcmpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoioformapagcmp) Is Nothing) Then
                Me.tableapoioformapagcmp.InitVars
            End If
        End If
        Me.tablecartas_cores = CType(MyBase.Tables("cartas_cores"),cartas_coresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecartas_cores) Is Nothing) Then
                Me.tablecartas_cores.InitVars
            End If
        End If
        Me.tableapoiogrupoacessorio = CType(MyBase.Tables("apoiogrupoacessorio"),apoiogrupoacessorioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiogrupoacessorio) Is Nothing) Then
                Me.tableapoiogrupoacessorio.InitVars
            End If
        End If
        Me.tableapoiostatusprospect = CType(MyBase.Tables("apoiostatusprospect"),apoiostatusprospectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiostatusprospect) Is Nothing) Then
                Me.tableapoiostatusprospect.InitVars
            End If
        End If
        Me.tableapoiorenda = CType(MyBase.Tables("apoiorenda"),apoiorendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiorenda) Is Nothing) Then
                Me.tableapoiorenda.InitVars
            End If
        End If
        Me.tableapoiostatustitular = CType(MyBase.Tables("apoiostatustitular"),apoiostatustitularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiostatustitular) Is Nothing) Then
                Me.tableapoiostatustitular.InitVars
            End If
        End If
        Me.tableapoiosexotitular = CType(MyBase.Tables("apoiosexotitular"),apoiosexotitularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapoiosexotitular) Is Nothing) Then
                Me.tableapoiosexotitular.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsetApoio"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsetApoio.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableapoiotipoendosso = New apoiotipoendossoDataTable()
        MyBase.Tables.Add(Me.tableapoiotipoendosso)
        Me.tableapoioformapag = New apoioformapagDataTable()
        MyBase.Tables.Add(Me.tableapoioformapag)
        Me.tableapoiobanco = New apoiobancoDataTable()
        MyBase.Tables.Add(Me.tableapoiobanco)
        Me.tableapoiotipomovimento = New apoiotipomovimentoDataTable()
        MyBase.Tables.Add(Me.tableapoiotipomovimento)
        Me.tableapoiobandeiracartao = New apoiobandeiracartaoDataTable()
        MyBase.Tables.Add(Me.tableapoiobandeiracartao)
        Me.tableapoiotipoproposta = New apoiotipopropostaDataTable()
        MyBase.Tables.Add(Me.tableapoiotipoproposta)
        Me.tableapoiooperacaoproposta = New apoiooperacaopropostaDataTable()
        MyBase.Tables.Add(Me.tableapoiooperacaoproposta)
        Me.tableapoioecivil = New apoioecivilDataTable()
        MyBase.Tables.Add(Me.tableapoioecivil)
        Me.tableapoiorelacao = New apoiorelacaoDataTable()
        MyBase.Tables.Add(Me.tableapoiorelacao)
        Me.tableapoionaorenova = New apoionaorenovaDataTable()
        MyBase.Tables.Add(Me.tableapoionaorenova)
        Me.tableapoiostatuscliente = New apoiostatusclienteDataTable()
        MyBase.Tables.Add(Me.tableapoiostatuscliente)
        Me.tableapoiotipodocumento = New apoiotipodocumentoDataTable()
        MyBase.Tables.Add(Me.tableapoiotipodocumento)
        Me.tableapoioatividade = New apoioatividadeDataTable()
        MyBase.Tables.Add(Me.tableapoioatividade)
        Me.tableapoioprofissao = New apoioprofissaoDataTable()
        MyBase.Tables.Add(Me.tableapoioprofissao)
        Me.tableapoioendereco = New apoioenderecoDataTable()
        MyBase.Tables.Add(Me.tableapoioendereco)
        Me.tableapoiotipologradouro = New apoiotipologradouroDataTable()
        MyBase.Tables.Add(Me.tableapoiotipologradouro)
        Me.tableapoioestado = New apoioestadoDataTable()
        MyBase.Tables.Add(Me.tableapoioestado)
        Me.tableapoiofone = New apoiofoneDataTable()
        MyBase.Tables.Add(Me.tableapoiofone)
        Me.tableapoiointernet = New apoiointernetDataTable()
        MyBase.Tables.Add(Me.tableapoiointernet)
        Me.tableapoiocomissaotipo = New apoiocomissaotipoDataTable()
        MyBase.Tables.Add(Me.tableapoiocomissaotipo)
        Me.tableapoiocomissaoad = New apoiocomissaoadDataTable()
        MyBase.Tables.Add(Me.tableapoiocomissaoad)
        Me.tableapoiocomissaodivide = New apoiocomissaodivideDataTable()
        MyBase.Tables.Add(Me.tableapoiocomissaodivide)
        Me.tableapoiocomissaoqtd = New apoiocomissaoqtdDataTable()
        MyBase.Tables.Add(Me.tableapoiocomissaoqtd)
        Me.tableapoioformapagcmp = New apoioformapagcmpDataTable()
        MyBase.Tables.Add(Me.tableapoioformapagcmp)
        Me.tablecartas_cores = New cartas_coresDataTable()
        MyBase.Tables.Add(Me.tablecartas_cores)
        Me.tableapoiogrupoacessorio = New apoiogrupoacessorioDataTable()
        MyBase.Tables.Add(Me.tableapoiogrupoacessorio)
        Me.tableapoiostatusprospect = New apoiostatusprospectDataTable()
        MyBase.Tables.Add(Me.tableapoiostatusprospect)
        Me.tableapoiorenda = New apoiorendaDataTable()
        MyBase.Tables.Add(Me.tableapoiorenda)
        Me.tableapoiostatustitular = New apoiostatustitularDataTable()
        MyBase.Tables.Add(Me.tableapoiostatustitular)
        Me.tableapoiosexotitular = New apoiosexotitularDataTable()
        MyBase.Tables.Add(Me.tableapoiosexotitular)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiotipoendosso() As Boolean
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
    Private Function ShouldSerializeapoiotipomovimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiobandeiracartao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiotipoproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiooperacaoproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioecivil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiorelacao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoionaorenova() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiostatuscliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiotipodocumento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioatividade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioprofissao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioendereco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiotipologradouro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioestado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiofone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiointernet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiocomissaotipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiocomissaoad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiocomissaodivide() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiocomissaoqtd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoioformapagcmp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecartas_cores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiogrupoacessorio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiostatusprospect() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiorenda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiostatustitular() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapoiosexotitular() As Boolean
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
        Dim ds As dsetApoio = New dsetApoio()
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
    Partial Public Class apoiotipoendossoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodtipoendosso As Global.System.Data.DataColumn
        
        Private columndescricaotipoendosso As Global.System.Data.DataColumn
        
        Private columncodramo As Global.System.Data.DataColumn
        
        Private columncancela As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "apoiotipoendosso"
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
        Public ReadOnly Property codtipoendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodtipoendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaotipoendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaotipoendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cancelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncancela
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As apoiotipoendossoRow
            Get
                Return CType(Me.Rows(index),apoiotipoendossoRow)
            End Get
        End Property
        
        Public Event apoiotipoendossoRowChanging As apoiotipoendossoRowChangeEventHandler
        
        Public Event apoiotipoendossoRowChanged As apoiotipoendossoRowChangeEventHandler
        
        Public Event apoiotipoendossoRowDeleting As apoiotipoendossoRowChangeEventHandler
        
        Public Event apoiotipoendossoRowDeleted As apoiotipoendossoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddapoiotipoendossoRow(ByVal row As apoiotipoendossoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddapoiotipoendossoRow(ByVal descricaotipoendosso As String, ByVal codramo As Integer, ByVal cancela As String) As apoiotipoendossoRow
            Dim rowapoiotipoendossoRow As apoiotipoendossoRow = CType(Me.NewRow,apoiotipoendossoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, descricaotipoendosso, codramo, cancela}
            rowapoiotipoendossoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowapoiotipoendossoRow)
            Return rowapoiotipoendossoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodtipoendosso(ByVal codtipoendosso As Integer) As apoiotipoendossoRow
            Return CType(Me.Rows.Find(New Object() {codtipoendosso}),apoiotipoendossoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As apoiotipoendossoDataTable = CType(MyBase.Clone,apoiotipoendossoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New apoiotipoendossoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodtipoendosso = MyBase.Columns("codtipoendosso")
            Me.columndescricaotipoendosso = MyBase.Columns("descricaotipoendosso")
            Me.columncodramo = MyBase.Columns("codramo")
            Me.columncancela = MyBase.Columns("cancela")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodtipoendosso = New Global.System.Data.DataColumn("codtipoendosso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipoendosso)
            Me.columndescricaotipoendosso = New Global.System.Data.DataColumn("descricaotipoendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaotipoendosso)
            Me.columncodramo = New Global.System.Data.DataColumn("codramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodramo)
            Me.columncancela = New Global.System.Data.DataColumn("cancela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncancela)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodtipoendosso}, true))
            Me.columncodtipoendosso.AutoIncrement = true
            Me.columncodtipoendosso.AllowDBNull = false
            Me.columncodtipoendosso.Unique = true
            Me.columndescricaotipoendosso.MaxLength = 25
            Me.columncancela.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewapoiotipoendossoRow() As apoiotipoendossoRow
            Return CType(Me.NewRow,apoiotipoendossoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New apoiotipoendossoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(apoiotipoendossoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent apoiotipoendossoRowChanged(Me, New apoiotipoendossoRowChangeEvent(CType(e.Row,apoiotipoendossoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent apoiotipoendossoRowChanging(Me, New apoiotipoendossoRowChangeEvent(CType(e.Row,apoiotipoendossoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent apoiotipoendossoRowDeleted(Me, New apoiotipoendossoRowChangeEvent(CType(e.Row,apoiotipoendossoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent apoiotipoendossoRowDeleting(Me, New apoiotipoendossoRowChangeEvent(CType(e.Row,apoiotipoendossoRow), e.Action))
        End Sub
        
    End Class
    
End Class
