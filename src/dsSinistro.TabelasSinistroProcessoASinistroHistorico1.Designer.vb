Option Strict Off
Option Explicit On

Partial Public Class dsSinistro
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class sinistro_processoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property obssinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobssinistro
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xcodstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxcodstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xnaturezasinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxnaturezasinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xnaturezaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxnatureza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xnomeramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxnomeramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xnomeseguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxnomeseguradora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xnomeprodutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxnomeprodutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xnomeclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxnomecliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codchavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codchavesinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodchavesinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tiporamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntiporamo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tiporamoitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntiporamoitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codramoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodramox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codoficinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodoficina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property impactobonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpactobonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prejuizobrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprejuizobruto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prejuizoliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprejuizoliquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property napoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnapolice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_processoRow
            Get
                Return CType(Me.Rows(index),sinistro_processoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addsinistro_processoRow(ByVal row As sinistro_processoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addsinistro_processoRow( _
                    ByVal obssinistro As String,  _
                    ByVal dtsinistro As Date,  _
                    ByVal avisosinistro As String,  _
                    ByVal vistoriasinistro As String,  _
                    ByVal xcodstatus As Integer,  _
                    ByVal xnaturezasinistro As Integer,  _
                    ByVal xnatureza As String,  _
                    ByVal xstatus As String,  _
                    ByVal xnomeramo As String,  _
                    ByVal xnomeseguradora As String,  _
                    ByVal xnomeprodutor As String,  _
                    ByVal xnomecliente As String,  _
                    ByVal tiporamo As String,  _
                    ByVal chaveitem As Integer,  _
                    ByVal tiporamoitem As String,  _
                    ByVal codoficina As Integer,  _
                    ByVal impactobonus As Byte,  _
                    ByVal descricaoseguro As String,  _
                    ByVal prejuizobruto As Decimal,  _
                    ByVal prejuizoliquido As Decimal,  _
                    ByVal napolice As String) As sinistro_processoRow
            Dim rowsinistro_processoRow As sinistro_processoRow = CType(Me.NewRow,sinistro_processoRow)
            Dim columnValuesArray() As Object = New Object() {obssinistro, dtsinistro, avisosinistro, vistoriasinistro, xcodstatus, xnaturezasinistro, xnatureza, xstatus, xnomeramo, xnomeseguradora, xnomeprodutor, xnomecliente, Nothing, Nothing, tiporamo, chaveitem, tiporamoitem, Nothing, codoficina, impactobonus, descricaoseguro, prejuizobruto, prejuizoliquido, napolice}
            rowsinistro_processoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsinistro_processoRow)
            Return rowsinistro_processoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_processoDataTable = CType(MyBase.Clone,sinistro_processoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_processoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnobssinistro = MyBase.Columns("obssinistro")
            Me.columndtsinistro = MyBase.Columns("dtsinistro")
            Me.columnavisosinistro = MyBase.Columns("avisosinistro")
            Me.columnvistoriasinistro = MyBase.Columns("vistoriasinistro")
            Me.columnxcodstatus = MyBase.Columns("xcodstatus")
            Me.columnxnaturezasinistro = MyBase.Columns("xnaturezasinistro")
            Me.columnxnatureza = MyBase.Columns("xnatureza")
            Me.columnxstatus = MyBase.Columns("xstatus")
            Me.columnxnomeramo = MyBase.Columns("xnomeramo")
            Me.columnxnomeseguradora = MyBase.Columns("xnomeseguradora")
            Me.columnxnomeprodutor = MyBase.Columns("xnomeprodutor")
            Me.columnxnomecliente = MyBase.Columns("xnomecliente")
            Me.columncodchaveproposta = MyBase.Columns("codchaveproposta")
            Me.columncodchavesinistro = MyBase.Columns("codchavesinistro")
            Me.columntiporamo = MyBase.Columns("tiporamo")
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columntiporamoitem = MyBase.Columns("tiporamoitem")
            Me.columncodramox = MyBase.Columns("codramox")
            Me.columncodoficina = MyBase.Columns("codoficina")
            Me.columnimpactobonus = MyBase.Columns("impactobonus")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columnprejuizobruto = MyBase.Columns("prejuizobruto")
            Me.columnprejuizoliquido = MyBase.Columns("prejuizoliquido")
            Me.columnnapolice = MyBase.Columns("napolice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnobssinistro = New Global.System.Data.DataColumn("obssinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobssinistro)
            Me.columndtsinistro = New Global.System.Data.DataColumn("dtsinistro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtsinistro)
            Me.columnavisosinistro = New Global.System.Data.DataColumn("avisosinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavisosinistro)
            Me.columnvistoriasinistro = New Global.System.Data.DataColumn("vistoriasinistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvistoriasinistro)
            Me.columnxcodstatus = New Global.System.Data.DataColumn("xcodstatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxcodstatus)
            Me.columnxnaturezasinistro = New Global.System.Data.DataColumn("xnaturezasinistro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxnaturezasinistro)
            Me.columnxnatureza = New Global.System.Data.DataColumn("xnatureza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxnatureza)
            Me.columnxstatus = New Global.System.Data.DataColumn("xstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxstatus)
            Me.columnxnomeramo = New Global.System.Data.DataColumn("xnomeramo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxnomeramo)
            Me.columnxnomeseguradora = New Global.System.Data.DataColumn("xnomeseguradora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxnomeseguradora)
            Me.columnxnomeprodutor = New Global.System.Data.DataColumn("xnomeprodutor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxnomeprodutor)
            Me.columnxnomecliente = New Global.System.Data.DataColumn("xnomecliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxnomecliente)
            Me.columncodchaveproposta = New Global.System.Data.DataColumn("codchaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodchaveproposta)
            Me.columncodchavesinistro = New Global.System.Data.DataColumn("codchavesinistro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodchavesinistro)
            Me.columntiporamo = New Global.System.Data.DataColumn("tiporamo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntiporamo)
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columntiporamoitem = New Global.System.Data.DataColumn("tiporamoitem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntiporamoitem)
            Me.columncodramox = New Global.System.Data.DataColumn("codramox", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodramox)
            Me.columncodoficina = New Global.System.Data.DataColumn("codoficina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodoficina)
            Me.columnimpactobonus = New Global.System.Data.DataColumn("impactobonus", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimpactobonus)
            Me.columndescricaoseguro = New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaoseguro)
            Me.columnprejuizobruto = New Global.System.Data.DataColumn("prejuizobruto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprejuizobruto)
            Me.columnprejuizoliquido = New Global.System.Data.DataColumn("prejuizoliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprejuizoliquido)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columnobssinistro.MaxLength = 536870910
            Me.columnavisosinistro.MaxLength = 20
            Me.columnvistoriasinistro.MaxLength = 20
            Me.columnxnatureza.MaxLength = 30
            Me.columnxstatus.MaxLength = 30
            Me.columnxnomeramo.MaxLength = 20
            Me.columnxnomeseguradora.MaxLength = 20
            Me.columnxnomeprodutor.MaxLength = 20
            Me.columnxnomecliente.MaxLength = 60
            Me.columncodchaveproposta.AutoIncrement = true
            Me.columncodchavesinistro.AutoIncrement = true
            Me.columntiporamo.MaxLength = 1
            Me.columntiporamoitem.MaxLength = 50
            Me.columncodramox.AutoIncrement = true
            Me.columnnapolice.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newsinistro_processoRow() As sinistro_processoRow
            Return CType(Me.NewRow,sinistro_processoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinistro_processoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinistro_processoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sinistro_processoRowChangedEvent) Is Nothing) Then
                RaiseEvent sinistro_processoRowChanged(Me, New sinistro_processoRowChangeEvent(CType(e.Row,sinistro_processoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sinistro_processoRowChangingEvent) Is Nothing) Then
                RaiseEvent sinistro_processoRowChanging(Me, New sinistro_processoRowChangeEvent(CType(e.Row,sinistro_processoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sinistro_processoRowDeletedEvent) Is Nothing) Then
                RaiseEvent sinistro_processoRowDeleted(Me, New sinistro_processoRowChangeEvent(CType(e.Row,sinistro_processoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sinistro_processoRowDeletingEvent) Is Nothing) Then
                RaiseEvent sinistro_processoRowDeleting(Me, New sinistro_processoRowChangeEvent(CType(e.Row,sinistro_processoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removesinistro_processoRow(ByVal row As sinistro_processoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsSinistro = New dsSinistro
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sinistro_processoDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sinistro_historico1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchavehistorico As Global.System.Data.DataColumn
        
        Private columnchavesinistro As Global.System.Data.DataColumn
        
        Private columndthistorico As Global.System.Data.DataColumn
        
        Private columnhorahistorico As Global.System.Data.DataColumn
        
        Private columndescrhistorico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sinistro_historico1"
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
        Public ReadOnly Property chavehistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavehistorico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavesinistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavesinistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dthistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndthistorico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property horahistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhorahistorico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descrhistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrhistorico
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sinistro_historico1Row
            Get
                Return CType(Me.Rows(index),sinistro_historico1Row)
            End Get
        End Property
        
        Public Event sinistro_historico1RowChanging As sinistro_historico1RowChangeEventHandler
        
        Public Event sinistro_historico1RowChanged As sinistro_historico1RowChangeEventHandler
        
        Public Event sinistro_historico1RowDeleting As sinistro_historico1RowChangeEventHandler
        
        Public Event sinistro_historico1RowDeleted As sinistro_historico1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addsinistro_historico1Row(ByVal row As sinistro_historico1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addsinistro_historico1Row( _
                    ByVal chavesinistro As Integer,  _
                    ByVal dthistorico As Date,  _
                    ByVal horahistorico As String,  _
                    ByVal descrhistorico As String) As sinistro_historico1Row
            Dim rowsinistro_historico1Row As sinistro_historico1Row = CType(Me.NewRow,sinistro_historico1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, chavesinistro, dthistorico, horahistorico, descrhistorico}
            rowsinistro_historico1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowsinistro_historico1Row)
            Return rowsinistro_historico1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychavehistorico(ByVal chavehistorico As Integer) As sinistro_historico1Row
            Return CType(Me.Rows.Find(New Object() {chavehistorico}),sinistro_historico1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinistro_historico1DataTable = CType(MyBase.Clone,sinistro_historico1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinistro_historico1DataTable
        End Function
        
    End Class
    
End Class
