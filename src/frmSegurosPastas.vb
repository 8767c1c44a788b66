''' <summary>
''' Shows the insurance folders of the client selected on the main form in a ListView. The list has
''' one fixed "SEGURO NOVO" entry in its own group, followed by one group per branch.
''' iniciar_listview rebuilds everything from scratch, so the fixed item, the group indexes and the
''' item indexes stay in step. Clicking an item either starts a new proposal through branch
''' selection and the proposal forms, or opens the folder's proposals. Those paths and the plate
''' search reload the list when the child form sets a shared confirmation flag, and a delete reloads
''' it directly. The user's icon or list view choice is read from and saved to the usuarios table.
''' </summary>
Public Class frmSegurosPastas
    ''' <summary>
    ''' Count of fixed entries placed before the folder items. Folder loading uses it as the
    ''' starting offset for item indexes, so with only "SEGURO NOVO" it is 1.
    ''' </summary>
    Public wn_totitensfixo As Integer
    ''' <summary>
    ''' Producer code of the displayed client, refreshed from clientes.produtor on every list load.
    ''' </summary>
    Public wn_produtorcliente As Integer
    ''' <summary>
    ''' True only while Load runs, so setting the combo there neither changes the view nor writes
    ''' the preference back.
    ''' </summary>
    Private wl_primeira As Boolean
    ''' <summary>
    ''' Saved view choice, read from usuarios.icone_lista while the list loads; 0 means large icons
    ''' and any other index means list view.
    ''' </summary>
    Private wn_visualizacao As Byte = 0


    Private Sub frmSegurosPastas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wl_primeira = True
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        ' The client name comes from the clientes row picked by wn_linhadev for the main form's
        ' grid.
        Me.lblCliente.Text = frmInicial.DsDevClientes.clientes.Rows(wn_linhadev(frmInicial.GridView1)).Item("nome")
        cmbExibir.SelectedIndex = 0
        iniciar_listview()
        wl_primeira = False
        ' Applied after the flag is cleared, so a stored value other than 0 fires the change
        ' handler, which sets the view and saves the same value again. A stored 0 leaves the index
        ' unchanged, so no event fires.
        cmbExibir.SelectedIndex = wn_visualizacao

    End Sub
    ''' <summary>
    ''' Rebuilds the whole list by clearing it, adding the fixed entry, recording how many fixed
    ''' entries there are and then appending the folders. The order matters because folder loading
    ''' places its items and groups right after the fixed ones. Always returns True.
    ''' </summary>
    Function iniciar_listview()
        lstView.Groups.Clear()
        lstView.Items.Clear()


        carregar_botoes_padrao()
        wn_totitensfixo = lstView.Items.Count
        carregar_icones_lista()


        Return True
    End Function

    ''' <summary>
    ''' Maps combo index 0 to large icons and any other index to list view, then stores the index as
    ''' the user's preference.
    ''' </summary>
    Private Sub cmbExibir_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbExibir.SelectedIndexChanged
        Dim cm_update As OleDb.OleDbCommand

        If wl_primeira Then
            Exit Sub
        End If

        If cmbExibir.SelectedIndex = 0 Then
            lstView.View = View.LargeIcon
        Else
            lstView.View = View.List
        End If

        ' Any failure while saving the preference is ignored; the view has already changed on
        ' screen.
        Try
            cm_update = New OleDb.OleDbCommand
            cm_update.Connection = cn
            cm_update.CommandText = "update usuarios set icone_lista=@pvalor where codusuario=@pcodusuario"
            ' OleDb binds parameters by position, so they are added in the order they appear in
            ' the SQL.
            cm_update.Parameters.Add("pvalor", OleDb.OleDbType.Integer)
            cm_update.Parameters.Add("pcodusuario", OleDb.OleDbType.Integer)
            cm_update.Parameters("pvalor").Value = cmbExibir.SelectedIndex
            cm_update.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO
            abrir_cn()
            cm_update.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Adds the fixed first group and the "SEGURO NOVO" entry with image 0. It addresses both as
    ''' index 0, so it must run right after the list is cleared. The Tag string is what the click
    ''' handler matches to start a new proposal.
    ''' </summary>
    Function carregar_botoes_padrao()

        lstView.Groups.Add(New ListViewGroup("TAREFAS GERAIS", HorizontalAlignment.Left))

        lstView.Items.Add("SEGURO NOVO", 0)

        lstView.Items(0).Group = lstView.Groups(0)
        lstView.Items(0).Tag = "lstSeguroNovo"


        Return True

    End Function


    ''' <summary>
    ''' Loads the client's folders into branch groups with a plain image choice: image 1 for an
    ''' active folder, 2 otherwise. It follows the same grouping and indexing scheme as
    ''' carregar_icones_lista but does not read the saved view.
    ''' </summary>
    Function carregar_icones()
        Dim cm_select_cod_pastas As OleDb.OleDbCommand
        Dim cm_select_produtor As OleDb.OleDbCommand
        Dim ds_pasta As DataSet
        Dim da_pasta As OleDb.OleDbDataAdapter
        Dim ln_chavepasta As Integer = 0

        ds_pasta = New DataSet

        cm_select_cod_pastas = New OleDb.OleDbCommand
        cm_select_cod_pastas.Connection = cn
        cm_select_cod_pastas.CommandText = "select seg_pasta.chavepasta,seg_pasta.codramo,seg_pasta.codcli,ramos.nomeramo,ramos.tiporamo from seg_pasta inner join ramos on seg_pasta.codramo=ramos.codramo where seg_pasta.codcli=@pcodcli order by ramos.ordem,seg_pasta.chavepasta"
        cm_select_cod_pastas.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cm_select_cod_pastas.Parameters("pcodcli").Value = wn_codcli

        cm_select_produtor = New OleDb.OleDbCommand
        cm_select_produtor.Connection = cn
        cm_select_produtor.CommandText = "select produtor from clientes where codcli=@pcodcli"
        cm_select_produtor.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cm_select_produtor.Parameters("pcodcli").Value = wn_codcli


        ds_pasta.Clear()

        da_pasta = New OleDb.OleDbDataAdapter(cm_select_cod_pastas)

        abrir_cn()

        ' The scalar query runs on the connection opened just above, and the adapter Fill then
        ' uses the same open connection.
        wn_produtorcliente = cm_select_produtor.ExecuteScalar()

        da_pasta.Fill(ds_pasta)

        Dim ln_codramo As Integer = 0
        Dim ln_contgrupos As Integer = 0
        ' Starts one below the fixed-item count because it is incremented before each add; with
        ' one fixed item the first folder lands at index 1.
        Dim ln_contitens As Integer = -1 + wn_totitensfixo


        With ds_pasta.Tables(0)
            For i = 0 To .Rows.Count - 1

                ln_chavepasta = .Rows(i).Item("chavepasta")

                ' Rows come sorted by branch order, so a branch's folders arrive together and a
                ' group opens whenever codramo differs from the previous row. Group 0 is the fixed
                ' group, so the first branch becomes group 1.
                If ln_codramo <> .Rows(i).Item("codramo") Then
                    ln_codramo = .Rows(i).Item("codramo")
                    ln_contgrupos = ln_contgrupos + 1
                    lstView.Groups.Add(New ListViewGroup(CStr(.Rows(i).Item("nomeramo")), HorizontalAlignment.Left))
                End If

                ln_contitens = ln_contitens + 1
                If status_pasta_ativa(ln_chavepasta) Then
                    lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 1)
                Else
                    lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 2)
                End If
                lstView.Items(ln_contitens).Group = lstView.Groups(ln_contgrupos)
                lstView.Items(ln_contitens).Tag = ln_chavepasta

            Next

        End With

        cn.Close()

        Return True

    End Function


    ''' <summary>
    ''' Same load as carregar_icones, but it chooses a branch-specific image and also reads the
    ''' user's saved view into wn_visualizacao before closing the connection.
    ''' </summary>
    Function carregar_icones_lista()
        Dim cm_select_cod_pastas As OleDb.OleDbCommand
        Dim cm_select_produtor As OleDb.OleDbCommand
        Dim cm_select_tipo_icones As OleDb.OleDbCommand
        Dim ds_pasta As DataSet
        Dim da_pasta As OleDb.OleDbDataAdapter
        Dim ln_chavepasta As Integer = 0

        ds_pasta = New DataSet

        cm_select_cod_pastas = New OleDb.OleDbCommand
        cm_select_cod_pastas.Connection = cn
        cm_select_cod_pastas.CommandText = "select seg_pasta.chavepasta,seg_pasta.codramo,seg_pasta.codcli,ramos.nomeramo,ramos.tiporamo from seg_pasta inner join ramos on seg_pasta.codramo=ramos.codramo where seg_pasta.codcli=@pcodcli order by ramos.ordem,seg_pasta.chavepasta"
        cm_select_cod_pastas.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cm_select_cod_pastas.Parameters("pcodcli").Value = wn_codcli

        cm_select_produtor = New OleDb.OleDbCommand
        cm_select_produtor.Connection = cn
        cm_select_produtor.CommandText = "select produtor from clientes where codcli=@pcodcli"
        cm_select_produtor.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cm_select_produtor.Parameters("pcodcli").Value = wn_codcli

        cm_select_tipo_icones = New OleDb.OleDbCommand
        cm_select_tipo_icones.Connection = cn
        cm_select_tipo_icones.CommandText = "select icone_lista from usuarios where codusuario=@pcodusuario"
        cm_select_tipo_icones.Parameters.Add("pcodusuario", OleDb.OleDbType.Integer)
        cm_select_tipo_icones.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO

        ds_pasta.Clear()

        da_pasta = New OleDb.OleDbDataAdapter(cm_select_cod_pastas)

        abrir_cn()

        wn_produtorcliente = cm_select_produtor.ExecuteScalar()

        da_pasta.Fill(ds_pasta)

        Dim ln_codramo As Integer = 0
        Dim ln_contgrupos As Integer = 0
        Dim ln_contitens As Integer = -1 + wn_totitensfixo
        Dim ln_cd_status_icone As Byte

        With ds_pasta.Tables(0)
            For i = 0 To .Rows.Count - 1

                ln_chavepasta = .Rows(i).Item("chavepasta")

                If ln_codramo <> .Rows(i).Item("codramo") Then
                    ln_codramo = .Rows(i).Item("codramo")
                    ln_contgrupos = ln_contgrupos + 1
                    lstView.Groups.Add(New ListViewGroup(CStr(.Rows(i).Item("nomeramo")), HorizontalAlignment.Left))
                End If

                ln_contitens = ln_contitens + 1

                ' An inactive folder uses the image six positions after the one its branch would
                ' use when active.
                ln_cd_status_icone = 0

                If Not status_pasta_ativa(ln_chavepasta) Then
                    ln_cd_status_icone = 6
                End If

                ' Branch codes 1 to 4 have fixed images, and other branches fall back on their
                ' type letter. Example: an inactive folder of branch 2 gets image 8 + 6 = 14,
                ' while an active folder of another branch with type "P" gets image 6.
                Select Case .Rows(i).Item("codramo")
                    Case 1
                        lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 3 + ln_cd_status_icone)
                    Case 2
                        lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 8 + ln_cd_status_icone)
                    Case 3
                        lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 5 + ln_cd_status_icone)
                    Case 4
                        lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 4 + ln_cd_status_icone)
                    Case Else
                        Select Case .Rows(i).Item("tiporamo")
                            Case "A"
                                lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 3 + ln_cd_status_icone)
                            Case "R"
                                lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 7 + ln_cd_status_icone)
                            Case "P"
                                lstView.Items.Add(gerar_nome_pastaproposta(CStr(.Rows(i).Item("tiporamo")), ln_chavepasta, True, True), 6 + ln_cd_status_icone)
                        End Select
                End Select

                lstView.Items(ln_contitens).Group = lstView.Groups(ln_contgrupos)
                lstView.Items(ln_contitens).Tag = ln_chavepasta

            Next

        End With

        ' Read while the connection is still open; Load later applies this value to the combo.
        wn_visualizacao = cm_select_tipo_icones.ExecuteScalar
        cn.Close()

        Return True

    End Function

    ''' <summary>
    ''' Acts on the first selected item. The fixed entry starts a new proposal, and any other item
    ''' opens the folder whose key is in its Tag.
    ''' </summary>
    Private Sub lstView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstView.MouseClick
        Dim ls_auxiliar As String = ""
        Dim ll_ehpastavazia As Boolean = False
        Dim i As Integer

        For i = 0 To lstView.Items.Count - 1
            If lstView.Items(i).Selected Then
                ls_auxiliar = CStr(lstView.Items(i).Tag)
                ' Items titled "Pasta Vazia" are not opened in the folder branch further down.
                If lstView.Items(i).Text = "Pasta Vazia" Then
                    ll_ehpastavazia = True
                    Exit For
                Else
                    Exit For
                End If
            End If
        Next

        Select Case ls_auxiliar

            Case "lstSeguroNovo"

                ' In demo mode creation stops once limites_demo refuses another seg_proposta entry
                ' under the limit of 20. After that, Libera_Acesso(1000, 10) must return True.
                If wl_demo AndAlso limites_demo("seg_proposta", "chaveproposta", 20, "Esta versão do RensaRa é apenas para avaliação, e o limite máximo de seguros já foi cadastrado. Na vesão completa do sistema não há limite de cadastros.") = False Then
                    Exit Sub
                End If

                If Libera_Acesso(1000, 10) = False Then
                    Exit Sub
                End If

                ' Reset before the branch dialog so that only a confirmation given in it lets the
                ' flow continue.
                wl_confirma = False

                frmRamosSelecionar.ShowDialog()

                If wl_confirma Then

                    ' These shared values prepare a new proposal with key 0 for the proposal form:
                    ' type 1, a wide validity range, active status, "N" in wc_consultaproposta and
                    ' wc_baixacomissaoproposta, plus the client name and this form's name.
                    wn_auxchaveproposta = 0
                    wl_confirma = False
                    wn_auxtipoproposta = 1
                    wd_vigenciaminima = "01/01/1900"
                    wd_vigenciamaxima = "31/12/2070"
                    wn_statusproposta = enumStatusProposta.Ativa
                    wc_consultaproposta = "N"
                    wc_baixacomissaoproposta = "N"
                    stProposta.nomecliente = Me.lblCliente.Text()
                    stProposta.nomeformulario = Me.Name

                    ' Disposing the default instance before ShowDialog makes VB create a fresh
                    ' form, so no state from an earlier proposal remains.
                    Select Case stRamo.tiporamo

                        Case "A"
                            frmPropostaAuto.Dispose()
                            frmPropostaAuto.ShowDialog()
                        Case "R"
                            frmPropostaRE.Dispose()
                            frmPropostaRE.ShowDialog()
                        Case "P"
                            frmPropostaPessoas.Dispose()
                            frmPropostaPessoas.ShowDialog()

                    End Select

                    ' When the proposal form leaves wl_confirma set, the list is rebuilt.
                    If wl_confirma Then
                        iniciar_listview()
                    End If
                End If

            Case Else

                If Not ll_ehpastavazia Then
                    ' Clicking empty space leaves ls_auxiliar empty, and Val("") is 0, so the
                    ' handler exits here without opening anything.
                    wn_auxchavepasta = Val(ls_auxiliar)
                    If wn_auxchavepasta = 0 Then
                        Exit Sub
                    End If

                    ' Cleared before opening so that a leftover True from an earlier dialog cannot
                    ' trigger a reload.
                    wl_confirmanivel2 = False

                    ' The folder opens only when verifica_usuario_produtor_pasta returns True for
                    ' it and the user's producer code.
                    If verifica_usuario_produtor_pasta(wn_auxchavepasta, stUsuario.CODPRODUTOR) = False Then
                        Exit Sub
                    End If


                    frmSegPropostas.Dispose()
                    frmSegPropostas.ShowDialog()

                Else
                    wl_confirmanivel2 = False

                End If

                If wl_confirmanivel2 Then
                    iniciar_listview()

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Deletes the selected folder only when it holds no proposals and the user confirms, then
    ''' rebuilds the list.
    ''' </summary>
    Private Sub cmdExcluirProposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirProposta.Click
        Dim i As Integer
        Dim cm_delete_pasta As OleDb.OleDbCommand
        Dim ls_auxiliar As String
        Dim cm_select_pasta As OleDb.OleDbCommand
        Dim dr_pasta As OleDb.OleDbDataReader
        Dim ex As Exception

        ls_auxiliar = ""

        'Verifica se existe item selecionado
        For i = 0 To lstView.Items.Count - 1
            If lstView.Items(i).Selected Then
                ls_auxiliar = CStr(lstView.Items(i).Tag)
                Exit For
            End If
        Next

        ' The fixed entry and an empty selection are not folders, so nothing happens for them.
        If ls_auxiliar = "lstSeguroNovo" Or ls_auxiliar = "" Then
            Exit Sub
        End If

        'Zera variável Iclui item para receber valor da variável auxiliar
        wn_auxchavepasta = Val(ls_auxiliar)

        cm_delete_pasta = New OleDb.OleDbCommand
        cm_select_pasta = New OleDb.OleDbCommand

        cm_select_pasta.Connection = cn
        ' TOP 1 is enough because any proposal row for this folder blocks the delete.
        cm_select_pasta.CommandText = "select top 1 chavepasta from seg_proposta where chavepasta=@pchavepasta"
        cm_select_pasta.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        cm_select_pasta.Parameters("pchavepasta").Value = wn_auxchavepasta

        'Abre Conexão
        Try
            abrir_cn()
            dr_pasta = cm_select_pasta.ExecuteReader

            If dr_pasta.Read Then
                cn.Close()
                dr_pasta.Close()
                mensagem("Esta pasta não pode ser excluída, pois não esta vazia.")
                Exit Sub
            End If

            cn.Close()
            dr_pasta.Close()

        Catch ex
            ' If the check fails, the common error is shown and the handler exits, so the delete
            ' never runs without a completed check.
            erro_comum()
            Exit Sub
        End Try

        If MsgBox("Pode excluir esta pasta ?", MsgBoxStyle.YesNo, "Excluir Pasta") = MsgBoxResult.No Then
            Exit Sub
        End If


        cm_delete_pasta.Connection = cn
        cm_delete_pasta.CommandText = "delete from seg_pasta where chavepasta=@pchavepasta"
        cm_delete_pasta.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        cm_delete_pasta.Parameters("pchavepasta").Value = wn_auxchavepasta

        'Abre Conexão
        Try
            abrir_cn()
            cm_delete_pasta.ExecuteNonQuery()
            cn.Close()
            ' The list is reloaded only after the delete succeeded; on failure it stays as it was.
            iniciar_listview()
        Catch ex
            erro_comum()
        End Try

    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Disposing closes the form.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The key is reset to 0 before the search dialog, so a value of 0 afterwards means no folder
    ''' was chosen.
    ''' </summary>
    Private Sub cmdBuscaPlaca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaPlaca.Click
        Dim i As Integer
        Dim ll_achou As Boolean = False

        wn_auxchavepasta = 0

        frmBuscaPlaca.ShowDialog()

        If wn_auxchavepasta = 0 Then
            Exit Sub
        End If

        ' Only keys present in this list are opened, which limits the search to the displayed
        ' client's folders. The fixed entry's Tag gives Val 0 and never matches a chosen key.
        For i = 0 To lstView.Items.Count - 1
            If Val(lstView.Items(i).Tag) = wn_auxchavepasta Then
                ll_achou = True
                Exit For
            End If
        Next

        If ll_achou Then
            wl_confirmanivel2 = False
            If verifica_usuario_produtor_pasta(wn_auxchavepasta, stUsuario.CODPRODUTOR) = False Then
                Exit Sub
            End If
            frmSegPropostas.Dispose()
            frmSegPropostas.ShowDialog()
            If wl_confirmanivel2 Then
                iniciar_listview()
            End If
        Else
            mensagem("A busca efetuada não pertence a este segurado.")
        End If

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Stores this form's name in wc_formhelp before the help window is shown modeless.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
