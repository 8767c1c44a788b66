' Edits one record of the impostos table. It either creates a new record or changes the row
' selected in frmImpostos.GridView1, depending on VariaveisPublicas.wc_auxoperacao. Load fills the
' insurer lookup and, outside insert mode, copies the selected row's values into the editors.
' Confirm validates them and writes them back through a parameterized OleDb command on the shared
' connection VariaveisPublicas.cn. It then sets wl_confirma before closing the form.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls

Public Class frmImpostosManutencao

    Private Sub frmImpostosManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        dteData.Focus()
    End Sub

    Private Sub frmImpostosManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Runs first so the insurer list is loaded before the edit branch sets cmbSeguradora from
        ' the row's codseg.
        carrega_combos()

        ' Insert mode starts from today's date and empty amounts; any other mode reads the row at
        ' the index Rotinas.wn_linhadev gives for the grid.
        If VariaveisPublicas.wc_auxoperacao = "I" Then
            dteData.DateTime = Today
            calBruto.EditValue = Nothing
            calIR.EditValue = Nothing
            calISS.EditValue = Nothing
            calINSS.EditValue = Nothing
            calDebito.EditValue = Nothing
            calCredito.EditValue = Nothing
        Else
            Dim dr As DataRow = frmImpostos.DsDevFinanceiro.impostos.Rows(Rotinas.wn_linhadev(frmImpostos.GridView1))
            dteData.DateTime = dr("data")
            calBruto.EditValue = dr("bruto")
            calIR.EditValue = dr("ir")
            calISS.EditValue = dr("iss")
            calINSS.EditValue = dr("inss")
            calDebito.EditValue = dr("debito")
            calCredito.EditValue = dr("credito")
            cmbSeguradora.EditValue = dr("codseg")
            dr = Nothing
        End If

    End Sub
    Function carrega_combos()

        '  cmbSeguradora
        SeguradorasTableAdapter.Connection = VariaveisPublicas.cn
        SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)
        ' Defaults to the first insurer; outside insert mode, Load then replaces this with the
        ' row's codseg.
        cmbSeguradora.ItemIndex = 0

        Return True

    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Rejects only when all four tax amounts are zero; debito and credito are not checked, so
        ' bruto 0, ir 0, iss 0, inss 0 with debito 100 is still refused.
        If calBruto.Value = 0 And calIR.Value = 0 And calISS.Value = 0 And calINSS.Value = 0 Then
            Rotinas.mensagem("Deve haver pelo menos um valor lançado.")
            calBruto.Focus()
            Exit Sub
        End If

        If dteData.EditValue = Nothing Then
            Rotinas.mensagem("Informe a data da baixa.")
            dteData.Focus()
            Exit Sub
        End If

        If MsgBox("Confirma Lançamento ?", MsgBoxStyle.YesNo, "Baixar") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim cm As New OleDb.OleDbCommand

        cm.Connection = VariaveisPublicas.cn

        If VariaveisPublicas.wc_auxoperacao = "I" Then
            cm.CommandText = "insert into impostos (data,codseg,bruto,ir,iss,inss,debito,credito) values (@pdata,@pcodseg,@pbruto,@pir,@piss,@pinss,@pdebito,@pcredito)"
        Else
            cm.CommandText = "update impostos set data=@pdata,codseg=@pcodseg,bruto=@pbruto,ir=@pir,iss=@piss,inss=@pinss,debito=@pdebito,credito=@pcredito where chave=@pchave"
        End If

        ' OleDb binds parameters by position, not by name, so this Add order must match the
        ' placeholder order in both SQL texts; pchave is added last to fill the where clause.
        cm.Parameters.Add("pdata", OleDb.OleDbType.Date)
        cm.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cm.Parameters.Add("pbruto", OleDb.OleDbType.Single)
        cm.Parameters.Add("pir", OleDb.OleDbType.Single)
        cm.Parameters.Add("piss", OleDb.OleDbType.Single)
        cm.Parameters.Add("pinss", OleDb.OleDbType.Single)
        cm.Parameters.Add("pdebito", OleDb.OleDbType.Single)
        cm.Parameters.Add("pcredito", OleDb.OleDbType.Single)

        ' The key is added only for mode "A" and is read from the same grid row that Load
        ' displayed.
        If VariaveisPublicas.wc_auxoperacao = "A" Then
            cm.Parameters.Add("pchave", OleDb.OleDbType.Integer)
            Dim dr As DataRow = frmImpostos.DsDevFinanceiro.impostos.Rows(Rotinas.wn_linhadev(frmImpostos.GridView1))
            cm.Parameters("pchave").Value = dr("chave")
            dr = Nothing
        End If

        cm.Parameters("pdata").Value = dteData.DateTime
        cm.Parameters("pcodseg").Value = cmbSeguradora.EditValue
        cm.Parameters("pbruto").Value = calBruto.Value
        cm.Parameters("pir").Value = calIR.Value
        cm.Parameters("piss").Value = calISS.Value
        cm.Parameters("pinss").Value = calINSS.Value
        cm.Parameters("pdebito").Value = calDebito.Value
        cm.Parameters("pcredito").Value = calCredito.Value

        ' wl_confirma is set only after a successful execute; on an exception Rotinas.erro_comum
        ' runs and the form stays open with the entered values.
        Try
            Rotinas.abrir_cn()
            cm.ExecuteNonQuery()
            VariaveisPublicas.cn.Close()
            VariaveisPublicas.wl_confirma = True
            Me.Dispose()

        Catch ex As Exception
            Rotinas.erro_comum()

        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name to frmHelp through the shared wc_formhelp variable before
        ' showing it.
        VariaveisPublicas.wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub


End Class
