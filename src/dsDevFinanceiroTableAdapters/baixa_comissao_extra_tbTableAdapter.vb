Namespace dsDevFinanceiroTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class baixa_comissao_extra_tbTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "baixa_comissao_extra_tb"))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT com_extra.codprod AS codigoprodutor, com_extra.chaveextra, com_extra.nparcela, com_extra.valor, com_extra.data, com_extra.status, com_extra.dtrecebimento, com_extra.vlrecebido, com_extra.referente, produtores.codprod, produtores.nome, produtores.corretora, produtores.nomecompleto, produtores.cpf, produtores.cnpj, produtores.pessoa, produtores.obs, produtores.ordem, produtores.porcentagem, produtores.logoi, produtores.logoe, produtores.nomeassi, produtores.chkassi, produtores.chkasse FROM com_extra INNER JOIN produtores ON com_extra.codprod = produtores.codprod WHERE com_extra.status = 0 AND com_extra.data >= ? AND com_extra.data <= ? ORDER BY com_extra.data, produtores.nome"
            Me._commandCollection(0).Parameters.Add("pinicio", OleDb.OleDbType.[Date])
            Me._commandCollection(0).Parameters.Add("pfinal", OleDb.OleDbType.[Date])
            Me._commandCollection(1) = New OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT com_extra.codprod AS codigoprodutor, com_extra.chaveextra, com_extra.nparcela, com_extra.valor, com_extra.data, com_extra.status, com_extra.dtrecebimento, com_extra.vlrecebido, com_extra.referente, produtores.codprod, produtores.nome, produtores.corretora, produtores.nomecompleto, produtores.cpf, produtores.cnpj, produtores.pessoa, produtores.obs, produtores.ordem, produtores.porcentagem, produtores.logoi, produtores.logoe, produtores.nomeassi, produtores.chkassi, produtores.chkasse FROM com_extra INNER JOIN produtores ON com_extra.codprod = produtores.codprod WHERE com_extra.status = 0 AND com_extra.data >= ? AND com_extra.data <= ? AND com_extra.referente LIKE '%' + ? + '%' ORDER BY com_extra.data, produtores.nome"
            Me._commandCollection(1).Parameters.Add("pinicio", OleDb.OleDbType.[Date])
            Me._commandCollection(1).Parameters.Add("pfinal", OleDb.OleDbType.[Date])
            Me._commandCollection(1).Parameters.Add("pNome", OleDb.OleDbType.VarChar)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsDevFinanceiro.baixa_comissao_extra_tbDataTable, ByVal pinicio As Date, ByVal pfinal As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = pinicio
            Me.Adapter.SelectCommand.Parameters(1).Value = pfinal
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_referente(ByVal dataTable As dsDevFinanceiro.baixa_comissao_extra_tbDataTable, ByVal pinicio As Date, ByVal pfinal As Date, ByVal pNome As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = pinicio
            Me.Adapter.SelectCommand.Parameters(1).Value = pfinal
            Me.Adapter.SelectCommand.Parameters(2).Value = pNome
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
