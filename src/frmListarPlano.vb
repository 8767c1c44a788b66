''' <summary>
''' Lists the groups, and optionally their accounts, in a grid and sends those grid rows to a
''' printable report. Loading builds three tables in the shared dataset and fills them once from the
''' database. The filter button rebuilds the grid from those in-memory tables, and printing reads
''' the grid, not the dataset. Printing does nothing until a filter has filled the grid.
''' </summary>
Public Class frmListarPlano
    Inherits System.Windows.Forms.Form
    Public ds As New DataSet
    Dim wl_primeira As Boolean = True

    Private Sub frmListarPlano_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("parametros", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        Me.dbg.Rows.Clear()
        carrega_combos()
        wl_primeira = False

        trava_grid(dbg)
    End Sub

    Function carrega_combos()
        ' The three loads share the connection opened here, so they must run before cn.Close.
        abrir_cn()
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        carrega_tabela("contas", "conta", "descrconta", ds)
        cn.Close()
        Return True
    End Function

    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        ' Headers are set first so that printing copies the header of the current mode.
        nome_colunas()
        Me.carrega_grid_grupos()
        ' Building the grid leaves the last group row current, so this moves the current cell back
        ' to the top.
        If Me.dbg.Rows.Count <> 0 Then
            Me.dbg.CurrentCell = dbg.Item(0, 0)
        End If
        dbg.ClearSelection()
    End Sub

    Function nome_colunas()
        If Me.optGrupos.Checked = True Then
            Me.dbg.Columns(0).HeaderText = "GRUPO"
        Else
            Me.dbg.Columns(0).HeaderText = "GRUPO" & vbCrLf & "CONTA"
        End If
        Return True
    End Function

    Function carrega_grid_grupos()
        Dim cellstgrupo As New DataGridViewCellStyle, dr As DataRow, i As Integer, j As Integer

        dbg.Rows.Clear()
        cellstgrupo.BackColor = Color.CadetBlue
        cellstgrupo.Font = New Font("Tahoma", 8)
        cellstgrupo.ForeColor = Color.White

        ' Each group row gets an empty codconta, which printing uses to mark it as a heading. In
        ' accounts mode its accounts follow it, matched on chavegrupo; groups A and B with
        ' accounts a1 (A) and b1, b2 (B) give the rows A, a1, B, b1, b2. Each group scans every
        ' account.
        For i = 0 To Me.ds.Tables("grupos").Rows.Count - 1
            dr = Me.ds.Tables("grupos").Rows(i)
            dbg.Rows.Add()
            dbg.Item("grupo", dbg.Rows.Count - 1).Value = dr.Item("nomegrupo")
            dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = dr.Item("chavegrupo")
            dbg.Item("codconta", dbg.Rows.Count - 1).Value = ""
            ' The style is applied through the current cell, so only the group name cell is
            ' coloured.
            dbg.CurrentCell = dbg.Item(0, dbg.Rows.Count - 1)
            dbg.CurrentCell.Style = cellstgrupo
            If Me.optContas.Checked = True Then
                For j = 0 To ds.Tables("contas").Rows.Count - 1
                    If Me.ds.Tables("grupos").Rows(i).Item("chavegrupo") = Me.ds.Tables("contas").Rows(j).Item("chavegrupo") Then
                        dbg.Rows.Add()
                        dbg.Item("grupo", dbg.Rows.Count - 1).Value = Me.ds.Tables("contas").Rows(j).Item("descrconta")
                        dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = dr.Item("chavegrupo")
                        dbg.Item("codconta", dbg.Rows.Count - 1).Value = Me.ds.Tables("contas").Rows(j).Item("chaveconta")
                    End If
                Next
            End If
        Next
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' This local ds hides the form's dataset, so the parameters below need Me.ds.
        Dim ds As dsRelatorios, i As Integer, myReport As rptListarPlano
        If Me.dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        ds = New dsRelatorios
        For i = 0 To Me.dbg.Rows.Count - 1
            ds.semanal.Rows.Add()
            ds.semanal.Rows(i).Item("grupo") = Me.dbg.Item("grupo", i).Value
            ' An empty codconta gives tipo "S" for a group heading; an account row gives "N".
            If Trim(Me.dbg.Item("codconta", i).Value) = "" Then
                ds.semanal.Rows(i).Item("tipo") = "S"
            Else
                ds.semanal.Rows(i).Item("tipo") = "N"
            End If
        Next
        myReport = New rptListarPlano
        myReport.DataSource = ds
        myReport.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' The first parameters row supplies the name, so that table needs at least one row.
        myReport.lblNome.Text = Me.ds.Tables("parametros").Rows(0).Item("nome")
        myReport.cellGrupo.Text = Me.dbg.Columns(0).HeaderText
        myReport.ShowPreview()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is shown only after wc_formhelp holds this form's name.
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub
End Class
