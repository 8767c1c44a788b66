' Records a new pending item for one or more chosen recipients. On load, the form fills the type
' lookup and loads users into dsDestinatario, whose names fill the checked combo in row order.
' Confirming runs valida_campos_pendencia and then inserts one pen_pedido row per checked user
' through a single reused command. On success it sets wl_confirma and disposes the form. Cancel
' disposes the form after a yes answer, without saving.
Imports System
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports System.Drawing.Drawing2D
Imports System.Media

Public Class frmIncluirPendencia
    Public dsDestinatario As New DataSet
    ''' <summary>
    ''' Runs on every activation, not only the first load, so the sender label always shows the
    ''' current stUsuario name.
    ''' </summary>
    Private Sub frmIncluirPendencia_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        lblRemetente.Text = stUsuario.NOMEUSUARIO
    End Sub
    Private Sub frmIncluirPendencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pen_tipoTableAdapter.Connection = cn
        Me.Pen_tipoTableAdapter.Fill(Me.DsetPendencia.pen_tipo)
        ' Preselects the first pending type so cmbTipo.EditValue is set even if the user never
        ' opens the list.
        cmbTipo.ItemIndex = 0
        criar_tabela("destinatario", dsDestinatario)
        abrir_cn()
        carrega_tabela("destinatario", "usuarios", "ordem", dsDestinatario)
        cn.Close()
        dteResolucao.DateTime = Today
        txtDescricao.Text = wc_auxpendencia
        optRemetente.Checked = True
        cmbCheck.Properties.Items.Clear()
        ' Item i of cmbCheck comes from row i of dsDestinatario's first table. cmdConfirma_Click
        ' uses the same index to get each checked user's codusuario, so the list and table must
        ' stay in step.
        For li_loop As Integer = 0 To dsDestinatario.Tables(0).Rows.Count - 1
            cmbCheck.Properties.Items.Add(dsDestinatario.Tables(0).Rows(li_loop).Item("nomeusuario").ToString)
        Next
        cmbCheck.Focus()
    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        If MsgBox("Pode sair sem gravar?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            Me.Dispose()
        End If
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Not valida_campos_pendencia() Then Exit Sub
        Dim cm_pedido As New OleDb.OleDbCommand
        cm_pedido.Connection = cn
        ' The command is built once and executed once per recipient. OleDb binds parameters by
        ' position, so the Add calls must follow the placeholder order in the values list.
        cm_pedido.CommandText = "insert into pen_pedido " & _
                                "(codtipopendencia,remetente,datapedido,horapedido,destinatario,descricao,dataresolucao,tipofechamento,status,replica) " & _
                                "values (@pcodtipopendencia,@premetente,@pdatapedido,@phorapedido,@pdestinatario,@pdescricao,@pdataresolucao,@ptipofechamento,@pstatus,'N')"
        cm_pedido.Parameters.Add("pcodtipopendencia", OleDb.OleDbType.Integer)
        cm_pedido.Parameters.Add("premetente", OleDb.OleDbType.Integer)
        cm_pedido.Parameters.Add("pdatapedido", OleDb.OleDbType.Date)
        cm_pedido.Parameters.Add("phorapedido", OleDb.OleDbType.VarChar)
        cm_pedido.Parameters.Add("pdestinatario", OleDb.OleDbType.Integer)
        cm_pedido.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cm_pedido.Parameters.Add("pdataresolucao", OleDb.OleDbType.Date)
        cm_pedido.Parameters.Add("ptipofechamento", OleDb.OleDbType.VarChar)
        cm_pedido.Parameters.Add("pstatus", OleDb.OleDbType.VarChar)
        cm_pedido.Parameters("pcodtipopendencia").Value = cmbTipo.EditValue
        cm_pedido.Parameters("premetente").Value = stUsuario.CODUSUARIO
        cm_pedido.Parameters("pdatapedido").Value = formatdate(Today)
        cm_pedido.Parameters("phorapedido").Value = hora_atual()
        cm_pedido.Parameters("pdescricao").Value = txtDescricao.Text
        cm_pedido.Parameters("pdataresolucao").Value = dteResolucao.DateTime
        ' The closing type is "R" when the sender option is checked and "D" otherwise.
        cm_pedido.Parameters("ptipofechamento").Value = IIf(optRemetente.Checked = True, "R", "D")
        cm_pedido.Parameters("pstatus").Value = 1
        Try
            abrir_cn()
            ' For example, with three users and the first and third checked, two rows are inserted
            ' that differ only in destinatario. An exception partway through leaves rows already
            ' inserted in place and goes to erro_comum.
            For li_loop As Integer = 0 To cmbCheck.Properties.Items.Count - 1
                If cmbCheck.Properties.Items(li_loop).CheckState = CheckState.Checked Then
                    cm_pedido.Parameters("pdestinatario").Value = dsDestinatario.Tables(0).Rows(li_loop).Item("codusuario")
                    cm_pedido.ExecuteNonQuery()
                End If
            Next
            cn.Close()
            ' wl_confirma is set only after every checked recipient has been inserted.
            wl_confirma = True
            Me.Dispose()
        Catch er As Exception
            erro_comum()
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in this order: recipients, resolution date, description. The first failure shows
    ''' a message, focuses that control and returns False, so later checks are skipped.
    ''' </summary>
    Public Function valida_campos_pendencia() As Boolean
        Dim wl_ok As Boolean = False
        For li_loop As Integer = 0 To cmbCheck.Properties.Items.Count - 1
            If cmbCheck.Properties.Items(li_loop).CheckState = CheckState.Checked Then
                wl_ok = True
                Exit For
            End If
        Next
        If Not wl_ok Then
            mensagem("Selecione pelo menos um destinatário.")
            cmbCheck.Focus()
            Return False
        End If
        If Not myisdate(CStr(dteResolucao.DateTime)) Then
            mensagem("Data para resolução inválida.")
            dteResolucao.Focus()
            Return False
        End If
        ' Trim makes a description made only of spaces count as empty.
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Descrição deve ser informada.")
            txtDescricao.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub
End Class
