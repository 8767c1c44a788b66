Option Strict Off
Option Explicit On

Partial Public Class dsetCadastro
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class seguradorasramosfluxoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodramo As Global.System.Data.DataColumn
        
        Private columncodseg As Global.System.Data.DataColumn
        
        Private columnqtdp As Global.System.Data.DataColumn
        
        Private columnqtdc As Global.System.Data.DataColumn
        
        Private columntipofluxo As Global.System.Data.DataColumn
        
        Private columnpliquida As Global.System.Data.DataColumn
        
        Private columnpagaadicional As Global.System.Data.DataColumn
        
        Private columnsimples As Global.System.Data.DataColumn
        
        Private columnpor01 As Global.System.Data.DataColumn
        
        Private columnpor02 As Global.System.Data.DataColumn
        
        Private columnpor03 As Global.System.Data.DataColumn
        
        Private columnpor04 As Global.System.Data.DataColumn
        
        Private columnpor05 As Global.System.Data.DataColumn
        
        Private columnpor06 As Global.System.Data.DataColumn
        
        Private columnpor07 As Global.System.Data.DataColumn
        
        Private columnpor08 As Global.System.Data.DataColumn
        
        Private columnpor09 As Global.System.Data.DataColumn
        
        Private columnpor10 As Global.System.Data.DataColumn
        
        Private columnpor11 As Global.System.Data.DataColumn
        
        Private columnpor12 As Global.System.Data.DataColumn
        
        Private columnca_primeira As Global.System.Data.DataColumn
        
        Private columnesgotamentodiferente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seguradorasramosfluxo"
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
        Public ReadOnly Property codramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codsegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodseg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtdpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtdcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipofluxoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipofluxo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pliquidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpliquida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pagaadicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagaadicional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property simplesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsimples
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ca_primeiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnca_primeira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property esgotamentodiferenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesgotamentodiferente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As seguradorasramosfluxoRow
            Get
                Return CType(Me.Rows(index),seguradorasramosfluxoRow)
            End Get
        End Property
        
        Public Event seguradorasramosfluxoRowChanging As seguradorasramosfluxoRowChangeEventHandler
        
        Public Event seguradorasramosfluxoRowChanged As seguradorasramosfluxoRowChangeEventHandler
        
        Public Event seguradorasramosfluxoRowDeleting As seguradorasramosfluxoRowChangeEventHandler
        
        Public Event seguradorasramosfluxoRowDeleted As seguradorasramosfluxoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddseguradorasramosfluxoRow(ByVal row As seguradorasramosfluxoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddseguradorasramosfluxoRow(ByVal codramo As Integer, ByVal codseg As Integer, ByVal qtdp As Byte, ByVal qtdc As Byte, ByVal tipofluxo As String, ByVal pliquida As Single, ByVal pagaadicional As String, ByVal simples As String, ByVal por01 As Single, ByVal por02 As Single, ByVal por03 As Single, ByVal por04 As Single, ByVal por05 As Single, ByVal por06 As Single, ByVal por07 As Single, ByVal por08 As Single, ByVal por09 As Single, ByVal por10 As Single, ByVal por11 As Single, ByVal por12 As Single, ByVal ca_primeira As String, ByVal esgotamentodiferente As String) As seguradorasramosfluxoRow
            Dim rowseguradorasramosfluxoRow As seguradorasramosfluxoRow = CType(Me.NewRow,seguradorasramosfluxoRow)
            Dim columnValuesArray() As Object = New Object() {codramo, codseg, qtdp, qtdc, tipofluxo, pliquida, pagaadicional, simples, por01, por02, por03, por04, por05, por06, por07, por08, por09, por10, por11, por12, ca_primeira, esgotamentodiferente}
            rowseguradorasramosfluxoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowseguradorasramosfluxoRow)
            Return rowseguradorasramosfluxoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seguradorasramosfluxoDataTable = CType(MyBase.Clone,seguradorasramosfluxoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seguradorasramosfluxoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodramo = MyBase.Columns("codramo")
            Me.columncodseg = MyBase.Columns("codseg")
            Me.columnqtdp = MyBase.Columns("qtdp")
            Me.columnqtdc = MyBase.Columns("qtdc")
            Me.columntipofluxo = MyBase.Columns("tipofluxo")
            Me.columnpliquida = MyBase.Columns("pliquida")
            Me.columnpagaadicional = MyBase.Columns("pagaadicional")
            Me.columnsimples = MyBase.Columns("simples")
            Me.columnpor01 = MyBase.Columns("por01")
            Me.columnpor02 = MyBase.Columns("por02")
            Me.columnpor03 = MyBase.Columns("por03")
            Me.columnpor04 = MyBase.Columns("por04")
            Me.columnpor05 = MyBase.Columns("por05")
            Me.columnpor06 = MyBase.Columns("por06")
            Me.columnpor07 = MyBase.Columns("por07")
            Me.columnpor08 = MyBase.Columns("por08")
            Me.columnpor09 = MyBase.Columns("por09")
            Me.columnpor10 = MyBase.Columns("por10")
            Me.columnpor11 = MyBase.Columns("por11")
            Me.columnpor12 = MyBase.Columns("por12")
            Me.columnca_primeira = MyBase.Columns("ca_primeira")
            Me.columnesgotamentodiferente = MyBase.Columns("esgotamentodiferente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodramo = New Global.System.Data.DataColumn("codramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodramo)
            Me.columncodseg = New Global.System.Data.DataColumn("codseg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodseg)
            Me.columnqtdp = New Global.System.Data.DataColumn("qtdp", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdp)
            Me.columnqtdc = New Global.System.Data.DataColumn("qtdc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdc)
            Me.columntipofluxo = New Global.System.Data.DataColumn("tipofluxo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipofluxo)
            Me.columnpliquida = New Global.System.Data.DataColumn("pliquida", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpliquida)
            Me.columnpagaadicional = New Global.System.Data.DataColumn("pagaadicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagaadicional)
            Me.columnsimples = New Global.System.Data.DataColumn("simples", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsimples)
            Me.columnpor01 = New Global.System.Data.DataColumn("por01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor01)
            Me.columnpor02 = New Global.System.Data.DataColumn("por02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor02)
            Me.columnpor03 = New Global.System.Data.DataColumn("por03", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor03)
            Me.columnpor04 = New Global.System.Data.DataColumn("por04", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor04)
            Me.columnpor05 = New Global.System.Data.DataColumn("por05", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor05)
            Me.columnpor06 = New Global.System.Data.DataColumn("por06", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor06)
            Me.columnpor07 = New Global.System.Data.DataColumn("por07", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor07)
            Me.columnpor08 = New Global.System.Data.DataColumn("por08", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor08)
            Me.columnpor09 = New Global.System.Data.DataColumn("por09", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor09)
            Me.columnpor10 = New Global.System.Data.DataColumn("por10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor10)
            Me.columnpor11 = New Global.System.Data.DataColumn("por11", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor11)
            Me.columnpor12 = New Global.System.Data.DataColumn("por12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor12)
            Me.columnca_primeira = New Global.System.Data.DataColumn("ca_primeira", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnca_primeira)
            Me.columnesgotamentodiferente = New Global.System.Data.DataColumn("esgotamentodiferente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnesgotamentodiferente)
            Me.columntipofluxo.MaxLength = 1
            Me.columnpagaadicional.MaxLength = 1
            Me.columnsimples.MaxLength = 1
            Me.columnca_primeira.MaxLength = 1
            Me.columnesgotamentodiferente.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewseguradorasramosfluxoRow() As seguradorasramosfluxoRow
            Return CType(Me.NewRow,seguradorasramosfluxoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seguradorasramosfluxoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seguradorasramosfluxoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.seguradorasramosfluxoRowChangedEvent) Is Nothing) Then
                RaiseEvent seguradorasramosfluxoRowChanged(Me, New seguradorasramosfluxoRowChangeEvent(CType(e.Row,seguradorasramosfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.seguradorasramosfluxoRowChangingEvent) Is Nothing) Then
                RaiseEvent seguradorasramosfluxoRowChanging(Me, New seguradorasramosfluxoRowChangeEvent(CType(e.Row,seguradorasramosfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.seguradorasramosfluxoRowDeletedEvent) Is Nothing) Then
                RaiseEvent seguradorasramosfluxoRowDeleted(Me, New seguradorasramosfluxoRowChangeEvent(CType(e.Row,seguradorasramosfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.seguradorasramosfluxoRowDeletingEvent) Is Nothing) Then
                RaiseEvent seguradorasramosfluxoRowDeleting(Me, New seguradorasramosfluxoRowChangeEvent(CType(e.Row,seguradorasramosfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveseguradorasramosfluxoRow(ByVal row As seguradorasramosfluxoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsetCadastro = New dsetCadastro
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
            attribute2.FixedValue = "seguradorasramosfluxoDataTable"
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
    Partial Public Class seguradorasfluxoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodseg As Global.System.Data.DataColumn
        
        Private columnqtdp As Global.System.Data.DataColumn
        
        Private columnqtdc As Global.System.Data.DataColumn
        
        Private columntipofluxo As Global.System.Data.DataColumn
        
        Private columnpliquida As Global.System.Data.DataColumn
        
        Private columnpagaadicional As Global.System.Data.DataColumn
        
        Private columnsimples As Global.System.Data.DataColumn
        
        Private columnpor01 As Global.System.Data.DataColumn
        
        Private columnpor02 As Global.System.Data.DataColumn
        
        Private columnpor03 As Global.System.Data.DataColumn
        
        Private columnpor04 As Global.System.Data.DataColumn
        
        Private columnpor05 As Global.System.Data.DataColumn
        
        Private columnpor06 As Global.System.Data.DataColumn
        
        Private columnpor07 As Global.System.Data.DataColumn
        
        Private columnpor08 As Global.System.Data.DataColumn
        
        Private columnpor09 As Global.System.Data.DataColumn
        
        Private columnpor10 As Global.System.Data.DataColumn
        
        Private columnpor11 As Global.System.Data.DataColumn
        
        Private columnpor12 As Global.System.Data.DataColumn
        
        Private columnca_primeira As Global.System.Data.DataColumn
        
        Private columnesgotamentodiferente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seguradorasfluxo"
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
        Public ReadOnly Property codsegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodseg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtdpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtdcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipofluxoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipofluxo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pliquidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpliquida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pagaadicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagaadicional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property simplesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsimples
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property por12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpor12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ca_primeiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnca_primeira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property esgotamentodiferenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesgotamentodiferente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As seguradorasfluxoRow
            Get
                Return CType(Me.Rows(index),seguradorasfluxoRow)
            End Get
        End Property
        
        Public Event seguradorasfluxoRowChanging As seguradorasfluxoRowChangeEventHandler
        
        Public Event seguradorasfluxoRowChanged As seguradorasfluxoRowChangeEventHandler
        
    End Class
    
End Class
