Namespace dsDigitalTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class arquivodigitalTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "arquivodigital"))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT digital.chave, digital.chaveextensao, digital.extensaodesconhecida, digital.origem, digital.codorigem, digital.descricao, digital.data, digital.coddoc, digital_extensao.extensao, digital_extensao.programa, digital_extensao.programapadrao, digital_extensao.tipodoc, digital_doc.descricao AS descricaodoc FROM (digital LEFT JOIN digital_extensao ON digital.chaveextensao = digital_extensao.chaveextensao) LEFT JOIN digital_doc ON digital.coddoc = digital_doc.codigo WHERE digital.origem = 1 ORDER BY digital.data, digital.chave"
            Me._commandCollection(1) = New OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT digital.chave, digital.chaveextensao, digital.extensaodesconhecida, digital.origem, digital.codorigem, digital.descricao, digital.data, digital.coddoc, digital_extensao.extensao, digital_extensao.programa, digital_extensao.programapadrao, digital_extensao.tipodoc, digital_doc.descricao AS descricaodoc FROM (digital LEFT JOIN digital_extensao ON digital.chaveextensao = digital_extensao.chaveextensao) LEFT JOIN digital_doc ON digital.coddoc = digital_doc.codigo WHERE digital.origem = ? AND digital.codorigem = ? ORDER BY digital.data, digital.chave"
            Me._commandCollection(1).Parameters.Add("porigem", OleDb.OleDbType.[Integer])
            Me._commandCollection(1).Parameters.Add("pcodorigem", OleDb.OleDbType.[Integer])
            Me._commandCollection(2) = New OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT digital.chave, digital.chaveextensao, digital.extensaodesconhecida, digital.origem, digital.codorigem, digital.descricao, digital.data, digital.coddoc, digital_extensao.extensao, digital_extensao.programa, digital_extensao.programapadrao, digital_extensao.tipodoc, digital_doc.descricao AS descricaodoc FROM (digital LEFT JOIN digital_extensao ON digital.chaveextensao = digital_extensao.chaveextensao) LEFT JOIN digital_doc ON digital.coddoc = digital_doc.codigo WHERE (digital.origem = 31 AND digital.codorigem IN (SELECT seg_proposta.chaveproposta FROM seg_proposta INNER JOIN seg_pasta ON seg_proposta.chavepasta = seg_pasta.chavepasta WHERE seg_pasta.codcli = ?)) OR (digital.origem = 5 AND digital.codorigem IN (SELECT sinistro_processo.chavesinistro FROM (sinistro_processo INNER JOIN seg_proposta ON sinistro_processo.chaveproposta = seg_proposta.chaveproposta) INNER JOIN seg_pasta ON seg_proposta.chavepasta = seg_pasta.chavepasta WHERE seg_pasta.codcli = ?)) ORDER BY digital.data, digital.chave"
            Me._commandCollection(2).Parameters.Add("pcodcli", OleDb.OleDbType.[Integer])
            Me._commandCollection(2).Parameters.Add("pcodcli", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsDigital.arquivodigitalDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FillBy_Geral(ByVal dataTable As dsDigital.arquivodigitalDataTable, ByVal porigem As Integer, ByVal pcodorigem As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = porigem
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodorigem
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FillBy_Tudo(ByVal dataTable As dsDigital.arquivodigitalDataTable, ByVal pcodcli As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = pcodcli
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcli
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
