Option Strict Off
Option Explicit On

Partial Public Class dsDevSeguros
	Inherits Global.System.Data.DataSet
	
	<Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Public Class itens_reDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnitem As Global.System.Data.DataColumn
		
		Private columndescricao As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "itens_re"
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
		Public ReadOnly Property itemColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnitem
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columndescricao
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
		Public Default ReadOnly Property Item(ByVal index As Integer) As itens_reRow
			Get
				Return CType(Me.Rows(index),itens_reRow)
			End Get
		End Property
		
		Public Event itens_reRowChanging As itens_reRowChangeEventHandler
		
		Public Event itens_reRowChanged As itens_reRowChangeEventHandler
		
		Public Event itens_reRowDeleting As itens_reRowChangeEventHandler
		
		Public Event itens_reRowDeleted As itens_reRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub Additens_reRow(ByVal row As itens_reRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function Additens_reRow(ByVal item As String, ByVal descricao As String) As itens_reRow
			Dim rowitens_reRow As itens_reRow = CType(Me.NewRow,itens_reRow)
			Dim columnValuesArray() As Object = New Object() {item, descricao}
			rowitens_reRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowitens_reRow)
			Return rowitens_reRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As itens_reDataTable = CType(MyBase.Clone,itens_reDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New itens_reDataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnitem = MyBase.Columns("item")
			Me.columndescricao = MyBase.Columns("descricao")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnitem = New Global.System.Data.DataColumn("item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnitem)
			Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columndescricao)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function Newitens_reRow() As itens_reRow
			Return CType(Me.NewRow,itens_reRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New itens_reRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(itens_reRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.itens_reRowChangedEvent) Is Nothing) Then
				RaiseEvent itens_reRowChanged(Me, New itens_reRowChangeEvent(CType(e.Row,itens_reRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.itens_reRowChangingEvent) Is Nothing) Then
				RaiseEvent itens_reRowChanging(Me, New itens_reRowChangeEvent(CType(e.Row,itens_reRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.itens_reRowDeletedEvent) Is Nothing) Then
				RaiseEvent itens_reRowDeleted(Me, New itens_reRowChangeEvent(CType(e.Row,itens_reRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.itens_reRowDeletingEvent) Is Nothing) Then
				RaiseEvent itens_reRowDeleting(Me, New itens_reRowChangeEvent(CType(e.Row,itens_reRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub Removeitens_reRow(ByVal row As itens_reRow)
			Me.Rows.Remove(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
			Dim ds As dsDevSeguros = New dsDevSeguros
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
			attribute2.FixedValue = "itens_reDataTable"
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
	Partial Public Class propostaDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnemitido As Global.System.Data.DataColumn
		
		Private columnbloqueio As Global.System.Data.DataColumn
		
		Private columndtiniciovig As Global.System.Data.DataColumn
		
		Private columndtfinalvig As Global.System.Data.DataColumn
		
		Private columnseguradora As Global.System.Data.DataColumn
		
		Private columntipoproposta As Global.System.Data.DataColumn
		
		Private columndescricao As Global.System.Data.DataColumn
		
		Private columndocumentos As Global.System.Data.DataColumn
		
		Private columnsinistros As Global.System.Data.DataColumn
		
		Private columnorigem As Global.System.Data.DataColumn
		
		Private columntipochave As Global.System.Data.DataColumn
		
		Private columnstatus As Global.System.Data.DataColumn
		
		Private columndigital As Global.System.Data.DataColumn
		
		Private columncodchave As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "proposta"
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
		Public ReadOnly Property emitidoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnemitido
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property bloqueioColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnbloqueio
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
		Public ReadOnly Property seguradoraColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnseguradora
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property tipopropostaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columntipoproposta
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columndescricao
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property documentosColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columndocumentos
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property sinistrosColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnsinistros
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property origemColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnorigem
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property tipochaveColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columntipochave
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnstatus
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property digitalColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columndigital
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property codchaveColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columncodchave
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
		Public Default ReadOnly Property Item(ByVal index As Integer) As propostaRow
			Get
				Return CType(Me.Rows(index),propostaRow)
			End Get
		End Property
		
		Public Event propostaRowChanging As propostaRowChangeEventHandler
		
		Public Event propostaRowChanged As propostaRowChangeEventHandler
		
		Public Event propostaRowDeleting As propostaRowChangeEventHandler
		
		Public Event propostaRowDeleted As propostaRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddpropostaRow(ByVal row As propostaRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddpropostaRow(ByVal emitido As Boolean, ByVal bloqueio As Boolean, ByVal dtiniciovig As Date, ByVal dtfinalvig As String, ByVal seguradora As String, ByVal tipoproposta As String, ByVal descricao As String, ByVal documentos As String, ByVal sinistros As Integer, ByVal origem As Integer, ByVal tipochave As String, ByVal status As Integer, ByVal digital As Integer, ByVal codchave As Integer) As propostaRow
			Dim rowpropostaRow As propostaRow = CType(Me.NewRow,propostaRow)
			Dim columnValuesArray() As Object = New Object() {emitido, bloqueio, dtiniciovig, dtfinalvig, seguradora, tipoproposta, descricao, documentos, sinistros, origem, tipochave, status, digital, codchave}
			rowpropostaRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowpropostaRow)
			Return rowpropostaRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As propostaDataTable = CType(MyBase.Clone,propostaDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New propostaDataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnemitido = MyBase.Columns("emitido")
			Me.columnbloqueio = MyBase.Columns("bloqueio")
			Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
			Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
			Me.columnseguradora = MyBase.Columns("seguradora")
			Me.columntipoproposta = MyBase.Columns("tipoproposta")
			Me.columndescricao = MyBase.Columns("descricao")
			Me.columndocumentos = MyBase.Columns("documentos")
			Me.columnsinistros = MyBase.Columns("sinistros")
			Me.columnorigem = MyBase.Columns("origem")
			Me.columntipochave = MyBase.Columns("tipochave")
			Me.columnstatus = MyBase.Columns("status")
			Me.columndigital = MyBase.Columns("digital")
			Me.columncodchave = MyBase.Columns("codchave")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnemitido = New Global.System.Data.DataColumn("emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnemitido)
			Me.columnbloqueio = New Global.System.Data.DataColumn("bloqueio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnbloqueio)
			Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columndtiniciovig)
			Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columndtfinalvig)
			Me.columnseguradora = New Global.System.Data.DataColumn("seguradora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnseguradora)
			Me.columntipoproposta = New Global.System.Data.DataColumn("tipoproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columntipoproposta)
			Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columndescricao)
			Me.columndocumentos = New Global.System.Data.DataColumn("documentos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columndocumentos)
			Me.columnsinistros = New Global.System.Data.DataColumn("sinistros", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnsinistros)
			Me.columnorigem = New Global.System.Data.DataColumn("origem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnorigem)
			Me.columntipochave = New Global.System.Data.DataColumn("tipochave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columntipochave)
			Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnstatus)
			Me.columndigital = New Global.System.Data.DataColumn("digital", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columndigital)
			Me.columncodchave = New Global.System.Data.DataColumn("codchave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columncodchave)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewpropostaRow() As propostaRow
			Return CType(Me.NewRow,propostaRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New propostaRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(propostaRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.propostaRowChangedEvent) Is Nothing) Then
				RaiseEvent propostaRowChanged(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.propostaRowChangingEvent) Is Nothing) Then
				RaiseEvent propostaRowChanging(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.propostaRowDeletedEvent) Is Nothing) Then
				RaiseEvent propostaRowDeleted(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.propostaRowDeletingEvent) Is Nothing) Then
				RaiseEvent propostaRowDeleting(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemovepropostaRow(ByVal row As propostaRow)
			Me.Rows.Remove(row)
		End Sub
		
	End Class
	
End Class
