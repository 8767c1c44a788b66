Partial Public Class dsDevFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class baixa_comissoes_tbDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavefaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavefatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property impostoretidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpostoretido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipovencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipovencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavecomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavecomissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtdparccomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdparccomissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parcelaextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcelaextra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rateioigualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrateioigual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codprodextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodprodextra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property refextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrefextra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaotipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricaotipoproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipopropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nendossoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnendosso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtiniciovigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtiniciovig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtfinalvigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtfinalvig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ntituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnntitulo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As baixa_comissoes_tbRow
            Get
                Return CType(Me.Rows(index),baixa_comissoes_tbRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addbaixa_comissoes_tbRow(ByVal row As baixa_comissoes_tbRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addbaixa_comissoes_tbRow( _
                    ByVal dtprevista As Date,  _
                    ByVal vlprevisto As Single,  _
                    ByVal nparcela As Integer,  _
                    ByVal statuscomissao As Byte,  _
                    ByVal Seguradora As String,  _
                    ByVal Cliente As String,  _
                    ByVal codchavepasta As Integer,  _
                    ByVal tiporamo As String,  _
                    ByVal nomeramo As String,  _
                    ByVal tiporamoitem As String,  _
                    ByVal napolice As String,  _
                    ByVal Expr1014 As Integer,  _
                    ByVal chavefatura As Integer,  _
                    ByVal impostoretido As Single,  _
                    ByVal tipovencimento As Byte,  _
                    ByVal qtdparccomissao As Byte,  _
                    ByVal seq As Integer,  _
                    ByVal parcelaextra As String,  _
                    ByVal rateioigual As String,  _
                    ByVal codprodextra As Integer,  _
                    ByVal refextra As String,  _
                    ByVal descricaotipoproposta As String,  _
                    ByVal tipoproposta As Integer,  _
                    ByVal nendosso As String,  _
                    ByVal dtiniciovig As Date,  _
                    ByVal dtfinalvig As Date,  _
                    ByVal ntitulo As String) As baixa_comissoes_tbRow
            Dim rowbaixa_comissoes_tbRow As baixa_comissoes_tbRow = CType(Me.NewRow,baixa_comissoes_tbRow)
            Dim columnValuesArray() As Object = New Object() {dtprevista, vlprevisto, nparcela, statuscomissao, Seguradora, Cliente, Nothing, codchavepasta, tiporamo, nomeramo, Nothing, tiporamoitem, napolice, Nothing, Expr1014, chavefatura, impostoretido, tipovencimento, Nothing, qtdparccomissao, seq, parcelaextra, rateioigual, codprodextra, refextra, descricaotipoproposta, tipoproposta, nendosso, dtiniciovig, dtfinalvig, ntitulo}
            rowbaixa_comissoes_tbRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbaixa_comissoes_tbRow)
            Return rowbaixa_comissoes_tbRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As baixa_comissoes_tbDataTable = CType(MyBase.Clone,baixa_comissoes_tbDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New baixa_comissoes_tbDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndtprevista = MyBase.Columns("dtprevista")
            Me.columnvlprevisto = MyBase.Columns("vlprevisto")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columnstatuscomissao = MyBase.Columns("statuscomissao")
            Me.columnSeguradora = MyBase.Columns("Seguradora")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columncodchaveproposta = MyBase.Columns("codchaveproposta")
            Me.columncodchavepasta = MyBase.Columns("codchavepasta")
            Me.columntiporamo = MyBase.Columns("tiporamo")
            Me.columnnomeramo = MyBase.Columns("nomeramo")
            Me.columncodramo = MyBase.Columns("codramo")
            Me.columntiporamoitem = MyBase.Columns("tiporamoitem")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columncodigocliente = MyBase.Columns("codigocliente")
            Me.columnExpr1014 = MyBase.Columns("Expr1014")
            Me.columnchavefatura = MyBase.Columns("chavefatura")
            Me.columnimpostoretido = MyBase.Columns("impostoretido")
            Me.columntipovencimento = MyBase.Columns("tipovencimento")
            Me.columnchavecomissao = MyBase.Columns("chavecomissao")
            Me.columnqtdparccomissao = MyBase.Columns("qtdparccomissao")
            Me.columnseq = MyBase.Columns("seq")
            Me.columnparcelaextra = MyBase.Columns("parcelaextra")
            Me.columnrateioigual = MyBase.Columns("rateioigual")
            Me.columncodprodextra = MyBase.Columns("codprodextra")
            Me.columnrefextra = MyBase.Columns("refextra")
            Me.columndescricaotipoproposta = MyBase.Columns("descricaotipoproposta")
            Me.columntipoproposta = MyBase.Columns("tipoproposta")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columnntitulo = MyBase.Columns("ntitulo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndtprevista = New Global.System.Data.DataColumn("dtprevista", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtprevista)
            Me.columnvlprevisto = New Global.System.Data.DataColumn("vlprevisto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlprevisto)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columnstatuscomissao = New Global.System.Data.DataColumn("statuscomissao", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatuscomissao)
            Me.columnSeguradora = New Global.System.Data.DataColumn("Seguradora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguradora)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columncodchaveproposta = New Global.System.Data.DataColumn("codchaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodchaveproposta)
            Me.columncodchavepasta = New Global.System.Data.DataColumn("codchavepasta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodchavepasta)
            Me.columntiporamo = New Global.System.Data.DataColumn("tiporamo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntiporamo)
            Me.columnnomeramo = New Global.System.Data.DataColumn("nomeramo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeramo)
            Me.columncodramo = New Global.System.Data.DataColumn("codramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodramo)
            Me.columntiporamoitem = New Global.System.Data.DataColumn("tiporamoitem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntiporamoitem)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columncodigocliente = New Global.System.Data.DataColumn("codigocliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigocliente)
            Me.columnExpr1014 = New Global.System.Data.DataColumn("Expr1014", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1014)
            Me.columnchavefatura = New Global.System.Data.DataColumn("chavefatura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavefatura)
            Me.columnimpostoretido = New Global.System.Data.DataColumn("impostoretido", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimpostoretido)
            Me.columntipovencimento = New Global.System.Data.DataColumn("tipovencimento", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipovencimento)
            Me.columnchavecomissao = New Global.System.Data.DataColumn("chavecomissao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavecomissao)
            Me.columnqtdparccomissao = New Global.System.Data.DataColumn("qtdparccomissao", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdparccomissao)
            Me.columnseq = New Global.System.Data.DataColumn("seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseq)
            Me.columnparcelaextra = New Global.System.Data.DataColumn("parcelaextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcelaextra)
            Me.columnrateioigual = New Global.System.Data.DataColumn("rateioigual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrateioigual)
            Me.columncodprodextra = New Global.System.Data.DataColumn("codprodextra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodprodextra)
            Me.columnrefextra = New Global.System.Data.DataColumn("refextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefextra)
            Me.columndescricaotipoproposta = New Global.System.Data.DataColumn("descricaotipoproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricaotipoproposta)
            Me.columntipoproposta = New Global.System.Data.DataColumn("tipoproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoproposta)
            Me.columnnendosso = New Global.System.Data.DataColumn("nendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnendosso)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columnntitulo = New Global.System.Data.DataColumn("ntitulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnntitulo)
            Me.columnSeguradora.MaxLength = 20
            Me.columnCliente.MaxLength = 60
            Me.columncodchaveproposta.AutoIncrement = true
            Me.columntiporamo.MaxLength = 1
            Me.columnnomeramo.MaxLength = 20
            Me.columncodramo.AutoIncrement = true
            Me.columntiporamoitem.MaxLength = 50
            Me.columnnapolice.MaxLength = 20
            Me.columncodigocliente.AutoIncrement = true
            Me.columnchavecomissao.AutoIncrement = true
            Me.columnparcelaextra.MaxLength = 1
            Me.columnrateioigual.MaxLength = 1
            Me.columnrefextra.MaxLength = 20
            Me.columndescricaotipoproposta.MaxLength = 15
            Me.columnnendosso.MaxLength = 20
            Me.columnntitulo.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newbaixa_comissoes_tbRow() As baixa_comissoes_tbRow
            Return CType(Me.NewRow,baixa_comissoes_tbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New baixa_comissoes_tbRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(baixa_comissoes_tbRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.baixa_comissoes_tbRowChangedEvent) Is Nothing) Then
                RaiseEvent baixa_comissoes_tbRowChanged(Me, New baixa_comissoes_tbRowChangeEvent(CType(e.Row,baixa_comissoes_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.baixa_comissoes_tbRowChangingEvent) Is Nothing) Then
                RaiseEvent baixa_comissoes_tbRowChanging(Me, New baixa_comissoes_tbRowChangeEvent(CType(e.Row,baixa_comissoes_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.baixa_comissoes_tbRowDeletedEvent) Is Nothing) Then
                RaiseEvent baixa_comissoes_tbRowDeleted(Me, New baixa_comissoes_tbRowChangeEvent(CType(e.Row,baixa_comissoes_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.baixa_comissoes_tbRowDeletingEvent) Is Nothing) Then
                RaiseEvent baixa_comissoes_tbRowDeleting(Me, New baixa_comissoes_tbRowChangeEvent(CType(e.Row,baixa_comissoes_tbRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removebaixa_comissoes_tbRow(ByVal row As baixa_comissoes_tbRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDevFinanceiro = New dsDevFinanceiro()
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
            attribute2.FixedValue = "baixa_comissoes_tbDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class baixa_comissao_extra_tbDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodigoprodutor As Global.System.Data.DataColumn
        
        Private columnchaveextra As Global.System.Data.DataColumn
        
        Private columnnparcela As Global.System.Data.DataColumn
        
        Private columnvalor As Global.System.Data.DataColumn
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columndtrecebimento As Global.System.Data.DataColumn
        
        Private columnvlrecebido As Global.System.Data.DataColumn
        
        Private columnreferente As Global.System.Data.DataColumn
        
        Private columncodprod As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columncorretora As Global.System.Data.DataColumn
        
        Private columnnomecompleto As Global.System.Data.DataColumn
        
        Private columncpf As Global.System.Data.DataColumn
        
        Private columncnpj As Global.System.Data.DataColumn
        
        Private columnpessoa As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columnordem As Global.System.Data.DataColumn
        
        Private columnporcentagem As Global.System.Data.DataColumn
        
        Private columnlogoi As Global.System.Data.DataColumn
        
        Private columnlogoe As Global.System.Data.DataColumn
        
        Private columnnomeassi As Global.System.Data.DataColumn
        
        Private columnchkassi As Global.System.Data.DataColumn
        
        Private columnchkasse As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "baixa_comissao_extra_tb"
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
        Public ReadOnly Property codigoprodutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoprodutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chaveextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveextra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtrecebimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtrecebimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlrecebidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlrecebido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property referenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreferente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codprodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodprod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property corretoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncorretora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomecompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomecompleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpessoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ordemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property porcentagemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporcentagem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property logoiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogoi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property logoeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogoe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeassiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeassi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkassiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkassi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkasse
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As baixa_comissao_extra_tbRow
            Get
                Return CType(Me.Rows(index),baixa_comissao_extra_tbRow)
            End Get
        End Property
        
    End Class
    
End Class
