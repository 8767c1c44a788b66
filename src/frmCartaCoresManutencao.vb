' Adds or edits one row of cartas_cores, which holds a description and five colour names for
' client text, card text, client background, card background and border. On load, a wc_auxoperacao
' of "A" copies the row selected in the frmCartaCores grid into the fields; any other value starts
' from black text and border on white backgrounds. Each colour picker repaints its own part of the
' preview panels as it changes. Confirm runs an INSERT when wc_auxoperacao is "I" and otherwise an
' UPDATE keyed by that same grid row's codcor, then sets wl_confirma and disposes the form.
Imports System.Data.OleDb

Public Class frmCartaCoresManutencao

    ''' <summary>
    ''' Runs on every activation, not only the first, so focus returns to the description with the
    ''' caret left unselected each time the form comes to the front.
    ''' </summary>
    Private Sub frmCartaCoresManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        txtCor.Focus()
        txtCor.SelectionLength = 0
    End Sub

    Private Sub frmCartaCoresManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim linha As DataRow

        If wc_auxoperacao = "A" Then
            ' The grid's current row position is used directly as an index into the DataTable, so
            ' both must list rows in the same order; the save path reads the row the same way.
            linha = frmCartaCores.ds.Tables("cartas_cores").Rows(frmCartaCores.dbgCores.CurrentRow.Index)
            txtCor.Text = linha("descricao")
            ' The stored strings are the Color.Name values written by confirm, so a colour
            ' round-trips by name: Color.Red is saved as "Red" and FromName("Red") yields Red
            ' again.
            cmbLetraCliente.Color = Color.FromName(linha("letracliente"))
            cmbLetraCarta.Color = Color.FromName(linha("letracarta"))
            cmbFundoCliente.Color = Color.FromName(linha("fundocliente"))
            cmbFundoCarta.Color = Color.FromName(linha("fundocarta"))
            cmbBorda.Color = Color.FromName(linha("borda"))
            linha = Nothing
            ' The preview is painted here from the freshly loaded colours, so it matches the
            ' stored row as soon as the form opens.
            pnlLinha1.BackColor = cmbBorda.Color
            pnlLinha2.BackColor = cmbBorda.Color
            pnlLinha3.BackColor = cmbBorda.Color
            pnlColuna1.BackColor = cmbBorda.Color
            pnlColuna2.BackColor = cmbBorda.Color
            lblTit.ForeColor = cmbLetraCliente.Color
            lblDes.ForeColor = cmbLetraCarta.Color
            pnlTit.BackColor = cmbFundoCliente.Color
            pnlDes.BackColor = cmbFundoCarta.Color
        Else
            ' Every mode other than "A", including "I", starts from these defaults, with the
            ' preview set to the same colours as the pickers.
            txtCor.Clear()
            cmbLetraCliente.Color = Color.Black
            cmbLetraCarta.Color = Color.Black
            cmbFundoCliente.Color = Color.White
            cmbFundoCarta.Color = Color.White
            cmbBorda.Color = Color.Black
            pnlLinha1.BackColor = Color.Black
            pnlLinha2.BackColor = Color.Black
            pnlLinha3.BackColor = Color.Black
            pnlColuna1.BackColor = Color.Black
            pnlColuna2.BackColor = Color.Black
            lblTit.ForeColor = Color.Black
            lblDes.ForeColor = Color.Black
            pnlTit.BackColor = Color.White
            pnlDes.BackColor = Color.White
        End If

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Only a completely empty description is rejected; text made only of spaces passes this
        ' check.
        If txtCor.Text = "" Then
            mensagem("Nome do padrão de cor deve ser preenchido.")
            txtCor.Focus()
            Exit Sub
        End If

        Dim cmd As New OleDbCommand

        ' Any wc_auxoperacao other than "I" builds the UPDATE, so an unexpected value edits the
        ' selected row instead of inserting.
        If wc_auxoperacao = "I" Then
            cmd.CommandText = "insert into cartas_cores (descricao,letracliente,letracarta,fundocliente,fundocarta,borda) values (@pdescricao,@pletracliente,@pletracarta,@pfundocliente,@pfundocarta,@pborda)"
        Else
            cmd.CommandText = "update cartas_cores set descricao=@pdescricao,letracliente=@pletracliente,letracarta=@pletracarta,fundocliente=@pfundocliente,fundocarta=@pfundocarta,borda=@pborda where codcor=@pcodcor"
        End If
        ' OleDb binds parameters by position, not by name, so these Add calls must follow the
        ' order of the placeholders in the SQL text.
        cmd.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmd.Parameters.Add("pletracliente", OleDbType.VarChar)
        cmd.Parameters.Add("pletracarta", OleDbType.VarChar)
        cmd.Parameters.Add("pfundocliente", OleDbType.VarChar)
        cmd.Parameters.Add("pfundocarta", OleDbType.VarChar)
        cmd.Parameters.Add("pborda", OleDbType.VarChar)
        If wc_auxoperacao = "I" Then
            cmd.Parameters("pdescricao").Value = txtCor.Text
            cmd.Parameters("pletracliente").Value = cmbLetraCliente.Color.Name
            cmd.Parameters("pletracarta").Value = cmbLetraCarta.Color.Name
            cmd.Parameters("pfundocliente").Value = cmbFundoCliente.Color.Name
            cmd.Parameters("pfundocarta").Value = cmbFundoCarta.Color.Name
            cmd.Parameters("pborda").Value = cmbBorda.Color.Name
        Else
            ' Added after the six colour parameters because @pcodcor is the last placeholder, in
            ' the WHERE clause.
            cmd.Parameters.Add("pcodcor", OleDbType.Integer)
            cmd.Parameters("pdescricao").Value = txtCor.Text
            cmd.Parameters("pletracliente").Value = cmbLetraCliente.Color.Name
            cmd.Parameters("pletracarta").Value = cmbLetraCarta.Color.Name
            cmd.Parameters("pfundocliente").Value = cmbFundoCliente.Color.Name
            cmd.Parameters("pfundocarta").Value = cmbFundoCarta.Color.Name
            cmd.Parameters("pborda").Value = cmbBorda.Color.Name
            ' The key comes from the grid's current row again, so the selection in frmCartaCores
            ' must not have moved since the form loaded.
            cmd.Parameters("pcodcor").Value = frmCartaCores.ds.Tables("cartas_cores").Rows(frmCartaCores.dbgCores.CurrentRow.Index).Item("codcor")
        End If
        cmd.Connection = cn

        ' If any step fails, control goes to erro_comum, wl_confirma stays unchanged and the form
        ' remains open with the user's entries.
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' Set only after ExecuteNonQuery succeeds. Cancel leaves it untouched, so True means a
            ' row was written.
            wl_confirma = True
            Dispose()
        Catch ex As Exception
            erro_comum()
        End Try

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes the form without saving and without setting wl_confirma.
        Dispose()
    End Sub

    ''' <summary>
    ''' The border colour is applied to all five line and column panels that outline the preview.
    ''' </summary>
    Private Sub cmbBorda_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorda.EditValueChanged
        pnlLinha1.BackColor = cmbBorda.Color
        pnlLinha2.BackColor = cmbBorda.Color
        pnlLinha3.BackColor = cmbBorda.Color
        pnlColuna1.BackColor = cmbBorda.Color
        pnlColuna2.BackColor = cmbBorda.Color
    End Sub

    Private Sub cmbLetraCliente_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLetraCliente.EditValueChanged
        lblTit.ForeColor = cmbLetraCliente.Color
    End Sub

    Private Sub cmbLetraCarta_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLetraCarta.EditValueChanged
        lblDes.ForeColor = cmbLetraCarta.Color
    End Sub

    Private Sub cmbFundoCliente_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFundoCliente.EditValueChanged
        pnlTit.BackColor = cmbFundoCliente.Color
    End Sub

    Private Sub cmbFundoCarta_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFundoCarta.EditValueChanged
        pnlDes.BackColor = cmbFundoCarta.Color
    End Sub

    ''' <summary>
    ''' The Enter-key chain visits txtCor, the two text colours, the two backgrounds, the border and
    ''' then cmdConfirma, each handler passing the next control to muda_enter.
    ''' </summary>
    Private Sub txtCor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCor.KeyPress
        muda_enter(e, cmbLetraCliente)
    End Sub

    Private Sub cmbLetraCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbLetraCliente.KeyPress
        muda_enter(e, cmbLetraCarta)
    End Sub

    Private Sub cmbLetraCarta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbLetraCarta.KeyPress
        muda_enter(e, cmbFundoCliente)
    End Sub

    Private Sub cmbFundoCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbFundoCliente.KeyPress
        muda_enter(e, cmbFundoCarta)
    End Sub

    Private Sub cmbFundoCarta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbFundoCarta.KeyPress
        muda_enter(e, cmbBorda)
    End Sub

    Private Sub cmbBorda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbBorda.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's own name is stored in wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
