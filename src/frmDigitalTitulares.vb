Imports System.Data.OleDb

Public Class frmDigitalTitulares
    ' Holders of the personal-lines proposal in wn_digitalcodorigem; each holder's files use digital origin 8.
    Private tbTitulares As DataTable
    ''' <summary>
    ''' Keeps the proposal key, because wn_digitalcodorigem is overwritten with a holder key while
    ''' the file form is open.
    ''' </summary>
    Private wn_chaveproposta As Integer

    Private Sub frmDigitalTitulares_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires on hiding; the list is reloaded only when the form becomes
        ' visible.
        If Not Me.Visible Then Exit Sub
        wn_chaveproposta = wn_digitalcodorigem
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from seg_itenspessoas where chaveproposta=@pchaveproposta order by titular"
        cmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd.Parameters("pchaveproposta").Value = wn_chaveproposta
        ' A new table on each showing keeps earlier holders from piling up.
        tbTitulares = New DataTable
        Try
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(tbTitulares)
        Catch ex As Exception
            erro_comum()
        End Try
        GridControl1.DataSource = tbTitulares
        ' After a failed query the table is empty, so this message follows the error.
        If tbTitulares.Rows.Count = 0 Then mensagem("Proposta sem titulares cadastrados.")
    End Sub

    Private Sub cmdDigital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDigital.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The selected holder's key and name are placed in shared variables before the file form
        ' opens.
        With tbTitulares.Rows(wn_linhadev(GridView1))
            wn_digitalorigem = 8
            wn_digitalcodorigem = .Item("chaveitem")
            wc_tituloarqdigital = Trim(.Item("titular").ToString)
            wc_subarqdigital = "Documentos digitais do titular selecionado."
        End With
        wc_formdigital = Me.Name
        ' Disposing the default instance makes ShowDialog open a fresh form that reads the values
        ' just set.
        frmArqDigital.Dispose()
        frmArqDigital.ShowDialog()
        ' ShowDialog blocks, so this restores the proposal key only after the file form closes.
        wn_digitalcodorigem = wn_chaveproposta
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        cmdDigital_Click(cmdDigital, EventArgs.Empty)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
