' Lists tax entries in a grid, filtered by an optional date range and an optional insurer, and
' lets the user add, edit, delete, print and open help for them. Load creates the "parametros"
' table, carrega_combos fills it and the insurer combo, and monta_grid then runs the first query.
' The Filter button and each confirmed add, edit or delete run monta_grid again. Each database
' step opens the shared connection cn through abrir_cn and closes it afterwards. Adding and
' editing go through the frmImpostosManutencao dialog, which is coordinated through the shared
' values wl_confirma and wc_auxoperacao.
Imports System.Data.OleDb
Imports System.Threading.Thread
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Public Class frmImpostos

    Dim wn_tbruto As Single
    Dim wn_tir As Single
    Dim wn_tiss As Single
    Dim wn_tinss As Single
    Dim wn_tdebito As Single
    Dim wn_tcredito As Single

    ''' <summary>
    ''' Holds the "parametros" table; the "nome" of its first row goes into the printed report
    ''' title.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmImpostos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = New Point(800, wn_heightform)
        Me.CenterToParent()

        ' Runs before carrega_combos, which loads the "parametros" rows into ds.
        criar_tabela("parametros", ds)

        Me.DsDevFinanceiro.impostos.Rows.Clear()
        ImpostosTableAdapter.Connection = cn

        carrega_combos()

        ' The default filter is today to today for all insurers. The Enabled lines are needed
        ' because setting Checked to the value it already has raises no CheckedChanged event.
        chkInicio.Checked = True
        chkFinal.Checked = True
        chkSeguradora.Checked = False
        dteInicio.EditValue = Today
        dteFinal.EditValue = Today
        dteInicio.Enabled = True
        dteFinal.Enabled = True
        cmbSeguradora.Enabled = False

        monta_grid()

    End Sub

    ''' <summary>
    ''' Binds the insurer adapter to cn before filling, selects the first insurer, and leaves the
    ''' connection closed; it always returns True.
    ''' </summary>
    Public Function carrega_combos()

        abrir_cn()

        SeguradorasTableAdapter.Connection = cn
        SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)
        cmbSeguradora.ItemIndex = 0

        carrega_tabela("parametros", "parametros", "nome", ds)

        cn.Close()
        Return True

    End Function

    Private Sub cmdFiltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltar.Click
        monta_grid()
    End Sub

    ''' <summary>
    ''' An unchecked box gives a far bound (1850 for the start, 2150 for the end), so that side of
    ''' the range is open. For example, with only chkFinal checked on 31/03 the range runs from 1850
    ''' to 31/03. A checked box with an empty editor shows a message, focuses the editor and returns
    ''' False without touching the grid.
    ''' </summary>
    Public Function monta_grid()

        Dim wd_inicio As Date
        Dim wd_final As Date

        If chkInicio.Checked = True Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início do período inválida.")
                dteInicio.Focus()
                Return False
            Else
                wd_inicio = dteInicio.DateTime
            End If
        Else
            wd_inicio = "01/01/1850"
        End If

        If chkFinal.Checked = True Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final do período inválida.")
                dteFinal.Focus()
                Return False
            Else
                wd_final = dteFinal.DateTime
            End If
        Else
            wd_final = "31/12/2150"
        End If

        ' Clearing first keeps rows from the previous filter out of the new result.
        Me.DsDevFinanceiro.impostos.Rows.Clear()

        abrir_cn()

        ' With the insurer box checked, the combo's EditValue is passed as the third argument of
        ' Fill_Seguradora.
        If chkSeguradora.Checked = True Then
            ImpostosTableAdapter.Fill_Seguradora(Me.DsDevFinanceiro.impostos, wd_inicio, wd_final, cmbSeguradora.EditValue)
        Else
            ImpostosTableAdapter.Fill_Periodo(Me.DsDevFinanceiro.impostos, wd_inicio, wd_final)
        End If

        cn.Close()

        Return True

    End Function

    Private Sub chkSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeguradora.CheckedChanged
        cmbSeguradora.Enabled = chkSeguradora.Checked
    End Sub

    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click

        ' The flag is reset before the dialog so that a True left over from an earlier dialog
        ' cannot force a reload. The grid reloads only if the flag reads True after the dialog
        ' closes. "I" marks an insert here, and "A" marks an edit in cmdAlterar.
        wl_confirma = False
        wc_auxoperacao = "I"

        frmImpostosManutencao.ShowDialog()

        If wl_confirma = True Then
            monta_grid()
        End If

    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click

        ' Editing needs a current row, so an empty grid leaves nothing to act on.
        If Me.GridView1.RowCount = 0 Then
            Exit Sub
        End If

        wl_confirma = False
        wc_auxoperacao = "A"

        frmImpostosManutencao.ShowDialog()

        If wl_confirma = True Then
            monta_grid()
        End If

    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click

        If Me.GridView1.RowCount = 0 Then
            Exit Sub
        End If

        ' The message shows the date and description of the row that wn_linhadev gives for
        ' GridView1, which is the same row whose key is then deleted.
        If MsgBox("Confirma a exclusão do lançamento de impostos de " & Format(DsDevFinanceiro.impostos.Rows(wn_linhadev(Me.GridView1))("data"), "d") & _
                  " da Seguradora " & Trim((DsDevFinanceiro.impostos.Rows(wn_linhadev(Me.GridView1))("descricao"))) & " ?", MsgBoxStyle.YesNo, "Excluir Lançamento") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim cmd As New OleDbCommand
        cmd.Connection = cn

        cmd.CommandText = "delete from impostos where chave=@Pchave"
        ' OleDb binds parameters by position, so this single parameter fills the one placeholder
        ' whatever its name.
        cmd.Parameters.Add("pchave", OleDbType.Integer)
        cmd.Parameters("pchave").Value = DsDevFinanceiro.impostos.Rows(wn_linhadev(Me.GridView1))("chave")

        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            monta_grid()
        Catch ex As Exception
            erro_comum()
        End Try

    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        Dim printableComponentLink As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())
        printableComponentLink.Component = Me.GridControl1

        ' The title is stored in a shared variable that the header handler reads while
        ' CreateDocument builds the pages. It needs "parametros" to hold at least one row.
        wc_auxtitulogrid = "Relatório de Impostos" & ControlChars.NewLine & ds.Tables("parametros").Rows(0)("nome")
        AddHandler printableComponentLink.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        printableComponentLink.Margins.Left = 40
        printableComponentLink.Margins.Right = 40
        wl_landscape = True
        printableComponentLink.Landscape = True
        printableComponentLink.CreateDocument()

        printableComponentLink.ShowPreview()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        ' The form's name tells the help screen which screen opened it.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub

End Class
