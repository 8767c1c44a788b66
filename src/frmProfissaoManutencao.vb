' Edits one profession description, either adding a row or correcting the row selected in
' frmProfissao's grid. The shared flag wc_auxoperacao, set before the form opens, picks the mode:
' "I" inserts, any other value updates. Load fills the text box from the selected row, and confirm
' writes the trimmed text through the shared connection cn inside a transaction. A successful save
' sets wl_confirmanivel2 and closes the form.
Imports Microsoft.VisualBasic          ' biblioteca vb
Imports System.Data.OleDb              ' importa instruções sql
Imports System
Imports System.Windows.Forms

Public Class frmProfissaoManutencao

    '------------------------------------------------------------------------------
    '           FORMULÁRIO PROFISSÂO / DEPENDENTE
    '------------------------------------------------------------------------------

    Private Sub frmProfissaoManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If wc_auxoperacao = "I" Then  ' inclusão
            Me.txtDescricao.Text = ""
        Else
            With frmProfissao
                ' The row index comes from wn_linhadev applied to frmProfissao's grid, so that
                ' grid's selection decides which record is edited.
                Me.txtDescricao.Text = .DsetApoio.apoioprofissao.Rows(wn_linhadev(.GridView1))("descricao")
            End With
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        Me.Dispose()

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim comando As OleDbCommand
        Dim transacao As OleDbTransaction

        ' The description is checked trimmed, as it is saved trimmed.
        If Trim(Me.txtDescricao.Text) = "" Then
            Call mensagem("Informe a descrição.")
            Me.txtDescricao.Focus()
            Exit Sub
        End If

        comando = New OleDbCommand
        comando.Connection = cn

        If wc_auxoperacao = "I" Then  ' grava novo
            comando.CommandText = "insert into apoioprofissao (descricao) values (@pdescricao)"
            comando.Parameters.Add("pdescricao", OleDbType.VarChar)
            comando.Parameters("pdescricao").Value = Trim(Me.txtDescricao.Text)
        Else                         ' correção
            comando.CommandText = "update apoioprofissao set descricao=@pdescricao where codigo=@pcodigo"
            ' OleDb binds parameters by position, so they are added in the same order as their
            ' placeholders appear in the SQL.
            comando.Parameters.Add("pdescricao", OleDbType.VarChar)
            comando.Parameters.Add("pcodigo", OleDbType.Integer)
            comando.Parameters("pdescricao").Value = Trim(Me.txtDescricao.Text)
            With frmProfissao
                ' The key is taken from the same grid row that filled the text box on load, so the
                ' update targets the record being shown.
                comando.Parameters("pcodigo").Value = .DsetApoio.apoioprofissao.Rows(wn_linhadev(.GridView1))("codigo")
            End With
        End If

        Try
            ' If the connection fails to open, the error is reported and the form stays open for
            ' another try.
            abrir_cn()
        Catch ex As Exception
            Call erro_comum()
            Exit Sub
        End Try

        transacao = cn.BeginTransaction
        comando.Transaction = transacao

        Try
            comando.ExecuteNonQuery()
            ' The flag is set and the form closed only after a commit; any exception rolls back
            ' and keeps the form open.
            transacao.Commit()
            cn.Close()
            wl_confirmanivel2 = True
            '------------------------------------------------------
            Me.Dispose()
            '------------------------------------------------------
        Catch ex As Exception
            transacao.Rollback()
            Call erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name so the help form knows which screen asked.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
