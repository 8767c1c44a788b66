''' <summary>
''' Creates one extra-field definition for the line in stRamo, in the header or the item table. On
''' confirm it trims the name and requires one, then refuses a name already present in the chosen
''' table. In a single transaction it inserts codramo, descricao and a type code, "D" when optData
''' is checked and "T" otherwise. It then reads back the highest chavecampo and writes it to ordem.
''' After the commit it sets wl_confirmanivel2 so the calling list reloads, and disposes itself.
''' </summary>
Public Class frmCamposSeguroManutencao
    ' New extra field of the line in stRamo: wc_tipocampoextra "C" for the proposal header, any
    ' other value for the item, as in frmCamposSeguroAlterar.

    Private Sub frmCamposSeguroManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each open starts with an empty name and the text type selected.
        txtDescricao.Text = ""
        optTexto.Checked = True
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim wc_tabela As String = "apoiocamposseguroitem"
        ' The table name is concatenated into all four statements, while the values are
        ' parameters. "C" selects the header table; any other value keeps the item table.
        If wc_tipocampoextra = "C" Then wc_tabela = "apoiocampossegurocapa"

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Nome do campo deve ser informado.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim cmdexiste As New OleDb.OleDbCommand
        cmdexiste.Connection = cn
        ' The duplicate check looks at descricao across the whole table, not just the fields of
        ' stRamo's line.
        cmdexiste.CommandText = "select top 1 chavecampo from " & wc_tabela & " where descricao=@pdescricao"
        cmdexiste.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cmdexiste.Parameters("pdescricao").Value = txtDescricao.Text

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "insert into " & wc_tabela & " (codramo,descricao,tipodado) values (@pcodramo,@pdescricao,@ptipodado)"
        cmd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmd.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("ptipodado", OleDb.OleDbType.VarChar)
        cmd.Parameters("pcodramo").Value = stRamo.codramo
        cmd.Parameters("pdescricao").Value = txtDescricao.Text
        If optData.Checked Then
            cmd.Parameters("ptipodado").Value = "D"
        Else
            cmd.Parameters("ptipodado").Value = "T"
        End If

        ' A new field's ordem equals its key, as the upgrade set it for the existing ones.
        Dim cmdid As New OleDb.OleDbCommand
        cmdid.Connection = cn
        ' This is read inside the same transaction, right after the insert, and the top key is
        ' taken as the new row's key. For example, a top key of 42 sets ordem to 42 on chavecampo
        ' 42.
        cmdid.CommandText = "select top 1 chavecampo from " & wc_tabela & " order by chavecampo desc"
        Dim cmdordem As New OleDb.OleDbCommand
        cmdordem.Connection = cn
        cmdordem.CommandText = "update " & wc_tabela & " set ordem=@pordem where chavecampo=@pchavecampo"
        cmdordem.Parameters.Add("pordem", OleDb.OleDbType.Integer)
        cmdordem.Parameters.Add("pchavecampo", OleDb.OleDbType.Integer)

        Try
            abrir_cn()
            ' cn is closed only on the duplicate path. Otherwise it is left as abrir_cn and the
            ' check left it, and the transaction below begins on it.
            If cmdexiste.ExecuteScalar() IsNot Nothing Then
                cn.Close()
                mensagem("Nome do Campo: " & txtDescricao.Text & " já cadastrado.")
                Exit Sub
            End If
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim tran As OleDb.OleDbTransaction = cn.BeginTransaction()
        cmd.Transaction = tran
        cmdid.Transaction = tran
        cmdordem.Transaction = tran
        Try
            cmd.ExecuteNonQuery()
            Dim wn_chave As Integer = CInt(cmdid.ExecuteScalar())
            cmdordem.Parameters("pordem").Value = wn_chave
            cmdordem.Parameters("pchavecampo").Value = wn_chave
            cmdordem.ExecuteNonQuery()
            tran.Commit()
            cn.Close()
            wl_confirmanivel2 = True
            Me.Dispose()
        Catch ex As Exception
            ' Rollback undoes the insert when reading the key or setting ordem fails. The dialog
            ' stays open and wl_confirmanivel2 stays False.
            tran.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
