''' <summary>
''' Edits one payment form as a modal dialog opened by frmFormaPagamento, in insert or alter mode
''' according to wc_auxoperacao. In alter mode, both loading and saving read the row selected in
''' frmFormaPagamento's grid through its Public ds, so that selection must not change while the
''' dialog is open. Saving runs one insert or update, then sets wl_confirma True and disposes the
''' dialog, which tells the caller to reload. Cancelling leaves wl_confirma False.
''' </summary>
Public Class frmFormaPagamentoManutencao

    Private Sub frmFormaPagamentoManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
            chkCheque.Checked = False
            chkTerceiros.Checked = False
        Else
            ' The grid row index is used directly as the ds row index, which holds because the
            ' listing fills its grid in table order.
            With frmFormaPagamento.ds.Tables("tipopagamento").Rows(frmFormaPagamento.dbgApoio.CurrentRow.Index)
                txtDescricao.Text = Trim(.Item("descrtipo").ToString)
                chkCheque.Checked = (.Item("icheque").ToString = "S")
                chkTerceiros.Checked = (.Item("iterceiros").ToString = "S")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' A blank or spaces-only description is rejected before any SQL is built.
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Descrição da forma de pagamento deve ser preenchida.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        If wc_auxoperacao = "I" Then
            ' New rows are created with padrao 'N' and status 'A', so the listing allows them to
            ' be altered and deleted.
            cm.CommandText = "insert into tipopagamento (descrtipo,icheque,iterceiros,padrao,status,ordem) values (@pdescrtipo,@picheque,@piterceiros,'N','A',@pordem)"
        Else
            cm.CommandText = "update tipopagamento set descrtipo=@pdescrtipo,icheque=@picheque,iterceiros=@piterceiros where chavetipopagto=@pchave"
        End If
        ' OleDb binds by position, so parameters are added in placeholder order. pdescrtipo,
        ' picheque and piterceiros come first in both statements, and the fourth parameter depends
        ' on the mode.
        cm.Parameters.Add("pdescrtipo", OleDb.OleDbType.VarChar).Value = Trim(txtDescricao.Text)
        cm.Parameters.Add("picheque", OleDb.OleDbType.VarChar).Value = IIf(chkCheque.Checked, "S", "N")
        cm.Parameters.Add("piterceiros", OleDb.OleDbType.VarChar).Value = IIf(chkTerceiros.Checked, "S", "N")
        With frmFormaPagamento.ds.Tables("tipopagamento")
            If wc_auxoperacao = "I" Then
                ' The new ordem is one above the highest ordem loaded. For example, with 3 as the
                ' maximum the new row gets 4. With an empty table Compute returns DBNull, so the
                ' new row gets 0 + 1 = 1.
                cm.Parameters.Add("pordem", OleDb.OleDbType.Integer).Value = IIf(IsDBNull(.Compute("max(ordem)", "")), 0, .Compute("max(ordem)", "")) + 1
            Else
                cm.Parameters.Add("pchave", OleDb.OleDbType.Integer).Value = .Rows(frmFormaPagamento.dbgApoio.CurrentRow.Index)("chavetipopagto")
            End If
        End With
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' This line is reached only after ExecuteNonQuery succeeds. On an error, erro_comum
            ' runs and the dialog stays open for another try.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub txtDescricao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescricao.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
