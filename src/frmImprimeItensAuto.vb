' Loads the vehicle items of one proposal, chosen by wn_auxchaveproposta, and copies them into the
' DsDevSeguros items table in display form. The load handler creates the local tables and then
' calls carrega_grid. The print button builds a report bound to DsDevSeguros, and the table button
' prints the grid directly. The local DataSet ds holds items, parameters and fuel lookups, and
' loading and printing both use it.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class frmImprimeItensAuto

    Public ds As New DataSet
    Dim wn_total As Single

    Private Sub frmImprimeItensAuto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()

        ' The tables must exist in ds before carrega_grid fills them by name.
        criar_tabela("itens", ds)
        criar_tabela("parametros", ds)
        criar_tabela("combustivel", ds)

        carrega_grid()
    End Sub

    Function carrega_grid()


        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' Because of the inner joins, an item whose kit or tracker code has no match in the
        ' support tables is left out. Rows come back in item-number order.
        cm.CommandText = "select apoiokitgas.descrkit,apoiorastreador.descricao as descrrastreador,seg_itensauto.* from (seg_itensauto inner join apoiokitgas on seg_itensauto.kitgas=apoiokitgas.codkit) inner join apoiorastreador on seg_itensauto.rastreador=apoiorastreador.codigo where chaveproposta=@pchaveproposta order by nitem"
        cm.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cm.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        ' Clearing first means a repeated load does not append duplicate rows to the report
        ' source.
        DsDevSeguros.itens_auto.Rows.Clear()

        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)

        Dim da As New OleDbDataAdapter(cm)
        da.Fill(ds.Tables("itens"))
        cn.Close()


        ' Fuel descriptions come from the support database, so cnSuporte is opened separately from
        ' cn.
        cnSuporte.Open()
        carrega_tabela_suporte("combustivel", "combustivel", "codcomb", ds, cnSuporte)
        cnSuporte.Close()

        For i As Integer = 0 To ds.Tables("itens").Rows.Count - 1
            With ds.Tables("itens").Rows(i)
                DsDevSeguros.itens_auto.Rows.Add()
                Dim wn_newRow As Integer = DsDevSeguros.itens_auto.Rows.Count - 1

                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("ITEM") = .Item("nitem")
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("DESCRICAO") = .Item("descr")
                ' Joins the two years, so anofab 2019 and anomod 2020 become "2019/2020".
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("ANO") = .Item("anofab") & "/" & .Item("anomod")
                ' The boolean flag becomes "S" or "N" for display.
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("ZERO") = IIf(.Item("zerovf") = True, "S", "N")
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("PORTAS") = .Item("portas")

                ' Linear lookup of the fuel code. If several rows match, the last one wins. If
                ' none matches, COMBUSTIVEL stays unset.
                For j As Integer = 0 To ds.Tables("combustivel").Rows.Count - 1
                    If ds.Tables("combustivel").Rows(j).Item("codcomb") = .Item("combustivel") Then
                        DsDevSeguros.itens_auto.Rows(wn_newRow).Item("COMBUSTIVEL") = ds.Tables("combustivel").Rows(j).Item("descomb")
                    End If
                Next

                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("BONUS") = .Item("bonus")
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("PLACA") = .Item("placa")
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("CHASSI") = .Item("chassi")
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("BLINDADO") = IIf(.Item("blindadovf") = True, "S", "N")
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("KITGAS") = .Item("descrkit")
                DsDevSeguros.itens_auto.Rows(wn_newRow).Item("RASTREADOR") = .Item("descrrastreador")

            End With
        Next

        Return True
    End Function

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' An empty grid means there is nothing to report, so no preview opens.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        Dim report As New rptItensAuto

        ' A logo that fails to load is ignored, so the report still previews without a picture.
        Try
            report.pctLogo.Image = New Bitmap(logo_relatorio)
        Catch ex As Exception
        End Try

        report.DataSource = DsDevSeguros
        report.lblTitulo.Text = "Relação de Itens - Cliente: " & My.Forms.frmSegPropostas.Text
        report.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' The broker name is read from the first parameters row, so that table needs at least one
        ' row at this point.
        report.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

        report.ShowPreview()

    End Sub

    Private Sub cmdTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabela.Click
        botao_imprimir(GridControl1, "Relação de Itens - Cliente: " & My.Forms.frmSegPropostas.Text, True)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub
End Class
