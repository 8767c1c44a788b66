' Inserts a new vehicle-use description into usoveiculo or renames the row selected in
' frmUsoVeiculos's grid, chosen by the shared wc_auxoperacao flag, where "I" means insert. Callers
' must set that flag and, for edits, keep the grid row selected while this form is open. Writes
' run in one transaction, and wl_confirma becomes True only after a commit.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmUsoVeiculoManutencao

    Private Sub frmUsoVeiculoManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            ' In edit mode the current text comes from the DsetAuto row at the index wn_linhadev
            ' returns for the grid.
            Me.txtDescricao.Text = frmUsoVeiculos.DsetAuto.usoveiculo.Rows(wn_linhadev(frmUsoVeiculos.GridView1)).Item("descruso")
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Whitespace-only input counts as empty, so nothing touches the database.
        If Trim(Me.txtDescricao.Text) = "" Then
            mensagem("Informe a descrição.")
            Me.txtDescricao.Focus()
            Exit Sub
        End If


        Dim comm, comm_ordem, comm_seq As New OleDbCommand

        comm.Connection = cn
        comm_ordem.Connection = cn
        comm_seq.Connection = cn

        If wc_auxoperacao = "I" Then
            comm.CommandText = "insert into usoveiculo (descruso) values (@pdescruso)"
            comm.Parameters.Add("pdescruso", OleDbType.VarChar)
            comm.Parameters("pdescruso").Value = Trim(Me.txtDescricao.Text)
            ' Run after the insert, within the same transaction, this reads the highest coduso as
            ' the new row's key.
            comm_ordem.CommandText = "select top 1 coduso from usoveiculo order by coduso desc"
            ' The new row's ordem is set to that same coduso value.
            comm_seq.CommandText = "update usoveiculo set ordem=@pordem where coduso=@pordem"
            comm_seq.Parameters.Add("pordem", OleDbType.Integer)
        Else
            comm.CommandText = "update usoveiculo set descruso=@pdescruso where coduso=@pcoduso"
            comm.Parameters.Add("pdescruso", OleDbType.VarChar)
            comm.Parameters.Add("pcoduso", OleDbType.Integer)
            comm.Parameters("pdescruso").Value = Trim(Me.txtDescricao.Text)
            comm.Parameters("pcoduso").Value = frmUsoVeiculos.DsetAuto.usoveiculo.Rows(wn_linhadev(frmUsoVeiculos.GridView1)).Item("coduso")
        End If


        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim translocal As OleDbTransaction
        ' Grouping the insert with the ordem update means a failure in either rolls both back.
        translocal = cn.BeginTransaction
        comm.Transaction = translocal
        comm_seq.Transaction = translocal
        comm_ordem.Transaction = translocal

        Try
            comm.ExecuteNonQuery()

            If wc_auxoperacao = "I" Then
                comm_seq.Parameters("pordem").Value = comm_ordem.ExecuteScalar
                comm_seq.ExecuteNonQuery()
            End If

            translocal.Commit()
            cn.Close()
            wl_confirma = True
            ' Dispose runs only after a commit; on error the form stays open with the typed text.
            Dispose()
        Catch ex As Exception
            translocal.Rollback()
            erro_comum()
        End Try
    End Sub


    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The shared wc_formhelp is set before frmHelp opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
