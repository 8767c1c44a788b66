' Loads the nfe_parametros table through the shared connection cn, lets the bound controls edit
' it, and writes it back on confirm. Confirm commits pending edits, checks the title, updates the
' table, sets wl_confirma and disposes the form, while cancel disposes without saving.
Imports System.Data.OleDb

Public Class frmPreferenciasNFE

    Private Sub frmPreferenciasNFE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter must use cn before Fill runs.
        Me.Nfe_parametrosTableAdapter.Connection = cn
        Me.Nfe_parametrosTableAdapter.Fill(Me.DsNFE.nfe_parametros)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Pushes pending control text into the row so validation sees it.
        Me.BindingSource.EndEdit()
        If Not consiste_campos() Then
            Exit Sub
        End If
        Try
            Me.Nfe_parametrosTableAdapter.Update(Me.DsNFE.nfe_parametros)
            ' Set only after Update succeeds; on an error the form stays open and the flag is left
            ' unset.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub
    Function consiste_campos()
        ' Only the first row is checked and edited; with no row loaded the title counts as missing.
        If Me.DsNFE.nfe_parametros.Rows.Count = 0 Then
            mensagem("Título do RPS deve ser informado.")
            Me.MemoEdit1.Focus()
            Return False
        End If
        With Me.DsNFE.nfe_parametros.Rows(0)
            If IsDBNull(.Item("topo")) OrElse Trim(.Item("topo")) = "" Then
                mensagem("Título do RPS deve ser informado.")
                Me.MemoEdit1.Focus()
                Return False
            End If
        End With
        ' A title typed over four lines fails here even though the row value is non-empty.
        If Me.MemoEdit1.Lines.Length > 3 Then
            mensagem("Título do RPS pode conter no máximo 3 linhas.")
            Me.MemoEdit1.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is stored before the help form opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
