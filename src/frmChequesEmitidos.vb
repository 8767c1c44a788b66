' Lists issued cheques from the payables tables, filtered by an issue-date range and optional
' payment type, account, payment status, compensation status and cheque number. It also shows them
' in a grid, toggles a cheque's compensation flag and prints a report. Load creates the dataset
' tables and fills the combos, closing the form if required registrations are missing. The filter
' button validates the inputs, then runs a grouped query into the "cheques" table and mirrors it
' into the grid. The grid's hidden "indice" column and the field wn_tot carry the results to the
' status, total and print handlers.
Imports System.Data.OleDb
Public Class frmChequesEmitidos

    ''' <summary>
    ''' Holds the lookup tables (accounts, payment types, parameters) and the query result
    ''' "cheques"; the form indexes these tables by combo position and by grid "indice".
    ''' </summary>
    Public ds As New Data.DataSet
    Private wl_primeira As Boolean = True
    ''' <summary>
    ''' Sum of totcheque over the rows of the last filter; it is reset on every filter and read by
    ''' the total and print buttons.
    ''' </summary>
    Private wn_tot As Decimal

    Private Sub frmChequesEmitidos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        iniciar_form()
        criar_tabela("parametros", ds)
        criar_tabela("cheques", ds)
        criar_tabela("formas", ds)
        criar_tabela("contacorrente", ds)
        ' A False result means a lookup check failed, and the form closes without showing any
        ' data.
        If Not carrega_combos() Then
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Restores the default filter state: both date bounds on, every optional filter off and blank,
    ''' and the grid empty. It always returns True.
    ''' </summary>
    Function iniciar_form()

        chkDe.Checked = True
        chkAte.Checked = True
        dteInicio.Enabled = True
        dteFinal.Enabled = True
        chkForma.Checked = False
        cmbForma.Enabled = False
        chkConta.Checked = False
        cmbConta.Enabled = False
        chkStatusp.Checked = False
        cmbStatusp.Enabled = False
        chkStatusc.Checked = False
        cmbStatusc.Enabled = False
        chkDoc.Checked = False
        txtDoc.Text = ""
        txtDoc.Enabled = False
        dbg.Rows.Clear()
        Return True

    End Function
    ''' <summary>
    ''' Loads only non-cash accounts (caixa='N') and cheque-type payment methods (icheque='S'), plus
    ''' the parameters row used later as the report header. The connection is closed before the
    ''' registration check runs.
    ''' </summary>
    Function carrega_combos() As Boolean

        abrir_cn()
        carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, _
                        "select chave,nome from contacorrente where caixa='N' order by ordem")
        carrega_tabela_cm("formas", "tipopagamento", "descrtipo", ds, _
                        "select chavetipopagto,descrtipo from tipopagamento where icheque='S' " & _
                        "order by ordem")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, _
                "select nome from parametros")
        cn.Close()
        ' The combos are filled only after this check passes; otherwise the caller closes the
        ' form.
        If falta_cadastro(ds) = True Then Return False

        ' filtra_cheques takes the key from the table row at each combo's SelectedIndex, so combo
        ' items must stay in the same order as the table rows.
        preenche_combo_dev(cmbConta, "contacorrente", "nome", ds)
        preenche_combo_dev(cmbForma, "formas", "descrtipo", ds)
        ' Index 0 means open ('A') for payment status and compensated ('S') for compensation
        ' status, as filtra_cheques reads them.
        cmbStatusp.SelectedIndex = 0
        cmbStatusc.SelectedIndex = 0
        Return True

    End Function
    ''' <summary>
    ''' Each checkbox only enables its input; filtra_cheques tests the checkbox, not the control, to
    ''' decide whether a filter applies.
    ''' </summary>
    Private Sub chkDe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDe.CheckedChanged

        dteInicio.Enabled = chkDe.Checked

    End Sub
    Private Sub chkAte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAte.CheckedChanged

        dteFinal.Enabled = chkAte.Checked

    End Sub
    Private Sub chkConta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkConta.CheckedChanged

        cmbConta.Enabled = chkConta.Checked

    End Sub
    Private Sub chkDoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDoc.CheckedChanged

        txtDoc.Enabled = chkDoc.Checked

    End Sub
    Private Sub chkforma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkForma.CheckedChanged
        cmbForma.Enabled = chkForma.Checked
    End Sub
    Private Sub chkstatusp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatusp.CheckedChanged
        cmbStatusp.Enabled = chkStatusp.Checked
    End Sub
    Private Sub chkstatusc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatusc.CheckedChanged
        cmbStatusc.Enabled = chkStatusc.Checked
    End Sub
    ''' <summary>
    ''' Grouping by every cheque attribute and summing valor collapses the detail lines of one
    ''' cheque into a single row. For example, two detpagar lines of 100 and 50 for the same cheque
    ''' become one row with totcheque 150.
    ''' </summary>
    Function filtra_cheques()

        Dim wc_cmp, wc_where, wc_from, wc_groupby, wc_orderby As String
        wc_where = "icheque='S'"
        ' OleDb binds parameters by position, not by name, so parameters must be added in the
        ' order their placeholders appear in the SQL: pinicio, pfinal, pforma, pconta, pcheque.
        If chkForma.Checked Then wc_where += " and pagpagar.codtipopagamento=@pforma"
        If chkConta.Checked Then wc_where += " and pagpagar.contadebitada=@pconta"
        If chkStatusp.Checked Then
            ' Index 0 selects open ('A') entries; any other index selects paid ('P') entries.
            If cmbStatusp.SelectedIndex = 0 Then
                wc_where += " and detpagar.status='A'"
            Else
                wc_where += " and detpagar.status='P'"
            End If
        End If
        If chkStatusc.Checked Then
            ' Index 0 selects compensated cheques ('S'); any other index selects uncompensated
            ' ones ('N').
            If cmbStatusc.SelectedIndex = 0 Then
                wc_where += " and pagpagar.chequecompensado='S'"
            Else
                wc_where += " and pagpagar.chequecompensado='N'"
            End If
        End If
        If chkDoc.Checked Then wc_where += " and chequepagto=@pcheque"
        wc_cmp = "emissaocheque,descrtipo,nome,chequepagto,dtpagto,detpagar.status," & _
             "chequecompensado,multiplo,contadebitada,sum(valor) as totcheque"
        wc_from = " from ((pagpagar inner join detpagar on pagpagar.chavedpagar=detpagar.chavedpagar) " & _
            "inner join tipopagamento on pagpagar.codtipopagamento=tipopagamento.chavetipopagto) " & _
            "inner join contacorrente on pagpagar.contadebitada=contacorrente.chave"
        wc_groupby = "emissaocheque,descrtipo,nome,chequepagto,dtpagto,detpagar.status," & _
            "chequecompensado,multiplo,contadebitada"
        wc_orderby = "nome,chequepagto"
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select " & wc_cmp & wc_from & _
            " where emissaocheque >= @pinicio and emissaocheque <= @pfinal and " & _
            wc_where & " group by " & wc_groupby & " order by " & wc_orderby
        cm.Parameters.Add("pinicio", OleDbType.Date)
        cm.Parameters.Add("pfinal", OleDbType.Date)

        ' An unchecked bound is replaced by a far past or far future date, so the range condition
        ' can stay in the SQL unchanged.
        If chkDe.Checked = True Then
            cm.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cm.Parameters("pinicio").Value = CDate("01/01/1800")
        End If
        If chkAte.Checked = True Then
            cm.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cm.Parameters("pfinal").Value = CDate("01/01/2900")
        End If
        If chkForma.Checked Then cm.Parameters.AddWithValue("pforma", ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("chavetipopagto"))
        If chkConta.Checked Then cm.Parameters.AddWithValue("pconta", ds.Tables("contacorrente").Rows(cmbConta.SelectedIndex).Item("chave"))
        If chkDoc.Checked Then cm.Parameters.AddWithValue("pcheque", Trim(txtDoc.Text))
        ' Both the table and the grid are cleared first; otherwise rows from earlier filters would
        ' pile up.
        ds.Tables("cheques").Rows.Clear()
        dbg.Rows.Clear()
        Dim da As New OleDbDataAdapter(cm)
        abrir_cn()
        da.Fill(ds.Tables("cheques"))
        cn.Close()

        ' * monta grid
        wn_tot = 0
        ' Grid row i is built from table row i, and "indice" keeps that i so later handlers reach
        ' the right DataTable row even if the grid order changes.
        For i As Integer = 0 To ds.Tables("cheques").Rows.Count - 1

            Dim lin As Data.DataRow = ds.Tables("cheques").Rows(i)
            dbg.Rows.Add()
            dbg.Item("cheque", i).Value = lin("chequepagto")
            dbg.Item("valor", i).Value = Format(lin("totcheque"), "###,###,##0.00")
            dbg.Item("conta", i).Value = lin("nome")
            dbg.Item("emissao", i).Value = formatdate(lin("emissaocheque"))
            dbg.Item("forma", i).Value = lin("descrtipo")
            ' Any status other than 'P' shows as ABERTO, and any compensation flag other than 'S'
            ' shows as NÃO COMPENSADO.
            dbg.Item("statusp", i).Value = IIf(lin("status") = "P", "PAGO", "ABERTO")
            dbg.Item("statusc", i).Value = IIf(lin("chequecompensado") = "S", "COMPENSADO", "NÃO COMPENSADO")
            dbg.Item("indice", i).Value = i
            wn_tot += lin("totcheque")

        Next
        Return True

    End Function
    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        If consiste_filtros() = False Then Exit Sub
        filtra_cheques()
    End Sub
    ''' <summary>
    ''' Checks only the filters that are switched on. On the first invalid one it shows a message,
    ''' focuses that input and returns False, so no query runs.
    ''' </summary>
    Function consiste_filtros() As Boolean

        If chkDe.Checked = True Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início da consulta inválida.")
                dteInicio.Focus()
                Return False
            End If
        End If
        If chkAte.Checked = True Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final da consulta inválida.")
                dteFinal.Focus()
                Return False
            End If
        End If
        If chkDoc.Checked = True Then
            If txtDoc.Text = "" Then
                mensagem("Informe o número do documento para consulta.")
                txtDoc.Focus()
                Return False
            End If
        End If
        Return True

    End Function
    ''' <summary>
    ''' Flips the compensation flag of the selected cheque between 'S' and 'N'. The UPDATE matches
    ''' on cheque number and debited account, so every pagpagar row with that pair changes. The
    ''' cached row and grid cell change only after ExecuteNonQuery succeeds. On an exception
    ''' erro_comum runs, the local values stay as they were, and Finally always closes the
    ''' connection.
    ''' </summary>
    Private Sub cmdStatusc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStatusc.Click

        If dbg.Rows.Count = 0 Then Exit Sub
        ' The grid row is mapped back to its DataTable row through the stored "indice", not
        ' through the grid position.
        Dim wn_linha As Integer = Val(dbg.Item("indice", dbg.CurrentRow.Index).Value)
        If MsgBox("Confirma troca do status do cheque " & _
            ds.Tables("cheques").Rows(wn_linha).Item("chequepagto") & " da conta " & _
            Trim(ds.Tables("cheques").Rows(wn_linha).Item("nome")) & " ?", _
            MsgBoxStyle.YesNo, "Trocar Status") = MsgBoxResult.No Then Exit Sub

        Dim cm As OleDbCommand
        cm = New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update pagpagar set chequecompensado=@pstatus where chequepagto=@pcheque " & _
                "and contadebitada=@pcontadebitada"
        cm.Parameters.Add("pstatus", OleDbType.VarChar)
        cm.Parameters.Add("pcheque", OleDbType.VarChar)
        cm.Parameters.Add("pcontadebitada", OleDbType.Integer)
        If ds.Tables("cheques").Rows(wn_linha).Item("chequecompensado") = "S" Then
            cm.Parameters("pstatus").Value = "N"
        Else
            cm.Parameters("pstatus").Value = "S"
        End If
        cm.Parameters("pcheque").Value = ds.Tables("cheques").Rows(wn_linha).Item("chequepagto")
        cm.Parameters("pcontadebitada").Value = ds.Tables("cheques").Rows(wn_linha).Item("contadebitada")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            If ds.Tables("cheques").Rows(wn_linha).Item("chequecompensado") = "S" Then
                ds.Tables("cheques").Rows(wn_linha).Item("chequecompensado") = "N"
                dbg.Item("statusc", dbg.CurrentRow.Index).Value = "NÃO COMPENSADO"
            Else
                ds.Tables("cheques").Rows(wn_linha).Item("chequecompensado") = "S"
                dbg.Item("statusc", dbg.CurrentRow.Index).Value = "COMPENSADO"
            End If
            ' The database already holds the new value, so the row is marked unchanged.
            ds.Tables("cheques").AcceptChanges()
        Catch ex As Exception
            erro_comum()
        Finally
            cn.Close()
        End Try

    End Sub
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click

        Me.Dispose()

    End Sub

    Private Sub cmdTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTotal.Click
        If dbg.Rows.Count = 0 Then Exit Sub
        ' The total comes from the last filter run; toggling a compensation status later does not
        ' change it.
        mensagem("Total da consulta: " & Format(wn_tot, "###,###,##0.00"))
    End Sub
    Private Sub txtDoc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDoc.KeyPress
        e.Handled = so_numeros_dev(e, txtDoc)
    End Sub
    Private Sub txtDoc_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoc.LostFocus
        txtDoc.Text = strzero(txtDoc.Text, 6)
    End Sub

    ''' <summary>
    ''' Copies the grid's already formatted strings into a report dataset, adds a total row and
    ''' opens a preview.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        If dbg.Rows.Count = 0 Then Exit Sub
        Dim dsRel As New dsRelatorios
        Dim i As Integer
        For i = 0 To dbg.Rows.Count - 1

            dsRel.cheques.Rows.Add()
            dsRel.cheques.Rows(i).Item("cheque") = dbg.Item("cheque", i).Value
            dsRel.cheques.Rows(i).Item("valor") = dbg.Item("valor", i).Value
            dsRel.cheques.Rows(i).Item("conta") = dbg.Item("conta", i).Value
            dsRel.cheques.Rows(i).Item("emissao") = dbg.Item("emissao", i).Value
            dsRel.cheques.Rows(i).Item("forma") = dbg.Item("forma", i).Value
            dsRel.cheques.Rows(i).Item("statusp") = dbg.Item("statusp", i).Value
            dsRel.cheques.Rows(i).Item("statusc") = dbg.Item("statusc", i).Value

        Next
        ' After the For loop, i equals the row count, so index i addresses the row just added.
        ' With three cheques the loop ends at i = 3, and TOTAL goes into row 3.
        If dsRel.cheques.Rows.Count <> 0 Then
            dsRel.cheques.Rows.Add()
            dsRel.cheques.Rows(i).Item("cheque") = "TOTAL"
            dsRel.cheques.Rows(i).Item("valor") = Format(wn_tot, "###,###,##0.00")
        End If
        Dim rel As New rptCheques
        rel.DataSource = dsRel
        rel.lblDataHora.Text = formatdate(Today()) & " - " & hora_atual() & " - Página:"
        ' The report header uses the nome of the first parameters row.
        rel.lblNome.Text = ds.Tables("parametros").Rows(0).Item("nome")
        rel.lblTitulo.Text &= periodo_relatorio(dteInicio, dteFinal)
        rel.ShowPreview()

    End Sub

    ''' <summary>
    ''' Only a click in column 0 opens the cheque dialog modally; clicks in other columns do
    ''' nothing.
    ''' </summary>
    Private Sub dbg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellClick
        If dbg.Rows.Count = 0 Then Exit Sub
        Dim wn_coluna As Integer = e.ColumnIndex
        Select Case wn_coluna
            Case 0
                frmPagasCheque.ShowDialog()
        End Select
    End Sub
    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        ' The help form reads WC_FORMHELP to learn which form asked for help, so it is set before
        ' frmHelp is shown.
        WC_FORMHELP = Trim(Me.Name)
        frmHelp.Show()

    End Sub

End Class
