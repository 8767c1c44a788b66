''' <summary>
''' Lets the user pick one insurance line from those Fill_pessoais loads, with the first one
''' preselected, and returns it to the caller through stRamo and wl_confirma. Cancelling closes the
''' form without setting wl_confirma.
''' </summary>
Public Class frmRamosPessoais

    Private Sub frmRamosPessoais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_pessoais(Me.DsetCadastro.ramos)
        If Me.DsetCadastro.ramos.Rows.Count <> 0 Then Me.cmbRamo.EditValue = Me.DsetCadastro.ramos.Rows(0).Item("codramo")
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Me.cmbRamo.EditValue Is Nothing Then
            mensagem("Ramo deve ser informado.")
            Exit Sub
        End If
        ' The chosen line goes back through stRamo, and wl_confirma lets the caller go on.
        Dim wDrow As DataRow = Me.DsetCadastro.ramos.Select("codramo=" & CInt(Me.cmbRamo.EditValue))(0)
        stRamo.codramo = wDrow("codramo")
        stRamo.nomeramo = Trim(wDrow("nomeramo") & "")
        stRamo.tiporamo = wDrow("tiporamo") & ""
        stRamo.tiporamoitem = wDrow("tiporamoitem") & ""
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
