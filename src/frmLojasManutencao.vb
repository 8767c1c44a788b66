' Edit form for a store/cost-center record: it inserts a new row into centrocusto or updates the
' row selected in frmLojas, chosen by the shared flag wc_auxoperacao ("I" inserts, any other value
' edits). Edit mode reads code, name and key from the current grid row of frmLojas, so that form
' must be open with a row selected. Confirm validates, checks for a duplicate code on insert,
' saves, then sets wl_confirma and disposes the form.
Option Explicit On

Public Class frmLojasManutencao
    Dim ds As New DataSet

    Private Sub frmLojasManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Insert mode starts on the code field; edit mode locks the code, so focus goes to the
        ' name.
        If wc_auxoperacao = "I" Then
            txtCodigo.Focus()
        Else
            txtNome.Focus()
        End If
    End Sub

    Private Sub frmLojasManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If wc_auxoperacao = "I" Then
            txtCodigo.Clear()
            txtNome.Clear()
            txtCodigo.Enabled = True
        Else
            With frmLojas
                txtCodigo.Enabled = False
                ' The grid's current row index is used directly as the row index into the "lojas"
                ' table.
                txtCodigo.Text = .ds.Tables("lojas").Rows(.dbgApoio.CurrentRow.Index)("codigo")
                txtNome.Text = .ds.Tables("lojas").Rows(.dbgApoio.CurrentRow.Index)("nome")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        If Trim(txtCodigo.Text) = "" Then
            mensagem("Código da loja/centro de custo deve ser preenchido.")
            txtCodigo.Focus()
            Exit Sub
        End If

        If Trim(txtNome.Text) = "" Then
            mensagem("Nome da loja/centro de custo deve ser preenchido.")
            txtNome.Focus()
            Exit Sub
        End If


        Dim cm As New OleDb.OleDbCommand
        Dim rsloja As OleDb.OleDbDataReader
        Dim ll_achou As Boolean = False

        If wc_auxoperacao = "I" Then

            cm.Connection = cn
            cm.CommandText = "select * from centrocusto where codigo=@pcodigo"
            cm.Parameters.Add("pcodigo", OleDb.OleDbType.VarChar)
            ' The same strzero(…, 3) value is used here and in the save below, so the duplicate
            ' lookup matches what gets stored.
            cm.Parameters("pcodigo").Value = strzero(txtCodigo.Text, 3)

            abrir_cn()
            rsloja = cm.ExecuteReader()
            ' Any returned row means the code is already taken.
            If rsloja.Read Then
                ll_achou = True
            End If
            ' Reader and connection are closed before the save reopens the connection through
            ' abrir_cn.
            rsloja.Close()
            cn.Close()
            If ll_achou Then
                mensagem("Já existe uma loja/centro de custo cadastrada com o código " & strzero(txtCodigo.Text, 3) & ". Escolha outro código.")
                txtCodigo.Focus()
                Exit Sub
            End If
        End If

        cm = New OleDb.OleDbCommand
        cm.Connection = cn
        If wc_auxoperacao = "I" Then
            cm.CommandText = "insert into centrocusto (nome,codigo) values (@pnome,@pcodigo)"
        Else
            cm.CommandText = "update centrocusto set nome=@Pnome,codigo=@pcodigo where chave=@Pchave"
        End If
        ' OleDb binds parameters by position, so they are added in placeholder order: nome,
        ' codigo, then chave.
        cm.Parameters.Add("pnome", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("pcodigo", OleDb.OleDbType.VarChar)

        If wc_auxoperacao = "A" Then
            cm.Parameters.Add("pchave", OleDb.OleDbType.Integer)
            ' The key parameter is only added when wc_auxoperacao is "A"; its value comes from the
            ' selected grid row.
            cm.Parameters("pchave").Value = frmLojas.ds.Tables("lojas").Rows(frmLojas.dbgApoio.CurrentRow.Index)("chave")
        End If

        cm.Parameters("pnome").Value = txtNome.Text
        cm.Parameters("pcodigo").Value = strzero(txtCodigo.Text, 3)

        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' wl_confirma tells the caller the save succeeded; on an exception, erro_comum runs
            ' and the form stays open.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub


    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' muda_enter receives the key event and the next control, chaining code, then name, then
        ' the confirm button.
        muda_enter(e, txtNome)
    End Sub

    Private Sub txtNome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNome.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name is stored in wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
