Imports System.Data.OleDb

Public Class frmImprimeItensRE
    ''' <summary>
    ''' The public dataset holds the raw "itens" table. The grid shows the separate
    ''' DsDevSeguros.itens_re table built from it.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmImprimeItensRE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "itens" table is created before carrega_grid fills it.
        criar_tabela("itens", ds)
        carrega_grid()
    End Sub

    ''' <summary>
    ''' Returns False when loading fails and True otherwise. The connection is closed on both paths.
    ''' </summary>
    Function carrega_grid()
        ' Cleared so that a reload does not duplicate grid rows.
        DsDevSeguros.itens_re.Rows.Clear()
        Try
            abrir_cn()
            carrega_tabela_pint("itens", "seg_itensre", "nitem", ds, "chaveproposta", wn_auxchaveproposta)
            cn.Close()
        Catch ex As Exception
            cn.Close()
            erro_comum()
            Return False
        End Try
        ' Each item becomes one grid row holding its number and a one-line address.
        For Each wr As DataRow In ds.Tables("itens").Rows
            ' Null fields become empty text, and Trim drops the space left by an empty part. For
            ' example, "Rua", "Flores", "10", empty complemento, "Centro", "Lages", "SC",
            ' "88500000" gives "Rua Flores, 10 - Centro - Lages/SC - CEP 88500000".
            Dim wc_endereco As String = Trim(wr("tipologradouro").ToString & " " & wr("logradouro").ToString) & ", " & Trim(wr("numero").ToString & " " & wr("complemento").ToString) & _
                " - " & Trim(wr("bairro").ToString) & " - " & Trim(wr("cidade").ToString) & "/" & wr("estado").ToString & " - CEP " & wr("cep").ToString
            DsDevSeguros.itens_re.Rows.Add(New Object() {wr("nitem").ToString, wc_endereco})
        Next
        Return True
    End Function

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        ' The report title takes its client text from the caption of the frmSegPropostas default
        ' instance.
        botao_imprimir(GridControl1, "Relação de Itens - Cliente: " & My.Forms.frmSegPropostas.Text, False)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub
End Class
