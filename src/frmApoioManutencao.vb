' Adds or edits the description of one row in one of six lookup tables, chosen by the shared value
' wn_auxvarint before the form opens. On load, the form picks the table name. Unless the operation
' is "I", it also copies the code and description from the selected grid row of the matching list
' form. Confirm checks that the text is not blank and builds an insert or update. For an insert,
' it computes the next ordem inside the same transaction as the write. Only a successful save sets
' wl_confirma before the form disposes itself; cancel disposes it without touching the flag.
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Public Class frmApoioManutencao
    ''' <summary>
    ''' Table name set in Load and concatenated into every statement; it stays empty when
    ''' wn_auxvarint is outside 1 to 6.
    ''' </summary>
    Dim wc_tabela As String = ""
    ''' <summary>
    ''' Key of the edited row, read only by the update path.
    ''' </summary>
    Dim wn_codigo As Integer = 0
    Dim wc_descricao As String = ""
    ''' <summary>
    ''' Activated runs each time the form regains focus; clearing the selection stops typing from
    ''' replacing the loaded description.
    ''' </summary>
    Private Sub frmApoioManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtDescricao.Focus()
        txtDescricao.SelectionLength = 0
    End Sub

    Private Sub frmApoioManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' All six cases follow one pattern; an insert leaves the case early because there is no
        ' existing row to read.
        Select Case wn_auxvarint
            Case 1
                wc_tabela = "apoioendereco"
                If wc_auxoperacao = "I" Then Exit Select
                ' The row index comes from wn_linhadev applied to the list form's grid and indexes
                ' that form's typed dataset table.
                Dim ldrw As DataRow = frmApoioEndereco.DsetApoio.apoioendereco.Rows(wn_linhadev(frmApoioEndereco.GridView1))
                wn_codigo = ldrw("codigo")
                wc_descricao = Trim(ldrw("descricao"))
            Case 2
                wc_tabela = "apoiofone"
                If wc_auxoperacao = "I" Then Exit Select
                Dim ldrw As DataRow = frmApoioFone.DsetApoio.apoiofone.Rows(wn_linhadev(frmApoioFone.GridView1))
                wn_codigo = ldrw("codigo")
                wc_descricao = Trim(ldrw("descricao"))
            Case 3
                wc_tabela = "apoiointernet"
                If wc_auxoperacao = "I" Then Exit Select
                Dim ldrw As DataRow = frmApoioInternet.DsetApoio.apoiointernet.Rows(wn_linhadev(frmApoioInternet.GridView1))
                wn_codigo = ldrw("codigo")
                wc_descricao = Trim(ldrw("descricao"))
            Case 4
                wc_tabela = "apoiotipodocumento"
                If wc_auxoperacao = "I" Then Exit Select
                Dim ldrw As DataRow = frmApoioTipoDocumento.DsetApoio.apoiotipodocumento.Rows(wn_linhadev(frmApoioTipoDocumento.GridView1))
                wn_codigo = ldrw("codigo")
                wc_descricao = Trim(ldrw("descricao"))
            Case 5
                wc_tabela = "apoiostatuscliente"
                If wc_auxoperacao = "I" Then Exit Select
                Dim ldrw As DataRow = frmApoioStatusCliente.DsetApoio.apoiostatuscliente.Rows(wn_linhadev(frmApoioStatusCliente.GridView1))
                wn_codigo = ldrw("codigo")
                wc_descricao = Trim(ldrw("descricao"))
            Case 6
                wc_tabela = "apoionaorenova"
                If wc_auxoperacao = "I" Then Exit Select
                Dim ldrw As DataRow = frmApoioNaoRenova.DsetApoio.apoionaorenova.Rows(wn_linhadev(frmApoioNaoRenova.GridView1))
                wn_codigo = ldrw("codigo")
                wc_descricao = Trim(ldrw("descricao"))
        End Select
        ' An insert starts blank, and any other operation shows the trimmed stored description.
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            txtDescricao.Text = wc_descricao
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Text of only spaces counts as empty; the form stays open with focus returned to the
        ' field.
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Descrição deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim comm As New OleDbCommand
        comm.Connection = cn
        If wc_auxoperacao = "I" Then
            ' A new row is written with excluir 'S', and its ordem is filled in after the highest
            ' current value is read.
            comm.CommandText = "insert into " & wc_tabela & " (descricao,ordem,excluir) values (@pdescricao,@pordem,'S')"
            comm.Parameters.Add("pdescricao", OleDbType.VarChar)
            comm.Parameters.Add("pordem", OleDbType.Integer)
            comm.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
        Else
            ' An update changes only descricao, so ordem and excluir keep their stored values.
            comm.CommandText = "update " & wc_tabela & " set descricao=@pdescricao where codigo=@pcodigo"
            comm.Parameters.Add("pdescricao", OleDbType.VarChar)
            comm.Parameters.Add("pcodigo", OleDbType.Integer)
            comm.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
            comm.Parameters("pcodigo").Value = wn_codigo
        End If
        Dim wcomm_ordem As New OleDbCommand
        ' Sorting descending with top 1 yields the highest ordem; only the insert path runs this
        ' query.
        wcomm_ordem.CommandText = "select top 1 ordem from " & wc_tabela & " order by ordem desc"
        wcomm_ordem.Connection = cn
        Dim wreader As OleDbDataReader
        Dim wn_ordem As Integer
        ' If opening fails, nothing is written and the form stays open.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        Dim transacao As OleDbTransaction
        transacao = cn.BeginTransaction
        comm.Transaction = transacao
        ' Both commands share the transaction, so the ordem read and the insert commit together.
        wcomm_ordem.Transaction = transacao
        Try

            If wc_auxoperacao = "I" Then
                wreader = wcomm_ordem.ExecuteReader
                ' For example, an empty table gives ordem 1, and a highest ordem of 7 gives 8.
                If Not wreader.Read() Then
                    wn_ordem = 1
                Else
                    wn_ordem = wreader.GetInt32(0) + 1
                End If
                ' The reader is closed before ExecuteNonQuery because both commands run on the
                ' same connection.
                wreader.Close()
                comm.Parameters("pordem").Value = wn_ordem
            End If
            comm.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            ' The flag is set only after a successful commit, just before the form is disposed.
            wl_confirma = True
            Dispose()
        Catch ex As Exception
            ' After an error the form stays open and the flag is left unchanged.
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        ' Show opens help without blocking, so this form stays usable.
        frmHelp.Show()
    End Sub
End Class
