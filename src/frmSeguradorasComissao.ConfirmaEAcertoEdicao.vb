' Saves one insurer's commission and payment-flow settings and keeps the flow grid's editable
' columns in step with the focused row. On confirm, pending edits are committed and validated, and
' the user is asked to confirm. Then, in one transaction, the calculation type is updated, every
' commission row for wn_codseg is replaced with the nonzero rows of configura_ca, and every flow
' row is replaced with the non-deleted rows of seguradorasfluxo. acerto_edicao runs on each focus
' change and cell edit in GridView2. It locks or unlocks columns from the focused row's tipofluxo
' and simples, forces defaults on rows that are not "F", and shows the twelve por columns only
' while some row has simples "N". The save reads the same seguradorasfluxo table, so both paths
' share the same "F" and "S" rules.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraBars
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Partial Public Class frmSeguradorasComissao
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles the confirm button: validates, asks the user, writes all settings atomically, and
    ''' closes the form only when the commit succeeds.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' EndEdit pushes any value still being edited through ConfiguracaBindingSource into its
        ' data source, so the validation and the save below see it.
        ConfiguracaBindingSource.EndEdit()

        ' Validation runs before the prompt, so the user is asked only about data that passed the
        ' checks; either refusal leaves the database untouched.
        If consiste_campos() = False Then
            Exit Sub
        End If

        If MsgBox("Confirma operação ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' All five commands are built before the connection opens; only the per-row parameter
        ' values are filled in later, inside the loops.
        Dim cmdtipocalculo As New OleDb.OleDbCommand
        cmdtipocalculo.Connection = cn
        cmdtipocalculo.CommandText = "update seguradoras set tipocalculo=@ptipocalculo where codseg=@pcodseg"
        cmdtipocalculo.Parameters.Add("ptipocalculo", OleDb.OleDbType.VarChar)
        cmdtipocalculo.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)

        cmdtipocalculo.Parameters("ptipocalculo").Value = IIf(optDescontoSimples.Checked, "P", "D")
        cmdtipocalculo.Parameters("pcodseg").Value = (wn_codseg)

        ' One insert command is reused for every commission row; codseg is fixed once, and the
        ' other parameters are overwritten on each pass.
        Dim cmdinsertcomissao As New OleDb.OleDbCommand
        cmdinsertcomissao.Connection = cn
        cmdinsertcomissao.CommandText = "insert into seguradorascomissao (codramo,codseg,pcomissao,ca,pagaca,pca,imposto,tiporateio,codprod,parcelada,percentualiss) " & _
            "values (@pcodramo,@pcodseg,@ppcomissao,@pca,@ppagaca,@ppca,@pimposto,@ptiporateio,@pcodprod,@pparcelada,@ppercentualiss)"

        ' OleDb binds parameters by position, not by name, so the order of these Add calls must
        ' match the order of the placeholders in the VALUES list.
        cmdinsertcomissao.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmdinsertcomissao.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cmdinsertcomissao.Parameters.Add("ppcomissao", OleDb.OleDbType.Single)
        cmdinsertcomissao.Parameters.Add("pca", OleDb.OleDbType.Single)
        cmdinsertcomissao.Parameters.Add("ppagaca", OleDb.OleDbType.VarChar)
        cmdinsertcomissao.Parameters.Add("ppca", OleDb.OleDbType.Single)
        cmdinsertcomissao.Parameters.Add("pimposto", OleDb.OleDbType.VarChar)
        cmdinsertcomissao.Parameters.Add("ptiporateio", OleDb.OleDbType.Integer)
        cmdinsertcomissao.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdinsertcomissao.Parameters.Add("pparcelada", OleDb.OleDbType.Integer)
        cmdinsertcomissao.Parameters.Add("ppercentualiss", OleDb.OleDbType.Single)

        cmdinsertcomissao.Parameters("pcodseg").Value = (wn_codseg)

        ' Commission and flow rows are saved by delete-then-insert, so after a save the tables
        ' hold exactly what the form shows for this insurer.
        Dim cmddeletecomissao As New OleDb.OleDbCommand
        cmddeletecomissao.Connection = cn
        cmddeletecomissao.CommandText = "delete from seguradorascomissao where codseg=@pcodseg"
        cmddeletecomissao.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cmddeletecomissao.Parameters("pcodseg").Value = wn_codseg

        Dim cmdinsertfluxo As New OleDb.OleDbCommand
        cmdinsertfluxo.Connection = cn
        cmdinsertfluxo.CommandText = "insert into seguradorasfluxo (codseg,qtdp,qtdc,tipofluxo,pliquida,pagaadicional,simples,por01,por02,por03,por04,por05,por06,por07,por08,por09,por10,por11,por12,ca_primeira,esgotamentodiferente) " & _
            "values (@pcodseg,@pqtdp,@pqtdc,@ptipofluxo,@ppliquida,@ppagaadicional,@psimples,@ppor01,@ppor02,@ppor03,@ppor04,@ppor05,@ppor06,@ppor07,@ppor08,@ppor09,@ppor10,@ppor11,@ppor12,@pca_primeira,@pesgotamentodiferente)"
        ' Same positional rule: these twenty-one Adds must stay in the column order of the INSERT
        ' text.
        cmdinsertfluxo.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cmdinsertfluxo.Parameters.Add("pqtdp", OleDb.OleDbType.Integer)
        cmdinsertfluxo.Parameters.Add("pqtdc", OleDb.OleDbType.Integer)
        cmdinsertfluxo.Parameters.Add("ptipofluxo", OleDb.OleDbType.VarChar)
        cmdinsertfluxo.Parameters.Add("ppliquida", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppagaadicional", OleDb.OleDbType.VarChar)
        cmdinsertfluxo.Parameters.Add("psimples", OleDb.OleDbType.VarChar)
        cmdinsertfluxo.Parameters.Add("ppor01", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor02", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor03", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor04", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor05", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor06", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor07", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor08", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor09", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor10", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor11", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("ppor12", OleDb.OleDbType.Single)
        cmdinsertfluxo.Parameters.Add("pca_primeira", OleDb.OleDbType.VarChar)
        cmdinsertfluxo.Parameters.Add("pesgotamentodiferente", OleDb.OleDbType.VarChar)
        cmdinsertfluxo.Parameters("pcodseg").Value = (wn_codseg)


        Dim cmddeletefluxo As New OleDb.OleDbCommand
        cmddeletefluxo.Connection = cn
        cmddeletefluxo.CommandText = "delete from seguradorasfluxo where codseg=@pcodseg"
        cmddeletefluxo.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cmddeletefluxo.Parameters("pcodseg").Value = wn_codseg

        ' If the connection cannot be opened, the error is reported and the handler leaves before
        ' any transaction exists, so nothing is changed.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim oTransacao As OleDb.OleDbTransaction

        ' Each command must be given the transaction; OleDb refuses to run a command on a
        ' connection with a pending transaction unless the command carries it.
        oTransacao = cn.BeginTransaction

        cmdtipocalculo.Transaction = oTransacao
        cmdinsertcomissao.Transaction = oTransacao
        cmddeletecomissao.Transaction = oTransacao
        cmdinsertfluxo.Transaction = oTransacao
        cmddeletefluxo.Transaction = oTransacao


        Try

            ' Order matters: each delete runs before its inserts, so old rows for this codseg are
            ' gone before the new ones are written, all inside the same transaction.
            cmdtipocalculo.ExecuteNonQuery()
            cmddeletecomissao.ExecuteNonQuery()

            For I As Integer = 0 To DsCadAux.configura_ca.Rows.Count - 1
                Dim row As DataRow
                row = DsCadAux.configura_ca.Rows(I)
                ' Rows with a zero commission are not stored at all. With pcomissao 10, 0 and 5,
                ' only two rows are inserted.
                If row("pcomissao") <> 0 Then
                    cmdinsertcomissao.Parameters("pcodramo").Value = (row("codramo"))
                    cmdinsertcomissao.Parameters("ppcomissao").Value = (row("pcomissao"))
                    cmdinsertcomissao.Parameters("pca").Value = (row("ca"))
                    ' Boolean grid values are stored as "S" or "N" text.
                    cmdinsertcomissao.Parameters("ppagaca").Value = IIf(row("pagaca") = True, "S", "N")
                    cmdinsertcomissao.Parameters("ppca").Value = (row("pca"))
                    cmdinsertcomissao.Parameters("pimposto").Value = IIf(row("imposto") = True, "S", "N")
                    cmdinsertcomissao.Parameters("ptiporateio").Value = (row("tiporateio"))
                    ' When tiporateio is 1, the product code is stored as 0 whatever the row
                    ' holds; any other rateio type keeps the row's codprod.
                    If row("tiporateio") = 1 Then
                        cmdinsertcomissao.Parameters("pcodprod").Value = 0
                    Else
                        cmdinsertcomissao.Parameters("pcodprod").Value = (row("codprod"))
                    End If
                    cmdinsertcomissao.Parameters("pparcelada").Value = (row("parcelada"))
                    cmdinsertcomissao.Parameters("ppercentualiss").Value = (row("percentualiss"))

                    cmdinsertcomissao.ExecuteNonQuery()
                End If
            Next

            cmddeletefluxo.ExecuteNonQuery()

            ' The loop runs over the rows of seguradorasfluxo rather than the grid view, so
            ' filtering or sorting in the grid does not change what is saved.
            For K As Integer = 0 To DsetCadastro.seguradorasfluxo.Rows.Count - 1
                Dim row As DataRow
                row = DsetCadastro.seguradorasfluxo.Rows(K)
                ' Deleted rows must be skipped, because reading a field of a DataRow in the
                ' Deleted state throws.
                If row.RowState = DataRowState.Deleted Then Continue For
                cmdinsertfluxo.Parameters("pqtdp").Value = (row("qtdp"))
                cmdinsertfluxo.Parameters("pqtdc").Value = (row("qtdc"))
                cmdinsertfluxo.Parameters("ptipofluxo").Value = (row("tipofluxo"))
                ' Rows of type "F" always store pliquida as 0, matching acerto_edicao, which locks
                ' that column for "F" rows.
                cmdinsertfluxo.Parameters("ppliquida").Value = IIf(row("tipofluxo") = "F", 0, row("pliquida"))
                cmdinsertfluxo.Parameters("ppagaadicional").Value = (row("pagaadicional"))
                cmdinsertfluxo.Parameters("psimples").Value = (row("simples"))
                ' When simples is "S", all twelve por values are stored as 0. A row with simples
                ' "S" and por01 of 30 is saved with por01 0.
                cmdinsertfluxo.Parameters("ppor01").Value = IIf(row("simples") = "S", 0, row("por01"))
                cmdinsertfluxo.Parameters("ppor02").Value = IIf(row("simples") = "S", 0, row("POR02"))
                cmdinsertfluxo.Parameters("ppor03").Value = IIf(row("simples") = "S", 0, row("POR03"))
                cmdinsertfluxo.Parameters("ppor04").Value = IIf(row("simples") = "S", 0, row("POR04"))
                cmdinsertfluxo.Parameters("ppor05").Value = IIf(row("simples") = "S", 0, row("POR05"))
                cmdinsertfluxo.Parameters("ppor06").Value = IIf(row("simples") = "S", 0, row("POR06"))
                cmdinsertfluxo.Parameters("ppor07").Value = IIf(row("simples") = "S", 0, row("POR07"))
                cmdinsertfluxo.Parameters("ppor08").Value = IIf(row("simples") = "S", 0, row("POR08"))
                cmdinsertfluxo.Parameters("ppor09").Value = IIf(row("simples") = "S", 0, row("POR09"))
                cmdinsertfluxo.Parameters("ppor10").Value = IIf(row("simples") = "S", 0, row("POR10"))
                cmdinsertfluxo.Parameters("ppor11").Value = IIf(row("simples") = "S", 0, row("POR11"))
                cmdinsertfluxo.Parameters("ppor12").Value = IIf(row("simples") = "S", 0, row("POR12"))
                ' These two flags come from form checkboxes, so every flow row of this insurer
                ' gets the same value.
                cmdinsertfluxo.Parameters("pca_primeira").Value = IIf(chkCustoPrimeira.Checked, "S", "N")
                cmdinsertfluxo.Parameters("pesgotamentodiferente").Value = IIf(chkEsgotamentoDiferente.Checked, "S", "N")

                cmdinsertfluxo.ExecuteNonQuery()
            Next

            ' wl_confirma is set only after the commit succeeds, so the caller can tell a
            ' completed save from a cancelled or failed one.
            oTransacao.Commit()

            cn.Close()

            wl_confirma = True

            Me.Dispose()


        Catch ex As Exception
            ' A failure in any statement undoes the whole batch, so the update, both deletes and
            ' all inserts either all apply or none do.
            oTransacao.Rollback()
            erro_comum()
            Exit Sub
        End Try


    End Sub



    ''' <summary>
    ''' Adjusts GridView2's column editability and visibility to the focused flow row; returns False
    ''' without changing anything when there is no data row to act on.
    ''' </summary>
    Public Function acerto_edicao() As Boolean

        If GridView2.RowCount = 0 Then
            Return False
        End If

        ' A negative handle means the focus is not on a data row, so there is no row to read.
        If GridView2.FocusedRowHandle < 0 Then
            Return False
        End If

        ' The focused row is read straight from seguradorasfluxo by the index wn_linhadev returns,
        ' so that index must address the table's Rows collection.
        Dim wn_linha As Integer = wn_linhadev(GridView2)
        Dim rowfocada As DataRow
        rowfocada = DsetCadastro.seguradorasfluxo.Rows(wn_linha)

        ' An "F" row edits qtdc and simples but not pliquida. Any other type edits only pliquida
        ' and is forced to qtdc 1 and simples "S", which the save then turns into por values of 0.
        If rowfocada("tipofluxo") = "F" Then
            GridView2.Columns("pliquida").OptionsColumn.AllowEdit = False
            GridView2.Columns("pliquida").OptionsColumn.AllowFocus = False
            GridView2.Columns("qtdc").OptionsColumn.AllowEdit = True
            GridView2.Columns("qtdc").OptionsColumn.AllowFocus = True
            GridView2.Columns("simples").OptionsColumn.AllowEdit = True
            GridView2.Columns("simples").OptionsColumn.AllowFocus = True
        Else
            GridView2.Columns("pliquida").OptionsColumn.AllowEdit = True
            GridView2.Columns("pliquida").OptionsColumn.AllowFocus = True
            GridView2.Columns("qtdc").OptionsColumn.AllowEdit = False
            GridView2.Columns("qtdc").OptionsColumn.AllowFocus = False
            rowfocada("qtdc") = 1
            GridView2.Columns("simples").OptionsColumn.AllowEdit = False
            GridView2.Columns("simples").OptionsColumn.AllowFocus = False
            rowfocada("simples") = "S"
        End If

        ' simples is read after the defaults above were written, so a row that is not "F", now
        ' "S", also gets the por columns locked.
        If (GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "simples") = "N") Then
            GridView2.Columns("por01").OptionsColumn.AllowEdit = True
            GridView2.Columns("por01").OptionsColumn.AllowFocus = True
            GridView2.Columns("por02").OptionsColumn.AllowEdit = True
            GridView2.Columns("por02").OptionsColumn.AllowFocus = True
            GridView2.Columns("por03").OptionsColumn.AllowEdit = True
            GridView2.Columns("por03").OptionsColumn.AllowFocus = True
            GridView2.Columns("por04").OptionsColumn.AllowEdit = True
            GridView2.Columns("por04").OptionsColumn.AllowFocus = True
            GridView2.Columns("por05").OptionsColumn.AllowEdit = True
            GridView2.Columns("por05").OptionsColumn.AllowFocus = True
            GridView2.Columns("por06").OptionsColumn.AllowEdit = True
            GridView2.Columns("por06").OptionsColumn.AllowFocus = True
            GridView2.Columns("por07").OptionsColumn.AllowEdit = True
            GridView2.Columns("por07").OptionsColumn.AllowFocus = True
            GridView2.Columns("por08").OptionsColumn.AllowEdit = True
            GridView2.Columns("por08").OptionsColumn.AllowFocus = True
            GridView2.Columns("por09").OptionsColumn.AllowEdit = True
            GridView2.Columns("por09").OptionsColumn.AllowFocus = True
            GridView2.Columns("por10").OptionsColumn.AllowEdit = True
            GridView2.Columns("por10").OptionsColumn.AllowFocus = True
            GridView2.Columns("por11").OptionsColumn.AllowEdit = True
            GridView2.Columns("por11").OptionsColumn.AllowFocus = True
            GridView2.Columns("por12").OptionsColumn.AllowEdit = True
            GridView2.Columns("por12").OptionsColumn.AllowFocus = True
        Else
            GridView2.Columns("por01").OptionsColumn.AllowEdit = False
            GridView2.Columns("por01").OptionsColumn.AllowFocus = False
            GridView2.Columns("por02").OptionsColumn.AllowEdit = False
            GridView2.Columns("por02").OptionsColumn.AllowFocus = False
            GridView2.Columns("por03").OptionsColumn.AllowEdit = False
            GridView2.Columns("por03").OptionsColumn.AllowFocus = False
            GridView2.Columns("por04").OptionsColumn.AllowEdit = False
            GridView2.Columns("por04").OptionsColumn.AllowFocus = False
            GridView2.Columns("por05").OptionsColumn.AllowEdit = False
            GridView2.Columns("por05").OptionsColumn.AllowFocus = False
            GridView2.Columns("por06").OptionsColumn.AllowEdit = False
            GridView2.Columns("por06").OptionsColumn.AllowFocus = False
            GridView2.Columns("por07").OptionsColumn.AllowEdit = False
            GridView2.Columns("por07").OptionsColumn.AllowFocus = False
            GridView2.Columns("por08").OptionsColumn.AllowEdit = False
            GridView2.Columns("por08").OptionsColumn.AllowFocus = False
            GridView2.Columns("por09").OptionsColumn.AllowEdit = False
            GridView2.Columns("por09").OptionsColumn.AllowFocus = False
            GridView2.Columns("por10").OptionsColumn.AllowEdit = False
            GridView2.Columns("por10").OptionsColumn.AllowFocus = False
            GridView2.Columns("por11").OptionsColumn.AllowEdit = False
            GridView2.Columns("por11").OptionsColumn.AllowFocus = False
            GridView2.Columns("por12").OptionsColumn.AllowEdit = False
            GridView2.Columns("por12").OptionsColumn.AllowFocus = False

        End If


        ' Column visibility applies to all rows, so the por columns appear if any single
        ' non-deleted row has simples "N". With rows S, N, S they are shown; with S, S they are
        ' hidden.
        Dim wl_simples As Boolean = False

        Dim row As DataRow
        For I As Integer = 0 To DsetCadastro.seguradorasfluxo.Rows.Count - 1
            row = DsetCadastro.seguradorasfluxo.Rows(I)
            ' Deleted rows are skipped for the same reason as in the save: their fields cannot be
            ' read.
            If row.RowState = DataRowState.Deleted Then Continue For
            If row("simples") = "N" Then
                wl_simples = True
            End If
        Next


        GridView2.Columns("por01").Visible = wl_simples
        GridView2.Columns("por02").Visible = wl_simples
        GridView2.Columns("por03").Visible = wl_simples
        GridView2.Columns("por04").Visible = wl_simples
        GridView2.Columns("por05").Visible = wl_simples
        GridView2.Columns("por06").Visible = wl_simples
        GridView2.Columns("por07").Visible = wl_simples
        GridView2.Columns("por08").Visible = wl_simples
        GridView2.Columns("por09").Visible = wl_simples
        GridView2.Columns("por10").Visible = wl_simples
        GridView2.Columns("por11").Visible = wl_simples
        GridView2.Columns("por12").Visible = wl_simples

        ' The por columns are placed at visible positions 6 to 17, after the first six columns.
        ' This is set again each time because showing a hidden column does not restore its earlier
        ' place.
        If wl_simples Then
            GridView2.Columns("por01").VisibleIndex = 6
            GridView2.Columns("por02").VisibleIndex = 7
            GridView2.Columns("por03").VisibleIndex = 8
            GridView2.Columns("por04").VisibleIndex = 9
            GridView2.Columns("por05").VisibleIndex = 10
            GridView2.Columns("por06").VisibleIndex = 11
            GridView2.Columns("por07").VisibleIndex = 12
            GridView2.Columns("por08").VisibleIndex = 13
            GridView2.Columns("por09").VisibleIndex = 14
            GridView2.Columns("por10").VisibleIndex = 15
            GridView2.Columns("por11").VisibleIndex = 16
            GridView2.Columns("por12").VisibleIndex = 17
        End If

        Return True


    End Function


    ''' <summary>
    ''' Re-runs the adjustment after every cell edit, so changing tipofluxo or simples updates which
    ''' columns are locked and shown right away.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged

        acerto_edicao()


    End Sub


    ''' <summary>
    ''' Re-runs the adjustment on each focus move, because the locks depend on the focused row's own
    ''' tipofluxo and simples.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged

        acerto_edicao()

    End Sub


    ''' <summary>
    ''' Stores this form's name in the shared wc_formhelp before showing frmHelp, so the assignment
    ''' must come before the Show call.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        wc_formhelp = Trim(Me.Name)

        frmHelp.Show()

    End Sub
End Class
