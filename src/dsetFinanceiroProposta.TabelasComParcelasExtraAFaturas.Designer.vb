Option Strict Off
Option Explicit On

Partial Public Class dsetFinanceiroProposta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class com_parcelas_extraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchavecomissao As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columnchavefatura As Global.System.Data.DataColumn
        
        Private columnseq As Global.System.Data.DataColumn
        
        Private columnnparcela As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnpropostacancela As Global.System.Data.DataColumn
        
        Private columndtrecebimento As Global.System.Data.DataColumn
        
        Private columnvlrecebido As Global.System.Data.DataColumn
        
        Private columngerouparcela As Global.System.Data.DataColumn
        
        Private columnparcelaextra As Global.System.Data.DataColumn
        
        Private columnrateioigual As Global.System.Data.DataColumn
        
        Private columncodprodextra As Global.System.Data.DataColumn
        
        Private columnrefextra As Global.System.Data.DataColumn
        
        Private columnntitulo As Global.System.Data.DataColumn
        
        Private columnlancamentoca As Global.System.Data.DataColumn
        
        Private columnunb_vlbruto As Global.System.Data.DataColumn
        
        Private columnunb_rateio As Global.System.Data.DataColumn
        
        Private columnunb_status As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcom_parcelas_extraRow( _
                    ByVal chaveproposta As Integer,  _
                    ByVal chavefatura As Integer,  _
                    ByVal seq As Integer,  _
                    ByVal nparcela As Integer,  _
                    ByVal valor As Double,  _
                    ByVal data As Date,  _
                    ByVal status As Byte,  _
                    ByVal propostacancela As Integer,  _
                    ByVal dtrecebimento As Date,  _
                    ByVal vlrecebido As Single,  _
                    ByVal gerouparcela As Integer,  _
                    ByVal parcelaextra As String,  _
                    ByVal rateioigual As String,  _
                    ByVal codprodextra As Integer,  _
                    ByVal refextra As String,  _
                    ByVal ntitulo As String,  _
                    ByVal lancamentoca As Integer,  _
                    ByVal unb_vlbruto As Double,  _
                    ByVal unb_rateio As String,  _
                    ByVal unb_status As String) As com_parcelas_extraRow
            Dim rowcom_parcelas_extraRow As com_parcelas_extraRow = CType(Me.NewRow,com_parcelas_extraRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chaveproposta, chavefatura, seq, nparcela, valor, data, status, propostacancela, dtrecebimento, vlrecebido, gerouparcela, parcelaextra, rateioigual, codprodextra, refextra, ntitulo, lancamentoca, unb_vlbruto, unb_rateio, unb_status}
            rowcom_parcelas_extraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcom_parcelas_extraRow)
            Return rowcom_parcelas_extraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychavecomissao(ByVal chavecomissao As Integer) As com_parcelas_extraRow
            Return CType(Me.Rows.Find(New Object() {chavecomissao}),com_parcelas_extraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As com_parcelas_extraDataTable = CType(MyBase.Clone,com_parcelas_extraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New com_parcelas_extraDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchavecomissao = Me.Columns("chavecomissao")
            Me.columnchaveproposta = Me.Columns("chaveproposta")
            Me.columnchavefatura = Me.Columns("chavefatura")
            Me.columnseq = Me.Columns("seq")
            Me.columnnparcela = Me.Columns("nparcela")
            Me.columnvalor = Me.Columns("valor")
            Me.columndata = Me.Columns("data")
            Me.columnstatus = Me.Columns("status")
            Me.columnpropostacancela = Me.Columns("propostacancela")
            Me.columndtrecebimento = Me.Columns("dtrecebimento")
            Me.columnvlrecebido = Me.Columns("vlrecebido")
            Me.columngerouparcela = Me.Columns("gerouparcela")
            Me.columnparcelaextra = Me.Columns("parcelaextra")
            Me.columnrateioigual = Me.Columns("rateioigual")
            Me.columncodprodextra = Me.Columns("codprodextra")
            Me.columnrefextra = Me.Columns("refextra")
            Me.columnntitulo = Me.Columns("ntitulo")
            Me.columnlancamentoca = Me.Columns("lancamentoca")
            Me.columnunb_vlbruto = Me.Columns("unb_vlbruto")
            Me.columnunb_rateio = Me.Columns("unb_rateio")
            Me.columnunb_status = Me.Columns("unb_status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchavecomissao = New Global.System.Data.DataColumn("chavecomissao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchavecomissao)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchaveproposta)
            Me.columnchavefatura = New Global.System.Data.DataColumn("chavefatura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchavefatura)
            Me.columnseq = New Global.System.Data.DataColumn("seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnseq)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnparcela)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvalor)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndata)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnstatus)
            Me.columnpropostacancela = New Global.System.Data.DataColumn("propostacancela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpropostacancela)
            Me.columndtrecebimento = New Global.System.Data.DataColumn("dtrecebimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndtrecebimento)
            Me.columnvlrecebido = New Global.System.Data.DataColumn("vlrecebido", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvlrecebido)
            Me.columngerouparcela = New Global.System.Data.DataColumn("gerouparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngerouparcela)
            Me.columnparcelaextra = New Global.System.Data.DataColumn("parcelaextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnparcelaextra)
            Me.columnrateioigual = New Global.System.Data.DataColumn("rateioigual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnrateioigual)
            Me.columncodprodextra = New Global.System.Data.DataColumn("codprodextra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncodprodextra)
            Me.columnrefextra = New Global.System.Data.DataColumn("refextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnrefextra)
            Me.columnntitulo = New Global.System.Data.DataColumn("ntitulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnntitulo)
            Me.columnlancamentoca = New Global.System.Data.DataColumn("lancamentoca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlancamentoca)
            Me.columnunb_vlbruto = New Global.System.Data.DataColumn("unb_vlbruto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunb_vlbruto)
            Me.columnunb_rateio = New Global.System.Data.DataColumn("unb_rateio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunb_rateio)
            Me.columnunb_status = New Global.System.Data.DataColumn("unb_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunb_status)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchavecomissao}, true))
            Me.columnchavecomissao.AutoIncrement = true
            Me.columnchavecomissao.AllowDBNull = false
            Me.columnchavecomissao.Unique = true
            Me.columnchaveproposta.DefaultValue = CType(0,Integer)
            Me.columnchavefatura.DefaultValue = CType(0,Integer)
            Me.columnseq.DefaultValue = CType(0,Integer)
            Me.columnnparcela.DefaultValue = CType(0,Integer)
            Me.columnvalor.DefaultValue = CType(0,Double)
            Me.columnstatus.DefaultValue = CType(0,Byte)
            Me.columnpropostacancela.DefaultValue = CType(0,Integer)
            Me.columnvlrecebido.DefaultValue = CType(0,Single)
            Me.columngerouparcela.DefaultValue = CType(0,Integer)
            Me.columnparcelaextra.DefaultValue = CType("S",String)
            Me.columnparcelaextra.MaxLength = 1
            Me.columnrateioigual.DefaultValue = CType("0",String)
            Me.columnrateioigual.MaxLength = 1
            Me.columncodprodextra.DefaultValue = CType(0,Integer)
            Me.columnrefextra.DefaultValue = CType("",String)
            Me.columnrefextra.MaxLength = 20
            Me.columnntitulo.DefaultValue = CType("",String)
            Me.columnntitulo.MaxLength = 10
            Me.columnlancamentoca.DefaultValue = CType(0,Integer)
            Me.columnunb_vlbruto.DefaultValue = CType(0,Double)
            Me.columnunb_rateio.DefaultValue = CType("0",String)
            Me.columnunb_status.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcom_parcelas_extraRow() As com_parcelas_extraRow
            Return CType(Me.NewRow,com_parcelas_extraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New com_parcelas_extraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(com_parcelas_extraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent com_parcelas_extraRowChanged(Me, New com_parcelas_extraRowChangeEvent(CType(e.Row,com_parcelas_extraRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent com_parcelas_extraRowChanging(Me, New com_parcelas_extraRowChangeEvent(CType(e.Row,com_parcelas_extraRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent com_parcelas_extraRowDeleted(Me, New com_parcelas_extraRowChangeEvent(CType(e.Row,com_parcelas_extraRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent com_parcelas_extraRowDeleting(Me, New com_parcelas_extraRowChangeEvent(CType(e.Row,com_parcelas_extraRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecom_parcelas_extraRow(ByVal row As com_parcelas_extraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsetFinanceiroProposta = New dsetFinanceiroProposta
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
            attribute2.FixedValue = "com_parcelas_extraDataTable"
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
        
        Private Sub com_parcelas_extraDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.unb_vlbrutoColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class faturasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchavefatura As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columndtlancamento As Global.System.Data.DataColumn
        
        Private columnoptdatas As Global.System.Data.DataColumn
        
        Private columnautomatica As Global.System.Data.DataColumn
        
        Private columnobsfatura As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "faturas"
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
        Public ReadOnly Property chavefaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavefatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtlancamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtlancamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optdatasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptdatas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property automaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnautomatica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsfaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobsfatura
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As faturasRow
            Get
                Return CType(Me.Rows(index),faturasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event faturasRowChanging As faturasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event faturasRowChanged As faturasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event faturasRowDeleting As faturasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event faturasRowDeleted As faturasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddfaturasRow(ByVal row As faturasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddfaturasRow(ByVal chaveproposta As Integer, ByVal dtlancamento As Date, ByVal optdatas As Byte, ByVal automatica As String, ByVal obsfatura As String) As faturasRow
            Dim rowfaturasRow As faturasRow = CType(Me.NewRow,faturasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chaveproposta, dtlancamento, optdatas, automatica, obsfatura}
            rowfaturasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfaturasRow)
            Return rowfaturasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychavefatura(ByVal chavefatura As Integer) As faturasRow
            Return CType(Me.Rows.Find(New Object() {chavefatura}),faturasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As faturasDataTable = CType(MyBase.Clone,faturasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New faturasDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchavefatura = Me.Columns("chavefatura")
            Me.columnchaveproposta = Me.Columns("chaveproposta")
            Me.columndtlancamento = Me.Columns("dtlancamento")
            Me.columnoptdatas = Me.Columns("optdatas")
            Me.columnautomatica = Me.Columns("automatica")
            Me.columnobsfatura = Me.Columns("obsfatura")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchavefatura = New Global.System.Data.DataColumn("chavefatura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchavefatura)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchaveproposta)
            Me.columndtlancamento = New Global.System.Data.DataColumn("dtlancamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndtlancamento)
            Me.columnoptdatas = New Global.System.Data.DataColumn("optdatas", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnoptdatas)
            Me.columnautomatica = New Global.System.Data.DataColumn("automatica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnautomatica)
            Me.columnobsfatura = New Global.System.Data.DataColumn("obsfatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnobsfatura)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchavefatura}, true))
            Me.columnchavefatura.AutoIncrement = true
            Me.columnchavefatura.AllowDBNull = false
            Me.columnchavefatura.Unique = true
            Me.columnautomatica.MaxLength = 1
            Me.columnobsfatura.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewfaturasRow() As faturasRow
            Return CType(Me.NewRow,faturasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New faturasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(faturasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent faturasRowChanged(Me, New faturasRowChangeEvent(CType(e.Row,faturasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent faturasRowChanging(Me, New faturasRowChangeEvent(CType(e.Row,faturasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent faturasRowDeleted(Me, New faturasRowChangeEvent(CType(e.Row,faturasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent faturasRowDeleting(Me, New faturasRowChangeEvent(CType(e.Row,faturasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovefaturasRow(ByVal row As faturasRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
