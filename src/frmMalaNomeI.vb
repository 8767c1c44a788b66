' Builds a mailing list of clients and prints it as labels or envelopes. The brokerage parameters
' are loaded into the shared DataSet `ds` on load, and the form closes if they hold no sender
' address. Filtering fills the "filtro" table and the dbgFiltro grid, adding each client's default
' address. Including moves rows into dbgEnvio, and the STATUSF flag on dbgFiltro mirrors which
' clients are already there, matched by the DUPLICIDADE pair. The printing handlers copy dbgEnvio
' into a fresh dsCarta, lay out the report from values the selection dialogs leave in
' VariaveisPublicas, and show a preview.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Public Class frmMalaNomeI

#Region "Variaveis"
    ''' <summary>
    ''' Holds the "parametros" table, read as row 0 when the form loads and when envelopes are
    ''' printed, and the "filtro" table, which each filter run clears and refills.
    ''' </summary>
    Private ds As New DataSet

#End Region

#Region "rotinas gerais"

    ''' <summary>
    ''' Runs on every activation, so focus returns to the search box each time the user comes back
    ''' to this form.
    ''' </summary>
    Private Sub frmMalaNomeI_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtCliente.Focus()
    End Sub

    Private Sub frmMalaNomeI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = New Point(800, VariaveisPublicas.wn_heightform)
        Me.CenterToParent()

        optInicio.Checked = True
        dbgEnvio.Columns(0).ReadOnly = False
        dbgEnvio.Columns(1).ReadOnly = False

        txtCliente.Clear()
        chkAtivos.Checked = True
        chkEndCadastrado.Checked = True

        ' The tables must exist before carrega_combos fills "parametros", and before the address
        ' check below reads row 0 of it.
        criar_tabela("parametros", ds)
        criar_tabela("filtro", ds)
        carrega_combos()

        dbgEnvio.Rows.Clear()
        dbgFiltro.Rows.Clear()

        ' A DBNull address and an empty address get the same message; both are tested because
        ' comparing DBNull to "" would not give a usable answer.
        If IsDBNull(ds.Tables("parametros").Rows(0).Item("endereco")) Then
            mensagem("Não há endereço cadastrado para a corretora, e esta informação será usada para o remetente da carta. Entre na opção PREFERÊNCIAS e cadastre o endereço da corretora antes de usar esta opção.")
            ' Close inside Load ends the form before it is shown, so the letter screens
            ' never open without a sender address.
            Me.Close()
        ElseIf ds.Tables("parametros").Rows(0).Item("endereco") = "" Then
            mensagem("Não há endereço cadastrado para a corretora, e esta informação será usada para o remetente da carta. Entre na opção PREFERÊNCIAS e cadastre o endereço da corretora antes de usar esta opção.")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Opens the shared connection `cn`, loads the parameters into `ds` and closes it again; the
    ''' return value is always True and callers ignore it.
    ''' </summary>
    Function carrega_combos()
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
        cn.Close()
        Return True
    End Function

#End Region

#Region "Filtrar"
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        filtrar_clientes()
    End Sub

    ''' <summary>
    ''' Rebuilds dbgFiltro from the clients whose name matches txtCliente, and keeps STATUSF ticked
    ''' for clients already placed in dbgEnvio.
    ''' </summary>
    Function filtrar_clientes()
        Dim bairro As String = ""
        Dim cidade As String = ""
        Dim estado As String = ""
        Dim cep As String = ""
        Dim cmdcli As OleDbCommand
        Dim cmdend As OleDbCommand
        Dim rsend As OleDbDataReader
        ds.Tables("filtro").Clear()

        ' Prepared once and re-run for each client, with only pcodcli changing; only the address
        ' flagged padrao='S' is read.
        cmdend = New OleDbCommand
        cmdend.Connection = cn
        cmdend.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep from enderecoscliente where padrao='S' and codcli=@pcodcli"
        cmdend.Parameters.Add("pcodcli", OleDbType.Integer)

        Dim condicaoativo As String
        ' Unchecked does not filter on status; the codcli<>0 test only keeps the WHERE clause well
        ' formed.
        If chkAtivos.Checked Then
            condicaoativo = "clientes.status=1"
        Else
            condicaoativo = "clientes.codcli<>0"
        End If

        cmdcli = New OleDbCommand
        cmdcli.Connection = cn
        Dim pesquisa As String = ""

        ' optInicio matches names that start with the text; otherwise the text may appear anywhere
        ' in the name.
        If optInicio.Checked Then
            pesquisa = "clientes.nome like pNome + '%'"
        Else
            pesquisa = "clientes.nome like '%' + pNome + '%'"
        End If

        ' Producer profiles see only clients linked to their own producer code.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            cmdcli.CommandText = "select clientes.codcli,clientes.nome,clientes.pessoa,produtores.nome as nomeprodutor from clientes inner join produtores on clientes.produtor=produtores.codprod where produtor=@pprodutor and " & pesquisa & " and " & condicaoativo & " order by clientes.nome"
            ' Parameters are added in the order their names appear in the SQL text.
            cmdcli.Parameters.Add("pprodutor", OleDbType.Integer)
            cmdcli.Parameters.Add("pNome", OleDbType.Char)

            cmdcli.Parameters("pprodutor").Value = stUsuario.CODPRODUTOR
            cmdcli.Parameters("pNome").Value = Trim(txtCliente.Text)
        Else
            cmdcli.CommandText = "select clientes.codcli,clientes.nome,clientes.pessoa,produtores.nome as nomeprodutor from clientes inner join produtores on clientes.produtor=produtores.codprod where " & pesquisa & " and " & condicaoativo & " order by clientes.nome"
            cmdcli.Parameters.Add("pNome", OleDbType.Char)
            cmdcli.Parameters("pNome").Value = Trim(txtCliente.Text)
        End If



        ' The connection stays open through the loop below, because cmdend runs once for every
        ' client row.
        abrir_cn()
        Dim dados As OleDb.OleDbDataAdapter
        dados = New OleDbDataAdapter(cmdcli)
        dados.Fill(ds.Tables("filtro"))

        dbgFiltro.Rows.Clear()
        For i As Integer = 0 To ds.Tables("filtro").Rows.Count - 1
            Dim drFiltro As DataRow = ds.Tables("filtro").Rows(i)
            Dim enderecofiltro As String = ""
            bairro = ""
            cidade = ""
            estado = ""
            cep = ""

            ' Reader columns are 0 tipologradouro, 1 logradouro, 2 numero, 3 complemento, 4
            ' bairro, 5 cidade, 6 estado, 7 cep, as in the SELECT.
            cmdend.Parameters("pcodcli").Value = drFiltro.Item("codcli")
            ' The reader is closed at the end of each pass, so the next ExecuteReader on the same
            ' connection can run.
            rsend = cmdend.ExecuteReader
            If rsend.Read Then
                ' Without a logradouro the whole address, including neighbourhood, city, state and
                ' ZIP, is left empty. The parts are joined with spaces and then trimmed; for
                ' example "Rua", "Flores", "10" and a null complement give "Rua Flores 10".
                If Not IsDBNull(rsend.GetValue(1)) Then
                    If Not IsDBNull(rsend.GetValue(0)) Then
                        enderecofiltro = enderecofiltro & Trim(rsend.GetString(0)) & " "
                    End If

                    enderecofiltro = enderecofiltro & Trim(rsend.GetString(1)) & " "

                    If Not IsDBNull(rsend.GetValue(2)) Then
                        enderecofiltro = enderecofiltro & Trim(rsend.GetString(2)) & " "
                    End If

                    If Not IsDBNull(rsend.GetValue(3)) Then
                        enderecofiltro = enderecofiltro & Trim(rsend.GetString(3))
                    End If
                    enderecofiltro = Trim(enderecofiltro)


                    If Not IsDBNull(rsend.GetValue(4)) Then
                        ' bairro receives column 4, which is
                        ' written to BAIRROF.
                        bairro = Trim(rsend.GetString(4))
                    Else
                        bairro = ""
                    End If

                    If Not IsDBNull(rsend.GetValue(5)) Then
                        cidade = Trim(rsend.GetString(5))
                    Else
                        cidade = ""
                    End If

                    If Not IsDBNull(rsend.GetValue(6)) Then
                        estado = Trim(rsend.GetString(6))
                    Else
                        estado = ""
                    End If

                    If Not IsDBNull(rsend.GetValue(7)) Then
                        cep = Trim(rsend.GetString(7))
                    Else
                        cep = ""
                    End If
                End If
            End If

            rsend.Close()

            ' With chkEndCadastrado ticked, clients with no address are dropped. Otherwise they
            ' are listed with the "(NÃO CADASTRADO)" placeholder, which the include routines
            ' refuse.
            If (chkEndCadastrado.Checked = False) Or (enderecofiltro <> "") Then
                dbgFiltro.Rows.Add()
                dbgFiltro.Item("CODCLIENTEF", dbgFiltro.Rows.Count - 1).Value = drFiltro.Item("codcli")
                dbgFiltro.Item("CLIENTEF", dbgFiltro.Rows.Count - 1).Value = drFiltro.Item("nome")
                dbgFiltro.Item("ENDERECOF", dbgFiltro.Rows.Count - 1).Value = IIf(enderecofiltro <> "", enderecofiltro, "(NÃO CADASTRADO)")
                dbgFiltro.Item("BAIRROF", dbgFiltro.Rows.Count - 1).Value = bairro
                dbgFiltro.Item("CIDADEF", dbgFiltro.Rows.Count - 1).Value = cidade
                dbgFiltro.Item("ESTADOF", dbgFiltro.Rows.Count - 1).Value = estado
                dbgFiltro.Item("CEPF", dbgFiltro.Rows.Count - 1).Value = cep
                dbgFiltro.Item("PRODUTORF", dbgFiltro.Rows.Count - 1).Value = drFiltro("NOMEPRODUTOR")
                ' Both duplicate-check keys hold codcli, and every comparison with dbgEnvio
                ' requires both to match.
                dbgFiltro.Item("DUPLICIDADEF", dbgFiltro.Rows.Count - 1).Value = drFiltro.Item("codcli")
                dbgFiltro.Item("DUPLICIDADEF2", dbgFiltro.Rows.Count - 1).Value = drFiltro.Item("codcli")
            End If
        Next
        cn.Close()

        ' Re-ticks STATUSF for clients already sent to dbgEnvio, so a new search does not offer
        ' them for inclusion again.
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            Dim encontrou As Boolean = False
            For j As Integer = 0 To dbgEnvio.Rows.Count - 1
                If ((dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", j).Value) And (dbgFiltro.Item("DUPLICIDADEF2", i).Value = dbgEnvio.Item("DUPLICIDADE2", j).Value)) Then
                    encontrou = True
                    Exit For
                End If
            Next

            If encontrou Then
                dbgFiltro.Item("STATUSF", i).Value = True
            End If
        Next

        Return True
    End Function
#End Region

#Region "inclusão"
    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        incluir_selecionado()
    End Sub

    ''' <summary>
    ''' Acts on dbgFiltro's current row. It returns False with no message for an empty address, and
    ''' with a message when the row is already included or has the placeholder address.
    ''' </summary>
    Function incluir_selecionado()
        With dbgFiltro
            If .Rows.Count = 0 Then
                Return False
            End If

            If .Item("ENDERECOF", .CurrentRow.Index).Value = "" Then
                Return False
            ElseIf .Item("STATUSF", .CurrentRow.Index).Value = True Then
                mensagem("Registro já foi incluído.")
                Return False
            ElseIf .Item("ENDERECOF", .CurrentRow.Index).Value = "(NÃO CADASTRADO)" Then
                mensagem("Cliente não tem endereço cadastrado.")
                Return False
            End If

            inclui_end(.CurrentRow.Index)
        End With
        Return True
    End Function

    ''' <summary>
    ''' Applies the same tests as incluir_selecionado to every row, skipping the rejected ones
    ''' without messages.
    ''' </summary>
    Private Sub cmdIncluirTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTodos.Click
        With dbgFiltro
            If .Rows.Count = 0 Then
                Exit Sub
            End If

            For i As Integer = 0 To dbgFiltro.Rows.Count - 1
                If ((.Item("ENDERECOF", i).Value <> "") And (.Item("ENDERECOF", i).Value <> "(NÃO CADASTRADO)")) And (.Item("STATUSF", i).Value <> True) Then
                    inclui_end(i)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Copies filter row x into a new dbgEnvio row and ticks its STATUSF, unless a dbgEnvio row
    ''' already has the same DUPLICIDADE pair. It returns True in both cases.
    ''' </summary>
    Function inclui_end(ByVal x As Integer) As Boolean
        Dim duplicado As Boolean = False

        If dbgEnvio.Rows.Count <> 0 Then
            For i As Integer = 0 To dbgEnvio.Rows.Count - 1
                If ((dbgFiltro.Item("DUPLICIDADEF", x).Value = dbgEnvio.Item("DUPLICIDADE", i).Value) And (dbgFiltro.Item("DUPLICIDADEF2", x).Value = dbgEnvio.Item("DUPLICIDADE2", i).Value)) Then
                    duplicado = True
                    Exit For
                End If
            Next
        End If

        If duplicado = False Then
            dbgFiltro.Item("STATUSF", x).Value = True
            dbgEnvio.Rows.Add()
            dbgEnvio.Item("CLIENTE", dbgEnvio.Rows.Count - 1).Value = dbgFiltro.Item("CLIENTEF", x).Value
            dbgEnvio.Item("ENDERECO", dbgEnvio.Rows.Count - 1).Value = Trim(dbgFiltro.Item("ENDERECOF", x).Value)
            dbgEnvio.Item("BAIRRO", dbgEnvio.Rows.Count - 1).Value = Trim(dbgFiltro.Item("BAIRROF", x).Value)
            dbgEnvio.Item("CIDADE", dbgEnvio.Rows.Count - 1).Value = Trim(dbgFiltro.Item("CIDADEF", x).Value)
            dbgEnvio.Item("ESTADO", dbgEnvio.Rows.Count - 1).Value = Trim(dbgFiltro.Item("ESTADOF", x).Value)
            dbgEnvio.Item("CEP", dbgEnvio.Rows.Count - 1).Value = Trim(dbgFiltro.Item("CEPF", x).Value)
            dbgEnvio.Item("CODCLIENTE", dbgEnvio.Rows.Count - 1).Value = dbgFiltro.Item("CODCLIENTEF", x).Value
            dbgEnvio.Item("DUPLICIDADE", dbgEnvio.Rows.Count - 1).Value = dbgFiltro.Item("DUPLICIDADEF", x).Value
            dbgEnvio.Item("DUPLICIDADE2", dbgEnvio.Rows.Count - 1).Value = dbgFiltro.Item("DUPLICIDADEF2", x).Value
        End If
        Return True
    End Function
#End Region

#Region "exclusão"
    Private Sub cmdVoltar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar1.Click
        Me.Close()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Clears STATUSF on the first filter row matching the selected dbgEnvio row, so that client
    ''' can be included again, then removes the row. If the client is not in the current filter,
    ''' only the removal happens.
    ''' </summary>
    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If dbgEnvio.Rows.Count <> 0 Then
            For i As Integer = 0 To dbgFiltro.Rows.Count - 1
                If (dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", dbgEnvio.CurrentRow.Index).Value) And (dbgFiltro.Item("DUPLICIDADEF2", i).Value = dbgEnvio.Item("DUPLICIDADE2", dbgEnvio.CurrentRow.Index).Value) Then
                    dbgFiltro.Item("STATUSF", i).Value = False
                    Exit For
                End If
            Next
            dbgEnvio.Rows.Remove(dbgEnvio.CurrentRow)
        End If
    End Sub
#End Region

#Region "impressão"

    ''' <summary>
    ''' Prints labels for every dbgEnvio row after frmSelecionaEtiqueta confirms by setting
    ''' wl_confirma.
    ''' </summary>
    Private Sub cmdEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEtiqueta.Click
        If dbgEnvio.Rows.Count = 0 Then
            Exit Sub
        End If

        VariaveisPublicas.wl_confirma = False
        ' Reset to 1 before the dialog, so an unchanged value starts printing at the first label
        ' of the sheet.
        VariaveisPublicas.wn_primeiraetiqueta = 1
        frmSelecionaEtiqueta.ShowDialog()
        If Not VariaveisPublicas.wl_confirma Then
            Exit Sub
        End If

        Dim dsCarta As New dsCarta
        Dim rptEtiqueta As New rptEtiq01
        rptEtiqueta.DataSource = dsCarta

        ' Blank rows use up labels already peeled off the sheet; for example, a first label of 4
        ' adds 3 empty rows before the clients.
        For i As Integer = 1 To VariaveisPublicas.wn_primeiraetiqueta - 1
            dsCarta.Cartas.Rows.Add()
        Next

        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            With dsCarta.Cartas
                .Rows.Add()
                Dim x As Integer = .Rows.Count - 1
                .Rows(x).Item("Cliente") = dbgEnvio.Item("CLIENTE", i).Value
                .Rows(x).Item("Endereco") = dbgEnvio.Item("ENDERECO", i).Value
                .Rows(x).Item("Bairro") = dbgEnvio.Item("BAIRRO", i).Value
                .Rows(x).Item("Cidade") = dbgEnvio.Item("CIDADE", i).Value & " - " & dbgEnvio.Item("ESTADO", i).Value
                .Rows(x).Item("CEP") = dbgEnvio.Item("CEP", i).Value
            End With
        Next

        ' Stays 0 if wn_tipoetiqueta is neither 1 nor 2. In that case the report keeps its
        ' designed margins and columns, and the label lines get zero width.
        Dim etiqwidth As String = 0

        With rptEtiqueta
            Select Case VariaveisPublicas.wn_tipoetiqueta
                ' Type 1 is a two-column sheet and type 2 a three-column sheet. In both, the text
                ' width is the panel width minus 90 (1016 to 926, 667 to 577).
                Case 1
                    .Margins.Bottom = 1
                    .Margins.Left = 42
                    .Margins.Right = 1
                    .Margins.Top = 135

                    .dtlEtiqueta.Height = 254

                    .dtlEtiqueta.MultiColumn.ColumnCount = 2
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 50
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 1016

                    .pnlEtiqueta.Size = New Size(1016, 254)
                    etiqwidth = 926
                Case 2
                    .Margins.Bottom = 1
                    .Margins.Left = 55
                    .Margins.Right = 1
                    .Margins.Top = 135

                    .dtlEtiqueta.Height = 254

                    .dtlEtiqueta.MultiColumn.ColumnCount = 3
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 30
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 667

                    .pnlEtiqueta.Size = New Size(667, 254)
                    etiqwidth = 577
            End Select

            .tabEtiqueta.Size = New Size(etiqwidth, 20)
            .linNome.Size = New Size(etiqwidth, 20)
            .linEndereco.Size = New Size(etiqwidth, 20)
            .linBairro.Size = New Size(etiqwidth, 20)
            .linCidade.Size = New Size(etiqwidth, 20)
            .linCEP.Size = New Size(etiqwidth, 20)

            ' Suppresses the DevExpress prompt about margins outside the printer's printable area,
            ' since these label margins are set small on purpose.
            .PrintingSystem.ShowMarginsWarning = False
        End With

        rptEtiqueta.ShowPreview()

    End Sub

    ''' <summary>
    ''' Prints one envelope per dbgEnvio row, using the page size, orientation, logo and footer
    ''' options left by frmSelecionaEnvelope.
    ''' </summary>
    Private Sub cmdEnvelope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnvelope.Click
        Dim posend As Integer

        If dbgEnvio.Rows.Count = 0 Then
            Exit Sub
        End If

        VariaveisPublicas.wl_confirma = False
        frmSelecionaEnvelope.ShowDialog()
        If Not VariaveisPublicas.wl_confirma Then
            Exit Sub
        End If

        Dim dsCarta As New dsCarta
        Dim rptEnvelope As New rptEnvelope
        rptEnvelope.DataSource = dsCarta

        ' dsCarta is new and gets no blank rows, so row i of Cartas lines up with row i of
        ' dbgEnvio.
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            With dsCarta.Cartas
                .Rows.Add()

                .Rows(i).Item("Cliente") = dbgEnvio.Item("CLIENTE", i).Value
                .Rows(i).Item("Endereco") = dbgEnvio.Item("ENDERECO", i).Value
                .Rows(i).Item("Bairro") = dbgEnvio.Item("BAIRRO", i).Value
                .Rows(i).Item("Cidade") = dbgEnvio.Item("CIDADE", i).Value & " - " & dbgEnvio.Item("ESTADO", i).Value
                .Rows(i).Item("CEP") = dbgEnvio.Item("CEP", i).Value

                ' CARNE is set only for ticked rows; other rows leave it unset.
                If dbgEnvio.Item("CARNE", i).Value = True Then
                    .Rows(i).Item("CARNE") = "S"
                End If
            End With
        Next

        With rptEnvelope
            .Landscape = VariaveisPublicas.wl_orientacao
            .PageWidth = VariaveisPublicas.wn_envlargura
            .PageHeight = VariaveisPublicas.wn_envaltura
            .PaperKind = Drawing.Printing.PaperKind.Custom
            .PageSize = New Size(VariaveisPublicas.wn_envlargura, VariaveisPublicas.wn_envaltura)

            .Margins.Top = 100
            .Margins.Left = 30
            .Margins.Right = 30
            .Margins.Bottom = 100

            ' Centres the address block vertically in the space left after the header, footer, the
            ' block itself and 200 units, then raises it by 50. For example, a height of 1100 with
            ' a header, footer and block of 100 each gives (1100-300-200)/2-50 = 250.
            posend = (VariaveisPublicas.wn_envaltura - .PagTopo.Height - .pagRodape.Height - .tabEndereco.Height - 200) / 2 - 50

            Dim poslin As Integer = (VariaveisPublicas.wn_envlargura - .tabEndereco.Width - 200) / 2
            ' wn_subir moves the address further up from the computed position. The carne picture
            ' sits just below the block, 100 units left of its right edge.
            .tabEndereco.Location = New System.Drawing.Point(poslin, posend - VariaveisPublicas.wn_subir)
            .pctCarne.Location = New System.Drawing.Point(poslin + .tabEndereco.Width - 100, posend + .tabEndereco.Height)

            Dim arquivo As String

            If VariaveisPublicas.wc_envimprimelogo = "S" Then
                ' An empty logo name prints no logo. A file missing from LogoCorretora under
                ' wc_curdir shows a message, and the envelope still prints without a logo.
                If ds.Tables("parametros").Rows(0).Item("nomelogo") = "" Then
                    .pctLogo.Image = Nothing
                Else
                    Try
                        arquivo = VariaveisPublicas.wc_curdir & "\LogoCorretora\" & ds.Tables("parametros").Rows(0).Item("nomelogo")
                        .pctLogo.Image = New Bitmap(arquivo)
                    Catch ex As Exception
                        mensagem("Arquivo com o logotipo da corretora ausente. Verifique as preferências.")
                        .pctLogo.Image = Nothing
                    End Try
                End If
            Else
                .pctLogo.Image = Nothing
            End If

            If VariaveisPublicas.wc_envimprimerodape = "S" Then
                ' The footer uses the brokerage's registered name and address when
                ' wc_envusacorretora is "S", and otherwise the texts typed in the envelope
                ' settings.
                If VariaveisPublicas.wc_envusacorretora = "S" Then
                    .celCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
                    .celEndCorretora.Text = Trim(ds.Tables("parametros").Rows(0).Item("endereco")) & " - "
                    .celEndCorretora.Text += ds.Tables("parametros").Rows(0).Item("Cidade") & " - " & ds.Tables("parametros").Rows(0).Item("estado") & " - " & ds.Tables("parametros").Rows(0).Item("cep")
                Else
                    .celCorretora.Text = VariaveisPublicas.wc_envcorretora
                    .celEndCorretora.Text = VariaveisPublicas.wc_envendereco
                End If

                ' "N" hides only the brokerage name; the address line still prints.
                If VariaveisPublicas.wc_envimprimenome = "N" Then
                    .celCorretora.Text = ""
                End If

            Else
                .celCorretora.Text = ""
                .celEndCorretora.Text = ""
            End If

            ' The footer table spans the page width minus 200, starting at the left edge of its
            ' band.
            .tabRodape.Width = VariaveisPublicas.wn_envlargura - 200
            .tabRodape.Location = New System.Drawing.Point(0, 0)
        End With

        rptEnvelope.ShowPreview()
    End Sub

#End Region

    ''' <summary>
    ''' Pressing Enter in the search box runs the same filter as the Filtrar button.
    ''' </summary>
    Private Sub txtCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            filtrar_clientes()
        End If
    End Sub

    Private Sub dbgFiltro_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dbgFiltro.MouseDoubleClick
        incluir_selecionado()
    End Sub

    ''' <summary>
    ''' frmHelp takes this form's name from wc_formhelp, so it must be set before the help form is
    ''' shown; both help icons do the same thing.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        VariaveisPublicas.wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub pctHelp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp2.Click
        VariaveisPublicas.wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
