Namespace dsDevSegurosTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class imprecibosTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "imprecibos"))
            Me._adapter.InsertCommand = New OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO recibos (nomerecibo, titulorecibo, obsrecibo) VALUES (?, ?, ?)"
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("nomerecibo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nomerecibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("titulorecibo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "titulorecibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("obsrecibo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "obsrecibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE recibos SET nomerecibo = ?, titulorecibo = ?, obsrecibo = ? WHERE chaverecibo = ?"
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("nomerecibo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nomerecibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("titulorecibo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "titulorecibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("obsrecibo", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "obsrecibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Original_chaverecibo", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chaverecibo", DataRowVersion.Original, False, Nothing))
            Me._adapter.DeleteCommand = New OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM recibos WHERE chaverecibo = ?"
            Me._adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_chaverecibo", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chaverecibo", DataRowVersion.Original, False, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT chaverecibo, nomerecibo, titulorecibo, obsrecibo FROM recibos ORDER BY nomerecibo"
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsDevSeguros.imprecibosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsDevSeguros.imprecibosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
