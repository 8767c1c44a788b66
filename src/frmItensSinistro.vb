Imports System.Data.OleDb

''' <summary>
''' Per-workbook proposal key read once at load. It filters both the item query and the process
''' query, and it is passed to the opening dialogs through wn_chavepropostasinistro.
''' </summary>
Public Class frmItensSinistro
    Dim wn_chaveproposta As Integer

    Private Sub frmItensSinistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The focused row handle of frmSinistro's grid is used directly as the row index into
        ' table 0 of dsPropostas. The key must be set before carrega_itens, because the item
        ' query's parameter reads it.
        wn_chaveproposta = frmSinistro.dsPropostas.Tables(0).Rows(frmSinistro.GridView1.FocusedRowHandle).Item("chaveproposta")
        carrega_itens()
    End Sub

    ''' <summary>
    ''' The item query depends on stRamo.tiporamo: "A" reads auto items, "R" reads property items,
    ''' and any other value reads people items with a constant 0 as nitem. Each result row becomes
    ''' one sinistro_itens row, and carrega_processos then reloads processes for the focused item.
    ''' </summary>
    Function carrega_itens()
        Dim cm As New OleDbCommand
        cm.Connection = cn
        Select Case stRamo.tiporamo
            Case "A"
                cm.CommandText = "select chaveitem,nitem,descr,placa from seg_itensauto where chaveproposta=@pchaveproposta order by nitem"
            Case "R"
                cm.CommandText = "select chaveitem,nitem,tipologradouro,logradouro,numero,complemento from seg_itensre where chaveproposta=@pchaveproposta order by nitem"
            Case Else
                cm.CommandText = "select chaveitem,0 as nitem,titular from seg_itenspessoas where chaveproposta=@pchaveproposta order by titular"
        End Select
        ' OleDb binds parameters by position, so this single parameter fills the one
        ' @pchaveproposta placeholder whichever query was chosen.
        cm.Parameters.Add("pchaveproposta", OleDbType.Integer).Value = wn_chaveproposta
        Try
            DsSinistro.sinistro_itens.Clear()
            Dim wtab As New DataTable
            Dim adp As New OleDbDataAdapter(cm)
            adp.Fill(wtab)
            For Each wr As DataRow In wtab.Rows
                Dim wc_descr As String = ""
                For Each wc As DataColumn In wtab.Columns
                    ' Every non-null column other than chaveitem and nitem is appended after a
                    ' space, in query order. An auto row with descr "GOL" and placa "ABC1234"
                    ' gives " GOL ABC1234", which is trimmed to "GOL ABC1234" when added.
                    If wc.ColumnName <> "chaveitem" And wc.ColumnName <> "nitem" And Not IsDBNull(wr(wc)) Then wc_descr = wc_descr & " " & Trim(wr(wc).ToString)
                Next
                ' For "P" the number is the running row count plus one, so people items are
                ' numbered 1, 2, 3 in titular order. "A" and "R" keep the stored nitem, and any
                ' other type keeps the query's constant 0.
                DsSinistro.sinistro_itens.Rows.Add(New Object() {IIf(stRamo.tiporamo = "P", DsSinistro.sinistro_itens.Rows.Count + 1, wr("nitem")), Trim(wc_descr), wn_chaveproposta, wr("chaveitem")})
            Next
        Catch ex As Exception
            erro_comum()
        End Try
        carrega_processos()
        Return True
    End Function

    Function carrega_processos()
        DsSinistro.sinistro_processos_item.Clear()
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Return False
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' Jet needs the nested parentheses to chain more than one join. The left joins keep
        ' processes whose nature or status code has no matching description row.
        cm.CommandText = "select sinistro_processo.chavesinistro,sinistro_processo.chaveproposta,sinistro_processo.chaveitem,sinistro_processo.dtsinistro,sinistro_processo.avisosinistro,sinistro_processo.vistoriasinistro," & _
            "sinistro_natureza.descricao as descricao_natureza,apoiostatussinistro.descricao as descricao_status " & _
            "from (sinistro_processo left join sinistro_natureza on sinistro_processo.naturezasinistro=sinistro_natureza.codigo) left join apoiostatussinistro on sinistro_processo.status=apoiostatussinistro.codigo " & _
            "where sinistro_processo.chaveitem=@pchaveitem and sinistro_processo.chaveproposta=@pchaveproposta order by sinistro_processo.dtsinistro"
        ' The item key is added before the proposal key because that is the placeholder order in
        ' the where clause, and OleDb matches parameters by position.
        cm.Parameters.Add("pchaveitem", OleDbType.Integer).Value = DsSinistro.sinistro_itens.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        cm.Parameters.Add("pchaveproposta", OleDbType.Integer).Value = wn_chaveproposta
        Try
            Dim adp As New OleDbDataAdapter(cm)
            adp.Fill(DsSinistro.sinistro_processos_item)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        carrega_processos()
    End Sub

    ''' <summary>
    ''' Callers set wc_auxoperacao and wn_chavesinistro first. This hands the focused item and the
    ''' proposal over through shared variables and opens the auto dialog only for "A". Processes are
    ''' reloaded only when the dialog leaves wl_confirma True.
    ''' </summary>
    Function abre_sinistro() As Boolean
        wn_chaveitemsinistro = DsSinistro.sinistro_itens.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        wn_chavepropostasinistro = wn_chaveproposta
        wc_consultaproposta = "N"
        wl_confirma = False
        If stRamo.tiporamo = "A" Then
            frmAberturaSinistro.ShowDialog()
        Else
            frmAberturaSinistroRE.ShowDialog()
        End If
        If wl_confirma Then carrega_processos()
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "I"
        wn_chavesinistro = 0
        abre_sinistro()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Exit Sub
        If GridView2.RowCount = 0 Or GridView2.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wn_chavesinistro = DsSinistro.sinistro_processos_item.Rows(wn_linhadev(GridView2)).Item("chavesinistro")
        abre_sinistro()
    End Sub

    Private Sub cmdHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHistorico.Click
        If GridView2.RowCount = 0 Or GridView2.FocusedRowHandle < 0 Then Exit Sub
        wn_auxvarint = DsSinistro.sinistro_processos_item.Rows(wn_linhadev(GridView2)).Item("chavesinistro")
        ' The history title puts the claim form's caption on the first line and the focused item's
        ' description after a CR LF pair.
        wc_titulosinistro = Trim(frmSinistro.Text) & Chr(13) & Chr(10) & Trim(DsSinistro.sinistro_itens.Rows(wn_linhadev(GridView1)).Item("descricao"))
        frmHistoricoSinistro.ShowDialog()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
