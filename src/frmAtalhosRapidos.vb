Imports System.Data.OleDb

Public Class frmAtalhosRapidos
    ' wn_atalhosInicial: 1 cliente, 2 seguradora, 3 produtor; wn_auxvarint: 1 básico, 2 endereços, 3 fones, 4 internet.
    Private wc_sufixo As String
    Private wc_chave As String

    ''' <summary>
    ''' Handling VisibleChanged rather than Load runs the setup each time the form is shown. A
    ''' reused instance therefore picks up the current wn_atalhosInicial, wn_auxvarint and subtitle.
    ''' Hiding the form returns at once.
    ''' </summary>
    Private Sub frmAtalhosRapidos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' Any value other than 2 or 3, including 1, takes the client settings.
        Select Case wn_atalhosInicial
            Case 2
                wc_sufixo = "seguradora" : wc_chave = "codseg"
                Me.Text = "Atalhos Rápidos da Seguradora"
            Case 3
                wc_sufixo = "produtor" : wc_chave = "codprod"
                Me.Text = "Atalhos Rápidos do Produtor"
            Case Else
                wc_sufixo = "cliente" : wc_chave = "codcli"
                Me.Text = "Atalhos Rápidos do Cliente"
        End Select
        lblNome.Text = wc_subtituloatalhorapido
        ' Only clients have a basic-data query, which filters on clients.codcli, so the button is
        ' off for the other two entities.
        cmdBasico.Enabled = (wn_atalhosInicial = 1)
        ' A non-client opened on option 1 is sent to addresses instead. For example,
        ' wn_atalhosInicial 3 with wn_auxvarint 1 gives 2, a client with 1 keeps 1, and any entity
        ' with 3 keeps 3.
        carrega_atalho(IIf(wn_atalhosInicial <> 1 And wn_auxvarint = 1, 2, wn_auxvarint))
    End Sub

    Function carrega_atalho(ByVal wn_opcao As Integer) As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        Select Case wn_opcao
            Case 1
                ' Access needs the parentheses to chain the two LEFT JOINs.
                cmd.CommandText = "select clientes.*, produtores.nome as nomeprodutor, apoiotipodocumento.descricao as descrdoc from (clientes left join produtores on clientes.produtor=produtores.codprod) left join apoiotipodocumento on clientes.tipodoc=apoiotipodocumento.codigo where codcli=@pcodigo"
                colcoluna1.Caption = "Informação" : colcoluna2.Caption = "Conteúdo" : colcoluna3.Caption = ""
            Case 2
                ' Table and key names come only from the three fixed pairs set in VisibleChanged.
                ' For example, produtor yields enderecosprodutor filtered on e.codprod, ordered by
                ' chave.
                cmd.CommandText = "select e.*, apoioendereco.descricao from enderecos" & wc_sufixo & " e left join apoioendereco on e.codtipoendereco=apoioendereco.codigo where e." & wc_chave & "=@pcodigo order by e.chave"
                colcoluna1.Caption = "Tipo" : colcoluna2.Caption = "Endereço" : colcoluna3.Caption = "Cidade"
            Case 3
                cmd.CommandText = "select f.*, apoiofone.descricao from fones" & wc_sufixo & " f left join apoiofone on f.codtipotelefone=apoiofone.codigo where f." & wc_chave & "=@pcodigo order by f.chave"
                colcoluna1.Caption = "Tipo" : colcoluna2.Caption = "Telefone" : colcoluna3.Caption = "Obs"
            Case 4
                cmd.CommandText = "select i.*, apoiointernet.descricao from internet" & wc_sufixo & " i left join apoiointernet on i.codtipointernet=apoiointernet.codigo where i." & wc_chave & "=@pcodigo order by i.chave"
                colcoluna1.Caption = "Tipo" : colcoluna2.Caption = "Internet" : colcoluna3.Caption = "Obs"
        End Select
        cmd.Parameters.Add("pcodigo", OleDbType.Integer)
        ' wn_codcli is bound whatever the entity, so whoever opens this form for a seguradora or
        ' produtor must have put that code in wn_codcli.
        cmd.Parameters("pcodigo").Value = wn_codcli
        Dim tb As New DataTable
        Try
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(tb)
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        ' The display table is cleared only after a successful fill, so a failed query leaves the
        ' previous rows on screen.
        DsetOutros.atalhos_rapidos.Rows.Clear()
        For Each r As DataRow In tb.Rows
            Select Case wn_opcao
                Case 1
                    inclui_linha("Nome", r("nome"), "")
                    ' pessoa 'J' shows only the CNPJ. Any other value, null included, shows CPF,
                    ' birth date and document.
                    If r("pessoa").ToString = "J" Then
                        inclui_linha("CNPJ", r("cnpj"), "")
                    Else
                        inclui_linha("CPF", r("cpf"), "")
                        ' A null date is skipped instead of being passed to formatdate.
                        If Not IsDBNull(r("nascimento")) Then inclui_linha("Nascimento", formatdate(r("nascimento")), "")
                        ' Trim removes the stray space when the document type or number is blank.
                        inclui_linha("Documento", Trim(r("descrdoc").ToString & " " & r("numdoc").ToString), "")
                    End If
                    inclui_linha("Contato", r("contato"), "")
                    inclui_linha("Produtor", r("nomeprodutor"), "")
                    inclui_linha("Observação", r("obs"), "")
                Case 2
                    ' Example: tipologradouro Rua, logradouro A, numero 10, empty complemento and
                    ' bairro Centro give 'Rua A 10 - Centro'. Cidade X, estado SP and cep 01000
                    ' give 'X/SP 01000'.
                    inclui_linha(r("descricao"), Trim(r("tipologradouro").ToString & " " & r("logradouro").ToString & " " & r("numero").ToString & " " & r("complemento").ToString) & " - " & r("bairro").ToString, Trim(r("cidade").ToString) & "/" & r("estado").ToString & " " & r("cep").ToString)
                Case 3
                    inclui_linha(r("descricao"), r("telefone"), r("obs"))
                Case 4
                    inclui_linha(r("descricao"), r("internet"), r("obs"))
            End Select
        Next
        ' Leaves the rebuilt rows in the Unchanged state.
        DsetOutros.atalhos_rapidos.AcceptChanges()
        Return True
    End Function

    Private Sub inclui_linha(ByVal wc_1 As Object, ByVal wc_2 As Object, ByVal wc_3 As Object)
        ' DBNull.ToString yields an empty string, so null columns show as blank cells, and Trim
        ' strips surrounding spaces.
        DsetOutros.atalhos_rapidos.Rows.Add(New Object() {Trim(wc_1.ToString), Trim(wc_2.ToString), Trim(wc_3.ToString)})
    End Sub

    Private Sub cmdBasico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBasico.Click
        ' Each button reloads the same grid with its option, and the column captions change with
        ' it.
        carrega_atalho(1)
    End Sub

    Private Sub cmdEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndereco.Click
        carrega_atalho(2)
    End Sub

    Private Sub cmdFones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFones.Click
        carrega_atalho(3)
    End Sub

    Private Sub cmdInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInternet.Click
        carrega_atalho(4)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
