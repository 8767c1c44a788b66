Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsetAuto = New dsetAuto()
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
    Public Class seg_itensautoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchaveitem As Global.System.Data.DataColumn
        
        Private columnchaveproposta As Global.System.Data.DataColumn
        
        Private columnnitem As Global.System.Data.DataColumn
        
        Private columndescr As Global.System.Data.DataColumn
        
        Private columnanofab As Global.System.Data.DataColumn
        
        Private columnanomod As Global.System.Data.DataColumn
        
        Private columnzero As Global.System.Data.DataColumn
        
        Private columnportas As Global.System.Data.DataColumn
        
        Private columnplaca As Global.System.Data.DataColumn
        
        Private columnchassi As Global.System.Data.DataColumn
        
        Private columncombustivel As Global.System.Data.DataColumn
        
        Private columncor As Global.System.Data.DataColumn
        
        Private columnuso As Global.System.Data.DataColumn
        
        Private columnpassageiros As Global.System.Data.DataColumn
        
        Private columnbonus As Global.System.Data.DataColumn
        
        Private columntipofranquia As Global.System.Data.DataColumn
        
        Private columnvlfranquia As Global.System.Data.DataColumn
        
        Private columnkitgas As Global.System.Data.DataColumn
        
        Private columnrastreador As Global.System.Data.DataColumn
        
        Private columnblindado As Global.System.Data.DataColumn
        
        Private columnchavequest As Global.System.Data.DataColumn
        
        Private columnobsitem As Global.System.Data.DataColumn
        
        Private columnlicenciamento As Global.System.Data.DataColumn
        
        Private columnfinalplaca As Global.System.Data.DataColumn
        
        Private columnrenavam As Global.System.Data.DataColumn
        
        Private columnci As Global.System.Data.DataColumn
        
        Private columncodigofipe As Global.System.Data.DataColumn
        
        Private columnvalorfipe As Global.System.Data.DataColumn
        
        Private columnzerovf As Global.System.Data.DataColumn
        
        Private columnblindadovf As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seg_itensauto"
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
        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anofabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanofab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anomodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanomod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property portasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnportas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chassiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchassi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property combustivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncombustivel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property corColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property passageirosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassageiros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipofranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipofranquia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlfranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlfranquia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kitgasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkitgas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rastreadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrastreador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property blindadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblindado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavequest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobsitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property licenciamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlicenciamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property finalplacaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinalplaca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property renavamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenavam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigofipeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigofipe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valorfipeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorfipe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zerovfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzerovf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property blindadovfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblindadovf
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As seg_itensautoRow
            Get
                Return CType(Me.Rows(index),seg_itensautoRow)
            End Get
        End Property
        
        Public Event seg_itensautoRowChanging As seg_itensautoRowChangeEventHandler
        
        Public Event seg_itensautoRowChanged As seg_itensautoRowChangeEventHandler
        
        Public Event seg_itensautoRowDeleting As seg_itensautoRowChangeEventHandler
        
        Public Event seg_itensautoRowDeleted As seg_itensautoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addseg_itensautoRow(ByVal row As seg_itensautoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addseg_itensautoRow( _
                    ByVal chaveproposta As Integer,  _
                    ByVal nitem As Integer,  _
                    ByVal descr As String,  _
                    ByVal anofab As Short,  _
                    ByVal anomod As Short,  _
                    ByVal zero As String,  _
                    ByVal portas As Byte,  _
                    ByVal placa As String,  _
                    ByVal chassi As String,  _
                    ByVal combustivel As Integer,  _
                    ByVal cor As Integer,  _
                    ByVal uso As Integer,  _
                    ByVal passageiros As Byte,  _
                    ByVal bonus As Byte,  _
                    ByVal tipofranquia As Integer,  _
                    ByVal vlfranquia As Single,  _
                    ByVal kitgas As Integer,  _
                    ByVal rastreador As Integer,  _
                    ByVal blindado As String,  _
                    ByVal chavequest As Integer,  _
                    ByVal obsitem As String,  _
                    ByVal licenciamento As Byte,  _
                    ByVal finalplaca As String,  _
                    ByVal renavam As String,  _
                    ByVal ci As String,  _
                    ByVal codigofipe As Double,  _
                    ByVal valorfipe As Double,  _
                    ByVal zerovf As Boolean,  _
                    ByVal blindadovf As Boolean) As seg_itensautoRow
            Dim rowseg_itensautoRow As seg_itensautoRow = CType(Me.NewRow,seg_itensautoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chaveproposta, nitem, descr, anofab, anomod, zero, portas, placa, chassi, combustivel, cor, uso, passageiros, bonus, tipofranquia, vlfranquia, kitgas, rastreador, blindado, chavequest, obsitem, licenciamento, finalplaca, renavam, ci, codigofipe, valorfipe, zerovf, blindadovf}
            rowseg_itensautoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowseg_itensautoRow)
            Return rowseg_itensautoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychaveitem(ByVal chaveitem As Integer) As seg_itensautoRow
            Return CType(Me.Rows.Find(New Object() {chaveitem}),seg_itensautoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seg_itensautoDataTable = CType(MyBase.Clone,seg_itensautoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensautoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columnnitem = MyBase.Columns("nitem")
            Me.columndescr = MyBase.Columns("descr")
            Me.columnanofab = MyBase.Columns("anofab")
            Me.columnanomod = MyBase.Columns("anomod")
            Me.columnzero = MyBase.Columns("zero")
            Me.columnportas = MyBase.Columns("portas")
            Me.columnplaca = MyBase.Columns("placa")
            Me.columnchassi = MyBase.Columns("chassi")
            Me.columncombustivel = MyBase.Columns("combustivel")
            Me.columncor = MyBase.Columns("cor")
            Me.columnuso = MyBase.Columns("uso")
            Me.columnpassageiros = MyBase.Columns("passageiros")
            Me.columnbonus = MyBase.Columns("bonus")
            Me.columntipofranquia = MyBase.Columns("tipofranquia")
            Me.columnvlfranquia = MyBase.Columns("vlfranquia")
            Me.columnkitgas = MyBase.Columns("kitgas")
            Me.columnrastreador = MyBase.Columns("rastreador")
            Me.columnblindado = MyBase.Columns("blindado")
            Me.columnchavequest = MyBase.Columns("chavequest")
            Me.columnobsitem = MyBase.Columns("obsitem")
            Me.columnlicenciamento = MyBase.Columns("licenciamento")
            Me.columnfinalplaca = MyBase.Columns("finalplaca")
            Me.columnrenavam = MyBase.Columns("renavam")
            Me.columnci = MyBase.Columns("ci")
            Me.columncodigofipe = MyBase.Columns("codigofipe")
            Me.columnvalorfipe = MyBase.Columns("valorfipe")
            Me.columnzerovf = MyBase.Columns("zerovf")
            Me.columnblindadovf = MyBase.Columns("blindadovf")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveproposta)
            Me.columnnitem = New Global.System.Data.DataColumn("nitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnitem)
            Me.columndescr = New Global.System.Data.DataColumn("descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescr)
            Me.columnanofab = New Global.System.Data.DataColumn("anofab", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanofab)
            Me.columnanomod = New Global.System.Data.DataColumn("anomod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanomod)
            Me.columnzero = New Global.System.Data.DataColumn("zero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzero)
            Me.columnportas = New Global.System.Data.DataColumn("portas", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnportas)
            Me.columnplaca = New Global.System.Data.DataColumn("placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplaca)
            Me.columnchassi = New Global.System.Data.DataColumn("chassi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchassi)
            Me.columncombustivel = New Global.System.Data.DataColumn("combustivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncombustivel)
            Me.columncor = New Global.System.Data.DataColumn("cor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncor)
            Me.columnuso = New Global.System.Data.DataColumn("uso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuso)
            Me.columnpassageiros = New Global.System.Data.DataColumn("passageiros", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassageiros)
            Me.columnbonus = New Global.System.Data.DataColumn("bonus", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbonus)
            Me.columntipofranquia = New Global.System.Data.DataColumn("tipofranquia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipofranquia)
            Me.columnvlfranquia = New Global.System.Data.DataColumn("vlfranquia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlfranquia)
            Me.columnkitgas = New Global.System.Data.DataColumn("kitgas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkitgas)
            Me.columnrastreador = New Global.System.Data.DataColumn("rastreador", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrastreador)
            Me.columnblindado = New Global.System.Data.DataColumn("blindado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblindado)
            Me.columnchavequest = New Global.System.Data.DataColumn("chavequest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavequest)
            Me.columnobsitem = New Global.System.Data.DataColumn("obsitem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobsitem)
            Me.columnlicenciamento = New Global.System.Data.DataColumn("licenciamento", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlicenciamento)
            Me.columnfinalplaca = New Global.System.Data.DataColumn("finalplaca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinalplaca)
            Me.columnrenavam = New Global.System.Data.DataColumn("renavam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrenavam)
            Me.columnci = New Global.System.Data.DataColumn("ci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnci)
            Me.columncodigofipe = New Global.System.Data.DataColumn("codigofipe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigofipe)
            Me.columnvalorfipe = New Global.System.Data.DataColumn("valorfipe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorfipe)
            Me.columnzerovf = New Global.System.Data.DataColumn("zerovf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzerovf)
            Me.columnblindadovf = New Global.System.Data.DataColumn("blindadovf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblindadovf)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchaveitem}, true))
            Me.columnchaveitem.AutoIncrement = true
            Me.columnchaveitem.AllowDBNull = false
            Me.columnchaveitem.Unique = true
            Me.columndescr.DefaultValue = CType("",String)
            Me.columndescr.MaxLength = 100
            Me.columnanofab.DefaultValue = CType(0,Short)
            Me.columnanomod.DefaultValue = CType(0,Short)
            Me.columnzero.DefaultValue = CType("N",String)
            Me.columnzero.MaxLength = 1
            Me.columnportas.DefaultValue = CType(4,Byte)
            Me.columnplaca.DefaultValue = CType("",String)
            Me.columnplaca.MaxLength = 9
            Me.columnchassi.DefaultValue = CType("",String)
            Me.columnchassi.MaxLength = 20
            Me.columncombustivel.DefaultValue = CType(1,Integer)
            Me.columnpassageiros.DefaultValue = CType(5,Byte)
            Me.columnbonus.DefaultValue = CType(0,Byte)
            Me.columnvlfranquia.DefaultValue = CType(0,Single)
            Me.columnblindado.DefaultValue = CType("N",String)
            Me.columnblindado.MaxLength = 255
            Me.columnchavequest.DefaultValue = CType(0,Integer)
            Me.columnobsitem.DefaultValue = CType("",String)
            Me.columnobsitem.MaxLength = 536870910
            Me.columnlicenciamento.DefaultValue = CType(1,Byte)
            Me.columnfinalplaca.DefaultValue = CType("",String)
            Me.columnfinalplaca.MaxLength = 1
            Me.columnrenavam.DefaultValue = CType("",String)
            Me.columnrenavam.MaxLength = 20
            Me.columnci.DefaultValue = CType("",String)
            Me.columnci.MaxLength = 20
            Me.columncodigofipe.DefaultValue = CType(0,Double)
            Me.columnvalorfipe.DefaultValue = CType(0,Double)
            Me.columnzerovf.DefaultValue = CType(false,Boolean)
            Me.columnblindadovf.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newseg_itensautoRow() As seg_itensautoRow
            Return CType(Me.NewRow,seg_itensautoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seg_itensautoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itensautoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent seg_itensautoRowChanged(Me, New seg_itensautoRowChangeEvent(CType(e.Row,seg_itensautoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent seg_itensautoRowChanging(Me, New seg_itensautoRowChangeEvent(CType(e.Row,seg_itensautoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent seg_itensautoRowDeleted(Me, New seg_itensautoRowChangeEvent(CType(e.Row,seg_itensautoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent seg_itensautoRowDeleting(Me, New seg_itensautoRowChangeEvent(CType(e.Row,seg_itensautoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeseg_itensautoRow(ByVal row As seg_itensautoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetAuto = New dsetAuto()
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
            attribute2.FixedValue = "seg_itensautoDataTable"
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
