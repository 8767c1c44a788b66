Imports System.Data.OleDb

Public Class frmSeguradorasFicha

    ' wn_codaux holds the insurer's codseg, or 0 for a new one (set by frmSeguradoras).
    Private Sub frmSeguradorasFicha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wn_codaux = 0 Then
            Me.Text = "Seguradoras - Ficha (Nova)"
            Exit Sub
        End If
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill_codseg(Me.DsetCadastro.seguradoras, wn_codaux)
        If DsetCadastro.seguradoras.Rows.Count = 0 Then Exit Sub
        With DsetCadastro.seguradoras.Rows(0)
            txtDescricao.Text = .Item("descricao").ToString
            txtRazao.Text = .Item("razao").ToString
            txtCNPJ.Text = .Item("cnpj").ToString
            memObs.Text = .Item("obs").ToString
        End With
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Informe o nome da seguradora.")
            txtDescricao.Focus()
            Exit Sub
        End If
        If Trim(txtCNPJ.Text) <> "" AndAlso Not Valida_CNPJ(txtCNPJ.Text) Then
            mensagem("CNPJ inválido.")
            txtCNPJ.Focus()
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select top 1 codseg from seguradoras where descricao=@pdescricao and codseg<>@pcodseg"
        cm.Parameters.Add("pdescricao", OleDbType.VarChar).Value = Trim(txtDescricao.Text)
        cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = wn_codaux
        Try
            abrir_cn()
            Dim wo_existe As Object = cm.ExecuteScalar
            If Not IsNothing(wo_existe) AndAlso Not IsDBNull(wo_existe) Then
                cn.Close()
                mensagem("Seguradora já cadastrada.")
                Exit Sub
            End If
            cm.Parameters.Clear()
            If wn_codaux = 0 Then
                cm.CommandText = "select max(ordem) from seguradoras"
                Dim wo_max As Object = cm.ExecuteScalar
                cm.CommandText = "insert into seguradoras (descricao,razao,cnpj,obs,tipocalculo,codigosusep,ordem) values (@pdescricao,@prazao,@pcnpj,@pobs,'P','00000',@pordem)"
                cm.Parameters.Add("pdescricao", OleDbType.VarChar).Value = Trim(txtDescricao.Text)
                cm.Parameters.Add("prazao", OleDbType.VarChar).Value = Trim(txtRazao.Text)
                cm.Parameters.Add("pcnpj", OleDbType.VarChar).Value = Trim(txtCNPJ.Text)
                cm.Parameters.Add("pobs", OleDbType.VarChar).Value = memObs.Text
                cm.Parameters.Add("pordem", OleDbType.Integer).Value = IIf(IsDBNull(wo_max), 0, wo_max) + 1
            Else
                cm.CommandText = "update seguradoras set descricao=@pdescricao,razao=@prazao,cnpj=@pcnpj,obs=@pobs where codseg=@pcodseg"
                cm.Parameters.Add("pdescricao", OleDbType.VarChar).Value = Trim(txtDescricao.Text)
                cm.Parameters.Add("prazao", OleDbType.VarChar).Value = Trim(txtRazao.Text)
                cm.Parameters.Add("pcnpj", OleDbType.VarChar).Value = Trim(txtCNPJ.Text)
                cm.Parameters.Add("pobs", OleDbType.VarChar).Value = memObs.Text
                cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = wn_codaux
            End If
            cm.ExecuteNonQuery()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name.ToString)
        frmHelp.Show()
    End Sub
End Class
