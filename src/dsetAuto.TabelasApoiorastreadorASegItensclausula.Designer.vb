Option Strict Off
Option Explicit On

Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet

    Partial Public Class apoiorastreadorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' This is the same schema logic as in apoiolicenciaDataTable. Only the tableTypeName value
        ''' differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsetAuto is built on every call only to read its namespace and schema.
            Dim ds As dsetAuto = New dsetAuto()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Any number of inline schema elements, including none, may come first.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element must follow, because MinOccurs is 1 and MaxOccurs keeps
            ' its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace is fixed from a fresh dsetAuto, not from this table, so a table whose
            ' Namespace was changed still reports the dataset's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "apoiorastreadorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Every table of this dataset calls this with the same dataset schema. Checking first
            ' lets repeated calls share a single entry in the set instead of adding one per table.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema in the namespace, so it is
                        ' emptied before each write. s1 holds the dataset schema, written once for
                        ' all comparisons.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' The length check above guarantees this walk never reads s2 past its
                            ' end. The loop stops at the end of s1 or at the first pair of bytes
                            ' that differ.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken to mean the set already holds this
                            ' schema, so the type is returned without adding the schema again.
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
            ' This runs when the namespace is absent or no stored schema matched. Asking for the
            ' type therefore changes xs as a side effect.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class apoiolicenciaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columncodigo As Global.System.Data.DataColumn

        Private columndescricao As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "apoiolicencia"
            ' InitClass runs between BeginInit and EndInit, so columns and constraints are set up
            ' as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Only settings that differ from the owning dataset are copied, so the rest keep following
        ''' the dataset. table.DataSet is read, so table must belong to a DataSet. InitClass is not
        ''' run, so the column fields stay Nothing until InitVars is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The columns arrive with the serialized data, so InitVars binds the fields to them
        ''' instead of InitClass creating new ones.
        ''' </summary>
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts every row in Rows, including rows marked Deleted whose change has
                ' not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As apoiolicenciaRow
            Get
                ' An index outside 0 to Count - 1 throws. The cast relies on every row being
                ' created through NewRowFromBuilder.
                Return CType(Me.Rows(index), apoiolicenciaRow)
            End Get
        End Property

        Public Event apoiolicenciaRowChanging As apoiolicenciaRowChangeEventHandler

        Public Event apoiolicenciaRowChanged As apoiolicenciaRowChangeEventHandler

        Public Event apoiolicenciaRowDeleting As apoiolicenciaRowChangeEventHandler

        Public Event apoiolicenciaRowDeleted As apoiolicenciaRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddapoiolicenciaRow(ByVal row As apoiolicenciaRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddapoiolicenciaRow(ByVal codigo As Integer, ByVal descricao As String) As apoiolicenciaRow
            Dim rowapoiolicenciaRow As apoiolicenciaRow = CType(Me.NewRow, apoiolicenciaRow)
            ' The array order must match the column order set in InitClass: codigo first, then
            ' descricao.
            Dim columnValuesArray() As Object = New Object() {codigo, descricao}
            rowapoiolicenciaRow.ItemArray = columnValuesArray
            ' Constraints are checked here, so a duplicate or missing codigo fails the add and the
            ' row is not kept in the table.
            Me.Rows.Add(rowapoiolicenciaRow)
            Return rowapoiolicenciaRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBycodigo(ByVal codigo As Integer) As apoiolicenciaRow
            ' Returns Nothing when no row has this codigo.
            Return CType(Me.Rows.Find(New Object() {codigo}), apoiolicenciaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds the column fields by name, so the typed column properties of the
            ' copy return the copy's own columns.
            Dim cln As apoiolicenciaDataTable = CType(MyBase.Clone, apoiolicenciaDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' New tables created by the base class, as in Clone, come through here and are
            ' therefore of this typed class.
            Return New apoiolicenciaDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Columns are looked up by name, and a name missing from the table leaves its field
            ' Nothing.
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
            ' The constraint is marked as primary key, which FindBycodigo relies on through
            ' Rows.Find. Adding a row whose codigo already exists raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, True))
            Me.columncodigo.AllowDBNull = False
            Me.columncodigo.Unique = True
            ' Strings longer than 10 characters are rejected when assigned to descricao.
            Me.columndescricao.MaxLength = 10
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewapoiolicenciaRow() As apoiolicenciaRow
            Return CType(Me.NewRow, apoiolicenciaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow produce apoiolicenciaRow, which every typed cast in this class
            ' depends on.
            Return New apoiolicenciaRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(apoiolicenciaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, then the typed event. The typed event is raised only when
            ' it has subscribers, so no event arguments are built otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.apoiolicenciaRowChangedEvent) Is Nothing) Then
                RaiseEvent apoiolicenciaRowChanged(Me, New apoiolicenciaRowChangeEvent(CType(e.Row, apoiolicenciaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run before the typed Changing event, which is raised only when
            ' subscribed.
            MyBase.OnRowChanging(e)
            If (Not (Me.apoiolicenciaRowChangingEvent) Is Nothing) Then
                RaiseEvent apoiolicenciaRowChanging(Me, New apoiolicenciaRowChangeEvent(CType(e.Row, apoiolicenciaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.apoiolicenciaRowDeletedEvent) Is Nothing) Then
                RaiseEvent apoiolicenciaRowDeleted(Me, New apoiolicenciaRowChangeEvent(CType(e.Row, apoiolicenciaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.apoiolicenciaRowDeletingEvent) Is Nothing) Then
                RaiseEvent apoiolicenciaRowDeleting(Me, New apoiolicenciaRowChangeEvent(CType(e.Row, apoiolicenciaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveapoiolicenciaRow(ByVal row As apoiolicenciaRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' This is the schema provider named in the class's XmlSchemaProviderAttribute. It
        ''' describes the table as zero or more inline schema elements followed by one diffgram.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsetAuto is built on every call only to read its namespace and schema.
            Dim ds As dsetAuto = New dsetAuto()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is required, because MinOccurs is 1 and MaxOccurs stays
            ' at its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace is fixed from a fresh dsetAuto, so it is the dataset's namespace even
            ' when this table's Namespace differs.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "apoiolicenciaDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, while s1 keeps the
                        ' dataset schema for every comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' The length check above guarantees this walk never reads s2 past its
                            ' end. The loop stops at the end of s1 or at the first pair of bytes
                            ' that differ.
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
            ' This runs when the namespace is absent or no stored schema matched, so xs is changed
            ' as a side effect.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class seg_itensclausulaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnchaveitem As Global.System.Data.DataColumn

        Private columnchaveclausula As Global.System.Data.DataColumn

        Private columndescr As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "seg_itensclausula"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' As in apoiolicenciaDataTable, table must belong to a DataSet. The column fields stay
        ''' Nothing until InitVars runs.
        ''' </summary>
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
            ' The columns come from the serialized data, so only InitVars is needed to bind the
            ' fields.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chaveclausulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveclausula
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property descrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' This includes rows marked Deleted until their change is accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As seg_itensclausulaRow
            Get
                Return CType(Me.Rows(index), seg_itensclausulaRow)
            End Get
        End Property

        Public Event seg_itensclausulaRowChanging As seg_itensclausulaRowChangeEventHandler

        Public Event seg_itensclausulaRowChanged As seg_itensclausulaRowChangeEventHandler

        Public Event seg_itensclausulaRowDeleting As seg_itensclausulaRowChangeEventHandler

        Public Event seg_itensclausulaRowDeleted As seg_itensclausulaRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addseg_itensclausulaRow(ByVal row As seg_itensclausulaRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addseg_itensclausulaRow(ByVal parentseg_itensautoRowByseg_itensauto_seg_itensclausula As seg_itensautoRow, ByVal chaveclausula As Integer, ByVal descr As String) As seg_itensclausulaRow
            Dim rowseg_itensclausulaRow As seg_itensclausulaRow = CType(Me.NewRow, seg_itensclausulaRow)
            ' chaveitem comes first and stays Nothing when no parent row is given. The order must
            ' match InitClass: chaveitem, chaveclausula, descr.
            Dim columnValuesArray() As Object = New Object() {Nothing, chaveclausula, descr}
            If (Not (parentseg_itensautoRowByseg_itensauto_seg_itensclausula) Is Nothing) Then
                ' This copies the parent row's first column by position, so reordering the
                ' parent's columns changes what lands in chaveitem.
                columnValuesArray(0) = parentseg_itensautoRowByseg_itensauto_seg_itensclausula(0)
            End If
            rowseg_itensclausulaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowseg_itensclausulaRow)
            Return rowseg_itensclausulaRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds the column fields by name to the copy's columns.
            Dim cln As seg_itensclausulaDataTable = CType(MyBase.Clone, seg_itensclausulaDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seg_itensclausulaDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Lookup is by name, and a column missing from the table leaves its field Nothing.
            Me.columnchaveitem = MyBase.Columns("chaveitem")
            Me.columnchaveclausula = MyBase.Columns("chaveclausula")
            Me.columndescr = MyBase.Columns("descr")
        End Sub

        ''' <summary>
        ''' No key or unique constraint is defined, so duplicate rows are accepted and this table
        ''' offers no Find method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnchaveitem = New Global.System.Data.DataColumn("chaveitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveitem)
            Me.columnchaveclausula = New Global.System.Data.DataColumn("chaveclausula", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveclausula)
            Me.columndescr = New Global.System.Data.DataColumn("descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescr)
            ' descr accepts at most 40 characters. Longer values are rejected on assignment.
            Me.columndescr.MaxLength = 40
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newseg_itensclausulaRow() As seg_itensclausulaRow
            Return CType(Me.NewRow, seg_itensclausulaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow produce seg_itensclausulaRow, which the typed casts here depend
            ' on.
            Return New seg_itensclausulaRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seg_itensclausulaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The order matches apoiolicenciaDataTable: base handlers first, then the typed event
            ' only when subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.seg_itensclausulaRowChangedEvent) Is Nothing) Then
                RaiseEvent seg_itensclausulaRowChanged(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row, seg_itensclausulaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.seg_itensclausulaRowChangingEvent) Is Nothing) Then
                RaiseEvent seg_itensclausulaRowChanging(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row, seg_itensclausulaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.seg_itensclausulaRowDeletedEvent) Is Nothing) Then
                RaiseEvent seg_itensclausulaRowDeleted(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row, seg_itensclausulaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.seg_itensclausulaRowDeletingEvent) Is Nothing) Then
                RaiseEvent seg_itensclausulaRowDeleting(Me, New seg_itensclausulaRowChangeEvent(CType(e.Row, seg_itensclausulaRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removeseg_itensclausulaRow(ByVal row As seg_itensclausulaRow)
            ' The row leaves the table at once rather than staying as a Deleted row.
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
