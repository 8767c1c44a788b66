Partial Public Class dsetCadastro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class seguradorasfluxoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event seguradorasfluxoRowDeleting As seguradorasfluxoRowChangeEventHandler
        
        Public Event seguradorasfluxoRowDeleted As seguradorasfluxoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddseguradorasfluxoRow(ByVal row As seguradorasfluxoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddseguradorasfluxoRow( _
                    ByVal codseg As Integer,  _
                    ByVal qtdp As Byte,  _
                    ByVal qtdc As Byte,  _
                    ByVal tipofluxo As String,  _
                    ByVal pliquida As Single,  _
                    ByVal pagaadicional As String,  _
                    ByVal simples As String,  _
                    ByVal por01 As Single,  _
                    ByVal por02 As Single,  _
                    ByVal por03 As Single,  _
                    ByVal por04 As Single,  _
                    ByVal por05 As Single,  _
                    ByVal por06 As Single,  _
                    ByVal por07 As Single,  _
                    ByVal por08 As Single,  _
                    ByVal por09 As Single,  _
                    ByVal por10 As Single,  _
                    ByVal por11 As Single,  _
                    ByVal por12 As Single,  _
                    ByVal ca_primeira As String,  _
                    ByVal esgotamentodiferente As String) As seguradorasfluxoRow
            Dim seguradorasfluxoRowInstance As seguradorasfluxoRow = CType(Me.NewRow,seguradorasfluxoRow)
            Dim columnValuesArray() As Object = New Object() {codseg, qtdp, qtdc, tipofluxo, pliquida, pagaadicional, simples, por01, por02, por03, por04, por05, por06, por07, por08, por09, por10, por11, por12, ca_primeira, esgotamentodiferente}
            seguradorasfluxoRowInstance.ItemArray = columnValuesArray
            Me.Rows.Add(seguradorasfluxoRowInstance)
            Return seguradorasfluxoRowInstance
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seguradorasfluxoDataTable = CType(MyBase.Clone,seguradorasfluxoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seguradorasfluxoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columncodseg.DefaultValue = CType(0,Integer)
            Me.columnqtdp.DefaultValue = CType(0,Byte)
            Me.columnqtdc.DefaultValue = CType(1,Byte)
            Me.columntipofluxo.DefaultValue = CType("F",String)
            Me.columntipofluxo.MaxLength = 1
            Me.columnpliquida.DefaultValue = CType(100,Single)
            Me.columnpagaadicional.DefaultValue = CType("S",String)
            Me.columnpagaadicional.MaxLength = 1
            Me.columnsimples.DefaultValue = CType("S",String)
            Me.columnsimples.MaxLength = 1
            Me.columnpor01.DefaultValue = CType(0,Single)
            Me.columnpor02.DefaultValue = CType(0,Single)
            Me.columnpor03.DefaultValue = CType(0,Single)
            Me.columnpor04.DefaultValue = CType(0,Single)
            Me.columnpor05.DefaultValue = CType(0,Single)
            Me.columnpor06.DefaultValue = CType(0,Single)
            Me.columnpor07.DefaultValue = CType(0,Single)
            Me.columnpor08.DefaultValue = CType(0,Single)
            Me.columnpor09.DefaultValue = CType(0,Single)
            Me.columnpor10.DefaultValue = CType(0,Single)
            Me.columnpor11.DefaultValue = CType(0,Single)
            Me.columnpor12.DefaultValue = CType(0,Single)
            Me.columnca_primeira.DefaultValue = CType("",String)
            Me.columnca_primeira.MaxLength = 1
            Me.columnesgotamentodiferente.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewseguradorasfluxoRow() As seguradorasfluxoRow
            Return CType(Me.NewRow,seguradorasfluxoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seguradorasfluxoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seguradorasfluxoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.seguradorasfluxoRowChangedEvent) Is Nothing) Then
                RaiseEvent seguradorasfluxoRowChanged(Me, New seguradorasfluxoRowChangeEvent(CType(e.Row,seguradorasfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.seguradorasfluxoRowChangingEvent) Is Nothing) Then
                RaiseEvent seguradorasfluxoRowChanging(Me, New seguradorasfluxoRowChangeEvent(CType(e.Row,seguradorasfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.seguradorasfluxoRowDeletedEvent) Is Nothing) Then
                RaiseEvent seguradorasfluxoRowDeleted(Me, New seguradorasfluxoRowChangeEvent(CType(e.Row,seguradorasfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.seguradorasfluxoRowDeletingEvent) Is Nothing) Then
                RaiseEvent seguradorasfluxoRowDeleting(Me, New seguradorasfluxoRowChangeEvent(CType(e.Row,seguradorasfluxoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveseguradorasfluxoRow(ByVal row As seguradorasfluxoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetCadastro = New dsetCadastro()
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
            attribute2.FixedValue = "seguradorasfluxoDataTable"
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
    Partial Public Class seguradorasextraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchave As Global.System.Data.DataColumn
        
        Private columncodramo As Global.System.Data.DataColumn
        
        Private columncodseg As Global.System.Data.DataColumn
        
        Private columndescrextra As Global.System.Data.DataColumn
        
        Private columnvlextra As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seguradorasextra"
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
        Public ReadOnly Property chaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchave
            End Get
        End Property
        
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
        Public ReadOnly Property descrextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrextra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlextraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlextra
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As seguradorasextraRow
            Get
                Return CType(Me.Rows(index),seguradorasextraRow)
            End Get
        End Property
        
        Public Event seguradorasextraRowChanging As seguradorasextraRowChangeEventHandler
        
        Public Event seguradorasextraRowChanged As seguradorasextraRowChangeEventHandler
        
        Public Event seguradorasextraRowDeleting As seguradorasextraRowChangeEventHandler
        
        Public Event seguradorasextraRowDeleted As seguradorasextraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddseguradorasextraRow(ByVal row As seguradorasextraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddseguradorasextraRow(ByVal codramo As Integer, ByVal codseg As Integer, ByVal descrextra As String, ByVal vlextra As Single) As seguradorasextraRow
            Dim seguradorasextraRowInstance As seguradorasextraRow = CType(Me.NewRow,seguradorasextraRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, codramo, codseg, descrextra, vlextra}
            seguradorasextraRowInstance.ItemArray = columnValuesArray
            Me.Rows.Add(seguradorasextraRowInstance)
            Return seguradorasextraRowInstance
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychave(ByVal chave As Integer) As seguradorasextraRow
            Return CType(Me.Rows.Find(New Object() {chave}),seguradorasextraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seguradorasextraDataTable = CType(MyBase.Clone,seguradorasextraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seguradorasextraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchave = MyBase.Columns("chave")
            Me.columncodramo = MyBase.Columns("codramo")
            Me.columncodseg = MyBase.Columns("codseg")
            Me.columndescrextra = MyBase.Columns("descrextra")
            Me.columnvlextra = MyBase.Columns("vlextra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchave = New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchave)
            Me.columncodramo = New Global.System.Data.DataColumn("codramo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodramo)
            Me.columncodseg = New Global.System.Data.DataColumn("codseg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodseg)
            Me.columndescrextra = New Global.System.Data.DataColumn("descrextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescrextra)
            Me.columnvlextra = New Global.System.Data.DataColumn("vlextra", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlextra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchave}, true))
            Me.columnchave.AutoIncrement = true
            Me.columnchave.AllowDBNull = false
            Me.columnchave.Unique = true
            Me.columndescrextra.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewseguradorasextraRow() As seguradorasextraRow
            Return CType(Me.NewRow,seguradorasextraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seguradorasextraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seguradorasextraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.seguradorasextraRowChangedEvent) Is Nothing) Then
                RaiseEvent seguradorasextraRowChanged(Me, New seguradorasextraRowChangeEvent(CType(e.Row,seguradorasextraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.seguradorasextraRowChangingEvent) Is Nothing) Then
                RaiseEvent seguradorasextraRowChanging(Me, New seguradorasextraRowChangeEvent(CType(e.Row,seguradorasextraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.seguradorasextraRowDeletedEvent) Is Nothing) Then
                RaiseEvent seguradorasextraRowDeleted(Me, New seguradorasextraRowChangeEvent(CType(e.Row,seguradorasextraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.seguradorasextraRowDeletingEvent) Is Nothing) Then
                RaiseEvent seguradorasextraRowDeleting(Me, New seguradorasextraRowChangeEvent(CType(e.Row,seguradorasextraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveseguradorasextraRow(ByVal row As seguradorasextraRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
