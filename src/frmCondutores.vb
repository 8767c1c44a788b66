''' <summary>
''' Edits one driver of the vehicle item focused in frmPropostaAuto, working on that form's
''' seg_itenscondutor table in memory rather than on the database. Load fills the relation and
''' marital-status lookups and records the item key. Unless the shared wc_auxoperacao is "I", it
''' then finds the row matching the ordem focused in GridView7 and copies it into the controls.
''' Confirm checks the required fields, appends a row when none was found, writes every control
''' back, and sets wl_confirma for the caller.
''' </summary>
Public Class frmCondutores
    ''' <summary>
    ''' Index of the row being edited in seg_itenscondutor. It stays -1 when confirmation must add a
    ''' new row.
    ''' </summary>
    Dim wn_linhaalteracao As Integer
    ''' <summary>
    ''' Key of the focused vehicle item. It is written to the driver row so the driver stays tied to
    ''' that item.
    ''' </summary>
    Dim wn_chaveitem As Integer

    Private Sub frmCondutores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApoiorelacaoTableAdapter.Connection = cn
        ApoiorelacaoTableAdapter.Fill(DsetApoio.apoiorelacao)
        ApoioecivilTableAdapter.Connection = cn
        ApoioecivilTableAdapter.Fill(DsetApoio.apoioecivil)
        wn_chaveitem = frmPropostaAuto.DsetAuto.seg_itensauto.Rows(wn_linhadev(frmPropostaAuto.GridView1)).Item("chaveitem")
        wn_linhaalteracao = -1
        ' On insert no row is looked up, so wn_linhaalteracao stays -1.
        If wc_auxoperacao = "I" Then Exit Sub
        For i = 0 To frmPropostaAuto.DsetAuto.seg_itenscondutor.Rows.Count - 1
            With frmPropostaAuto.DsetAuto.seg_itenscondutor.Rows(i)
                ' A row matches only when both its ordem equals the one focused in GridView7 and
                ' its chaveitem equals the current item.
                If .Item("ordem") = frmPropostaAuto.GridView7.GetRowCellValue(frmPropostaAuto.GridView7.FocusedRowHandle, "ordem") And .Item("chaveitem") = wn_chaveitem Then
                    wn_linhaalteracao = i
                    Exit For
                End If
            End With
        Next
        ' When no row matches, the form closes without showing or changing anything.
        If wn_linhaalteracao < 0 Then
            Me.Close()
            Exit Sub
        End If
        With frmPropostaAuto.DsetAuto.seg_itenscondutor.Rows(wn_linhaalteracao)
            txtNome.Text = Trim(.Item("nome").ToString)
            If Not IsDBNull(.Item("nascimento")) Then dteNascimento.DateTime = .Item("nascimento")
            txtCPF.Text = .Item("cpf").ToString
            txtRG.Text = .Item("rg").ToString
            ' Any sexo other than "F", including null, shows as index 0, which saving stores as
            ' "M".
            cmbSexo.SelectedIndex = IIf(.Item("sexo").ToString = "F", 1, 0)
            cmbEcivil.EditValue = .Item("ecivil")
            cmbRelacao.EditValue = .Item("relacao")
            txtCNH.Text = .Item("numerocnh").ToString
            If Not IsDBNull(.Item("validadecnh")) Then dteValidadeCNH.DateTime = .Item("validadecnh")
            txtCategoria.Text = .Item("categoriacnh").ToString
            If Not IsDBNull(.Item("primeiracnh")) Then dtePrimeiraCNH.DateTime = .Item("primeiracnh")
            ' Flags are kept as 1 or 0. Any stored value other than "1" leaves the box unchecked.
            chkAvisoAniv.Checked = .Item("avisoaniv").ToString = "1"
            chkAvisoCNH.Checked = .Item("avisocnh").ToString = "1"
            txtEmail.Text = .Item("email").ToString
        End With
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtNome.Text) = "" Then
            mensagem("Nome do condutor deve ser informado.")
            txtNome.Focus()
            Exit Sub
        End If
        If cmbSexo.SelectedIndex = -1 Then
            mensagem("Informe o sexo do condutor.")
            cmbSexo.Focus()
            Exit Sub
        End If
        If cmbRelacao.ItemIndex = -1 Then
            mensagem("Relacionamento com o segurado deve ser informado.")
            cmbRelacao.Focus()
            Exit Sub
        End If
        If cmbEcivil.ItemIndex = -1 Then
            mensagem("Estado civil deve ser informado.")
            cmbEcivil.Focus()
            Exit Sub
        End If
        ' Birth date is the only required date. Empty CNH dates are saved as DBNull below.
        If dteNascimento.EditValue Is Nothing Then
            mensagem("Data de nascimento do condutor inválida.")
            dteNascimento.Focus()
            Exit Sub
        End If
        ' Taken before the row is added, because adding turns wn_linhaalteracao into a valid
        ' index.
        Dim wl_novo As Boolean = wn_linhaalteracao < 0
        If wl_novo Then
            frmPropostaAuto.DsetAuto.seg_itenscondutor.Rows.Add()
            wn_linhaalteracao = frmPropostaAuto.DsetAuto.seg_itenscondutor.Rows.Count - 1
        End If
        With frmPropostaAuto.DsetAuto.seg_itenscondutor.Rows(wn_linhaalteracao)
            .Item("chaveitem") = wn_chaveitem
            .Item("nome") = txtNome.Text
            .Item("nascimento") = dteNascimento.DateTime
            .Item("cpf") = txtCPF.Text
            .Item("rg") = txtRG.Text
            .Item("sexo") = IIf(cmbSexo.SelectedIndex = 0, "M", "F")
            .Item("ecivil") = cmbEcivil.EditValue
            ' The lookup texts are copied into the description columns so the parent grid can show
            ' the names without a reload.
            .Item("descricao_apoioecivil") = cmbEcivil.Text
            .Item("relacao") = cmbRelacao.EditValue
            .Item("descricao_apoiorelacao") = cmbRelacao.Text
            .Item("numerocnh") = txtCNH.Text
            If dteValidadeCNH.EditValue Is Nothing Then .Item("validadecnh") = DBNull.Value Else .Item("validadecnh") = dteValidadeCNH.DateTime
            .Item("categoriacnh") = txtCategoria.Text
            If dtePrimeiraCNH.EditValue Is Nothing Then .Item("primeiracnh") = DBNull.Value Else .Item("primeiracnh") = dtePrimeiraCNH.DateTime
            .Item("avisoaniv") = IIf(chkAvisoAniv.Checked, 1, 0)
            .Item("avisocnh") = IIf(chkAvisoCNH.Checked, 1, 0)
            .Item("email") = txtEmail.Text
            ' New rows get a provisional ordem of 99999999 minus their index. A row added at index
            ' 2 gets 99999997, so rows added at different indexes differ. Edited rows keep their
            ' ordem.
            If wl_novo Then .Item("ordem") = 99999999 - wn_linhaalteracao
        End With
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
