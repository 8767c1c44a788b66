' Edits or creates a ramo record, using the shared wc_auxoperacao flag to choose the mode. On Load
' with "A", the controls are filled from the selected row of frmRamos' grid and the type options
' are locked. Otherwise the controls keep their insert defaults. Save checks the name and the IOF
' percentage, then runs the SQL over the shared connection cn inside one transaction. In insert
' mode it also sets the new row's ordem and creates two default endorsement types for it. In
' update mode it changes only the name and IOF. A successful save sets wl_confirma.
Imports System.Data.OleDb
Public Class frmRamosManutencao

    ''' <summary>
    ''' Runs each time the form regains focus: the caret goes back to the name box with no text
    ''' selected.
    ''' </summary>
    Private Sub frmRamosManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtRamo.Focus()
        txtRamo.SelectionLength = 0
    End Sub

    Private Sub frmRamosManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wDrow As DataRow

        ' These are the insert defaults: RE with description detail, an empty name and an editable
        ' type frame. The "A" branch below overwrites them.
        optRamoRE.Checked = True
        optREDescricao.Checked = True
        txtRamo.Text = ""
        fraRamos.Enabled = True

        ' Only "A" loads the selected grid row; any other value keeps the defaults.
        If wc_auxoperacao = "A" Then
            wDrow = frmRamos.DsetCadastro.ramos.Rows(wn_linhadev(frmRamos.GridView1))
            txtRamo.Text = wDrow("nomeramo")
            calIOF.Value = wDrow("iof")
            ' For example, tiporamo "R" with tiporamoitem "L" checks optRamoRE and optRELocal. For
            ' "P" or "A", tiporamoitem is ignored. Any other value leaves the RE defaults set
            ' above.
            Select Case wDrow("tiporamo")
                Case Is = "R"
                    optRamoRE.Checked = True
                    If wDrow("tiporamoitem") = "D" Then
                        optREDescricao.Checked = True
                    Else
                        optRELocal.Checked = True
                    End If
                Case Is = "P"
                    optRamoPessoas.Checked = True
                Case Is = "A"
                    optRamoAuto.Checked = True
            End Select
            wDrow = Nothing
            ' The type stays locked while editing, since the update statement writes only nomeramo
            ' and iof.
            fraRamos.Enabled = False
        End If
    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        Dim wcmd As New OleDb.OleDbCommand
        Dim wcmdupd As New OleDb.OleDbCommand
        Dim wcmdord As New OleDb.OleDbCommand
        Dim wcmdtipoendosso As New OleDb.OleDbCommand
        Dim wcmdultimoscodigos As New OleDb.OleDbCommand
        Dim wtrans As OleDb.OleDbTransaction
        Dim wn_codramo As Integer


        'verificando os parâmetros
        If txtRamo.Text = "" Then
            mensagem("Ramo deve ser informado.")
            txtRamo.Focus()
            Exit Sub
        End If

        ' Together with the next check, this limits IOF to 0 up to but not including 100: 99.99
        ' passes, while 100 and -1 are rejected.
        If calIOF.Value >= 100 Then
            mensagem("% IOF inválida.")
            calIOF.Focus()
            Exit Sub
        End If

        If calIOF.Value < 0 Then
            mensagem("% IOF não pode ser menor que 0%.")
            calIOF.Focus()
            Exit Sub
        End If

        If calIOF.EditValue = Nothing Then
            calIOF.Value = 0
        End If

        wcmd.Connection = cn
        ' A new row is always stored with excluir 'S'.
        wcmd.CommandText = "insert into ramos (nomeramo,excluir,tiporamo,tiporamoitem,iof) values (@pnomeramo,'S',@ptiporamo,@ptiporamoitem,@piof)"
        wcmd.Parameters.Add("pnomeramo", OleDb.OleDbType.VarChar)
        wcmd.Parameters.Add("ptiporamo", OleDb.OleDbType.VarChar)
        wcmd.Parameters.Add("ptiporamoitem", OleDb.OleDbType.VarChar)
        wcmd.Parameters.Add("piof", OleDb.OleDbType.Single)

        wcmd.Parameters("pnomeramo").Value = txtRamo.Text
        ' Select Case True takes the first option whose Checked is True. Pessoas and Auto always
        ' store item "D"; only RE tells description "D" from location "L".
        Select Case True
            Case Is = optRamoRE.Checked
                wcmd.Parameters("ptiporamo").Value = "R"
                If optREDescricao.Checked Then
                    wcmd.Parameters("ptiporamoitem").Value = "D"
                Else
                    wcmd.Parameters("ptiporamoitem").Value = "L"
                End If
            Case Is = optRamoPessoas.Checked
                wcmd.Parameters("ptiporamo").Value = "P"
                wcmd.Parameters("ptiporamoitem").Value = "D"
            Case Is = optRamoAuto.Checked
                wcmd.Parameters("ptiporamo").Value = "A"
                wcmd.Parameters("ptiporamoitem").Value = "D"
        End Select
        wcmd.Parameters("piof").Value = calIOF.Value

        wcmdord.Connection = cn
        ' Sets ordem equal to the row's own codramo, so a ramo with code 12 gets ordem 12.
        wcmdord.CommandText = "update ramos set ordem=@pordem where codramo=@pordem"
        wcmdord.Parameters.Add("pordem", OleDb.OleDbType.Integer)

        wcmdtipoendosso.Connection = cn
        wcmdtipoendosso.CommandText = "insert into apoiotipoendosso (descricaotipoendosso,codramo,cancela) values (@pdescricaotipoendosso,@pcodramo,@pcancela)"
        wcmdtipoendosso.Parameters.Add("pdescricaotipoendosso", OleDb.OleDbType.VarChar)
        wcmdtipoendosso.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        wcmdtipoendosso.Parameters.Add("pcancela", OleDb.OleDbType.VarChar)

        ' Reads the highest codramo and uses it as the key of the row inserted just before, within
        ' the same transaction.
        wcmdultimoscodigos.CommandText = "select top 1 codramo from ramos order by codramo desc"
        wcmdultimoscodigos.Connection = cn


        wcmdupd.CommandText = "update ramos set nomeramo=@pnomeramo,iof=@piof where codramo=@pcodramo"
        wcmdupd.Parameters.Add("pnomeramo", OleDb.OleDbType.VarChar)
        wcmdupd.Parameters.Add("piof", OleDb.OleDbType.Single)
        wcmdupd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        wcmdupd.Parameters("pnomeramo").Value = txtRamo.Text
        wcmdupd.Parameters("piof").Value = calIOF.Value
        ' The key is read only when saving through the update branch.
        If wc_auxoperacao <> "I" Then
            With frmRamos.DsetCadastro.ramos.Rows(wn_linhadev(frmRamos.GridView1))
                wcmdupd.Parameters("pcodramo").Value = .Item("codramo")
            End With
        End If
        wcmdupd.Connection = cn
        Try
            ' If the connection cannot be opened, the error is reported and nothing is written.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' All five commands share one transaction, so the insert, the ordem update and both
        ' endorsement rows commit or roll back together.
        wtrans = cn.BeginTransaction
        wcmd.Transaction = wtrans
        wcmdupd.Transaction = wtrans
        wcmdord.Transaction = wtrans
        wcmdtipoendosso.Transaction = wtrans
        wcmdultimoscodigos.Transaction = wtrans

        Try
            If wc_auxoperacao = "I" Then
                wcmd.ExecuteNonQuery()
                wn_codramo = wcmdultimoscodigos.ExecuteScalar
                wcmdord.Parameters("pordem").Value = wn_codramo
                wcmdord.ExecuteNonQuery()

                ' Each new ramo gets two endorsement types: "OUTROS" with cancela "N" and "A
                ' PEDIDO DO SEGURADO" with cancela "S". The one command is reused by overwriting
                ' its parameter values.
                wcmdtipoendosso.Parameters("pdescricaotipoendosso").Value = "OUTROS"
                wcmdtipoendosso.Parameters("pcodramo").Value = wn_codramo
                wcmdtipoendosso.Parameters("pcancela").Value = "N"
                wcmdtipoendosso.ExecuteNonQuery()

                wcmdtipoendosso.Parameters("pdescricaotipoendosso").Value = "A PEDIDO DO SEGURADO"
                wcmdtipoendosso.Parameters("pcodramo").Value = wn_codramo
                wcmdtipoendosso.Parameters("pcancela").Value = "S"
                wcmdtipoendosso.ExecuteNonQuery()

            Else
                wcmdupd.ExecuteNonQuery()
            End If

            wtrans.Commit()
            cn.Close()
            ' wl_confirma marks that a save took place; the form is then disposed.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' A failure in any statement undoes every statement in the transaction before the
            ' error is reported.
            wtrans.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Leaves without saving; wl_confirma is not set here.
        Close()
    End Sub

    Private Sub optRamoPessoas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRamoPessoas.CheckedChanged
        ' Each of the three type options re-evaluates the RE detail frame whenever its state
        ' changes.
        Call acerta_frame()
    End Sub

    Private Sub optRamoRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRamoRE.CheckedChanged
        Call acerta_frame()
    End Sub

    Private Sub optRamoAuto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRamoAuto.CheckedChanged
        Call acerta_frame()
    End Sub

    ''' <summary>
    ''' The RE detail options stay enabled only when neither Pessoas nor Auto is checked. The
    ''' function always returns True, and its callers ignore the result.
    ''' </summary>
    Function acerta_frame()
        If optRamoPessoas.Checked Or optRamoAuto.Checked Then
            fraDetalheRE.Enabled = False
        Else
            fraDetalheRE.Enabled = True
        End If
        acerta_frame = True
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Stores the form's trimmed name in wc_formhelp before showing frmHelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
