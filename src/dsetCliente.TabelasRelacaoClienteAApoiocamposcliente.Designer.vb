Partial Public Class dsetCliente
    Inherits Global.System.Data.DataSet

    Partial Public Class relacao_clienteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Event relacao_clienteRowChanged As relacao_clienteRowChangeEventHandler

        Public Event relacao_clienteRowDeleting As relacao_clienteRowChangeEventHandler

        Public Event relacao_clienteRowDeleted As relacao_clienteRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addrelacao_clienteRow(ByVal row As relacao_clienteRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addrelacao_clienteRow(ByVal clientes_nome As String, ByVal codcli As Integer, ByVal codtiporelacionamento As Integer, ByVal relacaocliente_nome As String, ByVal nascimento As Date, ByVal sexo As String, ByVal codtipoendereco As Short, ByVal cep As String, ByVal tipologradouro As String, ByVal logradouro As String, ByVal numero As String, ByVal complemento As String, ByVal bairro As String, ByVal cidade As String, ByVal estado As String, ByVal codtipotelefone1 As Short, ByVal telefone1 As String, ByVal codtipotelefone2 As Short, ByVal telefone2 As String, ByVal email As String, ByVal numerocnh As String, ByVal validadecnh As Date, ByVal categoriacnh As String, ByVal primeiracnh As Date, ByVal avisoaniv As Integer, ByVal avisocnh As Integer, ByVal tipodocrel As Integer, ByVal numdocrel As String, ByVal datadocrel As Date, ByVal orgaodocrel As String, ByVal ecivilrel As Integer, ByVal cpfrel As String, ByVal descricao As String) As relacao_clienteRow
            Dim rrelacao_clienteRow As relacao_clienteRow = CType(Me.NewRow, relacao_clienteRow)
            Dim columnValuesArray() As Object = New Object() {clientes_nome, Nothing, codcli, codtiporelacionamento, relacaocliente_nome, nascimento, sexo, codtipoendereco, cep, tipologradouro, logradouro, numero, complemento, bairro, cidade, estado, codtipotelefone1, telefone1, codtipotelefone2, telefone2, email, numerocnh, validadecnh, categoriacnh, primeiracnh, avisoaniv, avisocnh, tipodocrel, numdocrel, datadocrel, orgaodocrel, ecivilrel, cpfrel, descricao}
            rrelacao_clienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rrelacao_clienteRow)
            Return rrelacao_clienteRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim rclrelacao_clienteDataTable As relacao_clienteDataTable = CType(MyBase.Clone, relacao_clienteDataTable)
            rclrelacao_clienteDataTable.InitVars()
            Return rclrelacao_clienteDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New relacao_clienteDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnclientes_nome = Me.Columns("clientes_nome")
            Me.columnchave = Me.Columns("chave")
            Me.columncodcli = Me.Columns("codcli")
            Me.columncodtiporelacionamento = Me.Columns("codtiporelacionamento")
            Me.columnrelacaocliente_nome = Me.Columns("relacaocliente_nome")
            Me.columnnascimento = Me.Columns("nascimento")
            Me.columnsexo = Me.Columns("sexo")
            Me.columncodtipoendereco = Me.Columns("codtipoendereco")
            Me.columncep = Me.Columns("cep")
            Me.columntipologradouro = Me.Columns("tipologradouro")
            Me.columnlogradouro = Me.Columns("logradouro")
            Me.columnnumero = Me.Columns("numero")
            Me.columncomplemento = Me.Columns("complemento")
            Me.columnbairro = Me.Columns("bairro")
            Me.columncidade = Me.Columns("cidade")
            Me.columnestado = Me.Columns("estado")
            Me.columncodtipotelefone1 = Me.Columns("codtipotelefone1")
            Me.columntelefone1 = Me.Columns("telefone1")
            Me.columncodtipotelefone2 = Me.Columns("codtipotelefone2")
            Me.columntelefone2 = Me.Columns("telefone2")
            Me.columnemail = Me.Columns("email")
            Me.columnnumerocnh = Me.Columns("numerocnh")
            Me.columnvalidadecnh = Me.Columns("validadecnh")
            Me.columncategoriacnh = Me.Columns("categoriacnh")
            Me.columnprimeiracnh = Me.Columns("primeiracnh")
            Me.columnavisoaniv = Me.Columns("avisoaniv")
            Me.columnavisocnh = Me.Columns("avisocnh")
            Me.columntipodocrel = Me.Columns("tipodocrel")
            Me.columnnumdocrel = Me.Columns("numdocrel")
            Me.columndatadocrel = Me.Columns("datadocrel")
            Me.columnorgaodocrel = Me.Columns("orgaodocrel")
            Me.columnecivilrel = Me.Columns("ecivilrel")
            Me.columncpfrel = Me.Columns("cpfrel")
            Me.columndescricao = Me.Columns("descricao")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnclientes_nome = New Global.System.Data.DataColumn("clientes_nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientes_nome)
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
            Me.columncodtiporelacionamento = New Global.System.Data.DataColumn("codtiporelacionamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtiporelacionamento)
            Me.columnrelacaocliente_nome = New Global.System.Data.DataColumn("relacaocliente_nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelacaocliente_nome)
            Me.columnnascimento = New Global.System.Data.DataColumn("nascimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnascimento)
            Me.columnsexo = New Global.System.Data.DataColumn("sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexo)
            Me.columncodtipoendereco = New Global.System.Data.DataColumn("codtipoendereco", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipoendereco)
            Me.columncep = New Global.System.Data.DataColumn("cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncep)
            Me.columntipologradouro = New Global.System.Data.DataColumn("tipologradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipologradouro)
            Me.columnlogradouro = New Global.System.Data.DataColumn("logradouro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogradouro)
            Me.columnnumero = New Global.System.Data.DataColumn("numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero)
            Me.columncomplemento = New Global.System.Data.DataColumn("complemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplemento)
            Me.columnbairro = New Global.System.Data.DataColumn("bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairro)
            Me.columncidade = New Global.System.Data.DataColumn("cidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidade)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columncodtipotelefone1 = New Global.System.Data.DataColumn("codtipotelefone1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipotelefone1)
            Me.columntelefone1 = New Global.System.Data.DataColumn("telefone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefone1)
            Me.columncodtipotelefone2 = New Global.System.Data.DataColumn("codtipotelefone2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodtipotelefone2)
            Me.columntelefone2 = New Global.System.Data.DataColumn("telefone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefone2)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnnumerocnh = New Global.System.Data.DataColumn("numerocnh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumerocnh)
            Me.columnvalidadecnh = New Global.System.Data.DataColumn("validadecnh", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalidadecnh)
            Me.columncategoriacnh = New Global.System.Data.DataColumn("categoriacnh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoriacnh)
            Me.columnprimeiracnh = New Global.System.Data.DataColumn("primeiracnh", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprimeiracnh)
            Me.columnavisoaniv = New Global.System.Data.DataColumn("avisoaniv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavisoaniv)
            Me.columnavisocnh = New Global.System.Data.DataColumn("avisocnh", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavisocnh)
            Me.columntipodocrel = New Global.System.Data.DataColumn("tipodocrel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipodocrel)
            Me.columnnumdocrel = New Global.System.Data.DataColumn("numdocrel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumdocrel)
            Me.columndatadocrel = New Global.System.Data.DataColumn("datadocrel", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatadocrel)
            Me.columnorgaodocrel = New Global.System.Data.DataColumn("orgaodocrel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgaodocrel)
            Me.columnecivilrel = New Global.System.Data.DataColumn("ecivilrel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecivilrel)
            Me.columncpfrel = New Global.System.Data.DataColumn("cpfrel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpfrel)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            Me.columnclientes_nome.Caption = "clientes.nome"
            Me.columnclientes_nome.DefaultValue = CType("", String)
            Me.columnclientes_nome.MaxLength = 60
            Me.columnchave.AutoIncrement = True
            Me.columncodcli.DefaultValue = CType(0, Integer)
            Me.columncodtiporelacionamento.DefaultValue = CType(0, Integer)
            Me.columnrelacaocliente_nome.Caption = "relacaocliente.nome"
            Me.columnrelacaocliente_nome.DefaultValue = CType("", String)
            Me.columnrelacaocliente_nome.MaxLength = 60
            Me.columnsexo.DefaultValue = CType("", String)
            Me.columnsexo.MaxLength = 1
            Me.columncodtipoendereco.DefaultValue = CType(0, Short)
            Me.columncep.DefaultValue = CType("", String)
            Me.columncep.MaxLength = 9
            Me.columntipologradouro.DefaultValue = CType("", String)
            Me.columntipologradouro.MaxLength = 10
            Me.columnlogradouro.DefaultValue = CType("", String)
            Me.columnlogradouro.MaxLength = 60
            Me.columnnumero.DefaultValue = CType("", String)
            Me.columnnumero.MaxLength = 10
            Me.columncomplemento.DefaultValue = CType("", String)
            Me.columncomplemento.MaxLength = 20
            Me.columnbairro.DefaultValue = CType("", String)
            Me.columnbairro.MaxLength = 40
            Me.columncidade.DefaultValue = CType("", String)
            Me.columncidade.MaxLength = 40
            Me.columnestado.DefaultValue = CType("", String)
            Me.columnestado.MaxLength = 2
            Me.columncodtipotelefone1.DefaultValue = CType(0, Short)
            Me.columntelefone1.DefaultValue = CType("", String)
            Me.columntelefone1.MaxLength = 20
            Me.columncodtipotelefone2.DefaultValue = CType(0, Short)
            Me.columntelefone2.DefaultValue = CType("", String)
            Me.columntelefone2.MaxLength = 20
            Me.columnemail.DefaultValue = CType("", String)
            Me.columnemail.MaxLength = 50
            Me.columnnumerocnh.DefaultValue = CType("", String)
            Me.columnnumerocnh.MaxLength = 20
            Me.columncategoriacnh.DefaultValue = CType("", String)
            Me.columncategoriacnh.MaxLength = 5
            Me.columnavisoaniv.DefaultValue = CType(0, Integer)
            Me.columnavisocnh.DefaultValue = CType(0, Integer)
            Me.columntipodocrel.DefaultValue = CType(0, Integer)
            Me.columnnumdocrel.DefaultValue = CType("", String)
            Me.columnnumdocrel.MaxLength = 15
            Me.columnorgaodocrel.DefaultValue = CType("", String)
            Me.columnorgaodocrel.MaxLength = 10
            Me.columnecivilrel.DefaultValue = CType(0, Integer)
            Me.columncpfrel.DefaultValue = CType("", String)
            Me.columncpfrel.MaxLength = 14
            Me.columndescricao.DefaultValue = CType("", String)
            Me.columndescricao.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newrelacao_clienteRow() As relacao_clienteRow
            Return CType(Me.NewRow, relacao_clienteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New relacao_clienteRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(relacao_clienteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.relacao_clienteRowChangedEvent) Is Nothing) Then
                RaiseEvent relacao_clienteRowChanged(Me, New relacao_clienteRowChangeEvent(CType(e.Row, relacao_clienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.relacao_clienteRowChangingEvent) Is Nothing) Then
                RaiseEvent relacao_clienteRowChanging(Me, New relacao_clienteRowChangeEvent(CType(e.Row, relacao_clienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.relacao_clienteRowDeletedEvent) Is Nothing) Then
                RaiseEvent relacao_clienteRowDeleted(Me, New relacao_clienteRowChangeEvent(CType(e.Row, relacao_clienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.relacao_clienteRowDeletingEvent) Is Nothing) Then
                RaiseEvent relacao_clienteRowDeleting(Me, New relacao_clienteRowChangeEvent(CType(e.Row, relacao_clienteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removerelacao_clienteRow(ByVal row As relacao_clienteRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsetCliente = New dsetCliente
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
            attribute2.FixedValue = "relacao_clienteDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class apoiocamposclienteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        Private columntipo As Global.System.Data.DataColumn

        Private columnpessoa As Global.System.Data.DataColumn

        Private columnordem As Global.System.Data.DataColumn

        Private columnexcluir As Global.System.Data.DataColumn

        Private columnunb_tipo As Global.System.Data.DataColumn

        Private columnunb_pessoa As Global.System.Data.DataColumn

        Private columnunb_descricao As Global.System.Data.DataColumn

        Private columnunb_data As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "apoiocamposcliente"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property pessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpessoa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ordemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordem
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property excluirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcluir
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property unb_tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_tipo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property unb_pessoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_pessoa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property unb_descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_descricao
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property unb_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_data
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As apoiocamposclienteRow
            Get
                Return CType(Me.Rows(index), apoiocamposclienteRow)
            End Get
        End Property

        Public Event apoiocamposclienteRowChanging As apoiocamposclienteRowChangeEventHandler

        Public Event apoiocamposclienteRowChanged As apoiocamposclienteRowChangeEventHandler

        Public Event apoiocamposclienteRowDeleting As apoiocamposclienteRowChangeEventHandler

        Public Event apoiocamposclienteRowDeleted As apoiocamposclienteRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddapoiocamposclienteRow(ByVal row As apoiocamposclienteRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddapoiocamposclienteRow(ByVal descricao As String, ByVal tipo As String, ByVal pessoa As String, ByVal ordem As Integer, ByVal excluir As String, ByVal unb_tipo As String, ByVal unb_pessoa As String, ByVal unb_descricao As String, ByVal unb_data As Date) As apoiocamposclienteRow
            Dim rapoiocamposclienteRow As apoiocamposclienteRow = CType(Me.NewRow, apoiocamposclienteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, descricao, tipo, pessoa, ordem, excluir, unb_tipo, unb_pessoa, unb_descricao, unb_data}
            rapoiocamposclienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rapoiocamposclienteRow)
            Return rapoiocamposclienteRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBycodigo(ByVal codigo As Integer) As apoiocamposclienteRow
            Return CType(Me.Rows.Find(New Object() {codigo}), apoiocamposclienteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim rclapoiocamposclienteDataTable As apoiocamposclienteDataTable = CType(MyBase.Clone, apoiocamposclienteDataTable)
            rclapoiocamposclienteDataTable.InitVars()
            Return rclapoiocamposclienteDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New apoiocamposclienteDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnpessoa = MyBase.Columns("pessoa")
            Me.columnordem = MyBase.Columns("ordem")
            Me.columnexcluir = MyBase.Columns("excluir")
            Me.columnunb_tipo = MyBase.Columns("unb_tipo")
            Me.columnunb_pessoa = MyBase.Columns("unb_pessoa")
            Me.columnunb_descricao = MyBase.Columns("unb_descricao")
            Me.columnunb_data = MyBase.Columns("unb_data")
        End Sub

    End Class

End Class
