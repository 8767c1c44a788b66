' Renames a field description stored in one of two tables, picked by the shared flag
' wc_tipocampoextra. On load, the text box is filled from wc_auxvarchar. On confirm, the text is
' trimmed and must not be empty. The code then looks for the same description under a different
' key, and only if none exists does it update the row keyed by wn_auxvarint. A successful update
' sets wl_confirmanivel2 and disposes the form, while cancel just closes it.
Option Explicit On

Imports System.Data.OleDb

Public Class frmCamposSeguroAlterar

    Private Sub frmCamposSeguroAlterar_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        txtDescricao.Focus()
        ' Activated runs each time the form regains focus, so clearing the selection stops the
        ' cursor from landing with the whole description highlighted.
        txtDescricao.SelectionLength = 0

    End Sub

    Private Sub frmCamposSeguroAlterar_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        txtDescricao.Text = wc_auxvarchar

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' The trimmed text is both validated and saved, so "  Nome " is stored as "Nome" and a
        ' blank-only entry is rejected.
        txtDescricao.Text = Trim(txtDescricao.Text)

        If txtDescricao.Text = "" Then
            Call mensagem("Nome do campo deve ser informado.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim wst_existe As Boolean = False
        Dim rst_alterar As OleDbDataReader
        Dim wcom_alterar As OleDbCommand
        Dim wcom_existe As OleDbCommand

        wcom_existe = New OleDbCommand

        wcom_existe.Connection = cn
        ' "C" chooses the capa table; any other value falls through to the item table.
        If wc_tipocampoextra = "C" Then
            ' Excluding the row's own key lets an unchanged name be saved without being reported
            ' as a duplicate.
            wcom_existe.CommandText = "select chavecampo from apoiocampossegurocapa where descricao=@pdescricao and chavecampo<>@pchavecampo"
        Else
            wcom_existe.CommandText = "select chavecampo from apoiocamposseguroitem where descricao=@pdescricao and chavecampo<>@pchavecampo"
        End If
        ' OleDb binds parameters by position, so these Add calls must follow the placeholder order
        ' in the SQL.
        wcom_existe.Parameters.Add("pdescricao", OleDbType.VarChar)
        wcom_existe.Parameters.Add("pchavecampo", OleDbType.Integer)
        wcom_existe.Parameters("pdescricao").Value = txtDescricao.Text
        wcom_existe.Parameters("pchavecampo").Value = wn_auxvarint

        Try

            Call abrir_cn()

            rst_alterar = wcom_existe.ExecuteReader()

            If rst_alterar.Read = True Then
                wst_existe = True
            End If

            rst_alterar.Close()

            cn.Close()

            If wst_existe = True Then
                Call mensagem("Nome do Campo: " & txtDescricao.Text & " já cadastrado.")
                Exit Sub
            End If

        Catch ex As Exception
            Call erro_comum()
            Exit Sub
        End Try

        wcom_alterar = New OleDbCommand

        wcom_alterar.Connection = cn
        If wc_tipocampoextra = "C" Then
            wcom_alterar.CommandText = "update apoiocampossegurocapa set descricao=@pdescricao where chavecampo=@pchavecampo"
        Else
            wcom_alterar.CommandText = "update apoiocamposseguroitem set descricao=@pdescricao where chavecampo=@pchavecampo"
        End If
        wcom_alterar.Parameters.Add("pdescricao", OleDbType.VarChar)
        wcom_alterar.Parameters.Add("pchavecampo", OleDbType.Integer)
        wcom_alterar.Parameters("pdescricao").Value = txtDescricao.Text
        With frmCamposSeguro
            wcom_alterar.Parameters("pchavecampo").Value = wn_auxvarint
        End With

        Try

            Call abrir_cn()

            wcom_alterar.ExecuteNonQuery()

            cn.Close()

            ' The flag is raised only after the update succeeds; cancel and error paths leave it
            ' as it was.
            wl_confirmanivel2 = True
            Me.Dispose()

        Catch ex As Exception

            Call erro_comum()

        End Try

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        Me.Close()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub

End Class
