Imports System.Data.OleDb

Public Class frmBuscarVeiculo

    Private Sub frmBuscarVeiculo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The search starts from the vehicle text already typed into frmPropostaAuto.
        txtBusca.Text = Trim(frmPropostaAuto.txtVeiculo.Text)
        carrega_grid()
    End Sub

    Function carrega_grid()
        Dim cm As New OleDbCommand
        cm.Connection = cnSuporte
        ' Description is matched anywhere, but brand only at the start: "GOL" finds descriptions
        ' containing it and brands beginning with it. The vehicle table is read through cnSuporte,
        ' not the main connection.
        cm.CommandText = "select codigo,tipo,marca,descr,codigofipe from veiculos where descr like @pdescr or marca like @pmarca order by marca,descr"
        cm.Parameters.Add("pdescr", OleDbType.VarChar).Value = "%" & Trim(txtBusca.Text) & "%"
        cm.Parameters.Add("pmarca", OleDbType.VarChar).Value = Trim(txtBusca.Text) & "%"
        ' Cleared before the fill, so a failed query leaves the grid empty.
        DsetAuto.veiculos.Clear()
        Try
            Dim adp As New OleDbDataAdapter(cm)
            adp.Fill(DsetAuto.veiculos)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub cmdBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscar.Click
        carrega_grid()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click, GridControl1.DoubleClick
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        With DsetAuto.veiculos.Rows(wn_linhadev(Me.GridView1))
            wc_veiculofipeaux = Trim(.Item("marca").ToString & " " & .Item("descr").ToString)
            ' A vehicle without a FIPE code passes 0.
            wn_codigofipeaux = IIf(IsDBNull(.Item("codigofipe")), 0, .Item("codigofipe"))
        End With
        frmPropostaAuto.txtVeiculo.Text = wc_veiculofipeaux
        frmPropostaAuto.SpinEdit7.EditValue = wn_codigofipeaux
        ' Commits the two values written above to the proposal's binding source; wl_confirmanivel2
        ' then marks that a vehicle was chosen.
        frmPropostaAuto.SegitensautoBindingSource.EndEdit()
        wl_confirmanivel2 = True
        Me.Dispose()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
