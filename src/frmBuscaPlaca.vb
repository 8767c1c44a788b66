' Looks up a single chavepasta value from a search option the user picks: vehicle plate, chassis,
' RE item address, titular name, proposal, policy or endorsement number. Each radio option enables
' only its own frame of inputs. The confirm button builds the query for the checked option and
' fills the "pastas" table of ds through an OleDb adapter. A result is accepted only when exactly
' one row returns: the key goes to wn_auxchavepasta and the form disposes itself; otherwise a
' message is shown and the form stays open so the criteria can be changed.
Imports System.Data.OleDb

Public Class frmBuscaPlaca

    ''' <summary>
    ''' Holds the "pastas" table that receives each search result; it is created in Load, and the
    ''' confirm handler assumes it exists.
    ''' </summary>
    Public ds As New System.Data.DataSet

    ''' <summary>
    ''' Runs every time the form becomes active, not only on first show.
    ''' </summary>
    Private Sub frmBuscaPlaca_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Coloca o foco no primeiro campo
        txtPlaca.Focus()
    End Sub

    ''' <summary>
    ''' The table must be created here, before any search, because cmdConfirma_Click clears and
    ''' fills ds.Tables("pastas") by name and reads its chavepasta column.
    ''' </summary>
    Private Sub frmBuscaPlaca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call criar_tabela("pastas", ds)

        'Limpa os campos
        txtChassi.Text = ""
        txtLogradouro.Text = ""
        txtNumero.Text = ""
        txtComplemento.Text = ""
        txtTitular.Text = ""
        txtTitular.Text = ""
        txtProposta.Text = ""
        txtApolice.Text = ""
        txtEndosso.Text = ""

        'Controla a habilitação dos campos
        fraPlaca.Enabled = True
        optPlaca.Checked = True
        fraChassi.Enabled = False
        fraRE.Enabled = False
        fraPessoas.Enabled = False
        fraProposta.Enabled = False
        fraApolice.Enabled = False
        fraEndosso.Enabled = False
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes the form without setting wn_auxchavepasta.
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim sql As New OleDbCommand
        Dim da As OleDbDataAdapter

        'Atribui a conexão ao comando
        sql.Connection = cn

        'Monta o comando em função da opção de pesquisa
        Select Case True
            Case optPlaca.Checked
                ' A lone "-" counts as blank input here, the same as an empty or all-space field.
                If Trim(txtPlaca.Text) = "-" Or Trim(txtPlaca.Text) = "" Then
                    Call mensagem("Informe a placa do veículo segurado.")
                    txtPlaca.Focus()
                    GoTo final
                End If

                ' The plate is the only search that uses exact equality on the untrimmed text; the
                ' other searches trim and match substrings.
                sql.CommandText = ("select chavepasta from seg_itensauto inner join seg_proposta on seg_itensauto.chaveproposta=seg_proposta.chaveproposta where seg_itensauto.placa=@pplaca and seg_proposta.status=1")
                sql.Parameters.Add("pplaca", OleDbType.VarChar)
                sql.Parameters("pplaca").Value = txtPlaca.Text
            Case optChassi.Checked
                If Trim(txtChassi.Text) = "" Then
                    Call mensagem("Informe o chassi do veículo segurado.")
                    txtChassi.Focus()
                    GoTo final
                End If

                ' OleDb binds parameters by position, not name, so the order of Parameters.Add
                ' calls must follow the order the placeholders appear in the query text. Example:
                ' chassi input " 9BW " is trimmed to "9BW" and matches any chassi containing it.
                sql.CommandText = ("select chavepasta from seg_itensauto inner join seg_proposta on seg_itensauto.chaveproposta=seg_proposta.chaveproposta where seg_itensauto.chassi like '%' + pdescr + '%' and seg_proposta.status=1")
                sql.Parameters.Add("pdescr", OleDbType.VarChar)
                sql.Parameters("pdescr").Value = Trim(txtChassi.Text)
            ' RE items need logradouro; numero and complemento are optional filters, giving four
            ' query shapes.
            Case optRE.Checked
                If Trim(txtLogradouro.Text) = "" Then
                    Call mensagem("Informe parte do logradouro do item RE ou parte da descrição do bem.")
                    txtLogradouro.Focus()
                    GoTo final
                End If

                'Formata a pesquisa
                If Trim(txtNumero.Text) = "" And Trim(txtComplemento.Text) = "" Then
                    sql.CommandText = ("select chavepasta from seg_itensre inner join seg_proposta on seg_itensre.chaveproposta=seg_proposta.chaveproposta where seg_itensre.logradouro like '%' + pdescr + '%' and seg_proposta.status=1")
                    sql.Parameters.Add("pdescr", OleDbType.VarChar)
                    sql.Parameters("pdescr").Value = Trim(txtLogradouro.Text)
                ElseIf Trim(txtNumero.Text) <> "" And Trim(txtComplemento.Text) <> "" Then
                    ' Parameters are added in the same order as the placeholders: logradouro,
                    ' numero, complemento.
                    sql.CommandText = ("select chavepasta from seg_itensre inner join seg_proposta on seg_itensre.chaveproposta=seg_proposta.chaveproposta where seg_itensre.logradouro like '%' + pdescr + '%' and seg_itensre.numero like '%' + pnumero + '%' and seg_itensre.complemento like '%' + pcomplemento + '%' and seg_proposta.status=1")
                    sql.Parameters.Add("pdescr", OleDbType.VarChar)
                    sql.Parameters.Add("pnumero", OleDbType.VarChar)
                    sql.Parameters.Add("pcomplemento", OleDbType.VarChar)
                    sql.Parameters("pdescr").Value = Trim(txtLogradouro.Text)
                    sql.Parameters("pnumero").Value = Trim(txtNumero.Text)
                    sql.Parameters("pcomplemento").Value = Trim(txtComplemento.Text)
                ElseIf Trim(txtNumero.Text) <> "" Then
                    sql.CommandText = ("select chavepasta from seg_itensre inner join seg_proposta on seg_itensre.chaveproposta=seg_proposta.chaveproposta where seg_itensre.logradouro like '%' + pdescr + '%' and seg_itensre.numero like '%' + pnumero + '%' and seg_proposta.status=1")
                    sql.Parameters.Add("pdescr", OleDbType.VarChar)
                    sql.Parameters.Add("pnumero", OleDbType.VarChar)
                    sql.Parameters("pdescr").Value = Trim(txtLogradouro.Text)
                    sql.Parameters("pnumero").Value = Trim(txtNumero.Text)
                Else
                    sql.CommandText = ("select chavepasta from seg_itensre inner join seg_proposta on seg_itensre.chaveproposta=seg_proposta.chaveproposta where seg_itensre.logradouro like '%' + pdescr + '%' and seg_itensre.complemento like '%' + pcomplemento + '%' and seg_proposta.status=1")
                    sql.Parameters.Add("pdescr", OleDbType.VarChar)
                    sql.Parameters.Add("pcomplemento", OleDbType.VarChar)
                    sql.Parameters("pdescr").Value = Trim(txtLogradouro.Text)
                    sql.Parameters("pcomplemento").Value = Trim(txtComplemento.Text)
                End If
            Case optPessoas.Checked
                If Trim(txtTitular.Text) = "" Then
                    Call mensagem("Informe parte do nome do titular.")
                    txtTitular.Focus()
                    GoTo final
                End If

                ' As with the item searches above, only rows whose seg_proposta.status is 1 are
                ' returned.
                sql.CommandText = ("select chavepasta from seg_itenspessoas inner join seg_proposta on seg_itenspessoas.chaveproposta=seg_proposta.chaveproposta where seg_itenspessoas.titular like '%' + pdescr + '%' and seg_proposta.status=1")
                sql.Parameters.Add("pdescr", OleDbType.VarChar)
                sql.Parameters("pdescr").Value = Trim(txtTitular.Text)
            Case optProposta.Checked
                If Trim(txtProposta.Text) = "" Then
                    Call mensagem("Informe o nº da proposta.")
                    txtProposta.Focus()
                    GoTo final
                End If

                ' The proposal, policy and endorsement searches read seg_proposta alone and carry
                ' no status filter, unlike the item searches.
                sql.CommandText = ("select chavepasta from seg_proposta where seg_proposta.nproposta like '%' + pdescr + '%'")
                sql.Parameters.Add("pdescr", OleDbType.VarChar)
                sql.Parameters("pdescr").Value = Trim(txtProposta.Text)
            Case optApolice.Checked
                If Trim(txtApolice.Text) = "" Then
                    Call mensagem("Informe o nº da apólice.")
                    txtApolice.Focus()
                    GoTo final
                End If

                sql.CommandText = ("select chavepasta from seg_proposta where seg_proposta.napolice like '%' + pdescr + '%'")
                sql.Parameters.Add("pdescr", OleDbType.VarChar)
                sql.Parameters("pdescr").Value = Trim(txtApolice.Text)
            Case optEndosso.Checked
                If Trim(txtEndosso.Text) = "" Then
                    Call mensagem("Informe o nº do endosso.")
                    txtEndosso.Focus()
                    GoTo final
                End If

                sql.CommandText = ("select chavepasta from seg_proposta where seg_proposta.nendosso like '%' + pdescr + '%'")
                sql.Parameters.Add("pdescr", OleDbType.VarChar)
                sql.Parameters("pdescr").Value = Trim(txtEndosso.Text)
        End Select

        'Limpa a trabela
        ds.Tables("pastas").Clear()

        'Executa a pesquisa
        da = New OleDbDataAdapter(sql)
        ' If Fill throws, the exception leaves the handler before the row count is checked.
        da.Fill(ds.Tables("pastas"))
        cn.Close()

        'Processa o critério da pesquisa
        If ds.Tables("pastas").Rows.Count = 0 Then
            Call mensagem("Não foi encontrado nenhum item com os critérios informados.")
            GoTo final
        ElseIf ds.Tables("pastas").Rows.Count > 1 Then
            Call mensagem("Existe mais de um item para a busca efetuada.")
            GoTo final
        Else
            ' With exactly one row, its chavepasta is converted to Integer and passed out through
            ' wn_auxchavepasta before the form disposes itself.
            wn_auxchavepasta = CInt(ds.Tables("pastas").Rows(0)("chavepasta"))
            Me.Dispose()
        End If

' Common exit point for every validation failure and every rejected result.
final:
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the radio losing the check and the one gaining it, so the old
    ''' frame is disabled and the new one enabled in the same change; focus moves only on the
    ''' gaining side.
    ''' </summary>
    Private Sub optChassi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optChassi.CheckedChanged
        'Controla a habilitação da opção
        fraChassi.Enabled = optChassi.Checked

        'Sete o foco no controle caso aja mudança de valor
        If optChassi.Checked = True Then txtChassi.Focus()
    End Sub

    Private Sub optPlaca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPlaca.CheckedChanged
        'Controla a habilitação da opção
        fraPlaca.Enabled = optPlaca.Checked

        'Sete o foco no controle caso aja mudança de valor
        If optPlaca.Checked = True Then txtPlaca.Focus()
    End Sub

    Private Sub optRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRE.CheckedChanged
        'Controla a habilitação da opção
        fraRE.Enabled = optRE.Checked

        'Sete o foco no controle caso aja mudança de valor
        If optRE.Checked = True Then txtLogradouro.Focus()
    End Sub

    Private Sub optPessoas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPessoas.CheckedChanged
        'Controla a habilitação da opção
        fraPessoas.Enabled = optPessoas.Checked

        'Sete o foco no controle caso aja mudança de valor
        If optPessoas.Checked = True Then txtTitular.Focus()
    End Sub

    Private Sub optProposta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optProposta.CheckedChanged
        'Controla a habilitação da opção
        fraProposta.Enabled = optProposta.Checked

        'Sete o foco no controle caso aja mudança de valor
        If optProposta.Checked = True Then txtProposta.Focus()
    End Sub

    Private Sub optApolice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optApolice.CheckedChanged
        'Controla a habilitação da opção
        fraApolice.Enabled = optApolice.Checked

        'Sete o foco no controle caso aja mudança de valor
        If optApolice.Checked = True Then txtApolice.Focus()
    End Sub

    Private Sub optEndosso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEndosso.CheckedChanged
        'Controla a habilitação da opção
        fraEndosso.Enabled = optEndosso.Checked

        'Sete o foco no controle caso aja mudança de valor
        If optEndosso.Checked = True Then txtEndosso.Focus()
    End Sub

    ''' <summary>
    ''' Passes this form's trimmed Name through wc_formhelp before showing frmHelp, so the value is
    ''' set before frmHelp is shown.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        'Carrega help do formulário
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
