' Edits or adds a description row in apoiobandeiracartao. If wc_auxoperacao is "I", the form
' starts empty and inserts a new row. Any other value edits the row selected in the grid of
' frmBandeiras, found through wn_linhadev. Confirm rejects a blank description, opens the shared
' connection cn and runs the command inside a transaction. On success it sets wl_confirmanivel2
' and closes the form.
Imports System.Data.OleDb

Public Class frmBandeirasManutencao
    Private Sub frmBandeirasManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Exibindo os dados no formulário
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            With frmBandeiras

                ' In edit mode frmBandeiras must already hold its dataset and a grid selection,
                ' because the text is read straight from that row.
                txtDescricao.Text = .DsetApoio.apoiobandeiracartao.Rows(wn_linhadev(.GridView1)).Item("descricao")
            End With
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        'Validando Campos
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim cmdGrava As New OleDbCommand
        Dim trans As OleDbTransaction


        cmdGrava.Connection = cn

        If wc_auxoperacao = "I" Then
            cmdGrava.CommandText = "insert into apoiobandeiracartao (descricao) values (@pdescricao)"
            cmdGrava.Parameters.Add("pdescricao", OleDbType.VarChar)
            cmdGrava.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
        Else
            cmdGrava.CommandText = "update apoiobandeiracartao set descricao=@pdescricao where codigo=@pcodigo"
            ' OleDb binds parameters by position rather than name, so pdescricao must be added
            ' before pcodigo to match the order in the update text.
            cmdGrava.Parameters.Add("pdescricao", OleDbType.VarChar)
            cmdGrava.Parameters.Add("pcodigo", OleDbType.Integer)
            cmdGrava.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
            With frmBandeiras
                ' The key comes from the same grid row used on load, so only that row is updated.
                cmdGrava.Parameters("pcodigo").Value = .DsetApoio.apoiobandeiracartao.Rows(wn_linhadev(.GridView1)).Item("codigo")
            End With

        End If
        Try
            abrir_cn()
        Catch ex As Exception
            ' If the connection cannot open, the error routine runs and nothing is written.
            erro_comum()
            Exit Sub
        End Try

        trans = cn.BeginTransaction()
        cmdGrava.Transaction = trans
        Try
            cmdGrava.ExecuteNonQuery()
            trans.Commit()
            cn.Close()
            ' Se passar por aqui não deu erro
            wl_confirmanivel2 = True
            ' Only this success path sets wl_confirmanivel2 before closing; Cancel closes without
            ' setting it.
            Dispose()

        Catch ex As Exception
            ' Se passar aqui deu erro
            ' Então ... Desfazemos o processo
            trans.Rollback()
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is told which screen asked for help through wc_formhelp, which must be set
        ' before it is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
