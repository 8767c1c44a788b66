' Checks a proposal before it is saved and loads an imported proposal into the form.
' consiste_campos_proposta checks the dates and the mandatory item fields in the in-memory
' datasets, and consiste_novas_inclusoes checks against the database that every coverage, clause
' and extra field still exists. Both show a message and return False at the first failure. The
' import handler opens frmImportacaoProposta modally through the shared stImporta structure. If
' the import is confirmed, it copies the first row of dsImportaMemoria.seguro into the proposal
' row and into the focused vehicle item, then rebuilds that item's coverage rows from
' dsImportaMemoria.coberturas.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports System.Net.Mail
Partial Public Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, so the user only ever sees one
    ''' message. Saving should go ahead only when this returns True.
    ''' </summary>
    Public Function consiste_campos_proposta() As Boolean

        '************************************************************************************  
        '* Permite gravação apenas se todos os campos estão preenchidos corretamente        *
        '************************************************************************************

        If Not myisdate(dteInicio.DateTime) Then
            mensagem("Data de início de vigência inválida.")
            Return False
        End If
        If Not myisdate(dteFinal.DateTime) Then
            mensagem("Data de final de vigência inválida.")
            Return False
        End If
        ' Equal dates are rejected as well, so the start of the term must come strictly before its
        ' end.
        If data_1_maiorigual_2(dteInicio.DateTime, dteFinal.DateTime) Then
            mensagem("Data de início de vigência não pode ser maior ou igual a data de final de vigência.")
            Return False
        End If
        ' The start date is held between wd_vigenciaminima and wd_vigenciamaxima, which are set
        ' elsewhere in the form. The end date is not checked against these limits.
        If data_1_maior_2(wd_vigenciaminima, dteInicio.DateTime) Then
            mensagem("Data de início de vigência menor que o mínimo permitido para esta proposta.")
            Return False
        End If
        If data_1_maior_2(dteInicio.DateTime, wd_vigenciamaxima) Then
            mensagem("Data de início de vigência maior que o máximo permitido para esta proposta.")
            Return False
        End If
        If Not myisdate(dteEmissao.DateTime) Then
            mensagem("Data de emissão da proposta inválida.")
            Return False
        End If
        ' The count covers every row in seg_itensauto, whatever its row state, so the loop below
        ' always has at least one item to check.
        If DsetAuto.seg_itensauto.Rows.Count = 0 Then
            mensagem("A proposta deve ter pelo menos 1 item cadastrado.")
            Return False
        End If

        ' Only proposal types 5 and 6 require an endorsement type. Zero or a negative code counts
        ' as not informed.
        If wn_auxtipoproposta = 5 Or wn_auxtipoproposta = 6 Then
            ' nestes tipos de proposta o tipo de endosso é obrigatório
            If DsetPropostas.proposta.Rows(0)("tipoendosso") <= 0 Then
                mensagem("Informe o tipo de endosso.")
                Return False
            End If
        End If
        ' Each item needs a number, a description, a model year and a manufacturing year. The
        ' message does not say which item failed, only that one did.
        For i = 0 To DsetAuto.seg_itensauto.Rows.Count - 1
            With DsetAuto.seg_itensauto.Rows(i)
                If if_nulo_ou_zero(.Item("nitem")) Then
                    mensagem("Informe o número do item para salvar a proposta.")
                    Return False
                End If
                If if_nulo_ou_vazio(.Item("descr")) Then
                    mensagem("Informe a descrição do item para salvar a proposta.")
                    Return False
                End If
                If if_nulo_ou_zero(.Item("anomod")) Then
                    mensagem("Informe ano de modelo do item para salvar a proposta.")
                    Return False
                End If
                If if_nulo_ou_zero(.Item("anofab")) Then
                    mensagem("Informe ano de fabricação do item para salvar a proposta.")
                    Return False
                End If
            End With
        Next
        Return True
    End Function


    ''' <summary>
    ''' Opens the shared connection cn once for every lookup below. Each early return closes cn
    ''' before showing its message, so no path leaves it open.
    ''' </summary>
    Public Function consiste_novas_inclusoes() As Boolean
        '************************************************************************************  
        '* Verifica se outro usuário excluiu registro durante a proposta                    *   
        '************************************************************************************

        abrir_cn()

        ' coberturas
        Dim registro As DataRow
        For i = 0 To DsetAuto.seg_itenscobertura.Rows.Count - 1
            registro = DsetAuto.seg_itenscobertura.Rows(i)
            ' Each coverage row is looked up by its chavecobertura in the coberturas table, and
            ' the first missing one ends the check.
            If Not verifica_existe("coberturas", "chavecobertura", registro.Item("chavecobertura"), False) Then
                cn.Close()
                mensagem("Cobertura " & registro("descr") & " foi excluída por outro usuário.")
                Return False
            End If
            registro = Nothing
        Next

        ' clausulas
        Dim registrocb As DataRow
        For i = 0 To DsetAuto.seg_itensclausula.Rows.Count - 1
            registrocb = DsetAuto.seg_itensclausula.Rows(i)
            If Not verifica_existe("clausulas", "chaveclausula", registrocb.Item("chaveclausula"), False) Then
                cn.Close()
                mensagem("Cláusula " & registrocb("descr") & " foi excluída por outro usuário.")
                Return False
            End If
            registrocb = Nothing
        Next

        ' campos extras da capa
        Dim registroex As DataRow
        For i = 0 To DsetPropostas.campos_capa.Rows.Count - 1
            registroex = DsetPropostas.campos_capa.Rows(i)
            ' Extra fields are matched by their codcampo value against the chavecampo column of
            ' the support table, unlike coverages and clauses, which use the same key name on both
            ' sides.
            If Not verifica_existe("apoiocampossegurocapa", "chavecampo", registroex.Item("codcampo"), False) Then
                cn.Close()
                mensagem("Existe campo extra da capa da proposta que foi excluído por outro usuário.")
                Return False
            End If
            registroex = Nothing
        Next

        ' campos extras do Item
        Dim registroexitem As DataRow
        For i = 0 To DsetPropostas.camposseguroitem.Rows.Count - 1
            registroexitem = DsetPropostas.camposseguroitem.Rows(i)
            If Not verifica_existe("apoiocamposseguroitem", "chavecampo", registroexitem.Item("codcampo"), False) Then
                cn.Close()
                mensagem("Existe campo extra do item da proposta que foi excluído por outro usuário.")
                Return False
            End If
            registroexitem = Nothing
        Next

        ' The normal path also closes the connection before reporting success.
        cn.Close()
        Return True
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form learns which screen called it through the shared wc_formhelp, so the name
        ' must be set before Show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
    Private Sub cmdImportarProposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportarProposta.Click

        ' usuário informou qual proposta importar
        ' já foi passado o código da proposta selecionada (stImporta)
        ' passamos também que a tela é "P" (proposta)
        stImporta.local = "P"
        ' The dialog is modal, so stImporta.confirma and dsImportaMemoria are read only after the
        ' user closes it.
        frmImportacaoProposta.ShowDialog()

        If stImporta.confirma = True Then
            ' vamos incluir tudo que foi importado
            Try
                Dim ln As Integer
                Dim registro As DataRow
                Dim I, J As Integer
                Dim registrod As DataRow

                ' posiciona na linha em grid do item selecionado
                If GridView1.FocusedRowHandle < 0 Then
                    ln = 0
                Else
                    ln = wn_linhadev(GridView1)
                End If

                ' Only the first imported row is used for both the proposal and the item data.
                registro = dsImportaMemoria.seguro.Rows(0)

                ' vamos gravar dados da proposta
                DsetPropostas.proposta.Rows(0)("tipoproposta") = registro("tipoproposta")
                ' A null imported date keeps the date already on the proposal. The one exception
                ' is the end date when wn_auxtipoproposta is 1, which is cleared instead.
                If Not IsDBNull(registro("dtiniciovig")) Then
                    DsetPropostas.proposta.Rows(0)("dtiniciovig") = registro("dtiniciovig")
                End If
                If Not IsDBNull(registro("dtfinalvig")) Then
                    DsetPropostas.proposta.Rows(0)("dtfinalvig") = registro("dtfinalvig")
                ElseIf wn_auxtipoproposta = 1 Then
                    ' proposta de vida está vindo final de vigência vazia
                    DsetPropostas.proposta.Rows(0)("dtfinalvig") = DBNull.Value
                End If
                DsetPropostas.proposta.Rows(0)("nproposta") = registro("nproposta")
                ' The policy and endorsement numbers are overwritten only when the imported text
                ' is not blank, and they are stored in upper case.
                If Trim(registro("napolice")) <> "" Then
                    DsetPropostas.proposta.Rows(0)("napolice") = UCase(registro("napolice"))
                End If
                If Trim(registro("nendosso")) <> "" Then
                    DsetPropostas.proposta.Rows(0)("nendosso") = UCase(registro("nendosso"))
                End If
                If stImporta.codseg <> 0 Then
                    ' se o código da seguradora for zero então 
                    ' mantemos o codigo da seguradora já informado
                    DsetPropostas.proposta.Rows(0)("codseg") = stImporta.codseg
                End If
                ' The test reads the proposal type just copied from the import. Endorsement text
                ' is matched against the trimmed descriptions in apoiotipoendosso; the first match
                ' wins, and no match keeps the current code.
                If DsetPropostas.proposta.Rows(0)("tipoproposta") = 3 _
                    AndAlso registro("tipoendosso") <> "" Then
                    ' Endosso: vamos converter tipoendosso para campo da tabela de apoio
                    For J = 0 To DsetApoio.apoiotipoendosso.Rows.Count - 1
                        If Trim(DsetApoio.apoiotipoendosso.Rows(J)("descricaotipoendosso")) = registro("tipoendosso") Then
                            DsetPropostas.proposta.Rows(0)("tipoendosso") = _
                                DsetApoio.apoiotipoendosso.Rows(J)("codtipoendosso")
                            Exit For
                        End If
                    Next
                End If

                ' vamos gravar dados do item
                DsetAuto.seg_itensauto.Rows(ln)("anofab") = registro("anofab")
                DsetAuto.seg_itensauto.Rows(ln)("anomod") = registro("anomod")
                DsetAuto.seg_itensauto.Rows(ln)("zerovf") = registro("zerovf")
                DsetAuto.seg_itensauto.Rows(ln)("passageiros") = registro("passageiros")
                DsetAuto.seg_itensauto.Rows(ln)("descr") = UCase(registro("descr"))
                DsetAuto.seg_itensauto.Rows(ln)("codigofipe") = registro("codigofipe")
                DsetAuto.seg_itensauto.Rows(ln)("portas") = registro("portas")
                DsetAuto.seg_itensauto.Rows(ln)("placa") = UCase(registro("placa"))
                DsetAuto.seg_itensauto.Rows(ln)("chassi") = UCase(registro("chassi"))
                DsetAuto.seg_itensauto.Rows(ln)("renavam") = registro("renavam")
                DsetAuto.seg_itensauto.Rows(ln)("combustivel") = registro("combustivel")
                DsetAuto.seg_itensauto.Rows(ln)("bonus") = registro("bonus")
                ' The imported franchise type is translated through id_importacao to codfranquia.
                ' When nothing matches, the item keeps its previous franchise type.
                For J = 0 To DsetAuto.apoiotipofranquia.Rows.Count - 1
                    If registro("tipofranquia") = DsetAuto.apoiotipofranquia.Rows(J)("id_importacao") Then
                        DsetAuto.seg_itensauto.Rows(ln)("tipofranquia") = DsetAuto.apoiotipofranquia.Rows(J)("codfranquia")
                        Exit For
                    End If
                Next
                DsetAuto.seg_itensauto.Rows(ln)("vlfranquia") = registro("vlfranquia")
                DsetAuto.seg_itensauto.Rows(ln)("kitgas") = registro("kitgas")
                If registro("tipouso") <> "" Then
                    ' define uso
                    J = find_dataset_string(DsetAuto.usoveiculo, "descruso", "coduso", registro("tipouso"))
                    If J <> -1 Then
                        DsetAuto.seg_itensauto.Rows(ln)("uso") = J
                    End If
                End If
                DsetAuto.seg_itensauto.Rows(ln)("blindadovf") = registro("blindadovf")
                DsetAuto.seg_itensauto.Rows(ln)("rastreador") = registro("rastreador")
                registro = Nothing

                ' An imported coverage with value -1 asks to keep the insured value already on the
                ' item. For example, if its id_importacao maps to coverage 12 and this item
                ' already has coverage 12 at 50000, the imported row's valor becomes 50000. If
                ' there is no match, -1 stays and is written as is.
                I = 0
                For j = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                    registrod = dsImportaMemoria.coberturas.Rows(j)
                    If registrod("valor") = -1 Then
                        I = 0
                        ' vamos pegar o código da cobertura que será gravado
                        For X = 0 To DsetCadastro.coberturas.Rows.Count - 1
                            If registrod("id_importacao") = DsetCadastro.coberturas.Rows(X)("id_importacao") Then
                                I = DsetCadastro.coberturas.Rows(X)("chavecobertura")
                                Exit For
                            End If
                        Next
                        If I <> 0 Then
                            ' se a cobertura já existir no item, aproveitamos o valor segurado já informado
                            For X = 0 To DsetAuto.seg_itenscobertura.Rows.Count - 1
                                If DsetAuto.seg_itenscobertura.Rows(X)("chavecobertura") = I _
                                    And DsetAuto.seg_itenscobertura.Rows(X)("chaveitem") = DsetAuto.seg_itensauto.Rows(ln)("chaveitem") Then
                                    registrod("valor") = DsetAuto.seg_itenscobertura.Rows(X)("valorsegurado")
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    registrod = Nothing
                Next

                ' depois incluímos novamente a lista de coberturas do veículo
                For Each registrod In DsetAuto.seg_itenscobertura.Rows
                    If registrod("chaveitem") = DsetAuto.seg_itensauto.Rows(ln)("chaveitem") Then
                        ' removemos item por que ele será adicionado posteriormente
                        registrod.Delete()
                    End If
                Next
                ' AcceptChanges removes the deleted rows for good and marks the rest unchanged.
                ' After this, the dataset no longer holds these removals as pending changes.
                DsetAuto.seg_itenscobertura.AcceptChanges()

                ' The outer loop follows the coverage catalog and the inner loop follows the
                ' imported list. The new rows therefore come out in catalog order, and a coverage
                ' imported twice is added twice.
                If dsImportaMemoria.coberturas.Rows.Count <> 0 Then
                    ' Vamos incluir as coberturas importadas
                    For I = 0 To DsetCadastro.coberturas.Rows.Count - 1
                        registro = DsetCadastro.coberturas.Rows(I)
                        For J = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                            If dsImportaMemoria.coberturas.Rows(J)("id_importacao") = registro("id_importacao") Then

                                ' Each new row is appended at the end of the table, which is why
                                ' it is then filled through Rows.Count - 1.
                                DsetAuto.seg_itenscobertura.Rows.Add()
                                DsetAuto.seg_itenscobertura.Rows(DsetAuto.seg_itenscobertura.Rows.Count - 1)("chaveitem") = _
                                DsetAuto.seg_itensauto.Rows(ln)("chaveitem")

                                DsetAuto.seg_itenscobertura.Rows(DsetAuto.seg_itenscobertura.Rows.Count - 1)("chavecobertura") = _
                                registro("chavecobertura")
                                DsetAuto.seg_itenscobertura.Rows(DsetAuto.seg_itenscobertura.Rows.Count - 1)("valorsegurado") = _
                                dsImportaMemoria.coberturas.Rows(J)("valor")
                                DsetAuto.seg_itenscobertura.Rows(DsetAuto.seg_itenscobertura.Rows.Count - 1)("descr") = _
                                registro("descr")
                                DsetAuto.seg_itenscobertura.Rows(DsetAuto.seg_itenscobertura.Rows.Count - 1)("id_importacao") = _
                                registro("id_importacao")

                            End If
                        Next
                        registro = Nothing
                    Next
                    DsetAuto.seg_itenscobertura.AcceptChanges()
                End If

                ' Ends any pending edits on the bindings so the controls and grids show the
                ' imported values.
                PropostasBindingSource.EndEdit()
                SegitensautoBindingSource.EndEdit()


            Catch ex As Exception
                ' Any exception goes to erro_comum. Changes made before the failure stay in the
                ' datasets, since nothing here rolls them back.
                erro_comum()
            End Try
        End If

    End Sub

    Private Sub GridControl8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl8.Click

    End Sub

    Private Sub txtVeiculo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVeiculo.EditValueChanged

    End Sub
End Class
