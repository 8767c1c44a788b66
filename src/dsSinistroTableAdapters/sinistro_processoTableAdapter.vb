' Reads sinistro_processo rows, joined with seg_proposta, seg_pasta, ramos, seguradoras,
' produtores, clientes, apoiostatussinistro and sinistro_natureza, from an OleDb source into a
' dsSinistro.sinistro_processoDataTable. Rows are chosen by an inclusive dtsinistro range, and the
' second query also filters on seg_proposta.codprod. The connection, the data adapter with its
' column mapping, and the two-command array are each built lazily the first time their property is
' read. Each public method points the shared adapter's SelectCommand at one element of that array,
' writes its arguments into that command's parameters by position, then lets the adapter's Fill
' run the query. The adapter and commands are instance state, so the last call's query and
' parameter values stay on them until the next call replaces them.
Option Strict Off
Option Explicit On

Namespace dsSinistroTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class sinistro_processoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created only by InitAdapter, on the first read of the Adapter property; its
        ''' SelectCommand is reassigned by every Fill or GetData method, so its contents reflect
        ''' whichever query ran last.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until the Connection getter or setter first touches it; every command in
        ''' the collection shares this one instance.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the two select commands; index 0 filters by date range only, and index 1 adds the
        ''' producer filter; the public methods rely on these fixed positions.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; the constructor sets it to true, so callers must turn
        ''' it off explicitly to make Fill add to existing rows.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Lazy accessor; every internal use goes through here rather than _adapter, so the table
        ''' mapping is guaranteed to be in place before any Fill runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter builds the connection from settings on first use; the setter lets a caller
        ''' substitute a different connection, for example to share one with other adapters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before the command loop below on purpose: if the collection has
                ' not been built yet, reading CommandCollection calls InitCommandCollection, which
                ' reads the Connection getter and so picks up this new value.
                Me._connection = value
                ' Only commands that exist are rebound; this adapter defines no insert, delete or
                ' update command of its own, so these checks normally find Nothing and skip.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Rebinds every select command, so a later Fill or GetData runs on the connection
                ' just assigned rather than on the one from settings.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Lazy accessor for the command array; reading it for the first time also forces the
        ''' connection to be created, because InitCommandCollection reads the Connection property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When true, Fill and FillBy_produtor empty the target table before loading; when false,
        ''' new rows are added to what the table already holds, or merged by key if the table
        ''' defines a primary key. GetData and GetDataBy ignore this flag because they always start
        ''' from a new table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sets up the adapter with a mapping only; no select command is attached here, because
        ''' each public method assigns one just before calling Fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            ' Each source column maps to a DataTable column of the same name, so the SQL aliases
            ' such as xcodstatus, codramox and codchaveproposta must match the typed table's
            ' column names exactly. Renaming an alias in the queries without changing this mapping
            ' and the dataset breaks the load.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' "Table" is the name DbDataAdapter.Fill gives the first result set, so this mapping
            ' is the one applied when the adapter fills the typed table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "sinistro_processo"
            tableMapping.ColumnMappings.Add("obssinistro", "obssinistro")
            tableMapping.ColumnMappings.Add("dtsinistro", "dtsinistro")
            tableMapping.ColumnMappings.Add("avisosinistro", "avisosinistro")
            tableMapping.ColumnMappings.Add("vistoriasinistro", "vistoriasinistro")
            tableMapping.ColumnMappings.Add("xcodstatus", "xcodstatus")
            tableMapping.ColumnMappings.Add("xnaturezasinistro", "xnaturezasinistro")
            tableMapping.ColumnMappings.Add("xnatureza", "xnatureza")
            tableMapping.ColumnMappings.Add("xstatus", "xstatus")
            tableMapping.ColumnMappings.Add("xnomeramo", "xnomeramo")
            tableMapping.ColumnMappings.Add("xnomeseguradora", "xnomeseguradora")
            tableMapping.ColumnMappings.Add("xnomeprodutor", "xnomeprodutor")
            tableMapping.ColumnMappings.Add("xnomecliente", "xnomecliente")
            tableMapping.ColumnMappings.Add("codchaveproposta", "codchaveproposta")
            tableMapping.ColumnMappings.Add("codchavesinistro", "codchavesinistro")
            tableMapping.ColumnMappings.Add("tiporamo", "tiporamo")
            tableMapping.ColumnMappings.Add("chaveitem", "chaveitem")
            tableMapping.ColumnMappings.Add("tiporamoitem", "tiporamoitem")
            tableMapping.ColumnMappings.Add("codramox", "codramox")
            tableMapping.ColumnMappings.Add("codoficina", "codoficina")
            tableMapping.ColumnMappings.Add("impactobonus", "impactobonus")
            tableMapping.ColumnMappings.Add("napolice", "napolice")
            ' The adapter holds one mapping only, and both queries return the same column list, so
            ' it serves both commands.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            ' The connection string comes from application settings; the connection is not opened
            ' here, because DbDataAdapter.Fill opens a closed connection for the duration of the
            ' load and closes it again afterwards.
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' In VB the bound in the array creation is the upper index, so (1) gives two slots, 0
            ' and 1, matching the two queries built below.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Both bounds on dtsinistro are inclusive, and every join is an inner join, so a
            ' sinistro_processo row is left out whenever any joined lookup (proposta, pasta, ramo,
            ' seguradora, produtor, cliente, status or natureza) has no match. Results are ordered
            ' by dtsinistro, then by client name. If pfinal is earlier than pinicio, no row can
            ' satisfy both bounds and the result is empty.
            Me._commandCollection(0).CommandText = "select"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"obssinis"& _ 
                "tro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dtsinistro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"avisosin"& _ 
                "istro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"vistoriasinistro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"si"& _ 
                "nistro_processo.status as xcodstatus,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_processo.naturezasinistro as xnaturezasinis"& _ 
                "tro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_natureza.descricao as xnatureza,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"apoios"& _ 
                "tatussinistro.descricao as xstatus,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.nomeramo as xnomeramo,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"seguradoras.de"& _ 
                "scricao as xnomeseguradora,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"produtores.nome as xnomeprodutor,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"clientes.no"& _ 
                "me as xnomecliente,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"seg_proposta.chaveproposta as codchaveproposta,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sin"& _ 
                "istro_processo.chavesinistro as codchavesinistro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.tiporamo,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_proces"& _ 
                "so.chaveitem,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.tiporamoitem,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.codramo as codramox,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_proces"& _ 
                "so.codoficina,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_processo.impactobonus,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"seg_proposta.n"& _ 
                "apolice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(((((((sinistro_processo inner join seg_proposta on sinistro_p"& _ 
                "rocesso.chaveproposta=seg_proposta.chaveproposta) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join seg_pasta on seg_pasta.chavepasta=seg_pr"& _ 
                "oposta.chavepasta) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join ramos on seg_pasta.codramo=ramos.codramo) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join seguradoras on se"& _ 
                "g_proposta.codseg=seguradoras.codseg) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join produtores on seg_proposta.codprod=produtores.c"& _ 
                "odprod) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join clientes on seg_pasta.codcli=clientes.codcli) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join apoio"& _ 
                "statussinistro on sinistro_processo.status=apoiostatussinistro.codigo) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join sinistro_natureza on s"& _ 
                "inistro_processo.naturezasinistro=sinistro_natureza.codigo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"s"& _ 
                "inistro_processo.dtsinistro >= pinicio and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_processo.dtsinistro <= p"& _ 
                "final"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"order by sinistro_processo.dtsinistro,clientes.nome"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' OleDb binds parameters by position, not by name, so pinicio must be added first and
            ' pfinal second to match their order of appearance in the WHERE clause. Both use
            ' DBTimeStamp, so a time part in pfinal matters: a row dated later in the day than
            ' pfinal's time falls outside the range.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pinicio", Global.System.Data.OleDb.OleDbType.[DBTimeStamp], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pfinal", Global.System.Data.OleDb.OleDbType.[DBTimeStamp], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Command 1 repeats command 0's column list, joins and ordering, so both produce the
            ' same table shape; it differs only in the extra codprod condition.
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(1).Connection = Me.Connection
            ' Identical to command 0's query except for the added condition
            ' seg_proposta.codprod=pcodprod, which limits the result to one producer inside the
            ' same inclusive date range.
            Me._commandCollection(1).CommandText = "select"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"obssinis"& _ 
                "tro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"dtsinistro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"avisosin"& _ 
                "istro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"vistoriasinistro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"si"& _ 
                "nistro_processo.status as xcodstatus,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_processo.naturezasinistro as xnaturezasinis"& _ 
                "tro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_natureza.descricao as xnatureza,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"apoios"& _ 
                "tatussinistro.descricao as xstatus,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.nomeramo as xnomeramo,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"seguradoras.de"& _ 
                "scricao as xnomeseguradora,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"produtores.nome as xnomeprodutor,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"clientes.no"& _ 
                "me as xnomecliente,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"seg_proposta.chaveproposta as codchaveproposta,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sin"& _ 
                "istro_processo.chavesinistro as codchavesinistro,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.tiporamo,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_proces"& _ 
                "so.chaveitem,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.tiporamoitem,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ramos.codramo as codramox,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_proces"& _ 
                "so.codoficina,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_processo.impactobonus,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"seg_proposta.n"& _ 
                "apolice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(((((((sinistro_processo inner join seg_proposta on sinistro_p"& _ 
                "rocesso.chaveproposta=seg_proposta.chaveproposta) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join seg_pasta on seg_pasta.chavepasta=seg_pr"& _ 
                "oposta.chavepasta) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join ramos on seg_pasta.codramo=ramos.codramo) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join seguradoras on se"& _ 
                "g_proposta.codseg=seguradoras.codseg) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join produtores on seg_proposta.codprod=produtores.c"& _ 
                "odprod) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join clientes on seg_pasta.codcli=clientes.codcli) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join apoio"& _ 
                "statussinistro on sinistro_processo.status=apoiostatussinistro.codigo) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"inner join sinistro_natureza on s"& _ 
                "inistro_processo.naturezasinistro=sinistro_natureza.codigo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"s"& _ 
                "inistro_processo.dtsinistro >= pinicio and "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"sinistro_processo.dtsinistro <= p"& _ 
                "final and"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"seg_proposta.codprod=pcodprod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"order by sinistro_processo.dtsinistro,"& _ 
                "clientes.nome"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pinicio", Global.System.Data.OleDb.OleDbType.[DBTimeStamp], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pfinal", Global.System.Data.OleDb.OleDbType.[DBTimeStamp], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' pcodprod comes third because it is the third placeholder in the text; binding is
            ' positional, so reordering these Add calls would compare the dates against the
            ' producer code.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("pcodprod", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Runs the date-range query into a caller-supplied table and returns the row count that
        ''' the adapter's Fill reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSinistro.sinistro_processoDataTable, ByVal pinicio As Date, ByVal pfinal As Date) As Integer
            ' The SelectCommand is swapped on each call, so this method and FillBy_produtor can
            ' share one adapter; the parameter indexes below refer to command 0's order of
            ' pinicio, then pfinal.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(pinicio,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(pfinal,Date)
            ' With the flag true, the table is emptied before loading, so a second call with a
            ' narrower range leaves only the new range's rows. With the flag false, rows from both
            ' ranges remain in the table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The connection is opened and closed by the adapter here; a failing query raises an
            ' OleDbException after the table has already been cleared if ClearBeforeFill is true.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Same query as Fill, but it returns a new table each time, so no clearing is involved and
        ''' earlier tables a caller holds stay unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal pinicio As Date, ByVal pfinal As Date) As dsSinistro.sinistro_processoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(pinicio,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(pfinal,Date)
            ' A fresh table is created per call; the row count returned by the adapter's Fill is
            ' discarded, and callers can read it from the table's Rows.Count.
            Dim dataTable As dsSinistro.sinistro_processoDataTable = New dsSinistro.sinistro_processoDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Like Fill, but runs command 1, so only rows whose proposal has the given producer code
        ''' are loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_produtor(ByVal dataTable As dsSinistro.sinistro_processoDataTable, ByVal pinicio As Date, ByVal pfinal As Date, ByVal pcodprod As Integer) As Integer
            ' Selects command 1, whose three parameters are set by index 0, 1 and 2 in the order
            ' pinicio, pfinal, pcodprod.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(pinicio,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(pfinal,Date)
            ' A producer code with no matching seg_proposta.codprod simply yields zero rows and a
            ' return value of 0, after the table has been cleared if ClearBeforeFill is true.
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(pcodprod,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table holding the date-range rows for one producer; it is the
        ''' table-returning counterpart of FillBy_produtor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal pinicio As Date, ByVal pfinal As Date, ByVal pcodprod As Integer) As dsSinistro.sinistro_processoDataTable
            ' Shares command 1 with FillBy_produtor, so the parameter values written here stay on
            ' that command until the next call on this instance overwrites them.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(pinicio,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(pfinal,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(pcodprod,Integer)
            ' Because the table is new, ClearBeforeFill has no effect here and the result holds
            ' only this query's rows.
            Dim dataTable As dsSinistro.sinistro_processoDataTable = New dsSinistro.sinistro_processoDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
