' Edits one repair-shop record, either inserting a new one or updating the one selected in
' frmOficina, depending on the shared flag wc_auxoperacao3 ("I" or "A"). Load copies the selected
' shop into the text boxes and into the DsetCliente.enderecoscliente table. The address buttons
' keep at most one row in that table, using the frmEnderecoDev dialog and the shared stEndereco
' structure. Save turns the text boxes plus the first address row into a parameterised insert or
' update, then reports back through wl_confirmanivel2 and wc_auxvarchar.
Imports System.Data.OleDb
Public Class frmOficinaManutencao

    Private Sub frmOficinaManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtNome.Focus()
    End Sub


    Private Sub frmOficinaManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both the text boxes and the address table are emptied first, so any mode other than "A"
        ' opens a blank form.
        txtNome.Text = "" : DsetCliente.enderecoscliente.Rows.Clear()
        txtFones.Text = "" : txtContato.Text = "" : txtEmail.Text = "" : txtObs.Text = ""

        If wc_auxoperacao3 = "A" Then
            Dim wr_oficina As DataRow
            ' The shop is read from frmOficina's dataset at the row index that wn_linhadev gives
            ' for its grid, so frmOficina must still have that shop focused.
            wr_oficina = frmOficina.DsSinistro.oficinas.Rows(wn_linhadev(frmOficina.GridView1))
            txtNome.Text = wr_oficina.Item("nome")
            ' An address row is created only when the street name is non-blank; otherwise the grid
            ' stays empty and Save writes empty strings for every address column.
            If Trim(wr_oficina.Item("logradouro")) <> "" Then
                Dim row As DataRow = DsetCliente.enderecoscliente.NewRow
                row("cep") = wr_oficina.Item("cep")
                row("codtipoendereco") = 2
                row("tipologradouro") = wr_oficina.Item("tipologradouro")
                row("logradouro") = wr_oficina.Item("logradouro")
                row("numero") = wr_oficina.Item("numero")
                row("complemento") = wr_oficina.Item("complemento")
                row("bairro") = wr_oficina.Item("bairro")
                row("cidade") = wr_oficina.Item("cidade")
                row("estado") = wr_oficina.Item("estado")
                ' The parts are joined with single spaces, so an empty part leaves a double space:
                ' "Rua", "Flores", "10", "", "Centro", "Lapa", "SP", "05000-000" gives "Rua Flores
                ' 10  Centro Lapa SP 05000-000".
                row("endereco_completo") = wr_oficina.Item("tipologradouro") & " " & wr_oficina.Item("logradouro") & " " & wr_oficina.Item("numero") & " " & wr_oficina.Item("complemento") & " " & wr_oficina.Item("bairro") & " " & wr_oficina.Item("cidade") & " " & wr_oficina.Item("estado") & " " & wr_oficina.Item("cep")
                DsetCliente.enderecoscliente.Rows.Add(row)
            End If
            txtFones.Text = wr_oficina.Item("fones")
            txtContato.Text = wr_oficina.Item("contato")
            txtEmail.Text = wr_oficina.Item("email")
            txtObs.Text = wr_oficina.Item("obs")
            wr_oficina = Nothing
        End If
    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click

        If Trim(txtNome.Text) = "" Then
            mensagem("Nome da oficina deve ser preenchido.")
            txtNome.Focus()
            Exit Sub
        End If

        If MsgBox("Confirma Gravação ?", vbYesNo, "Confirmar") = vbNo Then Exit Sub

        ' The command uses the shared connection cn, which abrir_cn opens only after every
        ' parameter has been set.
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        If wc_auxoperacao3 = "I" Then
            cmd.CommandText = "insert into oficinas (nomeoficina,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,fones,contato,email,obs) values (@pdestinatario,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pfones,@pcontato,@pemail,@pobs)"
        Else
            cmd.CommandText = "update oficinas set nomeoficina=@pnomeoficina,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,fones=@pfones,contato=@pcontato,email=@pemail,obs=@pobs where chaveoficina=@pchaveoficina"
        End If

        ' Parameters are added in the same order as the placeholders in both SQL texts because the
        ' OLE DB provider binds them by position, not by name. The key is added last, and only in
        ' update mode, to match the WHERE clause.
        cmd.Parameters.Add("pnomeoficina", OleDbType.VarChar)
        cmd.Parameters.Add("pcep", OleDbType.VarChar)
        cmd.Parameters.Add("ptipologradouro", OleDbType.VarChar)
        cmd.Parameters.Add("plogradouro", OleDbType.VarChar)
        cmd.Parameters.Add("pnumero", OleDbType.VarChar)
        cmd.Parameters.Add("pcomplemento", OleDbType.VarChar)
        cmd.Parameters.Add("pbairro", OleDbType.VarChar)
        cmd.Parameters.Add("pcidade", OleDbType.VarChar)
        cmd.Parameters.Add("pestado", OleDbType.VarChar)
        cmd.Parameters.Add("pfones", OleDbType.VarChar)
        cmd.Parameters.Add("pcontato", OleDbType.VarChar)
        cmd.Parameters.Add("pemail", OleDbType.VarChar)
        cmd.Parameters.Add("pobs", OleDbType.VarChar)
        If wc_auxoperacao3 = "A" Then
            cmd.Parameters.Add("pchaveoficina", OleDbType.Integer)
        End If


        cmd.Parameters.Item("pnomeoficina").Value = txtNome.Text

        ' Only the first address row is saved, which matches the one-address limit in
        ' cmdIncluirEndereco_Click. When there is no row, every address column is stored as an
        ' empty string.
        If DsetCliente.enderecoscliente.Rows.Count <> 0 Then
            Dim wr_endereco As DataRow
            wr_endereco = DsetCliente.enderecoscliente.Rows(0)
            cmd.Parameters.Item("pcep").Value = wr_endereco.Item("cep")
            cmd.Parameters.Item("ptipologradouro").Value = wr_endereco.Item("tipologradouro")
            cmd.Parameters.Item("plogradouro").Value = wr_endereco.Item("logradouro")
            cmd.Parameters.Item("pnumero").Value = wr_endereco.Item("numero")
            cmd.Parameters.Item("pcomplemento").Value = wr_endereco.Item("complemento")
            cmd.Parameters.Item("pbairro").Value = wr_endereco.Item("bairro")
            cmd.Parameters.Item("pcidade").Value = wr_endereco.Item("cidade")
            cmd.Parameters.Item("pestado").Value = wr_endereco.Item("estado")
            wr_endereco = Nothing
        Else
            cmd.Parameters.Item("pcep").Value = ""
            cmd.Parameters.Item("ptipologradouro").Value = ""
            cmd.Parameters.Item("plogradouro").Value = ""
            cmd.Parameters.Item("pnumero").Value = ""
            cmd.Parameters.Item("pcomplemento").Value = ""
            cmd.Parameters.Item("pbairro").Value = ""
            cmd.Parameters.Item("pcidade").Value = ""
            cmd.Parameters.Item("pestado").Value = ""
        End If

        cmd.Parameters.Item("pfones").Value = txtFones.Text
        cmd.Parameters.Item("pcontato").Value = txtContato.Text
        cmd.Parameters.Item("pemail").Value = txtEmail.Text
        cmd.Parameters.Item("pobs").Value = txtObs.Text

        If wc_auxoperacao3 = "A" Then
            With frmOficina
                ' The key is read again from frmOficina's currently selected grid row rather than
                ' kept from Load, so that selection must not change while this form is open.
                cmd.Parameters.Item("pchaveoficina").Value = .DsSinistro.oficinas.Rows(wn_linhadev(.GridView1)).Item("chaveoficina")
            End With
        End If

        Try
            ' On success the form sets wl_confirmanivel2, leaves the trimmed name in wc_auxvarchar
            ' for the caller and disposes itself. Any exception goes to erro_comum, and the form
            ' stays open so the user can try again.
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            wl_confirmanivel2 = True
            wc_auxvarchar = Trim(txtNome.Text)
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdIncluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirEndereco.Click
        ' The one-address limit is checked against the grid's row count, so a second address is
        ' refused with a message.
        If GridView4.RowCount = 1 Then
            mensagem("Pode ser incluido apenas um endereço para a oficina.")
            Exit Sub
        End If

        'abre popup para novo registro
        stEndereco.operacao = "I" : stEndereco.confirma = False
        frmEnderecoDev.ShowDialog()

        ' The dialog answers through stEndereco. Because confirma was reset to False before the
        ' dialog opened, a row is added only if the dialog set it to True.
        If stEndereco.confirma Then

            Dim row As DataRow = DsetCliente.enderecoscliente.NewRow
            row("tipoendereco") = stEndereco.tipoenderecodescr
            row("codtipoendereco") = stEndereco.tipoendereco
            row("cep") = stEndereco.cep
            row("tipologradouro") = stEndereco.tipologradouro
            row("logradouro") = stEndereco.logradouro
            row("numero") = stEndereco.numero
            row("complemento") = stEndereco.complemento
            row("bairro") = stEndereco.bairro
            row("cidade") = stEndereco.cidade
            row("estado") = stEndereco.estado
            row("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            DsetCliente.enderecoscliente.Rows.Add(row)

        End If
    End Sub

    Private Sub cmdAlterarEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarEndereco.Click
        If GridView4.RowCount = 0 Then Exit Sub
        If GridView4.FocusedRowHandle < 0 Then Exit Sub

        Dim wr_endereco As DataRow
        ' The focused row's values are copied into stEndereco, so the dialog opens in "A" mode
        ' already showing the current address.
        wr_endereco = DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView4))
        With stEndereco
            .operacao = "A" : .confirma = False
            .tipoendereco = wr_endereco.Item("codtipoendereco")
            .cep = wr_endereco.Item("cep")
            .tipologradouro = wr_endereco.Item("tipologradouro")
            .logradouro = wr_endereco.Item("logradouro")
            .numero = wr_endereco.Item("numero")
            .complemento = wr_endereco.Item("complemento")
            .bairro = wr_endereco.Item("bairro")
            .cidade = wr_endereco.Item("cidade")
            .estado = wr_endereco.Item("estado")
        End With
        wr_endereco = Nothing
        frmEnderecoDev.ShowDialog()
        If stEndereco.confirma Then
            ' After the dialog closes, the same row is looked up again and overwritten in place,
            ' including a rebuilt endereco_completo. If the dialog is cancelled, the row is left
            ' untouched.
            Dim row As DataRow = DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView4))
            row("tipoendereco") = stEndereco.tipoenderecodescr
            row("codtipoendereco") = stEndereco.tipoendereco
            row("cep") = stEndereco.cep
            row("tipologradouro") = stEndereco.tipologradouro
            row("logradouro") = stEndereco.logradouro
            row("numero") = stEndereco.numero
            row("complemento") = stEndereco.complemento
            row("bairro") = stEndereco.bairro
            row("cidade") = stEndereco.cidade
            row("estado") = stEndereco.estado
            row("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            row = Nothing
        End If
    End Sub

    Private Sub cmdExcluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirEndereco.Click
        If GridView4.RowCount = 0 Then Exit Sub
        If GridView4.FocusedRowHandle < 0 Then Exit Sub

        If MsgBox("Pode excluir o endereço " & DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView4)).Item("endereco_completo") & " ?", vbYesNo, "Excluir Endereço") = vbYes Then
            DsetCliente.enderecoscliente.Rows.Remove(DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView4)))
            ' AcceptChanges commits the removal to the in-memory table only. Nothing reaches the
            ' database until Save, which then finds no address row and stores empty fields.
            DsetCliente.enderecoscliente.AcceptChanges()
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancel clears wl_confirma and closes the form without touching the database or
        ' wl_confirmanivel2.
        wl_confirma = False
        Me.Close()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form learns which screen to describe from wc_formhelp, so that value is set
        ' before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
