Namespace dsDevFinanceiroTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class impostosTableAdapter
        Inherits System.ComponentModel.Component

        Private WithEvents _adapter As OleDb.OleDbDataAdapter
        Private _connection As OleDb.OleDbConnection
        Private _commandCollection() As OleDb.OleDbCommand
        Private _clearBeforeFill As Boolean

        Public Sub New()
            Me.ClearBeforeFill = True
        End Sub

        Private ReadOnly Property Adapter() As OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
            Set(ByVal value As OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As OleDb.OleDbCommand In Me.CommandCollection
                    cmd.Connection = value
                Next
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then Me.InitCommandCollection()
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New OleDb.OleDbDataAdapter()
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "impostos"))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT impostos.chave, impostos.data, impostos.codseg, impostos.bruto, impostos.ir, impostos.iss, impostos.inss, impostos.debito, impostos.credito, seguradoras.descricao, impostos.bruto - impostos.ir - impostos.iss - impostos.inss - impostos.debito - (0 - impostos.credito) AS liquido FROM impostos INNER JOIN seguradoras ON impostos.codseg = seguradoras.codseg WHERE impostos.data >= ? AND impostos.data <= ? ORDER BY impostos.data"
            Me._commandCollection(0).Parameters.Add("pinicio", OleDb.OleDbType.[Date])
            Me._commandCollection(0).Parameters.Add("pfinal", OleDb.OleDbType.[Date])
            Me._commandCollection(1) = New OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT impostos.chave, impostos.data, impostos.codseg, impostos.bruto, impostos.ir, impostos.iss, impostos.inss, impostos.debito, impostos.credito, seguradoras.descricao, impostos.bruto - impostos.ir - impostos.iss - impostos.inss - impostos.debito - (0 - impostos.credito) AS liquido FROM impostos INNER JOIN seguradoras ON impostos.codseg = seguradoras.codseg WHERE impostos.data >= ? AND impostos.data <= ? AND impostos.codseg = ? ORDER BY impostos.data"
            Me._commandCollection(1).Parameters.Add("pinicio", OleDb.OleDbType.[Date])
            Me._commandCollection(1).Parameters.Add("pfinal", OleDb.OleDbType.[Date])
            Me._commandCollection(1).Parameters.Add("pcodseg", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function Fill_Periodo(ByVal dataTable As dsDevFinanceiro.impostosDataTable, ByVal pinicio As Date, ByVal pfinal As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = pinicio
            Me.Adapter.SelectCommand.Parameters(1).Value = pfinal
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Seguradora(ByVal dataTable As dsDevFinanceiro.impostosDataTable, ByVal pinicio As Date, ByVal pfinal As Date, ByVal pcodseg As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = pinicio
            Me.Adapter.SelectCommand.Parameters(1).Value = pfinal
            Me.Adapter.SelectCommand.Parameters(2).Value = pcodseg
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
