Namespace dsDevClientesTableAdapters

    <System.ComponentModel.DesignerCategory("code")> _
    Public Class clientesTableAdapter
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
            Me._adapter.TableMappings.Add(New Common.DataTableMapping("Table", "clientes"))
        End Sub

        Private Sub InitConnection()
            Me._connection = New OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.sfdbConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New OleDb.OleDbCommand(28) {}
            Me._commandCollection(0) = New OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes ORDER BY nome"
            Me._commandCollection(1) = New OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE nome LIKE '%' + ? + '%' ORDER BY nome"
            Me._commandCollection(1).Parameters.Add("pnome", OleDb.OleDbType.VarChar)
            Me._commandCollection(2) = New OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensauto ON seg_proposta.chaveproposta = seg_itensauto.chaveproposta WHERE seg_itensauto.descr LIKE '%' + ? + '%') ORDER BY nome"
            Me._commandCollection(2).Parameters.Add("pdescr", OleDb.OleDbType.VarChar)
            Me._commandCollection(3) = New OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensauto ON seg_proposta.chaveproposta = seg_itensauto.chaveproposta WHERE seg_itensauto.descr LIKE '%' + ? + '%' AND seg_itensauto.anofab = ? AND seg_itensauto.anomod = ?) ORDER BY nome"
            Me._commandCollection(3).Parameters.Add("pdescr", OleDb.OleDbType.VarChar)
            Me._commandCollection(3).Parameters.Add("panofab", OleDb.OleDbType.[Integer])
            Me._commandCollection(3).Parameters.Add("panomod", OleDb.OleDbType.[Integer])
            Me._commandCollection(4) = New OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensauto ON seg_proposta.chaveproposta = seg_itensauto.chaveproposta WHERE seg_itensauto.descr LIKE '%' + ? + '%' AND seg_itensauto.anofab = ?) ORDER BY nome"
            Me._commandCollection(4).Parameters.Add("pdescr", OleDb.OleDbType.VarChar)
            Me._commandCollection(4).Parameters.Add("panofab", OleDb.OleDbType.[Integer])
            Me._commandCollection(5) = New OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensauto ON seg_proposta.chaveproposta = seg_itensauto.chaveproposta WHERE seg_itensauto.descr LIKE '%' + ? + '%' AND seg_itensauto.anomod = ?) ORDER BY nome"
            Me._commandCollection(5).Parameters.Add("pdescr", OleDb.OleDbType.VarChar)
            Me._commandCollection(5).Parameters.Add("panomod", OleDb.OleDbType.[Integer])
            Me._commandCollection(6) = New OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensre ON seg_proposta.chaveproposta = seg_itensre.chaveproposta WHERE seg_itensre.obsitem LIKE '%' + ? + '%') ORDER BY nome"
            Me._commandCollection(6).Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            Me._commandCollection(7) = New OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itenspessoas ON seg_proposta.chaveproposta = seg_itenspessoas.chaveproposta WHERE seg_itenspessoas.titular LIKE '%' + ? + '%') ORDER BY nome"
            Me._commandCollection(7).Parameters.Add("ptitular", OleDb.OleDbType.VarChar)
            Me._commandCollection(8) = New OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT codcli FROM seg_pasta WHERE codramo = ?) ORDER BY nome"
            Me._commandCollection(8).Parameters.Add("pcodramo", OleDb.OleDbType.[Integer])
            Me._commandCollection(9) = New OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta WHERE ? IN (seg_proposta.nproposta, seg_proposta.napolice, seg_proposta.nendosso)) ORDER BY nome"
            Me._commandCollection(9).Parameters.Add("pnumero", OleDb.OleDbType.VarChar)
            Me._commandCollection(10) = New OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensauto ON seg_proposta.chaveproposta = seg_itensauto.chaveproposta WHERE seg_itensauto.placa = ?) ORDER BY nome"
            Me._commandCollection(10).Parameters.Add("pplaca", OleDb.OleDbType.VarChar)
            Me._commandCollection(11) = New OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE produtor = ? ORDER BY nome"
            Me._commandCollection(11).Parameters.Add("pprodutor", OleDb.OleDbType.[Integer])
            Me._commandCollection(12) = New OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codigocliente = ? ORDER BY nome"
            Me._commandCollection(12).Parameters.Add("pcodigocliente", OleDb.OleDbType.VarChar)
            Me._commandCollection(13) = New OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE obs LIKE '%' + ? + '%' ORDER BY nome"
            Me._commandCollection(13).Parameters.Add("pobs", OleDb.OleDbType.VarChar)
            Me._commandCollection(14) = New OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE pessoa = ? ORDER BY nome"
            Me._commandCollection(14).Parameters.Add("ppessoa", OleDb.OleDbType.VarChar)
            Me._commandCollection(15) = New OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE ? IN (cpf, cnpj) ORDER BY nome"
            Me._commandCollection(15).Parameters.Add("pcpfcnpj", OleDb.OleDbType.VarChar)
            Me._commandCollection(16) = New OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT codcli FROM fonescliente WHERE telefone LIKE '%' + ? + '%') ORDER BY nome"
            Me._commandCollection(16).Parameters.Add("ptelefone", OleDb.OleDbType.VarChar)
            Me._commandCollection(17) = New OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT codcli FROM seg_pasta WHERE chavepasta = ?) ORDER BY nome"
            Me._commandCollection(17).Parameters.Add("pchavepasta", OleDb.OleDbType.[Integer])
            Me._commandCollection(18) = New OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT codcli FROM internetcliente WHERE internet LIKE '%' + ? + '%') ORDER BY nome"
            Me._commandCollection(18).Parameters.Add("pinternet", OleDb.OleDbType.VarChar)
            Me._commandCollection(19) = New OleDb.OleDbCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT codcli FROM camposcliente WHERE data = ? AND codcampo = ?) ORDER BY nome"
            Me._commandCollection(19).Parameters.Add("pdata", OleDb.OleDbType.[Date])
            Me._commandCollection(19).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(20) = New OleDb.OleDbCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT codcli FROM camposcliente WHERE descricao = ? AND codcampo = ?) ORDER BY nome"
            Me._commandCollection(20).Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            Me._commandCollection(20).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(21) = New OleDb.OleDbCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta WHERE seg_proposta.chaveproposta IN (SELECT codorigem FROM campossegurocapa WHERE data = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(21).Parameters.Add("pdata", OleDb.OleDbType.[Date])
            Me._commandCollection(21).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(22) = New OleDb.OleDbCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta WHERE seg_proposta.chaveproposta IN (SELECT codorigem FROM campossegurocapa WHERE descricao = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(22).Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            Me._commandCollection(22).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(23) = New OleDb.OleDbCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensauto ON seg_proposta.chaveproposta = seg_itensauto.chaveproposta WHERE seg_itensauto.chaveitem IN (SELECT codorigem FROM camposseguroitem WHERE data = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(23).Parameters.Add("pdata", OleDb.OleDbType.[Date])
            Me._commandCollection(23).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(24) = New OleDb.OleDbCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensauto ON seg_proposta.chaveproposta = seg_itensauto.chaveproposta WHERE seg_itensauto.chaveitem IN (SELECT codorigem FROM camposseguroitem WHERE descricao = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(24).Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            Me._commandCollection(24).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(25) = New OleDb.OleDbCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensre ON seg_proposta.chaveproposta = seg_itensre.chaveproposta WHERE seg_itensre.chaveitem IN (SELECT codorigem FROM camposseguroitem WHERE data = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(25).Parameters.Add("pdata", OleDb.OleDbType.[Date])
            Me._commandCollection(25).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(26) = New OleDb.OleDbCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itensre ON seg_proposta.chaveproposta = seg_itensre.chaveproposta WHERE seg_itensre.chaveitem IN (SELECT codorigem FROM camposseguroitem WHERE descricao = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(26).Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            Me._commandCollection(26).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(27) = New OleDb.OleDbCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itenspessoas ON seg_proposta.chaveproposta = seg_itenspessoas.chaveproposta WHERE seg_itenspessoas.chaveitem IN (SELECT codorigem FROM camposseguroitem WHERE data = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(27).Parameters.Add("pdata", OleDb.OleDbType.[Date])
            Me._commandCollection(27).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
            Me._commandCollection(28) = New OleDb.OleDbCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT nome, pessoa, codcli, produtor, status, codigocliente FROM clientes WHERE codcli IN (SELECT seg_pasta.codcli FROM (seg_pasta INNER JOIN seg_proposta ON seg_pasta.chavepasta = seg_proposta.chavepasta) INNER JOIN seg_itenspessoas ON seg_proposta.chaveproposta = seg_itenspessoas.chaveproposta WHERE seg_itenspessoas.chaveitem IN (SELECT codorigem FROM camposseguroitem WHERE descricao = ? AND codcampo = ?)) ORDER BY nome"
            Me._commandCollection(28).Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            Me._commandCollection(28).Parameters.Add("pcodcampo", OleDb.OleDbType.[Integer])
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsDevClientes.clientesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Parte_Nome(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pnome As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = pnome
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Modelo(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescr As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescr
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Modelo_Fab_Mod(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescr As String, ByVal panofab As Integer, ByVal panomod As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescr
            Me.Adapter.SelectCommand.Parameters(1).Value = panofab
            Me.Adapter.SelectCommand.Parameters(2).Value = panomod
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Modelo_Fab(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescr As String, ByVal panofab As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescr
            Me.Adapter.SelectCommand.Parameters(1).Value = panofab
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Modelo_Mod(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescr As String, ByVal panomod As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescr
            Me.Adapter.SelectCommand.Parameters(1).Value = panomod
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_DescricaoRE(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescricao As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescricao
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Titular(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal ptitular As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = ptitular
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Ramo(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pcodramo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = pcodramo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Proposta(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pnumero As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = pnumero
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Placa(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pplaca As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = pplaca
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Produtor(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pprodutor As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = pprodutor
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Codigo(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pcodigocliente As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = pcodigocliente
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Obs(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pobs As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Me.Adapter.SelectCommand.Parameters(0).Value = pobs
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Pessoa(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal ppessoa As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = ppessoa
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_CPFCNPJ(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pcpfcnpj As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            Me.Adapter.SelectCommand.Parameters(0).Value = pcpfcnpj
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Fone(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal ptelefone As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            Me.Adapter.SelectCommand.Parameters(0).Value = ptelefone
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Pasta(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pchavepasta As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            Me.Adapter.SelectCommand.Parameters(0).Value = pchavepasta
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_Email(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pinternet As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            Me.Adapter.SelectCommand.Parameters(0).Value = pinternet
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraClienteData(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdata As Date, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdata
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraCliente(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescricao As String, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(20)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescricao
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraCapaData(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdata As Date, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(21)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdata
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraCapa(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescricao As String, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(22)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescricao
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraAutoData(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdata As Date, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(23)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdata
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraAuto(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescricao As String, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(24)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescricao
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraREData(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdata As Date, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(25)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdata
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraRE(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescricao As String, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(26)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescricao
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraPessoasData(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdata As Date, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(27)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdata
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Fill_ExtraPessoas(ByVal dataTable As dsDevClientes.clientesDataTable, ByVal pdescricao As String, ByVal pcodcampo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(28)
            Me.Adapter.SelectCommand.Parameters(0).Value = pdescricao
            Me.Adapter.SelectCommand.Parameters(1).Value = pcodcampo
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
