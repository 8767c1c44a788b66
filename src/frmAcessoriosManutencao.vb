' Edits one accessory record: it inserts a new one or updates the row selected in the
' frmAcessorios grid, depending on the shared flag wc_auxoperacao, where "I" means insert. On
' load, the group lookup is filled through the shared connection cn. When not inserting, the
' fields are then prefilled from the selected grid row. Confirming checks the description, writes
' through a parameterized OleDb command, sets wl_confirma to True and closes the form, while
' cancelling closes without setting it.
Imports System.Data.OleDb

Public Class frmAcessoriosManutencao

    Private Sub frmAcessoriosManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'Carrega combo
        Call carrega_combos()

        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else

            ' The row is taken from the caller form's dataset at the index that wn_linhadev gives
            ' for its grid, so frmAcessorios must still hold that selection.
            Dim row As DataRow = frmAcessorios.DsetCadastro.acessorios.Rows(wn_linhadev(frmAcessorios.GridView1))

            txtDescricao.Text = Trim(row("descr"))

            ' Setting the group here overrides the first-group default chosen by carrega_combos,
            ' which runs earlier in this handler.
            LookUpEdit1.EditValue = row("codgrupoacessorio")

            row = Nothing

        End If

    End Sub

    Public Function carrega_combos()

        'Carrega Grupo de acessórios
        ApoiogrupoacessorioTableAdapter.Connection = cn
        ApoiogrupoacessorioTableAdapter.Fill(Me.DsetApoio.apoiogrupoacessorio)
        ' Defaults the lookup to the first group, so the table needs at least one row or Rows(0)
        ' throws.
        LookUpEdit1.EditValue = Me.DsetApoio.apoiogrupoacessorio.Rows(0).Item("codgrupoacessorio")

        carrega_combos = True

    End Function


    '*******************************************************************
    ' CONFIRMAR 
    '******************************************************************
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        'Valida o preenchimento de Descrição 
        If txtDescricao.Text = "" Then
            ' Only an empty description is refused, so text made of spaces passes.
            Call mensagem("Descrição do acessório deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If


        Dim cmdgrava As New OleDbCommand

        cmdgrava.Connection = cn

        'Rotina de inclusão
        If wc_auxoperacao = "I" Then
            cmdgrava.CommandText = "insert into acessorios (descr,codgrupoacessorio) values (@pdescr,@pcodgrupoacessorio)"
            ' OleDb binds parameters by position rather than by name, so they are added in the
            ' same order as the placeholders appear in the SQL.
            cmdgrava.Parameters.Add("pdescr", OleDbType.VarChar)
            cmdgrava.Parameters.Add("pcodgrupoacessorio", OleDbType.Integer)
            cmdgrava.Parameters("pdescr").Value = txtDescricao.Text
            cmdgrava.Parameters("pcodgrupoacessorio").Value = LookUpEdit1.EditValue
        Else
            cmdgrava.CommandText = "update acessorios set descr=@pdescr,codgrupoacessorio=@pcodgrupoacessorio where chaveacessorio=@pchaveacessorio"
            cmdgrava.Parameters.Add("pdescr", OleDbType.VarChar)
            cmdgrava.Parameters.Add("pcodgrupoacessorio", OleDbType.Integer)
            cmdgrava.Parameters.Add("pchaveacessorio", OleDbType.Integer)
            cmdgrava.Parameters("pdescr").Value = txtDescricao.Text
            cmdgrava.Parameters("pcodgrupoacessorio").Value = LookUpEdit1.EditValue
            ' The key is read from the same grid row used on load, so the update targets the
            ' record that was displayed.
            Dim row As DataRow = frmAcessorios.DsetCadastro.acessorios.Rows(wn_linhadev(frmAcessorios.GridView1))
            cmdgrava.Parameters("pchaveacessorio").Value = row("chaveacessorio")
            row = Nothing
        End If

        Try
            Call abrir_cn()
            cmdgrava.ExecuteNonQuery()
            cn.Close()
            ' wl_confirma tells the caller the record was saved; on an exception it is not set
            ' here and the form stays open.
            wl_confirma = True
            Me.Close()
        Catch ex As Exception
            Call erro_comum()
        End Try


    End Sub
    '*******************************************************************
    ' CANCELA
    '******************************************************************
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Close()
    End Sub

    '*******************************************************************
    ' TECLA DE AJUDA
    '******************************************************************
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        ' Passes this form's name to frmHelp through the shared wc_formhelp, which must be set
        ' before Show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()


    End Sub
End Class
