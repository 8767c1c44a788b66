Namespace dsNFETableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class nfe_prestadoresTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "nfe_prestadores"))
            Me._adapter.InsertCommand = New OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO nfe_prestadores (cnpj, razao, tipologradouro, logradouro, numero, complemento, bairro, cidade, estado, cep, cidade_emissao, ultimo_recibo, serie) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("cnpj", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cnpj", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("razao", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "razao", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("tipologradouro", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tipologradouro", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("logradouro", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "logradouro", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("numero", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "numero", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("complemento", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "complemento", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("bairro", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "bairro", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("cidade", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cidade", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("estado", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "estado", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("cep", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cep", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("cidade_emissao", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cidade_emissao", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("ultimo_recibo", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ultimo_recibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New OleDb.OleDbParameter("serie", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "serie", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand = New OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE nfe_prestadores SET cnpj = ?, razao = ?, tipologradouro = ?, logradouro = ?, numero = ?, complemento = ?, bairro = ?, cidade = ?, estado = ?, cep = ?, cidade_emissao = ?, ultimo_recibo = ?, serie = ? WHERE chave = ?"
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("cnpj", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cnpj", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("razao", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "razao", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("tipologradouro", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tipologradouro", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("logradouro", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "logradouro", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("numero", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "numero", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("complemento", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "complemento", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("bairro", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "bairro", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("cidade", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cidade", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("estado", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "estado", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("cep", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cep", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("cidade_emissao", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cidade_emissao", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("ultimo_recibo", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ultimo_recibo", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("serie", OleDb.OleDbType.VarChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "serie", DataRowVersion.Current, False, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New OleDb.OleDbParameter("Original_chave", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chave", DataRowVersion.Original, False, Nothing))
            Me._adapter.DeleteCommand = New OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM nfe_prestadores WHERE chave = ?"
            Me._adapter.DeleteCommand.Parameters.Add(New OleDb.OleDbParameter("Original_chave", OleDb.OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chave", DataRowVersion.Original, False, Nothing))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT chave, cnpj, razao, tipologradouro, logradouro, numero, complemento, bairro, cidade, estado, cep, cidade_emissao, ultimo_recibo, serie FROM nfe_prestadores ORDER BY razao"
            Me._commandCollection(1) = New OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT chave, cnpj, razao, tipologradouro, logradouro, numero, complemento, bairro, cidade, estado, cep, cidade_emissao, ultimo_recibo, serie FROM nfe_prestadores WHERE chave = ? ORDER BY razao"
            Me._commandCollection(1).Parameters.Add("pchave", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsNFE.nfe_prestadoresDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_chave(ByVal dataTable As dsNFE.nfe_prestadoresDataTable, ByVal pchave As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = pchave
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsNFE.nfe_prestadoresDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
