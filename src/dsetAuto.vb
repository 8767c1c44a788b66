' Defines typed tables inside the dsetAuto dataset, so callers work with named columns and typed
' rows instead of raw DataTable and DataRow objects. Each table builds its columns and its
' primary-key constraint in InitClass, inside BeginInit and EndInit. InitVars binds the column
' fields again by name after deserialization or cloning, because those paths rebuild the columns
' without running InitClass. NewRowFromBuilder makes NewRow hand out the typed row classes, and
' the OnRow overrides pass each base row event on to a typed event. GetTypedTableSchema supplies
' the XML schema type used to serialize a table, and adds the dataset schema to the caller's
' schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class dsetAuto
    Inherits Global.System.Data.DataSet
    
    Partial Public Class usoveiculoDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Creates the three columns and makes coduso the primary key; coduso can then be used by
        ''' Rows.Find and must be unique and non-null in every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncoduso = New Global.System.Data.DataColumn("coduso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoduso)
            Me.columndescruso = New Global.System.Data.DataColumn("descruso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescruso)
            Me.columnordem = New Global.System.Data.DataColumn("ordem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnordem)
            ' Passing True as the last argument makes Constraint1 the table's primary key, not
            ' only a unique index; without it, Rows.Find would have no key to search by.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncoduso}, true))
            ' AutoIncrement fills coduso on NewRow, so callers can leave it unset. With the
            ' default seed 0 and step 1, the first two new rows get 0 and 1.
            Me.columncoduso.AutoIncrement = true
            Me.columncoduso.AllowDBNull = false
            Me.columncoduso.Unique = true
            ' Sets a 20-character limit on descruso; a longer string is rejected when it is
            ' assigned to the row, not when the row is saved.
            Me.columndescruso.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder below, so the cast always gets a usoveiculoRow.
        ''' The row stays detached until it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewusoveiculoRow() As usoveiculoRow
            Return CType(Me.NewRow,usoveiculoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a row object, including during loading and
        ''' merging, so every row in this table is a usoveiculoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usoveiculoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to expect, for example when it builds arrays of rows
        ''' for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usoveiculoRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event fire before the
        ''' typed usoveiculoRowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The handler check skips building the typed event-args object when nobody is
            ' listening; RaiseEvent alone would already do nothing in that case.
            If (Not (Me.usoveiculoRowChangedEvent) Is Nothing) Then
                RaiseEvent usoveiculoRowChanged(Me, New usoveiculoRowChangeEvent(CType(e.Row,usoveiculoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown from a handler here propagates
        ''' out of the call that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.usoveiculoRowChangingEvent) Is Nothing) Then
                RaiseEvent usoveiculoRowChanging(Me, New usoveiculoRowChangeEvent(CType(e.Row,usoveiculoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted, so handlers that read its current values will
        ''' fail; they must read the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.usoveiculoRowDeletedEvent) Is Nothing) Then
                RaiseEvent usoveiculoRowDeleted(Me, New usoveiculoRowChangeEvent(CType(e.Row,usoveiculoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.usoveiculoRowDeletingEvent) Is Nothing) Then
                RaiseEvent usoveiculoRowDeleting(Me, New usoveiculoRowChangeEvent(CType(e.Row,usoveiculoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row completely instead of leaving it in the Deleted state, so
        ''' no pending delete is kept for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveusoveiculoRow(ByVal row As usoveiculoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that XML serialization uses for this table and makes sure xs
        ''' holds the dataset schema that the type depends on. xs is changed in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetAuto = New dsetAuto()
            ' The first wildcard accepts any number of XML Schema elements, including none. Lax
            ' processing validates them only where a declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one diffgram element, which carries the table's
            ' rows and their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" and "tableTypeName" attributes let a reader match the
            ' serialized data to this dataset's namespace and to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "usoveiculoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A fresh dsetAuto is created here only to obtain its namespace and its serializable
            ' schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the target namespace is not in xs yet, the comparison is skipped and the schema
            ' is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1. Each candidate schema from xs is
                    ' written to s2 so that both can be compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate, so text left from a
                        ' longer earlier schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step. With two 500-byte streams that first
                            ' differ at byte index 37, the loop stops with s1.Position at 38, so
                            ' the check below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match; the type is returned
                            ' without adding dsSchema again, so xs does not get a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed here, both after a match and after an exception
                    ' while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched; dsSchema is then added
            ' to xs alongside any schemas already in that namespace.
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
    Public Class combustivelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Holds the codcomb column. InitClass sets it when the table is built; InitVars sets it
        ''' again after deserialization or cloning.
        ''' </summary>
        Private columncodcomb As Global.System.Data.DataColumn
        
        Private columndescomb As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The column definitions go inside BeginInit and EndInit, so the columns and constraint
        ''' are applied as one unit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "combustivel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. Columns are not created here.
        ''' table.DataSet must not be Nothing, because each setting is compared with the dataset's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' dataset's values. Otherwise the new table keeps following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the dataset holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor rebuilds the columns from the serialized data without running
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the column fields to the rebuilt columns; without this step, codcombColumn and
            ' descombColumn would return Nothing.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field set by InitClass or InitVars; before either has run on this instance
        ''' it is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codcombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcomb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescomb
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. Browsable(False) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count-1 throws from Rows; the cast cannot fail, because
        ''' NewRowFromBuilder only creates combustivelRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As combustivelRow
            Get
                Return CType(Me.Rows(index),combustivelRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each typed event below carries a combustivelRow and the DataRowAction taken, and is
        ''' raised from the matching OnRow override.
        ''' </summary>
        Public Event combustivelRowChanging As combustivelRowChangeEventHandler
        
        Public Event combustivelRowChanged As combustivelRowChangeEventHandler
        
        Public Event combustivelRowDeleting As combustivelRowChangeEventHandler
        
        Public Event combustivelRowDeleted As combustivelRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewcombustivelRow on this table; adding a row that already
        ''' belongs to a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcombustivelRow(ByVal row As combustivelRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' codcomb is not auto-incremented, so the caller must supply a key that is not yet in use.
        ''' Adding code 3 twice fails on the second Rows.Add with a constraint violation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcombustivelRow(ByVal codcomb As Byte, ByVal descomb As String) As combustivelRow
            Dim rowcombustivelRow As combustivelRow = CType(Me.NewRow,combustivelRow)
            ' The array order must match the column order set in InitClass: codcomb first, then
            ' descomb.
            Dim columnValuesArray() As Object = New Object() {codcomb, descomb}
            rowcombustivelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcombustivelRow)
            Return rowcombustivelRow
        End Function
        
        ''' <summary>
        ''' Searches through the primary key created by Constraint1 and returns Nothing when no row
        ''' has that codcomb.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodcomb(ByVal codcomb As Byte) As combustivelRow
            Return CType(Me.Rows.Find(New Object() {codcomb}),combustivelRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over the table yields its rows in collection
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies its columns, but
        ''' not this class's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As combustivelDataTable = CType(MyBase.Clone,combustivelDataTable)
            ' Binds the clone's column fields to its copied columns; without this call the clone's
            ' column properties would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class for Clone and Copy, so those return a combustivelDataTable rather
        ''' than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New combustivelDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name, so the names here must match those used in InitClass and
        ''' in any serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodcomb = MyBase.Columns("codcomb")
            Me.columndescomb = MyBase.Columns("descomb")
        End Sub
        
        ''' <summary>
        ''' Unlike coduso in usoveiculo, codcomb has no AutoIncrement, so every new row needs an
        ''' explicit Byte key from 0 to 255.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodcomb = New Global.System.Data.DataColumn("codcomb", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcomb)
            Me.columndescomb = New Global.System.Data.DataColumn("descomb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescomb)
            ' True makes codcomb the primary key, which FindBycodcomb depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodcomb}, true))
            Me.columncodcomb.AllowDBNull = false
            Me.columncodcomb.Unique = true
            Me.columndescomb.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcombustivelRow() As combustivelRow
            Return CType(Me.NewRow,combustivelRow)
        End Function
        
        ''' <summary>
        ''' Every row the base class creates for this table is a combustivelRow, so the casts in
        ''' Item and in the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New combustivelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(combustivelRow)
        End Function
        
        ''' <summary>
        ''' Untyped RowChanged handlers run first, then the typed combustivelRowChanged event, and
        ''' only when it has handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.combustivelRowChangedEvent) Is Nothing) Then
                RaiseEvent combustivelRowChanged(Me, New combustivelRowChangeEvent(CType(e.Row,combustivelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.combustivelRowChangingEvent) Is Nothing) Then
                RaiseEvent combustivelRowChanging(Me, New combustivelRowChangeEvent(CType(e.Row,combustivelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.combustivelRowDeletedEvent) Is Nothing) Then
                RaiseEvent combustivelRowDeleted(Me, New combustivelRowChangeEvent(CType(e.Row,combustivelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.combustivelRowDeletingEvent) Is Nothing) Then
                RaiseEvent combustivelRowDeleting(Me, New combustivelRowChangeEvent(CType(e.Row,combustivelRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is detached from the table instead of being marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecombustivelRow(ByVal row As combustivelRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as usoveiculoDataTable.GetTypedTableSchema; only the
        ''' tableTypeName value differs.
        ''' </summary>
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
            ' Serialized data carrying this tableTypeName is mapped back to combustivelDataTable.
            attribute2.FixedValue = "combustivelDataTable"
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
    Partial Public Class apoiotipofranquiaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' codfranquia is the auto-incremented primary key that FindBycodfranquia searches.
        ''' </summary>
        Private columncodfranquia As Global.System.Data.DataColumn
        
        Private columndescrfranquia As Global.System.Data.DataColumn
        
        Private columnid_importacao As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass, then builds the three columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "apoiotipofranquia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes only table-level settings from table, under the same rules as the
        ''' combustivelDataTable constructor; table.DataSet must be set.
        ''' </summary>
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
        
        ''' <summary>
        ''' InitVars must run after the base constructor has rebuilt the columns, or the column
        ''' fields stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codfranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodfranquia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descrfranquiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrfranquia
            End Get
        End Property
        
        ''' <summary>
        ''' id_importacao has no constraints here, so it accepts duplicates and DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_importacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_importacao
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As apoiotipofranquiaRow
            Get
                Return CType(Me.Rows(index),apoiotipofranquiaRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declares the typed changed event, which OnRowChanged raises after each row change.
        ''' </summary>
        Public Event apoiotipofranquiaRowChanged As apoiotipofranquiaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddapoiotipofranquiaRow(ByVal row As apoiotipofranquiaRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes no key argument; codfranquia is filled by AutoIncrement when NewRow creates the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddapoiotipofranquiaRow(ByVal descrfranquia As String, ByVal id_importacao As Integer) As apoiotipofranquiaRow
            Dim rowapoiotipofranquiaRow As apoiotipofranquiaRow = CType(Me.NewRow,apoiotipofranquiaRow)
            ' Nothing in the first slot leaves the auto-incremented codfranquia untouched. With
            ' seed 0 and step 1, the first two rows added get keys 0 and 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, descrfranquia, id_importacao}
            rowapoiotipofranquiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowapoiotipofranquiaRow)
            Return rowapoiotipofranquiaRow
        End Function
        
        ''' <summary>
        ''' Returns Nothing when no row has the given key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodfranquia(ByVal codfranquia As Integer) As apoiotipofranquiaRow
            Return CType(Me.Rows.Find(New Object() {codfranquia}),apoiotipofranquiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars runs on the clone so that its three column properties point at the clone's own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As apoiotipofranquiaDataTable = CType(MyBase.Clone,apoiotipofranquiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New apoiotipofranquiaDataTable()
        End Function
        
        ''' <summary>
        ''' All three lookups are by name; a renamed column would leave its field set to Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodfranquia = MyBase.Columns("codfranquia")
            Me.columndescrfranquia = MyBase.Columns("descrfranquia")
            Me.columnid_importacao = MyBase.Columns("id_importacao")
        End Sub
        
        ''' <summary>
        ''' Builds codfranquia, descrfranquia and id_importacao in the order the Add overload's
        ''' value array expects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodfranquia = New Global.System.Data.DataColumn("codfranquia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodfranquia)
            Me.columndescrfranquia = New Global.System.Data.DataColumn("descrfranquia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescrfranquia)
            Me.columnid_importacao = New Global.System.Data.DataColumn("id_importacao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_importacao)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodfranquia}, true))
            ' The key is assigned automatically, so callers normally do not set it.
            Me.columncodfranquia.AutoIncrement = true
            Me.columncodfranquia.AllowDBNull = false
            Me.columncodfranquia.Unique = true
            ' The 20-character limit applies when descrfranquia is assigned, including through
            ' ItemArray in the Add overload.
            Me.columndescrfranquia.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewapoiotipofranquiaRow() As apoiotipofranquiaRow
            Return CType(Me.NewRow,apoiotipofranquiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New apoiotipofranquiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(apoiotipofranquiaRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so that untyped RowChanged handlers run before the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.apoiotipofranquiaRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to apoiotipofranquiaRow, which always succeeds because
                ' NewRowFromBuilder creates only that row type.
                RaiseEvent apoiotipofranquiaRowChanged(Me, New apoiotipofranquiaRowChangeEvent(CType(e.Row,apoiotipofranquiaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
