''' <summary>
''' Shows every insurance line from Fill_todos in a grid and returns the focused one to the caller,
''' either through confirm or a double-click on the grid. Cancelling closes the form without setting
''' wl_confirma.
''' </summary>
Public Class frmRamosSelecionar

    Private Sub frmRamosSelecionar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.RamosTableAdapter.Connection = cn
            Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        Catch ex As Exception
            ' A load error is reported through erro_comum and the form stays open.
            erro_comum()
        End Try
    End Sub

    ' Hands the chosen line to the caller through stRamo and wl_confirma.
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Me.GridView1.FocusedRowHandle < 0 Then
            mensagem("Selecione o ramo.")
            Exit Sub
        End If
        ' Every text field is trimmed, and a null becomes an empty string.
        With Me.DsetCadastro.ramos.Rows(wn_linhadev(Me.GridView1))
            stRamo.codramo = .Item("codramo")
            stRamo.nomeramo = Trim(.Item("nomeramo") & "")
            stRamo.tiporamo = Trim(.Item("tiporamo") & "")
            stRamo.tiporamoitem = Trim(.Item("tiporamoitem") & "")
        End With
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Double-click runs the same confirm handler, so the focused-row check applies there too.
        cmdConfirma.PerformClick()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
