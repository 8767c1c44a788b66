Namespace sfdbDataSetTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class agendaTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "agenda"))
            Me._adapter.InsertCommand = New OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO agenda (codigousuario, Status, Subject, Description, Label, StartTime, EndTime, Location, AllDay, EventType, RecurrenceInfo, ReminderInfo) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("codigousuario", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "codigousuario", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("Status", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Status", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("Subject", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Subject", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("Description", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Description", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("Label", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Label", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("StartTime", OleDb.OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "StartTime", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("EndTime", OleDb.OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EndTime", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("Location", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Location", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("AllDay", OleDb.OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AllDay", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("EventType", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EventType", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("RecurrenceInfo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RecurrenceInfo", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("ReminderInfo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReminderInfo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE agenda SET codigousuario = ?, Status = ?, Subject = ?, Description = ?, Label = ?, StartTime = ?, EndTime = ?, Location = ?, AllDay = ?, EventType = ?, RecurrenceInfo = ?, ReminderInfo = ? WHERE ID = ?"
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("codigousuario", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "codigousuario", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Status", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Status", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Subject", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Subject", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Description", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Description", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Label", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Label", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("StartTime", OleDb.OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "StartTime", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("EndTime", OleDb.OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EndTime", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Location", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Location", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("AllDay", OleDb.OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AllDay", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("EventType", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EventType", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("RecurrenceInfo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RecurrenceInfo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("ReminderInfo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ReminderInfo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Original_ID", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", DataRowVersion.Original, False, Nothing))
            Me._adapter.DeleteCommand = New OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM agenda WHERE ID = ?"
            Me._adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_ID", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", DataRowVersion.Original, False, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, codigousuario, Status, Subject, Description, Label, StartTime, EndTime, Location, AllDay, EventType, RecurrenceInfo, ReminderInfo FROM agenda WHERE codigousuario = ? ORDER BY StartTime"
            Me._commandCollection(0).Parameters.Add("pcodigousuario", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function FillBy_CODIGOUSUARIO(ByVal dataTable As sfdbDataSet.agendaDataTable, ByVal pcodigousuario As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = pcodigousuario
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As sfdbDataSet.agendaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As sfdbDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "agenda")
        End Function

    End Class

End Namespace
