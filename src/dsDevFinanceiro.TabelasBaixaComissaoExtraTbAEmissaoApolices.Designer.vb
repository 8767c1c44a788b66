Option Strict Off
Option Explicit On

Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class baixa_comissao_extra_tbDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event baixa_comissao_extra_tbRowChanging As baixa_comissao_extra_tbRowChangeEventHandler
        
        Public Event baixa_comissao_extra_tbRowChanged As baixa_comissao_extra_tbRowChangeEventHandler
        
        Public Event baixa_comissao_extra_tbRowDeleting As baixa_comissao_extra_tbRowChangeEventHandler
        
        Public Event baixa_comissao_extra_tbRowDeleted As baixa_comissao_extra_tbRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addbaixa_comissao_extra_tbRow(ByVal row As baixa_comissao_extra_tbRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addbaixa_comissao_extra_tbRow(ByVal codigoprodutor As Integer, ByVal nparcela As Integer, ByVal valor As Single, ByVal data As Date, ByVal status As Byte, ByVal dtrecebimento As Date, ByVal vlrecebido As Single, ByVal referente As String, ByVal nome As String, ByVal corretora As String, ByVal nomecompleto As String, ByVal cpf As String, ByVal cnpj As String, ByVal pessoa As String, ByVal obs As String, ByVal ordem As Integer, ByVal porcentagem As Single, ByVal logoi As String, ByVal logoe As String, ByVal nomeassi As String, ByVal chkassi As Byte, ByVal chkasse As Byte) As baixa_comissao_extra_tbRow
            Dim rowbaixa_comissao_extra_tbRow As baixa_comissao_extra_tbRow = CType(Me.NewRow,baixa_comissao_extra_tbRow)
            Dim columnValuesArray() As Object = New Object() {codigoprodutor, Nothing, nparcela, valor, data, status, dtrecebimento, vlrecebido, referente, Nothing, nome, corretora, nomecompleto, cpf, cnpj, pessoa, obs, ordem, porcentagem, logoi, logoe, nomeassi, chkassi, chkasse}
            rowbaixa_comissao_extra_tbRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbaixa_comissao_extra_tbRow)
            Return rowbaixa_comissao_extra_tbRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As baixa_comissao_extra_tbDataTable = CType(MyBase.Clone,baixa_comissao_extra_tbDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New baixa_comissao_extra_tbDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodigoprodutor = MyBase.Columns("codigoprodutor")
            Me.columnchaveextra = MyBase.Columns("chaveextra")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columndata = MyBase.Columns("data")
            Me.columnstatus = MyBase.Columns("status")
            Me.columndtrecebimento = MyBase.Columns("dtrecebimento")
            Me.columnvlrecebido = MyBase.Columns("vlrecebido")
            Me.columnreferente = MyBase.Columns("referente")
            Me.columncodprod = MyBase.Columns("codprod")
            Me.columnnome = MyBase.Columns("nome")
            Me.columncorretora = MyBase.Columns("corretora")
            Me.columnnomecompleto = MyBase.Columns("nomecompleto")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columnpessoa = MyBase.Columns("pessoa")
            Me.columnobs = MyBase.Columns("obs")
            Me.columnordem = MyBase.Columns("ordem")
            Me.columnporcentagem = MyBase.Columns("porcentagem")
            Me.columnlogoi = MyBase.Columns("logoi")
            Me.columnlogoe = MyBase.Columns("logoe")
            Me.columnnomeassi = MyBase.Columns("nomeassi")
            Me.columnchkassi = MyBase.Columns("chkassi")
            Me.columnchkasse = MyBase.Columns("chkasse")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodigoprodutor = New Global.System.Data.DataColumn("codigoprodutor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoprodutor)
            Me.columnchaveextra = New Global.System.Data.DataColumn("chaveextra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveextra)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columndtrecebimento = New Global.System.Data.DataColumn("dtrecebimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtrecebimento)
            Me.columnvlrecebido = New Global.System.Data.DataColumn("vlrecebido", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlrecebido)
            Me.columnreferente = New Global.System.Data.DataColumn("referente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferente)
            Me.columncodprod = New Global.System.Data.DataColumn("codprod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodprod)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columncorretora = New Global.System.Data.DataColumn("corretora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncorretora)
            Me.columnnomecompleto = New Global.System.Data.DataColumn("nomecompleto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomecompleto)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columncnpj = New Global.System.Data.DataColumn("cnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnpj)
            Me.columnpessoa = New Global.System.Data.DataColumn("pessoa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpessoa)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columnordem = New Global.System.Data.DataColumn("ordem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnordem)
            Me.columnporcentagem = New Global.System.Data.DataColumn("porcentagem", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporcentagem)
            Me.columnlogoi = New Global.System.Data.DataColumn("logoi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogoi)
            Me.columnlogoe = New Global.System.Data.DataColumn("logoe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogoe)
            Me.columnnomeassi = New Global.System.Data.DataColumn("nomeassi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeassi)
            Me.columnchkassi = New Global.System.Data.DataColumn("chkassi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkassi)
            Me.columnchkasse = New Global.System.Data.DataColumn("chkasse", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkasse)
            Me.columnchaveextra.AutoIncrement = true
            Me.columnreferente.MaxLength = 50
            Me.columncodprod.AutoIncrement = true
            Me.columnnome.MaxLength = 20
            Me.columncorretora.MaxLength = 1
            Me.columnnomecompleto.MaxLength = 50
            Me.columncpf.MaxLength = 14
            Me.columncnpj.MaxLength = 18
            Me.columnpessoa.MaxLength = 1
            Me.columnobs.MaxLength = 536870910
            Me.columnlogoi.MaxLength = 25
            Me.columnlogoe.MaxLength = 25
            Me.columnnomeassi.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newbaixa_comissao_extra_tbRow() As baixa_comissao_extra_tbRow
            Return CType(Me.NewRow,baixa_comissao_extra_tbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New baixa_comissao_extra_tbRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(baixa_comissao_extra_tbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.baixa_comissao_extra_tbRowChangedEvent) Is Nothing) Then
                RaiseEvent baixa_comissao_extra_tbRowChanged(Me, New baixa_comissao_extra_tbRowChangeEvent(CType(e.Row,baixa_comissao_extra_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.baixa_comissao_extra_tbRowChangingEvent) Is Nothing) Then
                RaiseEvent baixa_comissao_extra_tbRowChanging(Me, New baixa_comissao_extra_tbRowChangeEvent(CType(e.Row,baixa_comissao_extra_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.baixa_comissao_extra_tbRowDeletedEvent) Is Nothing) Then
                RaiseEvent baixa_comissao_extra_tbRowDeleted(Me, New baixa_comissao_extra_tbRowChangeEvent(CType(e.Row,baixa_comissao_extra_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.baixa_comissao_extra_tbRowDeletingEvent) Is Nothing) Then
                RaiseEvent baixa_comissao_extra_tbRowDeleting(Me, New baixa_comissao_extra_tbRowChangeEvent(CType(e.Row,baixa_comissao_extra_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removebaixa_comissao_extra_tbRow(ByVal row As baixa_comissao_extra_tbRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDevFinanceiro = New dsDevFinanceiro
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
            attribute2.FixedValue = "baixa_comissao_extra_tbDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class emissao_apolicesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnomeseguradora As Global.System.Data.DataColumn
        
        Private columnnomeprodutor As Global.System.Data.DataColumn
        
        Private columnnomecliente As Global.System.Data.DataColumn
        
        Private columncodchaveproposta As Global.System.Data.DataColumn
        
        Private columncodchavepasta As Global.System.Data.DataColumn
        
        Private columndtemissao As Global.System.Data.DataColumn
        
        Private columndtiniciovig As Global.System.Data.DataColumn
        
        Private columnnapolice As Global.System.Data.DataColumn
        
        Private columnnendosso As Global.System.Data.DataColumn
        
        Private columnemitido As Global.System.Data.DataColumn
        
        Private columnnomeramo As Global.System.Data.DataColumn
        
        Private columntiporamo As Global.System.Data.DataColumn
        
        Private columndescricaotipoproposta As Global.System.Data.DataColumn
        
        Private columndescricaoemitido As Global.System.Data.DataColumn
        
        Private columndescricaoseguro As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columndescricao_status As Global.System.Data.DataColumn
        
        Private columndescricaogrupo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "emissao_apolices"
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
        Public ReadOnly Property nomeseguradoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeseguradora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeprodutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeprodutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codchavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codchavepastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodchavepasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtemissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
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
        Public ReadOnly Property emitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemitido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tiporamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntiporamo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaotipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaotipoproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaoemitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoemitido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaoseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaoseguro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricao_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaogrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaogrupo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As emissao_apolicesRow
            Get
                Return CType(Me.Rows(index),emissao_apolicesRow)
            End Get
        End Property
        
        Public Event emissao_apolicesRowChanging As emissao_apolicesRowChangeEventHandler
        
        Public Event emissao_apolicesRowChanged As emissao_apolicesRowChangeEventHandler
        
        Public Event emissao_apolicesRowDeleting As emissao_apolicesRowChangeEventHandler
        
        Public Event emissao_apolicesRowDeleted As emissao_apolicesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addemissao_apolicesRow(ByVal row As emissao_apolicesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addemissao_apolicesRow(ByVal nomeseguradora As String, ByVal nomeprodutor As String, ByVal nomecliente As String, ByVal codchavepasta As Integer, ByVal dtemissao As Date, ByVal dtiniciovig As Date, ByVal napolice As String, ByVal nendosso As String, ByVal emitido As Byte, ByVal nomeramo As String, ByVal tiporamo As String, ByVal descricaotipoproposta As String, ByVal descricaoemitido As String, ByVal descricaoseguro As String, ByVal status As Byte, ByVal descricao_status As String, ByVal descricaogrupo As String) As emissao_apolicesRow
            Dim rowemissao_apolicesRow As emissao_apolicesRow = CType(Me.NewRow,emissao_apolicesRow)
            Dim columnValuesArray() As Object = New Object() {nomeseguradora, nomeprodutor, nomecliente, Nothing, codchavepasta, dtemissao, dtiniciovig, napolice, nendosso, emitido, nomeramo, tiporamo, descricaotipoproposta, descricaoemitido, descricaoseguro, status, descricao_status, descricaogrupo}
            rowemissao_apolicesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowemissao_apolicesRow)
            Return rowemissao_apolicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As emissao_apolicesDataTable = CType(MyBase.Clone,emissao_apolicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New emissao_apolicesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnomeseguradora = MyBase.Columns("nomeseguradora")
            Me.columnnomeprodutor = MyBase.Columns("nomeprodutor")
            Me.columnnomecliente = MyBase.Columns("nomecliente")
            Me.columncodchaveproposta = MyBase.Columns("codchaveproposta")
            Me.columncodchavepasta = MyBase.Columns("codchavepasta")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columnemitido = MyBase.Columns("emitido")
            Me.columnnomeramo = MyBase.Columns("nomeramo")
            Me.columntiporamo = MyBase.Columns("tiporamo")
            Me.columndescricaotipoproposta = MyBase.Columns("descricaotipoproposta")
            Me.columndescricaoemitido = MyBase.Columns("descricaoemitido")
            Me.columndescricaoseguro = MyBase.Columns("descricaoseguro")
            Me.columnstatus = MyBase.Columns("status")
            Me.columndescricao_status = MyBase.Columns("descricao_status")
            Me.columndescricaogrupo = MyBase.Columns("descricaogrupo")
        End Sub
        
    End Class
    
End Class
