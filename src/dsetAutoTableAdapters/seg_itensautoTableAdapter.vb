Namespace dsetAutoTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class seg_itensautoTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "seg_itensauto"))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT chaveitem, chaveproposta, nitem, descr, anofab, anomod, portas, placa, chassi, combustivel, cor, uso, passageiros, bonus, tipofranquia, vlfranquia, kitgas, rastreador, chavequest, obsitem, licenciamento, finalplaca, renavam, ci, codigofipe, valorfipe, zerovf, blindadovf FROM seg_itensauto WHERE chaveproposta = ? ORDER BY nitem"
            Me._commandCollection(0).Parameters.Add("pchaveproposta", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsetAuto.seg_itensautoDataTable, ByVal pchaveproposta As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = pchaveproposta
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
