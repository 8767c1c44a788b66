''' <summary>
''' Lists the current client's insurance folders as icons grouped by line of business, and opens
''' frmSinistro for the folder the user picks. On load the form sizes and centers itself and shows
''' the client name from the row selected in frmInicial's grid. It then rebuilds the list through
''' iniciar_listview, which calls carregar_icones to query the folders and fill the groups and
''' items. Each item keeps its folder key in Tag, and a click copies that key into wn_auxchavepasta
''' before showing frmSinistro. When the client has exactly one folder, the dialog opens at once
''' with the key left by the loading loop.
''' </summary>
Public Class frmSegurosSinistro

    Public wn_totitensfixo As Integer
    Public wn_produtorcliente As Integer
    Private wn_contapastas As Integer

    Private Sub frmSegurosSinistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()

        lblCliente.Text = frmInicial.DsDevClientes.clientes.Rows(wn_linhadev(frmInicial.GridView1)).Item("nome")
        ' Index 0 selects the large icon view in cmbExibir_SelectedIndexChanged; any other index
        ' selects the list view.
        cmbExibir.SelectedIndex = 0

        iniciar_listview()

    End Sub

    Function iniciar_listview()

        lstView.Groups.Clear()
        lstView.Items.Clear()

        ' The list was just cleared, so this is 0 and carregar_icones numbers the new items from
        ' index 0.
        wn_totitensfixo = lstView.Items.Count()
        ' Reset before loading so the single-folder check below counts only this load.
        wn_contapastas = 0

        carregar_icones()

        ' Assim acessará diretamente se tiver apenas 1 pasta.
        If wn_contapastas = 1 Then
            ' The flag is cleared before every opening of frmSinistro, here and in the click
            ' handler. The folder key used is the last one the loop stored in wn_auxchavepasta.
            wl_confirmanivel2 = False
            frmSinistro.ShowDialog()
        End If

        Return True

    End Function

    Private Sub cmbExibir_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExibir.SelectedIndexChanged

        If cmbExibir.SelectedIndex = 0 Then
            lstView.View = View.LargeIcon
        Else
            lstView.View = View.List
        End If

    End Sub

    Function carregar_icones()

        Dim wn_chavepasta As Integer = 0
        Dim ds_pastas As New DataSet
        Dim cm_pastas As OleDb.OleDbCommand
        Dim cm_vsprodutor As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        Dim wn_atualcodramo, wn_cont_novoramo As Integer
        Dim wn_i, wn_sequencia As Integer

        ' Carrega as pastas
        cm_pastas = New OleDb.OleDbCommand
        cm_pastas.Connection = cn
        ' Sorting by ramos.ordem keeps each ramo's folders together, which the grouping loop
        ' depends on.
        cm_pastas.CommandText = "select seg_pasta.chavepasta,seg_pasta.codramo,seg_pasta.codcli,ramos.nomeramo,ramos.tiporamo " & _
        "from seg_pasta inner join ramos on seg_pasta.codramo=ramos.codramo where seg_pasta.codcli=@pcodcli order by ramos.ordem,seg_pasta.chavepasta"
        cm_pastas.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cm_pastas.Parameters.Item("pcodcli").Value = wn_codcli

        cm_vsprodutor = New OleDb.OleDbCommand
        cm_vsprodutor.Connection = cn
        cm_vsprodutor.CommandText = "select produtor from clientes where codcli=@pcodcli"
        cm_vsprodutor.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cm_vsprodutor.Parameters.Item("pcodcli").Value = wn_codcli

        ds_pastas.Clear()
        da = New OleDb.OleDbDataAdapter(cm_pastas)
        abrir_cn()
        Try
        wn_produtorcliente = cm_vsprodutor.ExecuteScalar()
        da.Fill(ds_pastas)

        wn_atualcodramo = 0
        wn_cont_novoramo = 0
        ' wn_sequencia is raised before each Add, so it always holds the index of the item just
        ' added. With wn_totitensfixo at 0, the first row gets index 0.
        wn_sequencia = wn_totitensfixo - 1
        With ds_pastas.Tables(0)
            For wn_i = 0 To .Rows.Count - 1
                wn_contapastas = wn_contapastas + 1
                wn_chavepasta = .Rows(wn_i).Item("chavepasta")

                ' On each change of codramo, a group is added and wn_cont_novoramo - 1 becomes its
                ' index. For codramos 5, 5, 8, the items go to groups 0, 0, 1.
                If wn_atualcodramo <> .Rows(wn_i).Item("codramo") Then
                    wn_atualcodramo = .Rows(wn_i).Item("codramo")
                    wn_cont_novoramo = wn_cont_novoramo + 1
                    lstView.Groups.Add(New ListViewGroup(.Rows(wn_i).Item("nomeramo"), HorizontalAlignment.Left))
                End If
                wn_sequencia = wn_sequencia + 1
                ' Image 0 marks an active folder and image 1 marks an inactive one.
                If status_pasta_ativa(wn_chavepasta) Then
                    lstView.Items.Add(gerar_nome_pastaproposta(.Rows(wn_i).Item("tiporamo"), wn_chavepasta, True, True), 0)
                Else
                    lstView.Items.Add(gerar_nome_pastaproposta(.Rows(wn_i).Item("tiporamo"), wn_chavepasta, True, True), 1)
                End If
                lstView.Items(wn_sequencia).Group = lstView.Groups(wn_cont_novoramo - 1)
                lstView.Items(wn_sequencia).Tag = wn_chavepasta
                wn_auxchavepasta = wn_chavepasta

            Next
        End With

        Finally
            ' The connection is closed even when the query or the loop throws.
            cn.Close()
        End Try

        Return True

    End Function

    Private Sub lstView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstView.MouseClick

        Dim n As Integer
        Dim wc_chavepasta As String
        Dim wl_pastavazia As Boolean

        wc_chavepasta = ""
        wl_pastavazia = False

        ' Only the first selected item is used. An item titled "Pasta Vazia" stops the dialog from
        ' opening. With nothing selected, the key stays empty and Val turns it into 0.
        For n = 0 To lstView.Items.Count - 1
            If lstView.Items(n).Selected Then
                wc_chavepasta = lstView.Items(n).Tag
                If lstView.Items(n).Text <> "Pasta Vazia" Then
                    Exit For
                Else
                    wl_pastavazia = True
                    Exit For
                End If

            End If
        Next n

        If Not wl_pastavazia Then
            wn_auxchavepasta = CInt(Val(wc_chavepasta))
            wl_confirmanivel2 = False
            frmSinistro.ShowDialog()
        End If

    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' frmHelp is told which form asked for help through wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
