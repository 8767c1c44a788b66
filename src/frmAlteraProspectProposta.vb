' Edits the prospect date, status and notes of one proposal row that frmProspect already holds in
' its dataset, then writes them back to seg_proposta. On load, the status combo is filled first so
' the stored status can be selected, then the controls are filled from that proposal row.
' Confirming runs a parameterized update keyed on the row's codchaveproposta and closes the form
' only if it succeeds.
Imports System.Data.OleDb

Public Class frmAlteraProspectProposta

    Dim wn_indice As Integer

    Private Sub frmAlteraProspectProposta_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        dteData.Focus()
    End Sub

    Private Sub frmAlteraProspectProposta_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Call carrega_combos()

        ' The indice column of the prospect grid's current row gives the position of the matching
        ' row in the proposta table, and saving reuses the same index.
        wn_indice = frmProspect.DsetOutros.prospect.Rows(wn_linhadev(frmProspect.GridView1))("indice")

        With frmProspect
            dteData.DateTime = .ds.Tables("proposta").Rows(wn_indice)("dataprospect")
            txtObs.Text = .ds.Tables("proposta").Rows(wn_indice)("obsprospect").ToString()
            cmbStatus.EditValue = .ds.Tables("proposta").Rows(wn_indice)("statusprospect")
        End With

    End Sub
    
    Function carrega_combos()

        ApoiostatusprospectTableAdapter.Connection = cn
        ApoiostatusprospectTableAdapter.Fill(DsetApoio.apoiostatusprospect)
        ' Preselects the first status, which Load then replaces with the stored status.
        cmbStatus.ItemIndex = 0
        Return True

    End Function

    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancela.Click

        If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then Me.Dispose()

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdConfirma.Click

        If MsgBox("Pode salvar contato ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then Exit Sub
        Dim cm_grava As New OleDb.OleDbCommand
        cm_grava.Connection = cn
        cm_grava.CommandText = "update seg_proposta set dataprospect=@pdataprospect,statusprospect=@pstatusprospect,obsprospect=@pobsprospect where chaveproposta=@pchaveproposta"
        ' OleDb binds parameters by position, so these must stay in the same order as the
        ' placeholders in the SQL.
        cm_grava.Parameters.Add("pdataprospect", System.Data.OleDb.OleDbType.Date)
        cm_grava.Parameters.Add("pstatusprospect", System.Data.OleDb.OleDbType.Integer)
        cm_grava.Parameters.Add("pobsprospect", System.Data.OleDb.OleDbType.VarChar)
        cm_grava.Parameters.Add("pchavepropect", System.Data.OleDb.OleDbType.Integer)

        cm_grava.Parameters("pdataprospect").Value = dteData.DateTime
        cm_grava.Parameters("pstatusprospect").Value = cmbStatus.EditValue
        cm_grava.Parameters("pobsprospect").Value = txtObs.Text
        With frmProspect
            cm_grava.Parameters("pchavepropect").Value = .ds.Tables("proposta").Rows(wn_indice)("codchaveproposta")
        End With
        Try

            Call abrir_cn()
            cm_grava.ExecuteNonQuery()
            cn.Close()
            ' This is set only after the update runs; on an exception erro_comum is called and the
            ' form stays open.
            wl_confirma = True
            Me.Dispose()

        Catch ex As Exception

            Call erro_comum()

        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pctHelp.Click

        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
