Namespace dsetCadastroTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class produtoresTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "produtores"))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT codprod, nome, corretora, nomecompleto, cpf, cnpj, pessoa, obs, ordem, porcentagem, logoi, logoe, nomeassi, chkassi, chkasse FROM produtores ORDER BY nome"
            Me._commandCollection(1) = New OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT codprod, nome, corretora, nomecompleto, cpf, cnpj, pessoa, obs, ordem, porcentagem, logoi, logoe, nomeassi, chkassi, chkasse FROM produtores WHERE corretora = '1' OR codprod = ? ORDER BY corretora DESC, nome"
            Me._commandCollection(1).Parameters.Add("pcodprod", OleDb.OleDbType.[Integer])
            Me._commandCollection(2) = New OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT codprod, nome, corretora, nomecompleto, cpf, cnpj, pessoa, obs, ordem, porcentagem, logoi, logoe, nomeassi, chkassi, chkasse FROM produtores WHERE codprod = ? ORDER BY nome"
            Me._commandCollection(2).Parameters.Add("pcodprod", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsetCadastro.produtoresDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ProdutorRateio(ByVal dataTable As dsetCadastro.produtoresDataTable, ByVal pcodprod As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = pcodprod
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_codprod(ByVal dataTable As dsetCadastro.produtoresDataTable, ByVal pcodprod As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = pcodprod
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
