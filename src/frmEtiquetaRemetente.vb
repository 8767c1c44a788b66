' Loads the sender's name and address from the first row of the "parametros" table into the form
' and prints them as sender labels. On print, the shared globals wl_confirma and
' wn_primeiraetiqueta are reset and then read back after frmSelecionaEtiqueta closes. A confirmed
' print fills a dsCarta with blank filler rows, then one row per requested label. The rptEtiq01
' layout is set by wn_tipoetiqueta before the preview is shown.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns.GridColumn

Public Class frmEtiquetaRemetente

#Region "Declaração de Dataset's"
    Dim ds As New DataSet
#End Region

    Private Sub frmEtiquetaRemetente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "parametros" table must exist in ds before carrega_campos fills it.
        criar_tabela("parametros", ds)
        carrega_campos()
        ' "00" is the "no quantity chosen" value that cmdImprimir_Click rejects.
        cmbQtd.Value = ("00")
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Function carrega_campos()
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
        cn.Close()
        ' Only the first row is read, so an empty table throws here.
        With ds.Tables("parametros").Rows(0)
            txtNome.Text = .Item("nome").ToString
            txtEndereco.Text = .Item("endereco").ToString
            txtBairro.Text = .Item("bairro").ToString
            txtCidade.Text = .Item("cidade").ToString
            txtEstado.Text = .Item("estado").ToString
            txtCep.Text = .Item("cep").ToString
        End With
        Return True
    End Function

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        ' Printing stops until a quantity other than "00" is picked.
        If cmbQtd.Value = ("00") Then
            mensagem("Informe a quantidade de etiquetas de remetente.")
            Exit Sub
        End If

        ' These are reset before the dialog so that closing it without confirming stops the print
        ' and keeps the start position at 1.
        wl_confirma = False
        wn_primeiraetiqueta = 1

        frmSelecionaEtiqueta.ShowDialog()

        If wl_confirma = False Then
            Exit Sub
        End If

        Dim prt As New dsCarta
        With prt

            Dim rpt As New rptEtiq01
            rpt.DataSource = prt

            '*** ADD Etiquetas Primeira
            For i As Integer = 1 To (wn_primeiraetiqueta - 1)
                .Cartas.Rows.Add()
            Next

            '*** ADICIONA ETIQUETA DE REMETENTE
            Dim vb_index As Integer
            ' Adds one filled row per requested label. A quantity of 5 runs i from 0 to 4.
            For i As Integer = (0) To cmbQtd.Value - 1
                With prt.Cartas
                    .Rows.Add()
                    vb_index = .Rows.Count - 1

                    .Rows(vb_index).Item("Cliente") = txtNome.Text
                    .Rows(vb_index).Item("Endereco") = txtEndereco.Text
                    .Rows(vb_index).Item("Bairro") = txtBairro.Text
                    ' City and state are joined into one field, for example "Cidade - UF".
                    .Rows(vb_index).Item("Cidade") = Trim(txtCidade.Text) & " - " & txtEstado.Text
                    .Rows(vb_index).Item("CEP") = txtCep.Text
                End With
            Next

            ' Holds the line width as a string and is converted to Integer below. A
            ' wn_tipoetiqueta other than 1 or 2 leaves it at 0 and keeps the report's own margins
            ' and columns.
            Dim vb_largura As String = 0
            With rpt

                '*** Nova Etiqueta
                Select Case wn_tipoetiqueta

                    Case 1
                        .Margins.Bottom = 1
                        .Margins.Left = 42
                        .Margins.Right = 1
                        .Margins.Top = 135

                        .dtlEtiqueta.Height = 254

                        '*** Ajusta Multicolunas Interna
                        .dtlEtiqueta.MultiColumn.ColumnCount = 2
                        .dtlEtiqueta.MultiColumn.ColumnSpacing = 50
                        .dtlEtiqueta.MultiColumn.ColumnWidth = 1016
                        .pnlEtiqueta.Size = New System.Drawing.Size(1016, 254)

                        ' The line width is the column width 1016 minus 90. Type 2 does the same:
                        ' 667 - 90 = 577.
                        vb_largura = 926

                    Case 2
                        .Margins.Bottom = 1
                        .Margins.Left = 55
                        .Margins.Right = 1
                        .Margins.Top = 135

                        .dtlEtiqueta.Height = 254

                        '*** Ajusta Multicolunas Interna
                        .dtlEtiqueta.MultiColumn.ColumnCount = 3
                        .dtlEtiqueta.MultiColumn.ColumnSpacing = 30
                        .dtlEtiqueta.MultiColumn.ColumnWidth = 667
                        .pnlEtiqueta.Size = New System.Drawing.Size(667, 254)

                        vb_largura = 577
                End Select

                .tabEtiqueta.Size = New System.Drawing.Size(CType(vb_largura, Integer), 20)
                .linNome.Size = New System.Drawing.Size(CType(vb_largura, Integer), 20)
                .linEndereco.Size = New System.Drawing.Size(CType(vb_largura, Integer), 20)
                .linBairro.Size = New System.Drawing.Size(CType(vb_largura, Integer), 20)
                .linCidade.Size = New System.Drawing.Size(CType(vb_largura, Integer), 20)
                .linCEP.Size = New System.Drawing.Size(CType(vb_largura, Integer), 20)
                .PrintingSystem.ShowMarginsWarning = False

            End With

            rpt.ShowPreview()
        End With
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is told which form called it through the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
