' Edits the commission payment flow of one insurer for one line: the insurer comes from the row
' selected in frmSeguradoras and the line from stRamo. On load, monta_grid fills the lookup tables
' and the flow table, or builds twelve default rows when none are stored. Grid events call
' acerto_edicao to lock, unlock, show or hide columns for the focused row. Confirm runs
' consiste_campos and then, in one transaction, deletes every stored row for the pair and inserts
' every row in memory. Delete removes the pair's rows without saving anything.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Public Class frmSeguradorasComissaoRamo
    ''' <summary>
    ''' Insurer code read once in Load. monta_grid and cmdExcluir use it to filter and delete this
    ''' insurer's rows.
    ''' </summary>
    Private wn_codseg As Int32
    Private Sub frmSeguradorasComissaoRamo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' On wide screens (wn_widthform above 800) the form is enlarged to 930 by 600 and
        ' re-centred. Otherwise it keeps its designer size.
        If wn_widthform > 800 Then
            Me.Size = New Point(930, 600)
            Me.CenterToParent()
        End If
        ' The insurer is the row focused in frmSeguradoras.GridView2. That grid must still have a
        ' row focused when this form opens, because Confirm reads the same row again for the
        ' insert and delete keys.
        Dim wr_rowi As DataRow = frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2))
        wn_codseg = wr_rowi.Item("codseg")
        lblSeguradora.Text = wr_rowi.Item("descricao")
        lblRamo.Text = stRamo.nomeramo
        wr_rowi = Nothing
        ' monta_grid runs last, because its filtered Fill needs wn_codseg, which is set just
        ' above.
        monta_grid()
    End Sub

    ''' <summary>
    ''' Each adapter gets the shared connection cn before its Fill. The four lookup tables are
    ''' filled first, then the flow rows for this line and insurer. If the pair has no rows, twelve
    ''' defaults are built so the grid is never empty. Always returns True.
    ''' </summary>
    Function monta_grid() As Boolean
        ApoiocomissaotipoTableAdapter.Connection = cn
        ApoiocomissaotipoTableAdapter.Fill(DsetApoio.apoiocomissaotipo)
        ApoiocomissaodivideTableAdapter.Connection = cn
        ApoiocomissaodivideTableAdapter.Fill(DsetApoio.apoiocomissaodivide)
        ApoiocomissaoadTableAdapter.Connection = cn
        ApoiocomissaoadTableAdapter.Fill(DsetApoio.apoiocomissaoad)
        ApoiocomissaoqtdTableAdapter.Connection = cn
        ApoiocomissaoqtdTableAdapter.Fill(DsetApoio.apoiocomissaoqtd)

        SeguradorasramosfluxoTableAdapter.Connection = cn
        SeguradorasramosfluxoTableAdapter.Fill_codramo_codseg(DsetCadastro.seguradorasramosfluxo, stRamo.codramo, wn_codseg)
        ' With no stored rows there is one default row per instalment count, from 1 to 12. Each is
        ' a type F flow paid in one commission instalment (qtdc 1), with pliquida 100 and simples
        ' S. Neither checkbox is ticked.
        If DsetCadastro.seguradorasramosfluxo.Rows.Count = 0 Then
            chkCustoPrimeira.Checked = False
            chkEsgotamentoDiferente.Checked = False
            For i As Integer = 1 To 12
                Dim wr_rowi As DataRow = DsetCadastro.seguradorasramosfluxo.NewRow
                wr_rowi.Item("qtdp") = i
                wr_rowi.Item("qtdc") = 1
                wr_rowi.Item("tipofluxo") = "F"
                wr_rowi.Item("pliquida") = 100
                wr_rowi.Item("pagaadicional") = "S"
                wr_rowi.Item("simples") = "S"
                DsetCadastro.seguradorasramosfluxo.Rows.Add(wr_rowi)
            Next
            ' The defaults are marked unchanged. Confirm still inserts them, because the save loop
            ' reads every row that is not deleted, unchanged ones included.
            DsetCadastro.seguradorasramosfluxo.AcceptChanges()
        Else
            ' lblAviso is hidden only when stored rows exist. When defaults were generated, it
            ' keeps its designer visibility.
            lblAviso.Visible = False
            ' Both checkbox flags are read from the first row only. Confirm writes the same two
            ' values to every row, so all rows of a pair share them.
            If DsetCadastro.seguradorasramosfluxo.Rows(0).Item("ca_primeira") = "S" Then
                chkCustoPrimeira.Checked = True
            Else
                chkCustoPrimeira.Checked = False
            End If
            If DsetCadastro.seguradorasramosfluxo.Rows(0).Item("esgotamentodiferente") = "S" Then
                chkEsgotamentoDiferente.Checked = True
            Else
                chkEsgotamentoDiferente.Checked = False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Closes the form without saving. Pending grid edits and generated defaults are discarded with
    ''' it.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The save replaces everything: validation and a Yes answer come first, then the delete and
    ''' all inserts run in one transaction. Either the whole new set is stored or, after a rollback,
    ''' the old set stays.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Not consiste_campos() Then
            Exit Sub
        End If
        If MsgBox("Confirma operação ?", vbYesNo, "Salvar") = vbNo Then
            Exit Sub
        End If
        Dim wcm_insert As OleDbCommand = New OleDbCommand
        wcm_insert.Connection = cn
        ' OleDb binds parameters by position, so the Parameters.Add calls below must stay in the
        ' same order as the placeholders in this statement.
        wcm_insert.CommandText = "insert into seguradorasramosfluxo (codramo,codseg,qtdp,qtdc,tipofluxo,pliquida,pagaadicional,simples,por01,por02,por03,por04,por05,por06,por07,por08,por09,por10,por11,por12,ca_primeira,esgotamentodiferente) values (@pcodramo,@pcodseg,@pqtdp,@pqtdc,@ptipofluxo,@ppliquida,@ppagaadicional,@psimples,@ppor01,@ppor02,@ppor03,@ppor04,@ppor05,@ppor06,@ppor07,@ppor08,@ppor09,@ppor10,@ppor11,@ppor12,@pca_primeira,@pesgotamentodiferente)"
        wcm_insert.Parameters.Add("pcodramo", OleDbType.Integer)
        wcm_insert.Parameters.Add("pcodseg", OleDbType.Integer)
        wcm_insert.Parameters.Add("pqtdp", OleDbType.Integer)
        wcm_insert.Parameters.Add("pqtdc", OleDbType.Integer)
        wcm_insert.Parameters.Add("ptipofluxo", OleDbType.VarChar)
        wcm_insert.Parameters.Add("ppliquida", OleDbType.Single)
        wcm_insert.Parameters.Add("ppagaadicional", OleDbType.VarChar)
        wcm_insert.Parameters.Add("psimples", OleDbType.VarChar)
        wcm_insert.Parameters.Add("ppor01", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor02", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor03", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor04", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor05", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor06", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor07", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor08", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor09", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor10", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor11", OleDbType.Single)
        wcm_insert.Parameters.Add("ppor12", OleDbType.Single)
        wcm_insert.Parameters.Add("pca_primeira", OleDbType.VarChar)
        wcm_insert.Parameters.Add("pesgotamentodiferente", OleDbType.VarChar)
        wcm_insert.Parameters("pcodramo").Value = stRamo.codramo
        ' The insurer key is read again from the frmSeguradoras selection, not from wn_codseg. It
        ' matches only while that selection is unchanged.
        wcm_insert.Parameters("pcodseg").Value = frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2)).Item("codseg")

        Dim wcm_delete As OleDbCommand = New OleDbCommand
        wcm_delete.Connection = cn
        wcm_delete.CommandText = "delete from seguradorasramosfluxo where codramo=@pcodramo and codseg=@pcodseg"
        wcm_delete.Parameters.Add("pcodramo", OleDbType.Integer)
        wcm_delete.Parameters.Add("pcodseg", OleDbType.Integer)
        wcm_delete.Parameters("pcodramo").Value = stRamo.codramo
        wcm_delete.Parameters("pcodseg").Value = frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2)).Item("codseg")

        ' If abrir_cn fails, erro_comum reports it and nothing is deleted, because no transaction
        ' has started yet.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        Dim wt_transaction As OleDbTransaction
        ' Both commands must be enlisted in this transaction before they run on cn.
        wt_transaction = cn.BeginTransaction()
        wcm_insert.Transaction = wt_transaction
        wcm_delete.Transaction = wt_transaction

        Try
            'deleta o fluxo de acordo com o ramo informado
            wcm_delete.ExecuteNonQuery()
            For i As Integer = 0 To DsetCadastro.seguradorasramosfluxo.Rows.Count - 1
                Dim wr_rowi As DataRow = DsetCadastro.seguradorasramosfluxo.Rows(i)
                ' Rows the user deleted in the grid are skipped, so they vanish with the earlier
                ' delete. Unchanged rows, including generated defaults, are still inserted.
                If wr_rowi.RowState = DataRowState.Deleted Then Continue For
                wcm_insert.Parameters("pqtdp").Value = wr_rowi.Item("qtdp")
                wcm_insert.Parameters("pqtdc").Value = wr_rowi.Item("qtdc")
                wcm_insert.Parameters("ptipofluxo").Value = wr_rowi.Item("tipofluxo")
                ' A type F row always stores 0 here, whatever the grid shows. For example, a
                ' default row with pliquida 100 is saved as 0 and reloads as 0.
                wcm_insert.Parameters("ppliquida").Value = IIf(wr_rowi.Item("tipofluxo") = "F", 0, wr_rowi.Item("pliquida"))
                wcm_insert.Parameters("ppagaadicional").Value = wr_rowi.Item("pagaadicional")
                wcm_insert.Parameters("psimples").Value = wr_rowi.Item("simples")
                ' When simples is S, all twelve percentage columns are stored as 0, even if values
                ' were typed earlier while simples was N.
                wcm_insert.Parameters("ppor01").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("por01"))
                ' The upper-case names still resolve, because a DataTable column lookup falls back
                ' to a case-insensitive match.
                wcm_insert.Parameters("ppor02").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR02"))
                wcm_insert.Parameters("ppor03").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR03"))
                wcm_insert.Parameters("ppor04").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR04"))
                wcm_insert.Parameters("ppor05").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR05"))
                wcm_insert.Parameters("ppor06").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR06"))
                wcm_insert.Parameters("ppor07").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR07"))
                wcm_insert.Parameters("ppor08").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR08"))
                wcm_insert.Parameters("ppor09").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR09"))
                wcm_insert.Parameters("ppor10").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR10"))
                wcm_insert.Parameters("ppor11").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR11"))
                wcm_insert.Parameters("ppor12").Value = IIf(wr_rowi.Item("simples") = "S", 0, wr_rowi.Item("POR12"))
                ' The checkbox values are written per row, so every inserted row gets the same S
                ' or N pair.
                wcm_insert.Parameters("pca_primeira").Value = IIf(chkCustoPrimeira.Checked, "S", "N")
                wcm_insert.Parameters("pesgotamentodiferente").Value = IIf(chkEsgotamentoDiferente.Checked, "S", "N")
                wcm_insert.ExecuteNonQuery()
                wr_rowi = Nothing
            Next
            wt_transaction.Commit()
            cn.Close()
            ' marco se as configurações foram confirmadas
            wl_confirma = True
            Me.Dispose()
        Catch erro As Exception
            ' Any failed insert rolls back the delete too, so the stored rows for the pair are
            ' unchanged. The form stays open with its data.
            wt_transaction.Rollback()
            erro_comum()
        End Try
    End Sub
    ''' <summary>
    ''' Returns False at the first invalid row after showing a message that names that row's qtdp.
    ''' Rows marked deleted are ignored in both passes.
    ''' </summary>
    Function consiste_campos() As Boolean
        ' EndEdit pushes the value of a cell still being edited into its DataRow; without it the
        ' checks would read the old value.
        SeguradorasramosfluxoBindingSource.EndEdit()
        Dim wr_rowi As DataRow
        For i As Int32 = 0 To DsetCadastro.seguradorasramosfluxo.Rows.Count - 1
            wr_rowi = DsetCadastro.seguradorasramosfluxo.Rows(i)
            If wr_rowi.RowState = DataRowState.Deleted Then Continue For

            ' A type E row needs a non-zero pliquida. Type F rows are not checked, since their
            ' pliquida is saved as 0.
            If wr_rowi.Item("tipofluxo") = "E" AndAlso wr_rowi.Item("pliquida") = 0 Then
                mensagem("Informe o percentual da parcela líquida para pagamento do seguro em " & wr_rowi.Item("qtdp") & " parcela(s).")
                Return False
            End If
            wr_rowi = Nothing
        Next
        ' Only rows with simples N and type F have their split checked. This pass reads the twelve
        ' columns at ordinal positions 8 to 19 of the table, so it depends on the column order of
        ' seguradorasramosfluxo.
        For i As Int32 = 0 To DsetCadastro.seguradorasramosfluxo.Rows.Count - 1
            Dim r_reg As DataRow
            r_reg = DsetCadastro.seguradorasramosfluxo.Rows(i)
            If r_reg.RowState = DataRowState.Deleted Then Continue For
            If r_reg.Item("simples") = "N" And r_reg.Item("tipofluxo") = "F" Then
                Dim coma As Single = 0
                Dim wn_qtd As Byte = 0
                For iy As Byte = 8 To 19
                    coma += DsetCadastro.seguradorasramosfluxo.Rows(i).Item(iy)
                    If DsetCadastro.seguradorasramosfluxo.Rows(i).Item(iy) <> 0 Then wn_qtd += 1
                Next
                ' The twelve values must add up to exactly 100. For example, 50, 30 and 20 pass;
                ' 50, 30 and 10 fail.
                If coma <> 100 Then
                    mensagem("O percentual total de comissão para pagamento do seguro em " & r_reg.Item("qtdp") & " parcela(s) deve ser de 100%.")
                    Return False
                End If
                ' The count of non-zero percentages must equal qtdc. With qtdc 3, the split 40,
                ' 40, 20 passes and 50, 50 fails with the divergence message.
                If wn_qtd <> r_reg.Item("qtdc") Then
                    mensagem("Quantidade de parcelas de comissão divergente do informado para pagamento do seguro em " & r_reg.Item("qtdp") & " parcela(s).")
                    Return False
                End If
                ' Positions 8 to 7+qtdc must all be non-zero, so the non-zero values sit at the
                ' start. With qtdc 3, the split 50, 0, 30, 20 passes the sum and count checks but
                ' fails here, because position 9 is 0.
                For iy As Byte = 1 To r_reg.Item("qtdc")
                    If DsetCadastro.seguradorasramosfluxo.Rows(i).Item(iy + 7) = 0 Then
                        mensagem("Sequencia de percentuais de comissão inválidos para pagamento do seguro em " & r_reg.Item("qtdp") & " parcela(s).")
                        Return False
                    End If
                Next
            End If
            r_reg = Nothing
        Next

        Return True
    End Function

    ''' <summary>
    ''' Deletes every stored flow row of this line and insurer in a transaction, after a Yes. It
    ''' then closes the form without writing anything back.
    ''' </summary>
    Private Sub cmdExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If MsgBox("Confirma a exclusão das configurações de comissão do ramo ?", vbYesNo, "Excluir") = vbNo Then
            Exit Sub
        End If
        Dim wcm_delete As OleDbCommand = New OleDbCommand
        wcm_delete.Connection = cn
        wcm_delete.CommandText = "delete from seguradorasramosfluxo where codramo=@pcodramo and codseg=@pcodseg"
        wcm_delete.Parameters.Add("pcodramo", OleDbType.Integer)
        wcm_delete.Parameters.Add("pcodseg", OleDbType.Integer)
        wcm_delete.Parameters("pcodramo").Value = stRamo.codramo
        ' Unlike Confirm, this delete uses the insurer code saved at load.
        wcm_delete.Parameters("pcodseg").Value = wn_codseg

        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        Dim wt_transaction As OleDbTransaction
        wt_transaction = cn.BeginTransaction()
        wcm_delete.Transaction = wt_transaction

        Try
            'deleta o fluxo de acordo com o ramo informado
            wcm_delete.ExecuteNonQuery()
            wt_transaction.Commit()
            cn.Close()
            ' The form is disposed only after a successful commit. On failure the delete is rolled
            ' back and the form stays open.
            Me.Dispose()
        Catch erro As Exception
            wt_transaction.Rollback()
            erro_comum()
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the grid's editable columns in line with the focused row and shows the percentage
    ''' columns when any row needs them. Returns False and changes nothing when the grid is empty or
    ''' the focused handle is negative.
    ''' </summary>
    Function acerto_edicao() As Boolean
        If GridView2.RowCount = 0 Then
            Return False
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Return False
        End If

        ' wn_linhadev maps the focused grid row to its DataRow index, as in Load.
        Dim r_Reg As DataRow = DsetCadastro.seguradorasramosfluxo.Rows(wn_linhadev(GridView2))
        ' A type F row locks pliquida and unlocks qtdc and simples. Any other type unlocks
        ' pliquida and forces qtdc to 1 and simples to S. This keeps those rows clear of the split
        ' checks in consiste_campos.
        If r_Reg.Item("tipofluxo") = "F" Then
            Me.GridView2.Columns("pliquida").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("pliquida").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("qtdc").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("qtdc").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("simples").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("simples").OptionsColumn.AllowFocus = True
        Else
            Me.GridView2.Columns("pliquida").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("pliquida").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("qtdc").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("qtdc").OptionsColumn.AllowFocus = False
            r_Reg.Item("qtdc") = 1
            Me.GridView2.Columns("simples").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("simples").OptionsColumn.AllowFocus = False
            r_Reg.Item("simples") = "S"
        End If
        ' The twelve percentage cells are editable only when the focused row has simples N. The
        ' simples value is read through the grid, after the block above may have forced it to S.
        If GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "simples") = "N" Then
            Me.GridView2.Columns("por01").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por01").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por02").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por02").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por03").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por03").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por04").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por04").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por05").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por05").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por06").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por06").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por07").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por07").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por08").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por08").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por09").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por09").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por10").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por10").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por11").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por11").OptionsColumn.AllowFocus = True
            Me.GridView2.Columns("por12").OptionsColumn.AllowEdit = True
            Me.GridView2.Columns("por12").OptionsColumn.AllowFocus = True
        Else
            Me.GridView2.Columns("por01").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por01").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por02").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por02").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por03").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por03").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por04").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por04").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por05").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por05").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por06").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por06").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por07").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por07").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por08").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por08").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por09").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por09").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por10").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por10").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por11").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por11").OptionsColumn.AllowFocus = False
            Me.GridView2.Columns("por12").OptionsColumn.AllowEdit = False
            Me.GridView2.Columns("por12").OptionsColumn.AllowFocus = False
        End If
        ' The percentage columns are shown when at least one non-deleted row has simples N.
        ' Otherwise all twelve are hidden.
        Dim wl_simples As Boolean = False
        For i As Int32 = 0 To DsetCadastro.seguradorasramosfluxo.Rows.Count - 1
            Dim r_linha As DataRow
            r_linha = DsetCadastro.seguradorasramosfluxo.Rows(i)
            If r_linha.RowState = DataRowState.Deleted Then Continue For
            If r_linha.Item("simples") = "N" Then wl_simples = True
            r_linha = Nothing
        Next
        Me.GridView2.Columns("por01").Visible = wl_simples
        Me.GridView2.Columns("por02").Visible = wl_simples
        Me.GridView2.Columns("por03").Visible = wl_simples
        Me.GridView2.Columns("por04").Visible = wl_simples
        Me.GridView2.Columns("por05").Visible = wl_simples
        Me.GridView2.Columns("por06").Visible = wl_simples
        Me.GridView2.Columns("por07").Visible = wl_simples
        Me.GridView2.Columns("por08").Visible = wl_simples
        Me.GridView2.Columns("por09").Visible = wl_simples
        Me.GridView2.Columns("por10").Visible = wl_simples
        Me.GridView2.Columns("por11").Visible = wl_simples
        Me.GridView2.Columns("por12").Visible = wl_simples
        ' When shown, the columns are placed in order at visible positions 6 to 17, after the
        ' leading columns.
        If wl_simples Then
            Me.GridView2.Columns("por01").VisibleIndex = 6
            Me.GridView2.Columns("por02").VisibleIndex = 7
            Me.GridView2.Columns("por03").VisibleIndex = 8
            Me.GridView2.Columns("por04").VisibleIndex = 9
            Me.GridView2.Columns("por05").VisibleIndex = 10
            Me.GridView2.Columns("por06").VisibleIndex = 11
            Me.GridView2.Columns("por07").VisibleIndex = 12
            Me.GridView2.Columns("por08").VisibleIndex = 13
            Me.GridView2.Columns("por09").VisibleIndex = 14
            Me.GridView2.Columns("por10").VisibleIndex = 15
            Me.GridView2.Columns("por11").VisibleIndex = 16
            Me.GridView2.Columns("por12").VisibleIndex = 17
        End If
        r_Reg = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Re-applied after every cell edit, so changing tipofluxo or simples updates locks, forced
    ''' values and column visibility at once.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        acerto_edicao()
    End Sub
    ''' <summary>
    ''' Re-applied when the focus moves, because the locks depend on the focused row's values.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        acerto_edicao()
    End Sub

    ''' <summary>
    ''' wc_formhelp is set to this form's name before frmHelp is shown.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
