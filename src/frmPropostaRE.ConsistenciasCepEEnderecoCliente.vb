Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting


Partial Public Class frmPropostaRE
    Inherits System.Windows.Forms.Form

    '
    '====================
    Function consiste_campos_proposta() As Boolean
        '
        If Not myisdate(dteInicio.DateTime) Then
            ' Each check shows one message and returns False on its first failure, so later checks
            ' never run, and their order decides which problem the user sees.
            mensagem("Data de início de vigência inválida.") : Return False
        End If
        '
        If Not myisdate(dteFinal.DateTime) Then
            mensagem("Data de final de vigência inválida.") : Return False
        End If
        '
        If data_1_maiorigual_2(dteInicio.DateTime, dteFinal.DateTime) Then
            ' Equal dates are rejected too, so the term must end after it starts.
            mensagem("Data de início de vigência não pode ser maior ou igual a data de final de vigência.") : Return False
        End If
        '
        If data_1_maior_2(wd_vigenciaminima, dteInicio.DateTime) Then
            ' With the check below, this keeps the start date between wd_vigenciaminima and
            ' wd_vigenciamaxima; the end date is not compared to either bound.
            mensagem("Data de início de vigência menor que o mínimo permitido para esta proposta.") : Return False
        End If
        '
        If data_1_maior_2(dteInicio.DateTime, wd_vigenciamaxima) Then
            mensagem("Data de início de vigência maior que o máximo permitido para esta proposta.") : Return False
        End If

        '
        If Not myisdate(dteEmissao.DateTime) Then
            mensagem("Data de emissão da proposta inválida.") : Return False
        End If
        '
        If wn_auxtipoproposta = 5 Or wn_auxtipoproposta = 6 Then
            ' The endorsement type is required only when wn_auxtipoproposta is 5 or 6. It is read
            ' from the first proposal row.
            If DsetPropostas.proposta.Rows(0)("tipoendosso") <= 0 Then
                ' A tipoendosso of zero or below counts as no type chosen.
                mensagem("Informe o tipo de endosso.") : Return False
            End If
        End If
        '
        If DsetRE.seg_itensre.Rows.Count = 0 Then
            ' An empty item table stops here, so the loop below runs over at least one row.
            mensagem("A proposta deve ter pelo menos 1 item cadastrado.") : Return False
        End If
        '
        Dim wrow As DataRow
        '
        Dim id As Integer
        '
        For id = 0 To DsetRE.seg_itensre.Rows.Count - 1
            '
            wrow = DsetRE.seg_itensre.Rows(id)
            '
            If if_nulo_ou_zero(wrow("nitem")) Then
                ' Items are checked in table order and the first bad row ends the check; the
                ' message does not say which item failed.
                mensagem("Informe o número do item para salvar a proposta.")
                Return False
            End If
            '
            If if_nulo_ou_vazio(wrow("logradouro")) Then
                ' The logradouro column holds the street for location risks ("L") and the item
                ' description otherwise, so the message follows the risk type.
                If DsetCadastro.ramos.Rows(0)("tiporamoitem") = "L" Then
                    ' tiporamoitem is read from the first ramos row only when a logradouro is
                    ' empty, so that table must hold a row by then.
                    mensagem("Informe o logradouro do local de risco para salvar a proposta.")
                Else
                    mensagem("Informe a descrição do bem para salvar a proposta.")
                End If
                Return False
            End If
            '
            wrow = Nothing
            '
        Next

        ' Reached only after the dates, the endorsement type and every item row have passed.
        Return True

    End Function

    ''' <summary>
    ''' Rechecks that every coverage, clause and extra field on the proposal still exists. The first
    ''' one missing stops the check with its message.
    ''' </summary>
    Function consiste_novas_inclusoes() As Boolean

        ' The four loops run in a fixed order: coverages, clauses, header fields and item fields.
        ' When several are gone, only the first one found is reported.
        abrir_cn()
        '
        Dim n As Integer
        Dim wrow As DataRow
        '
        For n = 0 To DsetRE.seg_itenscobertura.Rows.Count - 1
            'verifica coberturas
            wrow = DsetRE.seg_itenscobertura.Rows(n)
            '
            If Not verifica_existe("coberturas", "chavecobertura", wrow("chavecobertura"), False) Then
                ' The connection is closed on every exit, before the message box is shown.
                cn.Close()
                ' The description comes from the in-memory row, since the lookup found no stored
                ' record for its key.
                mensagem("Cobertura " & wrow("descr") & " foi excluída por outro usuário.")
                Return False
            End If
            '
            wrow = Nothing
        Next
        '
        For n = 0 To DsetRE.seg_itensclausula.Rows.Count - 1
            'verifica clausulas
            wrow = DsetRE.seg_itensclausula.Rows(n)
            '
            If Not verifica_existe("clausulas", "chaveclausula", wrow("chaveclausula"), False) Then
                cn.Close()
                mensagem("Cláusula " & wrow("descr") & " foi excluída por outro usuário.")
                Return False
            End If
            '
            wrow = Nothing
        Next
        '
        For n = 0 To DsetPropostas.campos_capa.Rows.Count - 1
            'verifica campos da capa
            wrow = DsetPropostas.campos_capa.Rows(n)
            '
            If Not verifica_existe("apoiocampossegurocapa", "chavecampo", wrow("codcampo"), False) Then
                ' Extra fields are matched by their codcampo against chavecampo of the support
                ' table; unlike coverages and clauses, the message names no field.
                cn.Close()
                mensagem("Existe campo extra da capa da proposta que foi excluído por outro usuário.")
                Return False
            End If
            '
            wrow = Nothing
        Next
        '
        For n = 0 To DsetPropostas.camposseguroitemRE.Rows.Count - 1
            'verifica campos do item
            wrow = DsetPropostas.camposseguroitemRE.Rows(n)
            '
            If Not verifica_existe("apoiocamposseguroitem", "chavecampo", wrow("codcampo"), False) Then
                ' Fields of every item are checked in one pass, since camposseguroitemRE holds
                ' rows for all items.
                cn.Close()
                mensagem("Existe campo extra do item da proposta que foi excluído por outro usuário.")
                Return False
            End If
            '
            wrow = Nothing
        Next
        '
        cn.Close()
        Return True
        '
    End Function
    '
    Private Sub cmdCompletarCEP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCompletarCEP.Click
        '
        If wl_demo Then
            ' In demo mode the lookup stops before the code field is read.
            mensagem("Opção disponível apenas na versão completa do sistema.")
            Exit Sub
        End If
        '
        Dim wc_inicio As String = Mid(Trim(txtCEP.Text), 1, 5)
        ' The code is split by position around the sixth character: "12345-678" gives "12345" and
        ' "678", and "12345-___" gives a complement of "___".
        Dim wc_complemento As String = Mid(Trim(txtCEP.Text), 7, 3)
        ' A part counts as complete when it has no underscore left, so "12345" with "678" takes
        ' the full lookup and "12345" with "___" takes the partial one.
        Dim wp_inicio As Boolean = IIf(InStr(wc_inicio, "_") = 0, True, False)
        Dim wp_complemento As Boolean = IIf(InStr(wc_complemento, "_") = 0, True, False)
        '
        If wp_inicio And wp_complemento Then
            'novo
            DsetCEP.cepRUA.Rows.Clear()
            ' The table was cleared just before, so the count checked next reflects this lookup
            ' alone; the untrimmed text is passed as typed.
            popular_tabela_cep(txtCEP.Text, 1, DsetCEP.cepRUA)
            '
            If DsetCEP.cepRUA.Rows.Count = 0 Then
                mensagem("CEP não encotrado.")
                txtCEP.Focus()
            Else
                '
                Dim wrow As DataRow = DsetCEP.cepRUA.Rows(0)
                ' Only the first returned row is used, and it is written into the data row behind
                ' the focused grid row; number and complement are left as they were.
                DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("cep") = txtCEP.Text
                DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("tipologradouro") = wrow("tiporua")
                DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("logradouro") = wrow("nomerua")
                DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("bairro") = wrow("NOMEBAIRRO")
                ' Only the first 40 characters of the city name are stored.
                DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("cidade") = Mid(wrow("NOMECIDADE"), 1, 40)
                DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("estado") = wrow("CODIGOUF")
                wrow = Nothing
                txtNumero.Focus()
            End If
            '
        ElseIf wp_inicio And wc_complemento = "___" Then
            ' Passes the five-digit prefix to the partial-code form.
            wc_auxvarchar = Mid(txtCEP.Text, 1, 5)
            ' Reset before the dialog so that a cancelled dialog leaves it False and nothing is
            ' copied.
            stEndereco.confirma = False
            ' The dialog is modal, so stEndereco is read only after it closes.
            frmCEPIncompleto.ShowDialog()
            If stEndereco.confirma Then
                ' Number and complement are copied from the item first because preenche_campos
                ' writes them back, so the lookup keeps what the user typed.
                stEndereco.numero = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("numero")
                stEndereco.complemento = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("complemento")
                ' preenche_campos writes all eight address columns, number and complement
                ' included, into the focused item row.
                preenche_campos()
                txtNumero.Focus()
            End If
        Else
            ' Any other pattern ends here: "123__-___" has an underscore in the prefix, so neither
            ' branch above matches.
            mensagem("CEP incorreto.")
        End If
        '
    End Sub

    ''' <summary>
    ''' Opens the search dialog with no demo-mode check and no code required; a confirmed result
    ''' goes through preenche_campos like the partial-code path.
    ''' </summary>
    Private Sub cmdBuscaCEP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBuscaCEP.Click
        '
        stEndereco.confirma = False
        frmBuscaCEP.ShowDialog()
        If stEndereco.confirma Then

            Dim wrow As DataRow = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))
            stEndereco.numero = wrow("numero")
            stEndereco.complemento = wrow("complemento")
            preenche_campos()
            txtNumero.Focus()
            wrow = Nothing
        End If
        '
    End Sub
    '
    Function preenche_campos()
        ' Copies every stEndereco address field into the row behind the focused grid row, so
        ' callers must load numero and complemento into stEndereco first or they are overwritten;
        ' it always returns True.
        Dim wrow As DataRow = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))
        wrow("cep") = stEndereco.cep
        wrow("tipologradouro") = stEndereco.tipologradouro
        wrow("logradouro") = stEndereco.logradouro
        wrow("numero") = stEndereco.numero
        wrow("complemento") = stEndereco.complemento
        wrow("bairro") = stEndereco.bairro
        wrow("cidade") = stEndereco.cidade
        wrow("estado") = stEndereco.estado
        wrow = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Unlike the two CEP buttons, this checks for an item and a focused row before opening the
    ''' dialog, and it writes the dialog's number and complement over what the item held.
    ''' </summary>
    Private Sub cmdEndCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndCliente.Click
        '
        If GridView1.RowCount = 0 Then
            ' An empty grid returns silently, while a grid with no focused row gets a message.
            Exit Sub
        End If
        '
        If GridView1.FocusedRowHandle < 0 Then
            mensagem("Selecione um item.")
            Exit Sub
        End If
        '
        stEndereco.confirma = False
        frmEndercosdoCliente.ShowDialog()
        '
        If stEndereco.confirma Then
            '
            Dim wrow As DataRow = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))
            ' These eight assignments match what preenche_campos writes; only this path follows
            ' them with AcceptChanges.
            wrow("cep") = stEndereco.cep
            wrow("tipologradouro") = stEndereco.tipologradouro
            wrow("logradouro") = stEndereco.logradouro
            wrow("numero") = stEndereco.numero
            wrow("complemento") = stEndereco.complemento
            wrow("bairro") = stEndereco.bairro
            wrow("cidade") = stEndereco.cidade
            wrow("estado") = stEndereco.estado
            wrow = Nothing
            ' Marks the copied address as accepted, so these edits no longer show as pending
            ' changes in the item table.
            DsetRE.seg_itensre.AcceptChanges()
            '
        End If
        '
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads this to know which form asked for help.
        wc_formhelp = Trim(Me.Name)
        ' Show is modeless, unlike the ShowDialog calls above, so this form stays usable while
        ' help is open.
        frmHelp.Show()
    End Sub


End Class
