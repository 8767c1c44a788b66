''' <summary>
''' Takes the registration number the user received, checks it with validaRegistro, and stores it
''' with today's date in the controle table and in the in-memory dsParametros copy. The in-memory
''' copy is changed only after the database update succeeds. wl_confirma tells the caller that
''' registration went through.
''' </summary>
Public Class frmRegistro

    Private Sub frmRegistro_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Focus returns to the number box every time the form is activated, not only when it first
        ' opens.
        txtRegistro.Focus()
    End Sub

    Private Sub frmRegistro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtRegistro.Clear()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtRegistro.Text) = "" Then
            Call mensagem("Digite o Número do Registro que você recebeu por email.")
            txtRegistro.Focus()
            Exit Sub
        End If

        If Not validaRegistro(Trim(txtRegistro.Text)) Then
            Call mensagem("Numero de Registro Inválido.")
            txtRegistro.SelectAll()
            txtRegistro.Focus()
            Exit Sub
        End If

        ' Only the number and the date from which the serial is registered are stored; the licence
        ' itself (serial, validade, conferencia) comes from the licence service.
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' The update has no where clause, so it sets primeira to '0' on every row of controle.
        cmd.CommandText = "update controle set registro=@pregistro,primeira='0',datapregistro=@pdatapregistro"
        cmd.Parameters.Add("pregistro", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pdatapregistro", OleDb.OleDbType.Date)
        cmd.Parameters("pregistro").Value = Trim(txtRegistro.Text)
        cmd.Parameters("pdatapregistro").Value = Today
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' Rows(0) of the loaded controle table is brought in line with the database, so later
        ' reads see the new values without reloading.
        With dsParametros.Tables("controle").Rows(0)
            .Item("registro") = Trim(txtRegistro.Text)
            .Item("primeira") = "0"
            .Item("datapregistro") = Today
        End With
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub txtRegistro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRegistro.KeyPress
        ' The key is discarded whenever so_numeros returns True.
        e.Handled = so_numeros(e, txtRegistro)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name.ToString)
        frmHelp.Show()
    End Sub

End Class
