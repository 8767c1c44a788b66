' Lets the user adjust the net premium of the proposal in the row selected on the detailed
' production grid. Loading reads that row's premium and proposal key, and confirming writes the
' new value to seg_proposta and copies it back into the in-memory row.
Imports System.Data
Imports System.Data.OleDb
Public Class frmAjustedePremio

    ''' <summary>
    ''' Proposal key read at load and used in the update's WHERE clause.
    ''' </summary>
    Private wn_proposta As Integer

    Private Sub frmAjustedePremio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim mdr As DataRow

        mdr = frmProducaoDetalhada.DsDevFinanceiro.pDetalhada.Rows(wn_linhadev(frmProducaoDetalhada.GridView1))

        calAnterior.Value = mdr.Item("premio")
        calPremioLiquido.Value = mdr.Item("premio")
        wn_proposta = mdr.Item("proposta")

        mdr = Nothing

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        If MsgBox("Confirma ajuste de prêmio ?", MsgBoxStyle.YesNo, "Ajuste") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim cm_ajusta As New OleDbCommand

        cm_ajusta.Connection = cn
        cm_ajusta.CommandText = "update seg_proposta set premioliquido=@ppremioliquido where chaveproposta=@pchaveproposta"

        ' OleDb binds parameters by position, so they must be added in the placeholders' order.
        cm_ajusta.Parameters.Add("ppremioliquido", OleDbType.Single)
        cm_ajusta.Parameters.Add("pchaveproposta", OleDbType.Integer)

        cm_ajusta.Parameters("ppremioliquido").Value = calPremioLiquido.Value
        cm_ajusta.Parameters("pchaveproposta").Value = wn_proposta

        Try

            abrir_cn()
            cm_ajusta.ExecuteNonQuery()
            cn.Close()

            Dim mdr As DataRow

            ' AcceptChanges marks the edited row unchanged, so the dataset keeps no pending change
            ' for it.
            mdr = frmProducaoDetalhada.DsDevFinanceiro.pDetalhada.Rows(wn_linhadev(frmProducaoDetalhada.GridView1))
            mdr.Item("premio") = calPremioLiquido.Value
            frmProducaoDetalhada.DsDevFinanceiro.AcceptChanges()
            mdr = Nothing


            Me.Dispose()

        Catch ex As Exception

            ' On failure the form stays open.
            erro_comum()

        End Try

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        Me.Dispose()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        'Help do Form

        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub
End Class
