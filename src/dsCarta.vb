' Extends DataSet with strongly typed parts for several tables: a delegate type and an EventArgs
' class per row type, each pairing a row with the DataRowAction applied to it, plus row classes
' that read and write cells through the column objects of their owning typed table. Each full row
' class casts and caches its owning table once, in the constructor that takes a DataRowBuilder,
' and every accessor then indexes the row through that cached table's columns. Getters cast the
' stored Object to the property type and turn a failed cast, such as a DBNull cell, into a
' StrongTypingException. Callers should therefore test the matching Is...Null function before
' reading a column that may be unset. Set...Null writes DBNull into a single column, which is how
' these accessors clear columns typed Boolean, Integer or Date.
Partial Public Class dsCarta
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler signature for change notifications on Cartas rows; the handler receives the sender
    ''' and a CartasRowChangeEvent that carries the affected row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub CartasRowChangeEventHandler(ByVal sender As Object, ByVal e As CartasRowChangeEvent)
    
    ''' <summary>
    ''' Same shape as the Cartas delegate, but typed to cnhRowChangeEvent, so a handler reads a
    ''' cnhRow without casting.
    ''' </summary>
    Public Delegate Sub cnhRowChangeEventHandler(ByVal sender As Object, ByVal e As cnhRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature whose argument exposes an emissaoapoliceRow, so handlers can use the typed
    ''' properties of that row class directly.
    ''' </summary>
    Public Delegate Sub emissaoapoliceRowChangeEventHandler(ByVal sender As Object, ByVal e As emissaoapoliceRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for licenciamento rows, typed to licenciamentoRowChangeEvent.
    ''' </summary>
    Public Delegate Sub licenciamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As licenciamentoRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for mala rows; the argument's Row property is typed as malaRow.
    ''' </summary>
    Public Delegate Sub malaRowChangeEventHandler(ByVal sender As Object, ByVal e As malaRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for relatorio_licenciamento rows; the argument exposes a
    ''' relatorio_licenciamentoRow and the action applied to it.
    ''' </summary>
    Public Delegate Sub relatorio_licenciamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As relatorio_licenciamentoRowChangeEvent)
    
    ''' <summary>
    ''' Carries one Cartas row and one DataRowAction. Both are set only in the constructor and
    ''' exposed only through read-only properties, so a handler cannot swap the row it was given,
    ''' although it can still change that row's columns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CartasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row passed to the constructor; this is a reference to the live row, so reading
        ''' it in a handler shows the row's current values.
        ''' </summary>
        Private eventRow As CartasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As CartasRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the parameterless EventArgs constructor. Nothing is validated afterwards, so a
            ' Nothing row is stored as is and Row then returns Nothing.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As CartasRow
            Get
                ' Returns the same object that was passed in, so a handler can compare it by
                ' reference against rows it already holds.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' DataRowAction tells a handler what was done to the row, for example Add or
                ' Delete, so one handler can branch on the action instead of needing a separate
                ' handler for each case.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for licenciamento rows; apart from the row type, this class works exactly
    ''' like CartasRowChangeEvent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class licenciamentoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As licenciamentoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As licenciamentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the row reference and the action, and never changes either one afterwards.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As licenciamentoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for cnh rows: a read-only cnhRow and the DataRowAction applied to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class cnhRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cnhRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As cnhRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row and the action are both kept exactly as passed, without checks or copies.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As cnhRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for mala rows, typed so that Row returns a malaRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class malaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As malaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As malaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Nothing is validated, so callers are responsible for passing a real row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As malaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for emissaoapolice rows; Row returns an emissaoapoliceRow, whose Is...Null
    ''' guards a handler can call before it reads values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class emissaoapoliceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As emissaoapoliceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As emissaoapoliceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Keeps the reference to the row, not a snapshot of it, so values read later reflect
            ' any edits made in between.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As emissaoapoliceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments for relatorio_licenciamento rows: the row plus the DataRowAction applied to
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class relatorio_licenciamentoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As relatorio_licenciamentoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As relatorio_licenciamentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both fields are written once here; the class exposes no setters.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As relatorio_licenciamentoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class malaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull into produtor through the column object held by tablemala, not by column
        ''' name; afterwards IsNull on that column reports True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprodutorNull()
            Me(Me.tablemala.produtorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfonesNull() As Boolean
            Return Me.IsNull(Me.tablemala.fonesColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfonesNull()
            Me(Me.tablemala.fonesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class emissaoapoliceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once in the constructor; every property and Is/Set...Null member
        ''' below reaches its cell through this table's column objects rather than by name or
        ''' ordinal.
        ''' </summary>
        Private tableemissaoapolice As emissaoapoliceDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caching the cast here spares every accessor from repeating it; all later column
            ' lookups depend on this field being set.
            Me.tableemissaoapolice = CType(Me.Table,emissaoapoliceDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property check() As Boolean
            Get
                ' Converting DBNull to Boolean throws InvalidCastException. The Catch rethrows it
                ' as a StrongTypingException that names the column and table and keeps the
                ' original as InnerException. For example, after SetcheckNull, IscheckNull returns
                ' True and reading check throws.
                Try 
                    Return CType(Me(Me.tableemissaoapolice.checkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'check' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Boolean parameter cannot hold Nothing, so this setter always stores True or
                ' False; to clear the column, use SetcheckNull.
                Me(Me.tableemissaoapolice.checkColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property status() As String
            Get
                Try 
                    ' In VB, converting DBNull to String fails too, so a NULL status throws
                    ' instead of coming back as Nothing or an empty string; call IsstatusNull
                    ' first when the cell may be unset.
                    Return CType(Me(Me.tableemissaoapolice.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given; no trimming or length check happens here, and any
                ' limit comes from the column definition.
                Me(Me.tableemissaoapolice.statusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property destinatario() As String
            Get
                Try 
                    ' Uses the same guard pattern as status: a DBNull destinatario becomes a
                    ' StrongTypingException, not an empty value.
                    Return CType(Me(Me.tableemissaoapolice.destinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'destinatario' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.destinatarioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vencimento() As Date
            Get
                Try 
                    ' Date is a value type and cannot represent NULL, so a DBNull vencimento makes
                    ' the cast fail and the Catch converts that into StrongTypingException.
                    Return CType(Me(Me.tableemissaoapolice.vencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vencimento' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Date exactly as passed, time of day included; nothing here truncates
                ' it.
                Me(Me.tableemissaoapolice.vencimentoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property email() As String
            Get
                Try 
                    ' Reading email on a row whose email cell is DBNull throws; IsemailNull is the
                    ' guard for this case.
                    Return CType(Me(Me.tableemissaoapolice.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.emailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property produtor() As String
            Get
                Try 
                    ' The cell is read through the cached table's produtorColumn, so renaming the
                    ' column in the table definition does not break this lookup.
                    Return CType(Me(Me.tableemissaoapolice.produtorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'produtor' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.produtorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codigocliente() As Integer
            Get
                Try 
                    ' A boxed Integer casts directly; a DBNull cell throws, so a missing
                    ' codigocliente is never reported as 0.
                    Return CType(Me(Me.tableemissaoapolice.codigoclienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigocliente' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed into the cell, and the column's DataType decides whether
                ' the table accepts it.
                Me(Me.tableemissaoapolice.codigoclienteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codigoprodutor() As Integer
            Get
                Try 
                    ' Follows the same rule as codigocliente: a NULL codigoprodutor raises
                    ' StrongTypingException instead of yielding 0.
                    Return CType(Me(Me.tableemissaoapolice.codigoprodutorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoprodutor' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                ' Clearing this Integer column goes through SetcodigoprodutorNull, because the
                ' setter takes a value type.
                Me(Me.tableemissaoapolice.codigoprodutorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emailcliente() As String
            Get
                Try 
                    ' emailcliente is a separate column from email, and each one has its own
                    ' Is/Set...Null pair.
                    Return CType(Me(Me.tableemissaoapolice.emailclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailcliente' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.emailclienteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fones() As String
            Get
                Try 
                    ' A NULL fones throws here; test IsfonesNull before reading when the value is
                    ' optional.
                    Return CType(Me(Me.tableemissaoapolice.fonesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fones' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.fonesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descricao() As String
            Get
                Try 
                    ' Uses the same cast-and-rewrap pattern as the other String getters, for
                    ' descricao.
                    Return CType(Me(Me.tableemissaoapolice.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descricao' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.descricaoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property napolice() As String
            Get
                Try 
                    ' napolice is typed String, so its contents come back exactly as stored, with
                    ' no numeric conversion.
                    Return CType(Me(Me.tableemissaoapolice.napoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'napolice' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.napoliceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nomeramo() As String
            Get
                Try 
                    ' nomeramo is the last column exposed by this row class; the Is/Set...Null
                    ' pairs that follow mirror the properties in the same order.
                    Return CType(Me(Me.tableemissaoapolice.nomeramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeramo' in table 'emissaoapolice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableemissaoapolice.nomeramoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscheckNull() As Boolean
            ' DataRow.IsNull on the column object is the intended check before reading check. For
            ' example, a newly added row whose check was never set, with no DefaultValue on the
            ' column, returns True here.
            Return Me.IsNull(Me.tableemissaoapolice.checkColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcheckNull()
            ' Convert.DBNull is DBNull.Value. Writing it goes through the same DataRow indexer as
            ' the property setters, so the change is tracked like any other edit, and it throws if
            ' the column has AllowDBNull set to False.
            Me(Me.tableemissaoapolice.checkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableemissaoapolice.statusColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstatusNull()
            Me(Me.tableemissaoapolice.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableemissaoapolice.destinatarioColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdestinatarioNull()
            Me(Me.tableemissaoapolice.destinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvencimentoNull() As Boolean
            ' Returns True while vencimento is DBNull; only after it returns False is it safe to
            ' read the vencimento property.
            Return Me.IsNull(Me.tableemissaoapolice.vencimentoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvencimentoNull()
            ' This is the only member of this class that can unset vencimento, because the
            ' property setter requires a real Date.
            Me(Me.tableemissaoapolice.vencimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableemissaoapolice.emailColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailNull()
            Me(Me.tableemissaoapolice.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsprodutorNull() As Boolean
            ' Guards the produtor getter, which throws when this check returns True.
            Return Me.IsNull(Me.tableemissaoapolice.produtorColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetprodutorNull()
            Me(Me.tableemissaoapolice.produtorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodigoclienteNull() As Boolean
            ' Check this before reading codigocliente, because a True result means the getter
            ' would throw rather than return a number.
            Return Me.IsNull(Me.tableemissaoapolice.codigoclienteColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodigoclienteNull()
            ' Sets codigocliente to DBNull; IscodigoclienteNull reports True until a new Integer
            ' is assigned.
            Me(Me.tableemissaoapolice.codigoclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodigoprodutorNull() As Boolean
            Return Me.IsNull(Me.tableemissaoapolice.codigoprodutorColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodigoprodutorNull()
            ' Clears codigoprodutor and leaves codigocliente untouched, since each Set...Null
            ' writes exactly one column.
            Me(Me.tableemissaoapolice.codigoprodutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailclienteNull() As Boolean
            Return Me.IsNull(Me.tableemissaoapolice.emailclienteColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailclienteNull()
            Me(Me.tableemissaoapolice.emailclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfonesNull() As Boolean
            ' This is the emissaoapolice table's fones column, distinct from the mala table's
            ' fones column, even though the member names match.
            Return Me.IsNull(Me.tableemissaoapolice.fonesColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfonesNull()
            ' Writes DBNull into fones only through this table's column object.
            Me(Me.tableemissaoapolice.fonesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableemissaoapolice.descricaoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescricaoNull()
            Me(Me.tableemissaoapolice.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnapoliceNull() As Boolean
            ' Returns True when napolice holds DBNull, meaning the napolice getter would throw.
            Return Me.IsNull(Me.tableemissaoapolice.napoliceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnapoliceNull()
            Me(Me.tableemissaoapolice.napoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnomeramoNull() As Boolean
            Return Me.IsNull(Me.tableemissaoapolice.nomeramoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnomeramoNull()
            ' Clears nomeramo, the final column covered by this row class.
            Me(Me.tableemissaoapolice.nomeramoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class relatorio_licenciamentoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning relatorio_licenciamento table, cast once in the constructor; every accessor
        ''' below indexes the row through this table's column objects.
        ''' </summary>
        Private tablerelatorio_licenciamento As relatorio_licenciamentoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelatorio_licenciamento = CType(Me.Table,relatorio_licenciamentoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cliente() As String
            Get
                Try 
                    ' Converts the cell to String. A DBNull cliente raises InvalidCastException,
                    ' which is rethrown as StrongTypingException naming the column and table, with
                    ' the original as InnerException.
                    Return CType(Me(Me.tablerelatorio_licenciamento.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns through the row indexer, which applies the column's constraints and
                ' records the change on the row.
                Me(Me.tablerelatorio_licenciamento.clienteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bem() As String
            Get
                Try 
                    ' Uses the same guard as cliente: check IsbemNull first when bem may be unset.
                    Return CType(Me(Me.tablerelatorio_licenciamento.bemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bem' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_licenciamento.bemColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property placa() As String
            Get
                Try 
                    ' placa is read as a String exactly as stored; nothing here changes its case
                    ' or format.
                    Return CType(Me(Me.tablerelatorio_licenciamento.placaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placa' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_licenciamento.placaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property endereco() As String
            Get
                Try 
                    ' All of the String columns from endereco through cep throw on DBNull the same
                    ' way, so code that reads them should check each Is...Null first.
                    Return CType(Me(Me.tablerelatorio_licenciamento.enderecoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endereco' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_licenciamento.enderecoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bairro() As String
            Get
                Try 
                    ' Reads bairro through the cached table's column object; a NULL value becomes
                    ' StrongTypingException.
                    Return CType(Me(Me.tablerelatorio_licenciamento.bairroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bairro' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_licenciamento.bairroColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cidade() As String
            Get
                Try 
                    ' A NULL cidade throws rather than returning an empty string.
                    Return CType(Me(Me.tablerelatorio_licenciamento.cidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cidade' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_licenciamento.cidadeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property estado() As String
            Get
                Try 
                    ' Reads estado through the same cast-and-rewrap pattern as the other text
                    ' columns.
                    Return CType(Me(Me.tablerelatorio_licenciamento.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estado' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_licenciamento.estadoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cep() As String
            Get
                Try 
                    ' cep is typed String here; any formatting of the stored text is left to the
                    ' caller.
                    Return CType(Me(Me.tablerelatorio_licenciamento.cepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cep' in table 'relatorio_licenciamento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelatorio_licenciamento.cepColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsclienteNull() As Boolean
            ' Reports whether cliente is DBNull, which is the guard for the cliente getter.
            Return Me.IsNull(Me.tablerelatorio_licenciamento.clienteColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetclienteNull()
            ' Sets cliente to DBNull; afterwards IsclienteNull returns True and the cliente getter
            ' throws until a new value is assigned.
            Me(Me.tablerelatorio_licenciamento.clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbemNull() As Boolean
            Return Me.IsNull(Me.tablerelatorio_licenciamento.bemColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbemNull()
            Me(Me.tablerelatorio_licenciamento.bemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsplacaNull() As Boolean
            ' Returns True when placa is DBNull, so callers can skip the value instead of catching
            ' StrongTypingException.
            Return Me.IsNull(Me.tablerelatorio_licenciamento.placaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetplacaNull()
            Me(Me.tablerelatorio_licenciamento.placaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsenderecoNull() As Boolean
            Return Me.IsNull(Me.tablerelatorio_licenciamento.enderecoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetenderecoNull()
            ' Clears endereco only; bairro, cidade, estado and cep keep their values.
            Me(Me.tablerelatorio_licenciamento.enderecoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbairroNull() As Boolean
            Return Me.IsNull(Me.tablerelatorio_licenciamento.bairroColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbairroNull()
            Me(Me.tablerelatorio_licenciamento.bairroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscidadeNull() As Boolean
            Return Me.IsNull(Me.tablerelatorio_licenciamento.cidadeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcidadeNull()
            Me(Me.tablerelatorio_licenciamento.cidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsestadoNull() As Boolean
            ' DataRow.IsNull on estadoColumn; True means reading estado would throw.
            Return Me.IsNull(Me.tablerelatorio_licenciamento.estadoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetestadoNull()
            Me(Me.tablerelatorio_licenciamento.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscepNull() As Boolean
            Return Me.IsNull(Me.tablerelatorio_licenciamento.cepColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcepNull()
            ' Writes DBNull into cep, the last column covered by this row class, and fails if the
            ' column disallows DBNull.
            Me(Me.tablerelatorio_licenciamento.cepColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
