' Models installment records as typed ADO.NET tables inside one DataSet, with com_parcelas_oficial
' and com_parcelas_extra sharing the same base columns and the extra table adding three unb_
' columns. Rows are built through NewRow, which calls NewRowFromBuilder to produce the typed row
' class, and the value-list Add overload fills them in the column order fixed by InitClass. The
' typed column fields are set by InitClass when the table is constructed, and InitVars rebinds
' them by name after Clone or deserialization, so the column accessors depend on one of these
' having run. Base row events are handled first and then re-raised as typed events.
' GetTypedTableSchema gives XML serialization a schema for each table and adds the DataSet's
' schema to the caller's schema set no more than once per identical copy.
Partial Public Class dsetFinanceiroProposta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class com_parcelas_oficialDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column accessor returns a field that InitClass or InitVars assigned, so before
        ''' either has run it returns Nothing; callers use these to index rows or build expressions
        ''' without repeating column names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property propostacancelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpropostacancela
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
        Public ReadOnly Property gerouparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngerouparcela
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
        Public ReadOnly Property ntituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnntitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lancamentocaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlancamentoca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property status_parcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_parcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also includes rows marked Deleted that have not yet been accepted, so
                ' this count can exceed the number of live records.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As com_parcelas_oficialRow
            Get
                ' DataRowCollection throws IndexOutOfRangeException for an index outside 0 to
                ' Count-1. The cast succeeds because NewRowFromBuilder makes every row created by
                ' this table a com_parcelas_oficialRow.
                Return CType(Me.Rows(index),com_parcelas_oficialRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Subscribers get the typed row and the DataRowAction. The four events are raised by the
        ''' OnRow* overrides below, after the base DataTable has done its own handling.
        ''' </summary>
        Public Event com_parcelas_oficialRowChanging As com_parcelas_oficialRowChangeEventHandler
        
        Public Event com_parcelas_oficialRowChanged As com_parcelas_oficialRowChangeEventHandler
        
        Public Event com_parcelas_oficialRowDeleting As com_parcelas_oficialRowChangeEventHandler
        
        Public Event com_parcelas_oficialRowDeleted As com_parcelas_oficialRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcom_parcelas_oficialRow(ByVal row As com_parcelas_oficialRow)
            ' Rows.Add throws if the row already belongs to a table. It also throws a
            ' ConstraintException when its chavecomissao duplicates an existing key, because of
            ' the unique primary-key constraint set up in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcom_parcelas_oficialRow( _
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
                    ByVal status_parcela As String) As com_parcelas_oficialRow
            Dim rowcom_parcelas_oficialRow As com_parcelas_oficialRow = CType(Me.NewRow,com_parcelas_oficialRow)
            ' The array order must match the column order created in InitClass. Slot 0 is
            ' chavecomissao, and passing Nothing there leaves the auto-increment value that NewRow
            ' already assigned. For example, after two earlier rows with keys 0 and 1, this row
            ' receives 2.
            Dim columnValuesArray() As Object = New Object() {Nothing, chaveproposta, chavefatura, seq, nparcela, valor, data, status, propostacancela, dtrecebimento, vlrecebido, gerouparcela, parcelaextra, rateioigual, codprodextra, refextra, ntitulo, lancamentoca, status_parcela}
            ' Assigning ItemArray converts each value to its column's type. A value that can't be
            ' converted, or a string longer than its MaxLength (for example a two-character
            ' parcelaextra), throws before the row is added.
            rowcom_parcelas_oficialRow.ItemArray = columnValuesArray
            ' Adding the row enforces the unique key and raises the RowChanging and RowChanged
            ' events, which the overrides below pass on to typed subscribers.
            Me.Rows.Add(rowcom_parcelas_oficialRow)
            Return rowcom_parcelas_oficialRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychavecomissao(ByVal chavecomissao As Integer) As com_parcelas_oficialRow
            ' Rows.Find searches the primary key that InitClass declares on chavecomissao and
            ' returns Nothing when no row has that key. For example, FindBychavecomissao(5) on a
            ' table holding keys 0 to 3 returns Nothing rather than throwing.
            Return CType(Me.Rows.Find(New Object() {chavecomissao}),com_parcelas_oficialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the row objects one at a time, so a For Each over the table
            ' receives each row as Object and must cast it to com_parcelas_oficialRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema without data into an instance created by
            ' CreateInstance.
            Dim cln As com_parcelas_oficialDataTable = CType(MyBase.Clone,com_parcelas_oficialDataTable)
            ' Rebinding by name points the typed column fields at the clone's own DataColumn
            ' objects, so the clone's accessors don't refer to columns that belong to this table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy call this to obtain the typed class, so copies keep the
            ' typed accessors and the typed row creation.
            Return New com_parcelas_oficialDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up every column by name in the existing Columns collection without creating any.
        ''' The collection's string indexer returns Nothing for a name that isn't present, so a
        ''' schema missing a column leaves that field as Nothing. This is used after Clone and after
        ''' deserialization, when the columns already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchavecomissao = MyBase.Columns("chavecomissao")
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columnchavefatura = MyBase.Columns("chavefatura")
            Me.columnseq = MyBase.Columns("seq")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columnvalor = MyBase.Columns("valor")
            Me.columndata = MyBase.Columns("data")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnpropostacancela = MyBase.Columns("propostacancela")
            Me.columndtrecebimento = MyBase.Columns("dtrecebimento")
            Me.columnvlrecebido = MyBase.Columns("vlrecebido")
            Me.columngerouparcela = MyBase.Columns("gerouparcela")
            Me.columnparcelaextra = MyBase.Columns("parcelaextra")
            Me.columnrateioigual = MyBase.Columns("rateioigual")
            Me.columncodprodextra = MyBase.Columns("codprodextra")
            Me.columnrefextra = MyBase.Columns("refextra")
            Me.columnntitulo = MyBase.Columns("ntitulo")
            Me.columnlancamentoca = MyBase.Columns("lancamentoca")
            Me.columnstatus_parcela = MyBase.Columns("status_parcela")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order that the value-list Add overload relies on for its
            ' ItemArray, starting with chavecomissao at position 0. Inserting or reordering
            ' columns here requires the same change in that array.
            Me.columnchavecomissao = New Global.System.Data.DataColumn("chavecomissao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavecomissao)
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveproposta)
            Me.columnchavefatura = New Global.System.Data.DataColumn("chavefatura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavefatura)
            Me.columnseq = New Global.System.Data.DataColumn("seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseq)
            Me.columnnparcela = New Global.System.Data.DataColumn("nparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnparcela)
            Me.columnvalor = New Global.System.Data.DataColumn("valor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnpropostacancela = New Global.System.Data.DataColumn("propostacancela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpropostacancela)
            Me.columndtrecebimento = New Global.System.Data.DataColumn("dtrecebimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtrecebimento)
            Me.columnvlrecebido = New Global.System.Data.DataColumn("vlrecebido", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlrecebido)
            Me.columngerouparcela = New Global.System.Data.DataColumn("gerouparcela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngerouparcela)
            Me.columnparcelaextra = New Global.System.Data.DataColumn("parcelaextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcelaextra)
            Me.columnrateioigual = New Global.System.Data.DataColumn("rateioigual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrateioigual)
            Me.columncodprodextra = New Global.System.Data.DataColumn("codprodextra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodprodextra)
            Me.columnrefextra = New Global.System.Data.DataColumn("refextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefextra)
            Me.columnntitulo = New Global.System.Data.DataColumn("ntitulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnntitulo)
            Me.columnlancamentoca = New Global.System.Data.DataColumn("lancamentoca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlancamentoca)
            Me.columnstatus_parcela = New Global.System.Data.DataColumn("status_parcela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_parcela)
            ' The True argument makes this unique constraint the table's primary key. Rows.Find in
            ' FindBychavecomissao depends on it, and Rows.Add rejects a duplicate key because of
            ' it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchavecomissao}, true))
            ' With the default seed 0 and step 1, rows added to an empty table get keys 0, 1, 2
            ' and so on, so callers don't need to supply chavecomissao.
            Me.columnchavecomissao.AutoIncrement = true
            Me.columnchavecomissao.AllowDBNull = false
            Me.columnchavecomissao.Unique = true
            ' The numeric columns default to 0, so a row created with Newcom_parcelas_oficialRow
            ' holds zeros instead of DBNull in these fields. The data and dtrecebimento columns
            ' get no default and stay DBNull until they are set.
            Me.columnchaveproposta.DefaultValue = CType(0,Integer)
            Me.columnchavefatura.DefaultValue = CType(0,Integer)
            Me.columnseq.DefaultValue = CType(0,Integer)
            Me.columnnparcela.DefaultValue = CType(0,Integer)
            Me.columnvalor.DefaultValue = CType(0,Double)
            Me.columnstatus.DefaultValue = CType(0,Byte)
            Me.columnpropostacancela.DefaultValue = CType(0,Integer)
            Me.columnvlrecebido.DefaultValue = CType(0,Single)
            Me.columngerouparcela.DefaultValue = CType(0,Integer)
            ' parcelaextra and rateioigual each hold a single character, defaulting to "N" and "S"
            ' respectively. Assigning a longer string throws because of the MaxLength of 1.
            Me.columnparcelaextra.DefaultValue = "N"
            Me.columnparcelaextra.MaxLength = 1
            Me.columnrateioigual.DefaultValue = "S"
            Me.columnrateioigual.MaxLength = 1
            Me.columncodprodextra.DefaultValue = CType(0,Integer)
            ' The string columns default to empty rather than DBNull. refextra accepts up to 20
            ' characters and ntitulo up to 10, while status_parcela has no length limit here.
            Me.columnrefextra.DefaultValue = ""
            Me.columnrefextra.MaxLength = 20
            Me.columnntitulo.DefaultValue = ""
            Me.columnntitulo.MaxLength = 10
            Me.columnlancamentoca.DefaultValue = CType(0,Integer)
            Me.columnstatus_parcela.DefaultValue = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcom_parcelas_oficialRow() As com_parcelas_oficialRow
            ' This creates a detached typed row that already holds its default values and next
            ' auto-increment key. The row isn't part of the table until it is passed to
            ' Addcom_parcelas_oficialRow.
            Return CType(Me.NewRow,com_parcelas_oficialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The DataTable infrastructure calls this for every new or loaded row, which is what
            ' makes the casts to com_parcelas_oficialRow elsewhere succeed.
            Return New com_parcelas_oficialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table so that arrays of rows, such as those
            ' from Select, can be created with that element type.
            Return GetType(com_parcelas_oficialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed ones.
            MyBase.OnRowChanged(e)
            ' The test reads the event's backing delegate, so no typed event argument is allocated
            ' when nobody is subscribed.
            If (Not (Me.com_parcelas_oficialRowChangedEvent) Is Nothing) Then
                RaiseEvent com_parcelas_oficialRowChanged(Me, New com_parcelas_oficialRowChangeEvent(CType(e.Row,com_parcelas_oficialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws here stops the change, because RowChanging is raised before
            ' the row value is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.com_parcelas_oficialRowChangingEvent) Is Nothing) Then
                RaiseEvent com_parcelas_oficialRowChanging(Me, New com_parcelas_oficialRowChangeEvent(CType(e.Row,com_parcelas_oficialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after the row has been marked deleted. Reading its current values in a handler
            ' throws a DeletedRowInaccessibleException, so handlers must use the original version
            ' of the row.
            MyBase.OnRowDeleted(e)
            If (Not (Me.com_parcelas_oficialRowDeletedEvent) Is Nothing) Then
                RaiseEvent com_parcelas_oficialRowDeleted(Me, New com_parcelas_oficialRowChangeEvent(CType(e.Row,com_parcelas_oficialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, so handlers can still read the row's
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.com_parcelas_oficialRowDeletingEvent) Is Nothing) Then
                RaiseEvent com_parcelas_oficialRowDeleting(Me, New com_parcelas_oficialRowChangeEvent(CType(e.Row,com_parcelas_oficialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecom_parcelas_oficialRow(ByVal row As com_parcelas_oficialRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted. No delete is
            ' recorded for a later update through a data adapter, which Delete would do instead.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XML serialization calls this through the XmlSchemaProvider attribute to describe the
        ''' table's element type. Along the way it makes sure the full DataSet schema is present in
        ''' the supplied schema set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsetFinanceiroProposta = New dsetFinanceiroProposta()
            ' The first wildcard accepts any number of elements, including none, from the XML
            ' Schema namespace, so an inline schema can precede the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element in the diffgram namespace, which
            ' carries the row data with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes tie the serialized element to this DataSet's namespace and to the
            ' typed table class name, so readers can tell which typed class produced it.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "com_parcelas_oficialDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The serializable schema is taken from a fresh DataSet instance, so it reflects the
            ' schema defined in code, not any runtime changes made to another instance.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds a schema for this target namespace, each one is compared
            ' byte for byte, so an identical schema isn't added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Walks every schema registered under the same target namespace, because
                    ' several distinct schemas can share one namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second stream is emptied before each candidate is written, so
                        ' leftover bytes from an earlier candidate can't distort the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths can't match, so the byte walk runs only
                        ' when the lengths are equal. For example, a 2048-byte candidate against a
                        ' 2050-byte schema is skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop ends at the
                            ' first differing pair or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding a duplicate schema. The Finally block still closes
                            ' both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early return on a match
                    ' and any exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with this namespace was present or none matched byte for
            ' byte. The dataset schema is then added before the type is returned.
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
    Partial Public Class com_parcelas_extraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates the table with its own name and columns. The BeginInit and EndInit pair wraps
        ''' InitClass, so the columns, the constraint and the defaults are applied as one
        ''' initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "com_parcelas_extra"
            ' Between BeginInit and EndInit, column and constraint setup is treated as
            ' initialization, and checks that depend on the full schema wait until EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only when it differs from the owning DataSet's setting.
            ' Otherwise it is left alone, so this table follows the DataSet it is later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two distinct CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the DataSet's namespace, which
            ' keeps it inherited in the common case.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they have no
            ' DataSet-level counterpart to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the typed column fields to the deserialized columns by name. Without this
            ' call, every column accessor on a deserialized table would return Nothing.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The first seventeen accessors mirror com_parcelas_oficial column for column, so code
        ''' written against one table's base columns applies to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavecomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavecomissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavepropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveproposta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chavefaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavefatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseq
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
        Public ReadOnly Property propostacancelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpropostacancela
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
        Public ReadOnly Property gerouparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngerouparcela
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
        Public ReadOnly Property ntituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnntitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lancamentocaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlancamentoca
            End Get
        End Property
        
        ''' <summary>
        ''' The three unb_ columns appear only in com_parcelas_extra. Their fields are assigned the
        ''' same way as the shared ones, by InitClass or InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unb_vlbrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_vlbruto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unb_rateioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_rateio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unb_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunb_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' As with the other table, this count includes rows marked Deleted until
                ' AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As com_parcelas_extraRow
            Get
                ' Throws IndexOutOfRangeException for an index outside 0 to Count-1. The cast
                ' relies on every row of this table being a com_parcelas_extraRow.
                Return CType(Me.Rows(index),com_parcelas_extraRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These mirror the four typed row events of com_parcelas_oficial and carry a
        ''' com_parcelas_extraRow with the DataRowAction.
        ''' </summary>
        Public Event com_parcelas_extraRowChanging As com_parcelas_extraRowChangeEventHandler
        
        Public Event com_parcelas_extraRowChanged As com_parcelas_extraRowChangeEventHandler
        
        Public Event com_parcelas_extraRowDeleting As com_parcelas_extraRowChangeEventHandler
        
        Public Event com_parcelas_extraRowDeleted As com_parcelas_extraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcom_parcelas_extraRow(ByVal row As com_parcelas_extraRow)
            ' Rows.Add throws if the row already belongs to a table or if it breaks a constraint
            ' defined on this table, such as a duplicate unique key.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
