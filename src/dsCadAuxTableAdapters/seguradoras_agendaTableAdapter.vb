Namespace dsCadAuxTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class seguradoras_agendaTableAdapter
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
                Me.Adapter.InsertCommand.Connection = value
                Me.Adapter.UpdateCommand.Connection = value
                Me.Adapter.DeleteCommand.Connection = value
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "seguradoras_agenda"))
            Me._adapter.InsertCommand = New OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO seguradoras_agenda (codseg, nome, depto, fones, email, obs) VALUES (?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("codseg", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "codseg", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("nome", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nome", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("depto", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "depto", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("fones", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "fones", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("email", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "email", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("obs", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "obs", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE seguradoras_agenda SET codseg = ?, nome = ?, depto = ?, fones = ?, email = ?, obs = ? WHERE chagenda = ?"
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("codseg", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "codseg", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("nome", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nome", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("depto", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "depto", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("fones", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "fones", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("email", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "email", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("obs", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "obs", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Original_chagenda", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chagenda", DataRowVersion.Original, False, Nothing))
            Me._adapter.DeleteCommand = New OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM seguradoras_agenda WHERE chagenda = ?"
            Me._adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_chagenda", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chagenda", DataRowVersion.Original, False, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT chagenda, codseg, nome, depto, fones, email, obs FROM seguradoras_agenda WHERE chagenda = ? ORDER BY nome"
            Me._commandCollection(0).Parameters.Add("pchagenda", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function FillBy(ByVal dataTable As dsCadAux.seguradoras_agendaDataTable, ByVal pchagenda As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = pchagenda
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsCadAux.seguradoras_agendaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
