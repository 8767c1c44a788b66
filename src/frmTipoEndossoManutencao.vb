' Inserts a new endorsement type, or updates the one selected in frmTipoEndosso's grid, depending
' on the shared flags wc_auxoperacao ("I" means insert) and wc_auxtipoendosso ("N" versus
' cancellation). Load fills the text box from that grid row. Confirm writes through the shared
' connection cn and sets wl_confirma once the write succeeds. Load and the update both read the
' same selected row, so it must stay selected while this form is open.
Imports System.Data.OleDb

Public Class frmTipoEndossoManutencao
    Dim dsGrupo As New DataSet

    Private Sub frmTipoEndossoManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtDescricao.Focus()
        txtDescricao.SelectionLength = 0
    End Sub

    Private Sub frmTipoEndossoManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any value other than "N" is treated as cancellation mode.
        If wc_auxtipoendosso = "N" Then
            fraTipo.Text = "Descrição do Endosso"
        Else
            fraTipo.Text = "Descrição do Cancelamento"
        End If

        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            txtDescricao.Text = frmTipoEndosso.DsetApoio.apoiotipoendosso.Rows(wn_linhadev(frmTipoEndosso.GridView1)).Item("descricaotipoendosso")
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If txtDescricao.Text = "" Then
            mensagem("Descrição deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim comando As New OleDbCommand

        comando.Connection = cn

        If wc_auxoperacao = "I" Then
            ' OleDb binds these parameters by position, so the Add calls must follow the
            ' placeholder order in the SQL; this is also why the name "codramo" still binds.
            comando.CommandText = "insert into apoiotipoendosso (codramo,descricaotipoendosso,cancela) values (@pcodramo,@pdescricaotipoendosso,@pcancela)"
            comando.Parameters.Add("codramo", OleDbType.Integer)
            comando.Parameters.Add("pdescricaotipoendosso", OleDbType.VarChar)
            comando.Parameters.Add("pcancela", OleDbType.VarChar)

            comando.Parameters("codramo").Value = frmTipoEndosso.LookUpEdit1.EditValue
            comando.Parameters("pdescricaotipoendosso").Value = txtDescricao.Text
            ' The cancela column stores the same flag that chose the frame caption, for example
            ' "N" for an ordinary endorsement.
            comando.Parameters("pcancela").Value = wc_auxtipoendosso
        Else
            comando.CommandText = "update apoiotipoendosso set descricaotipoendosso=@pdescricaotipoendosso where codtipoendosso=@pcodtipoendosso"
            comando.Parameters.Add("pdescricaotipoendosso", OleDbType.VarChar)
            comando.Parameters.Add("pcodtipoendosso", OleDbType.Integer)
            comando.Parameters("pdescricaotipoendosso").Value = txtDescricao.Text
            comando.Parameters("pcodtipoendosso").Value = frmTipoEndosso.DsetApoio.apoiotipoendosso.Rows(wn_linhadev(frmTipoEndosso.GridView1)).Item("codtipoendosso")
        End If
        Try
            abrir_cn()
            comando.ExecuteNonQuery()
            cn.Close()
            ' This flag is set only after ExecuteNonQuery succeeds. On an exception erro_comum
            ' runs and the form stays open.
            wl_confirma = True

            Me.Dispose()
            Exit Sub
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help key is the form name, with "_cancela" appended in cancellation mode.
        If wc_auxtipoendosso = "N" Then
            wc_formhelp = Trim(Me.Name)
        Else
            wc_formhelp = Trim(Me.Name) & "_cancela"
        End If
        frmHelp.Show()
    End Sub
End Class
