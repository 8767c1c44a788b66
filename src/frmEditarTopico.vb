' Edits the pending-order row selected in frmConsultaPendencia's grid. The load handler copies
' that row's resolution date, description and type into the controls. The confirm handler writes
' them back with a parameterized update keyed by the row's chavepedido. Both handlers find the row
' the same way, through wn_linhadev on GridView1, so they rely on the grid selection still
' pointing at the same row. On success wl_confirma is set and the form disposes itself, while
' cancel disposes it without setting that flag.
Imports System.Data.OleDb

Public Class frmEditarTopico

    Private Sub frmEditarTopico_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtDescricao.Focus()
        txtDescricao.SelectionLength = 0
    End Sub
    Private Sub frmEditarTopico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim drw As DataRow

        ' Fills the type lookup on the shared connection so cmbTipo can display the stored
        ' codtipopendencia.
        Pen_tipoTableAdapter.Connection = cn
        Pen_tipoTableAdapter.Fill(DsetPendencia.pen_tipo)

        drw = frmConsultaPendencia.DsetPendencia.pen_pedido.Rows(wn_linhadev(frmConsultaPendencia.GridView1))

        ' A null dataresolucao or descricao leaves the field empty.
        If Not IsDBNull(drw("dataresolucao")) Then dteResolucao.DateTime = CDate(drw("dataresolucao"))
        txtDescricao.Text = Trim(Convert.ToString(drw("descricao")))
        cmbTipo.EditValue = drw("codtipopendencia")

        drw = Nothing

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click


        If txtDescricao.Text = "" Then
            Call mensagem("Descrição do tópico deve ser informado.")
            Exit Sub
        End If


        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update pen_pedido set dataresolucao=@pdataresolucao,descricao=@pdescricao,codtipopendencia=@pcodtipopendencia where chavepedido=@pchavepedido"

        ' OleDb binds parameters by position rather than by name, so these Add calls must follow
        ' the placeholder order in the SQL.
        cmd.Parameters.Add("pdataresolucao", OleDbType.Date)
        cmd.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmd.Parameters.Add("pcodtipopendencia", OleDbType.Integer)
        cmd.Parameters.Add("pchavepedido", OleDbType.Integer)

        cmd.Parameters("pdataresolucao").Value = dteResolucao.DateTime
        cmd.Parameters("pdescricao").Value = txtDescricao.Text
        cmd.Parameters("pcodtipopendencia").Value = cmbTipo.EditValue

        Dim drw As DataRow
        drw = frmConsultaPendencia.DsetPendencia.pen_pedido.Rows(wn_linhadev(frmConsultaPendencia.GridView1))
        cmd.Parameters("pchavepedido").Value = drw("chavepedido")
        drw = Nothing


        ' The connection is closed only on success; on failure erro_comum runs and the form stays
        ' open.
        Try
            Call abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch erro As Exception
            Call erro_comum()
        End Try


    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
