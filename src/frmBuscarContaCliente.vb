''' <summary>
''' Lets the user pick a bank account (when wn_auxvarint is 1) or a credit card (any other value)
''' belonging to the client of the proposal open in frmFinanceiroProposta. The choice is handed back
''' through stContaCorrente or stCartaoCredito, with wl_confirma True. In account mode, the client's
''' own person data can be chosen instead of an account.
''' </summary>
Public Class frmBuscarContaCliente
    ''' <summary>
    ''' Client code taken from the first row of the proposal's seg_pasta table; every fill on this
    ''' form uses it.
    ''' </summary>
    Dim wn_codcliconta As Integer

    Private Sub frmBuscarContaCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblCliente.Text = wc_auxvarchar
        wn_codcliconta = frmFinanceiroProposta.DsetPropostas.seg_pasta.Rows(0).Item("codcli")
        ' Only the value 2 shows the card grid, although any value other than 1 loads cards.
        GridControl1.Visible = wn_auxvarint = 1
        GridControl2.Visible = wn_auxvarint = 2
        cmdCliente.Visible = wn_auxvarint = 1
        If wn_auxvarint = 1 Then
            Me.Text = "Busca Conta Corrente"
            ContasdoclienteTableAdapter.Connection = cn
            ContasdoclienteTableAdapter.Fill_codcli(DsetCliente.contasdocliente, wn_codcliconta)
        Else
            Me.Text = "Busca Cartão"
            CartoesclienteTableAdapter.Connection = cn
            CartoesclienteTableAdapter.Fill_codcli(DsetCliente.cartoescliente, wn_codcliconta)
        End If
    End Sub

    ''' <summary>
    ''' Handles the button as well as double-clicks on either grid.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click, GridControl1.DoubleClick, GridControl2.DoubleClick
        If wn_auxvarint = 1 Then
            If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Exit Sub
            With DsetCliente.contasdocliente.Rows(wn_linhadev(GridView1))
                ' "C" marks an account chosen from the grid; cmdCliente sets "P" instead.
                stContaCorrente.tipoescolha = "C"
                stContaCorrente.codbanco = .Item("codbanco")
                stContaCorrente.agencia = Trim(.Item("agencia").ToString)
                stContaCorrente.conta = Trim(.Item("conta").ToString)
                stContaCorrente.pessoa = .Item("pessoa").ToString
                stContaCorrente.cpf = .Item("cpf").ToString
                stContaCorrente.cnpj = .Item("cnpj").ToString
            End With
        Else
            If GridView2.RowCount = 0 Or GridView2.FocusedRowHandle < 0 Then Exit Sub
            With DsetCliente.cartoescliente.Rows(wn_linhadev(GridView2))
                stCartaoCredito.codbandeira = .Item("codbandeira")
                stCartaoCredito.ncartao = Trim(.Item("ncartao").ToString)
                stCartaoCredito.validade = Trim(.Item("validade").ToString)
                stCartaoCredito.obs = Trim(.Item("obs").ToString)
            End With
        End If
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCliente.Click
        ClientesTableAdapter.Connection = cn
        ClientesTableAdapter.Fill_codcli(DsetCliente.clientes, wn_codcliconta)
        If DsetCliente.clientes.Rows.Count = 0 Then Exit Sub
        ' Only the person fields are set, so bank, agency and account keep whatever
        ' stContaCorrente held before.
        With DsetCliente.clientes.Rows(0)
            stContaCorrente.tipoescolha = "P"
            stContaCorrente.pessoa = .Item("pessoa").ToString
            stContaCorrente.cpf = .Item("cpf").ToString
            stContaCorrente.cnpj = .Item("cnpj").ToString
        End With
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
