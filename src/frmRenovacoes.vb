Imports System.Data.OleDb

Public Class frmRenovacoes

    ''' <summary>
    ''' Sets the default window to today through 30 days ahead and clears renovacoes, so the grid
    ''' stays empty until OK is pressed.
    ''' </summary>
    Private Sub frmRenovacoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dteInicio.DateTime = Today
        dteFinal.DateTime = Today.AddDays(30)
        DsDevSeguros.renovacoes.Clear()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Only the date parts are compared, so equal start and end dates pass and give a one-day
        ' range.
        If dteFinal.DateTime.Date < dteInicio.DateTime.Date Then
            mensagem("Data final deve ser maior ou igual à data inicial.")
            Exit Sub
        End If
        carrega_grid()
    End Sub

    ''' <summary>
    ''' Rebuilds renovacoes with one row per proposal of status 1 whose coverage end falls inside
    ''' the chosen range, both ends included, ordered by end date and then client name. It returns
    ''' True even after an error, and its callers ignore the result.
    ''' </summary>
    Function carrega_grid()
        Dim cm As New OleDbCommand
        Dim wtab As New DataTable
        cm.Connection = cn
        cm.CommandText = "select seg_proposta.chaveproposta,seg_proposta.chavepasta,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.napolice," & _
            "ramos.codramo,ramos.nomeramo,ramos.tiporamo,seguradoras.descricao,clientes.codcli,clientes.nome,clientes.pessoa,clientes.cpf,clientes.cnpj,produtores.nome as nomeprodutor " & _
            "from ((((seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) " & _
            "inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) " & _
            "left join produtores on seg_proposta.codprod=produtores.codprod " & _
            "where seg_proposta.status=1 and seg_proposta.dtfinalvig >= @pinicio and seg_proposta.dtfinalvig <= @pfinal order by seg_proposta.dtfinalvig,clientes.nome"
        ' OleDb binds parameters by the order they were added, so pinicio must come before pfinal
        ' to match the SQL text. Only the date part of each picker is passed.
        cm.Parameters.Add("pinicio", OleDbType.Date).Value = dteInicio.DateTime.Date
        cm.Parameters.Add("pfinal", OleDbType.Date).Value = dteFinal.DateTime.Date
        ' This phone query is prepared once and run again for each proposal, with only pcodcli
        ' changing.
        Dim cmFone As New OleDbCommand
        cmFone.Connection = cn
        cmFone.CommandText = "select apoiofone.descricao,fonescliente.telefone from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where codcli=@pcodcli"
        cmFone.Parameters.Add("pcodcli", OleDbType.Integer)

        DsDevSeguros.renovacoes.Clear()
        Try
            ' The connection is opened here and kept open for the loop, because
            ' cmFone.ExecuteReader needs an open connection.
            abrir_cn()
            Dim adp As New OleDbDataAdapter(cm)
            adp.Fill(wtab)
            For Each wr As DataRow In wtab.Rows
                Dim wr_renovacao As DataRow = DsDevSeguros.renovacoes.NewRow
                wr_renovacao("vencimento") = wr("dtfinalvig")
                wr_renovacao("dtiniciovig") = wr("dtiniciovig")
                ' Rows are grouped by the month and year of the coverage end, written as a
                ' two-digit month, a slash and a four-digit year.
                wr_renovacao("grupo") = Format(wr("dtfinalvig"), "MM/yyyy")
                wr_renovacao("ramo") = wr("nomeramo")
                wr_renovacao("seguradora") = wr("descricao")
                wr_renovacao("cliente") = wr("nome")
                ' With the left join, a proposal without a producer has a null name, which becomes
                ' an empty string.
                wr_renovacao("produtor") = IIf(IsDBNull(wr("nomeprodutor")), "", wr("nomeprodutor"))
                wr_renovacao("apolice") = IIf(IsDBNull(wr("napolice")), "", wr("napolice"))
                wr_renovacao("chaveproposta") = wr("chaveproposta")
                wr_renovacao("codramo") = wr("codramo")
                wr_renovacao("tiporamo") = wr("tiporamo")
                wr_renovacao("pessoa") = wr("pessoa")
                ' A pessoa of "F" takes cpf. Any other value takes cnpj.
                wr_renovacao("cpfcnpj") = IIf(wr("pessoa") = "F", wr("cpf"), wr("cnpj"))
                wr_renovacao("descricao") = gerar_nome_pastaproposta(wr("tiporamo"), wr("chaveproposta"), False, False)
                ' IIf evaluates both arguments, so gerar_placa runs for every row. Only rows with
                ' tiporamo "A" keep its result.
                wr_renovacao("placa") = IIf(wr("tiporamo") = "A", gerar_placa(wr("chaveproposta")), "")
                wr_renovacao("sinistro") = qtd_sinistro(wr("chaveproposta"))
                ' The count is read before the row is added, so indice holds the row's own
                ' position: 0 for the first row, 1 for the second.
                wr_renovacao("indice") = DsDevSeguros.renovacoes.Rows.Count
                Dim wc_fones As String = ""
                cmFone.Parameters("pcodcli").Value = wr("codcli")
                Dim dr As OleDbDataReader = cmFone.ExecuteReader
                While dr.Read
                    ' Each phone becomes type, space, number and two spaces. For two phones, "Cel
                    ' 1" and "Res 2" give "Cel 1  Res 2" once Trim removes the trailing spaces.
                    ' Mid then caps the text at 100 characters.
                    wc_fones = wc_fones & dr(0) & " " & dr(1) & "  "
                End While
                ' The reader is closed before the next row runs cmFone again on the same
                ' connection.
                dr.Close()
                wr_renovacao("fones") = Mid(Trim(wc_fones), 1, 100)
                DsDevSeguros.renovacoes.Rows.Add(wr_renovacao)
            Next
            cn.Close()
        Catch ex As Exception
            cn.Close()
            erro_comum()
        End Try
        lblTotal.Text = "Total: " & DsDevSeguros.renovacoes.Rows.Count
        Return True
    End Function

    Private Sub cmdStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStatus.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wn_auxchaveproposta = DsDevSeguros.renovacoes.Rows(wn_linhadev(Me.GridView1)).Item("chaveproposta")
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        ' Reset first so that a True left over from another dialog does not trigger a reload.
        wl_confirma = False
        frmAlterarStatusProposta.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdFichas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFichas.Click
        ' The check uses the table rather than the grid, so it depends on rows loaded, not rows
        ' shown.
        If DsDevSeguros.renovacoes.Rows.Count = 0 Then Exit Sub
        frmFichaTodas.ShowDialog()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(Me.GridControl1, "Renovações de " & formatdate(dteInicio.DateTime) & " a " & formatdate(dteFinal.DateTime), True)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
