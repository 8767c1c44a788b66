' Maintains one row of digital_doc, the table of digital document types, either adding a new type
' or renaming the one selected in frmTipoDocumentoDigital's grid, with wc_auxoperacao choosing the
' mode. On load, mode "A" copies the selected row's description into txtNome. Saving rejects an
' empty name, then runs every write inside one transaction: an insert followed by an ordem update
' keyed on the highest codigo, or a description update of the selected row. After commit the
' connection is closed, wl_confirma is set and the form disposes itself.
Imports System.Data.OleDb
Public Class frmDocDigitalManutencao

    Private Sub frmDocDigitalManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any mode other than "A" opens with an empty name box.
        If wc_auxoperacao = "A" Then
            With frmTipoDocumentoDigital.DsDigital.digital_doc.Rows(wn_linhadev(frmTipoDocumentoDigital.GridView1))
                txtNome.Text = CStr(.Item("descricao"))
            End With
        Else
            txtNome.Text = ""
        End If

    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click

        ' Only an exactly empty string is rejected, so a name made of spaces passes.
        If txtNome.Text = "" Then
            Call mensagem("Descrição do tipo de documento deve ser preenchido.")
            Exit Sub
        End If

        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' OleDb binds parameters by position, not by name, so the Add calls must follow the
        ' placeholder order.
        cmd.CommandText = "insert into digital_doc (descricao,tipouso) values (@pdescricao,@ptipouso)"
        cmd.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmd.Parameters.Add("ptipouso", OleDbType.Integer)

        cmd.Parameters.Item("pdescricao").Value = txtNome.Text
        cmd.Parameters.Item("ptipouso").Value = wn_auxvarint

        ' Sorting codigo descending and taking the top row gives the largest code, which the same
        ' transaction reads after the insert.
        Dim cmdbusca As New OleDbCommand
        cmdbusca.Connection = cn
        cmdbusca.CommandText = "select top 1 codigo from digital_doc order by codigo desc"

        Dim cmdAtualiza As New OleDbCommand
        cmdAtualiza.Connection = cn
        cmdAtualiza.CommandText = "update digital_doc set ordem=@pordem where codigo=@pordem"
        cmdAtualiza.Parameters.Add("pordem", OleDbType.Integer)

        Dim cmdedit As New OleDbCommand
        cmdedit.Connection = cn
        cmdedit.CommandText = "update digital_doc set descricao=@pdescricao where codigo=@pcodigo"
        cmdedit.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmdedit.Parameters.Add("pcodigo", OleDbType.Integer)

        cmdedit.Parameters.Item("pdescricao").Value = txtNome.Text

        ' The selected row's codigo is only read in mode "A".
        If wc_auxoperacao = "A" Then
            cmdedit.Parameters.Item("pcodigo").Value = frmTipoDocumentoDigital.DsDigital.digital_doc.Rows(wn_linhadev(frmTipoDocumentoDigital.GridView1)).Item("codigo")
        End If

        abrir_cn()
        ' BeginTransaction needs an open connection, so abrir_cn comes first, and every command is
        ' enlisted before it runs.
        Dim CTran As OleDbTransaction = cn.BeginTransaction
        cmd.Transaction = CTran
        cmdbusca.Transaction = CTran
        cmdAtualiza.Transaction = CTran
        cmdedit.Transaction = CTran

        Try
            If wc_auxoperacao = "I" Then
                cmd.ExecuteNonQuery()
                Dim wn_var As Integer
                wn_var = CInt(cmdbusca.ExecuteScalar)
                ' For example, if the largest codigo after the insert is 12, then 12 is bound to
                ' pordem.
                cmdAtualiza.Parameters.Item("pordem").Value = wn_var
                cmdAtualiza.ExecuteNonQuery()

            Else
                cmdedit.ExecuteNonQuery()
            End If
            CTran.Commit()
            cn.Close()
            ' wl_confirma becomes True only after a successful commit.
            wl_confirma = True

            Me.Dispose()

        Catch oExc As Exception
            ' Rolling back discards the insert and the ordem update together, so neither persists
            ' on its own.
            CTran.Rollback()
            erro_comum()
        End Try

    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        ' Leaving this way writes nothing and does not touch wl_confirma.
        Me.Dispose()
    End Sub

    Private Sub txtNome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        muda_enter(e, cmdSalvar)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Stores this form's trimmed name in wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
