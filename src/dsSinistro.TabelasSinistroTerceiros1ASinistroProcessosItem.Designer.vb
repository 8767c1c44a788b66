Option Strict Off
Option Explicit On

Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sinistro_terceiros1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event sinistro_terceiros1RowDeleting As sinistro_terceiros1RowChangeEventHandler
        
        Public Event sinistro_terceiros1RowDeleted As sinistro_terceiros1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addsinistro_terceiros1Row(ByVal row As sinistro_terceiros1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addsinistro_terceiros1Row( _
                    ByVal chavesinistro As Integer,  _
                    ByVal nome As String,  _
                    ByVal veiculo As String,  _
                    ByVal fones As String,  _
                    ByVal codcor As Integer,  _
                    ByVal placa As String,  _
                    ByVal codseg As Integer,  _
                    ByVal descricao As String,  _
                    ByVal danos As String,  _
                    ByVal codoficina As Integer,  _
                    ByVal contato As String,  _
                    ByVal aviso As String,  _
                    ByVal status As Integer) As sinistro_terceiros1Row
            Dim rowsinistro_terceiros1Row As sinistro_terceiros1Row = CType(Me.NewRow,sinistro_terceiros1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, chavesinistro, nome, veiculo, fones, codcor, placa, codseg, descricao, danos, codoficina, contato, aviso, status}
            rowsinistro_terceiros1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowsinistro_terceiros1Row)
            Return rowsinistro_terceiros1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychaveterceiro(ByVal chaveterceiro As Integer) As sinistro_terceiros1Row
            Return CType(Me.Rows.Find(New Object() {chaveterceiro}),sinistro_terceiros1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_terceiros1DataTable = CType(MyBase.Clone,sinistro_terceiros1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_terceiros1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchaveterceiro = Me.Columns("chaveterceiro")
            Me.columnchavesinistro = Me.Columns("chavesinistro")
            Me.columnnome = Me.Columns("nome")
            Me.columnveiculo = Me.Columns("veiculo")
            Me.columnfones = Me.Columns("fones")
            Me.columncodcor = Me.Columns("codcor")
            Me.columnplaca = Me.Columns("placa")
            Me.columncodseg = Me.Columns("codseg")
            Me.columndescricao = Me.Columns("descricao")
            Me.columndanos = Me.Columns("danos")
            Me.columncodoficina = Me.Columns("codoficina")
            Me.columncontato = Me.Columns("contato")
            Me.columnaviso = Me.Columns("aviso")
            Me.columnstatus = Me.Columns("status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchaveterceiro = New Global.System.Data.DataColumn("chaveterceiro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchaveterceiro)
            Me.columnchavesinistro = New Global.System.Data.DataColumn("chavesinistro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchavesinistro)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnome)
            Me.columnveiculo = New Global.System.Data.DataColumn("veiculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnveiculo)
            Me.columnfones = New Global.System.Data.DataColumn("fones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfones)
            Me.columncodcor = New Global.System.Data.DataColumn("codcor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncodcor)
            Me.columnplaca = New Global.System.Data.DataColumn("placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnplaca)
            Me.columncodseg = New Global.System.Data.DataColumn("codseg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncodseg)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndescricao)
            Me.columndanos = New Global.System.Data.DataColumn("danos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndanos)
            Me.columncodoficina = New Global.System.Data.DataColumn("codoficina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncodoficina)
            Me.columncontato = New Global.System.Data.DataColumn("contato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncontato)
            Me.columnaviso = New Global.System.Data.DataColumn("aviso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaviso)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnstatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchaveterceiro}, true))
            Me.columnchaveterceiro.AutoIncrement = true
            Me.columnchaveterceiro.AllowDBNull = false
            Me.columnchaveterceiro.Unique = true
            Me.columnnome.MaxLength = 50
            Me.columnveiculo.MaxLength = 50
            Me.columnfones.MaxLength = 50
            Me.columnplaca.MaxLength = 8
            Me.columndescricao.MaxLength = 536870910
            Me.columndanos.MaxLength = 536870910
            Me.columncontato.MaxLength = 40
            Me.columnaviso.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newsinistro_terceiros1Row() As sinistro_terceiros1Row
            Return CType(Me.NewRow,sinistro_terceiros1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_terceiros1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_terceiros1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sinistro_terceiros1RowChangedEvent) Is Nothing) Then
                RaiseEvent sinistro_terceiros1RowChanged(Me, New sinistro_terceiros1RowChangeEvent(CType(e.Row,sinistro_terceiros1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sinistro_terceiros1RowChangingEvent) Is Nothing) Then
                RaiseEvent sinistro_terceiros1RowChanging(Me, New sinistro_terceiros1RowChangeEvent(CType(e.Row,sinistro_terceiros1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sinistro_terceiros1RowDeletedEvent) Is Nothing) Then
                RaiseEvent sinistro_terceiros1RowDeleted(Me, New sinistro_terceiros1RowChangeEvent(CType(e.Row,sinistro_terceiros1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sinistro_terceiros1RowDeletingEvent) Is Nothing) Then
                RaiseEvent sinistro_terceiros1RowDeleting(Me, New sinistro_terceiros1RowChangeEvent(CType(e.Row,sinistro_terceiros1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removesinistro_terceiros1Row(ByVal row As sinistro_terceiros1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSinistro = New dsSinistro()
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
            attribute2.FixedValue = "sinistro_terceiros1DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sinistro_processos_itemDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndescricao_natureza As Global.System.Data.DataColumn
        
        Private columndescricao_status As Global.System.Data.DataColumn
        
        Private columnchavesinistro As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columnchaveitem As Global.System.Data.DataColumn
        
        Private columndtsinistro As Global.System.Data.DataColumn
        
        Private columnavisosinistro As Global.System.Data.DataColumn
        
        Private columnvistoriasinistro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_processos_item"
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
        Public ReadOnly Property descricao_naturezaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_natureza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricao_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavesinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavesinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtsinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtsinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avisosinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavisosinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vistoriasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvistoriasinistro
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_processos_itemRow
            Get
                Return CType(Me.Rows(index),sinistro_processos_itemRow)
            End Get
        End Property
        
        Public Event sinistro_processos_itemRowChanging As sinistro_processos_itemRowChangeEventHandler
        
        Public Event sinistro_processos_itemRowChanged As sinistro_processos_itemRowChangeEventHandler
        
        Public Event sinistro_processos_itemRowDeleting As sinistro_processos_itemRowChangeEventHandler
        
        Public Event sinistro_processos_itemRowDeleted As sinistro_processos_itemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addsinistro_processos_itemRow(ByVal row As sinistro_processos_itemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addsinistro_processos_itemRow( _
                    ByVal descricao_natureza As String,  _
                    ByVal descricao_status As String,  _
                    ByVal chaveproposta As Integer,  _
                    ByVal chaveitem As Integer,  _
                    ByVal dtsinistro As Date,  _
                    ByVal avisosinistro As String,  _
                    ByVal vistoriasinistro As String) As sinistro_processos_itemRow
            Dim rowsinistro_processos_itemRow As sinistro_processos_itemRow = CType(Me.NewRow,sinistro_processos_itemRow)
            Dim columnValuesArray() As Object = New Object() {descricao_natureza, descricao_status, Nothing, chaveproposta, chaveitem, dtsinistro, avisosinistro, vistoriasinistro}
            rowsinistro_processos_itemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsinistro_processos_itemRow)
            Return rowsinistro_processos_itemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_processos_itemDataTable = CType(MyBase.Clone,sinistro_processos_itemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_processos_itemDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndescricao_natureza = Me.Columns("descricao_natureza")
            Me.columndescricao_status = Me.Columns("descricao_status")
            Me.columnchavesinistro = Me.Columns("chavesinistro")
            Me.columnchaveproposta = Me.Columns("chaveproposta")
            Me.columnchaveitem = Me.Columns("chaveitem")
            Me.columndtsinistro = Me.Columns("dtsinistro")
            Me.columnavisosinistro = Me.Columns("avisosinistro")
            Me.columnvistoriasinistro = Me.Columns("vistoriasinistro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndescricao_natureza = New Global.System.Data.DataColumn("descricao_natureza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndescricao_natureza)
            Me.columndescricao_status = New Global.System.Data.DataColumn("descricao_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndescricao_status)
            Me.columnchavesinistro = New Global.System.Data.DataColumn("chavesinistro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchavesinistro)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchaveproposta)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchaveitem)
            Me.columndtsinistro = New Global.System.Data.DataColumn("dtsinistro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndtsinistro)
            Me.columnavisosinistro = New Global.System.Data.DataColumn("avisosinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnavisosinistro)
            Me.columnvistoriasinistro = New Global.System.Data.DataColumn("vistoriasinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvistoriasinistro)
            Me.columndescricao_natureza.MaxLength = 30
            Me.columndescricao_status.MaxLength = 30
            Me.columnchavesinistro.AutoIncrement = true
            Me.columnavisosinistro.MaxLength = 20
            Me.columnvistoriasinistro.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newsinistro_processos_itemRow() As sinistro_processos_itemRow
            Return CType(Me.NewRow,sinistro_processos_itemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_processos_itemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_processos_itemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sinistro_processos_itemRowChangedEvent) Is Nothing) Then
                RaiseEvent sinistro_processos_itemRowChanged(Me, New sinistro_processos_itemRowChangeEvent(CType(e.Row,sinistro_processos_itemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sinistro_processos_itemRowChangingEvent) Is Nothing) Then
                RaiseEvent sinistro_processos_itemRowChanging(Me, New sinistro_processos_itemRowChangeEvent(CType(e.Row,sinistro_processos_itemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sinistro_processos_itemRowDeletedEvent) Is Nothing) Then
                RaiseEvent sinistro_processos_itemRowDeleted(Me, New sinistro_processos_itemRowChangeEvent(CType(e.Row,sinistro_processos_itemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sinistro_processos_itemRowDeletingEvent) Is Nothing) Then
                RaiseEvent sinistro_processos_itemRowDeleting(Me, New sinistro_processos_itemRowChangeEvent(CType(e.Row,sinistro_processos_itemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removesinistro_processos_itemRow(ByVal row As sinistro_processos_itemRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSinistro = New dsSinistro()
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
            attribute2.FixedValue = "sinistro_processos_itemDataTable"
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
    
End Class
