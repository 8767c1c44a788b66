' Shows a producer's commission statement from a chosen start date, prints it, opens the digital
' archive for a selected entry, and lets administrators delete an entry. Load creates the tables
' in ds, sets the default period and fills the producer list. Filtering reads com_extrato into ds
' "extrato", then copies each row into DsGrafico.extrato, adding the insured name or a complement
' text. The Digital and Delete buttons read the focused row back from DsGrafico.extrato. Other
' forms receive their input through shared globals (wn_digitalorigem, wc_tituloarqdigital,
' wc_auxtitulogrid, wc_formhelp) that are set just before the form is opened or the report is
' built.
Imports DevExpress.XtraPrinting

Public Class frmExtratoDetalhado
    ''' <summary>
    ''' Holds the "parametros", "extrato" and "exclusao" tables, which are created at load by
    ''' criar_tabela and reused on every filter and delete.
    ''' </summary>
    Public ds As New DataSet
    Private wn_total As Single
    Private wc_nomeprodutor As String

    Private Sub frmExtratoDetalhado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The width is capped at 910 when the stored width is over 800, and the height is always
        ' the stored one; for example, 1024 becomes 910 and 700 stays 700.
        If wn_widthform > 800 Then
            Me.Size = New Point(910, wn_heightform)
        Else
            Me.Size = New Point(wn_widthform, wn_heightform)
        End If
        Me.CenterToParent()
        ' The tables must exist before carrega_combos fills "parametros" and before filtering or
        ' deleting fill "extrato" and "exclusao".
        criar_tabela("parametros", ds)
        criar_tabela("extrato", ds)
        criar_tabela("exclusao", ds)
        Me.dteInicio.Enabled = False
        cmbPeriodo.SelectedIndex = 0
        ' Gives the same three-day default as case 0 of cmbPeriodo_SelectedIndexChanged.
        dteInicio.DateTime = Today.AddDays(-3)
        DsGrafico.extrato.Rows.Clear()
        carrega_combos()
    End Sub
    ''' <summary>
    ''' Loads the producer list on the shared connection and selects its first entry. A
    ''' producer-profile user gets only their own producer. It also loads "parametros", whose first
    ''' row's "nome" goes into the print title. It always returns True.
    ''' </summary>
    Function carrega_combos()
        abrir_cn()
        ProdutoresTableAdapter.Connection = cn
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            ProdutoresTableAdapter.Fill_codprod(DsetCadastro.produtores, stUsuario.CODPRODUTOR)
        Else
            ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        End If
        cmbProdutor.ItemIndex = 0
        carrega_tabela("parametros", "parametros", "nome", ds)
        cn.Close()
        Return True
    End Function

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        Dim cmdextrato As New OleDb.OleDbCommand
        Dim cmdsegurado As New OleDb.OleDbCommand
        Dim cmdcomplemento As New OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader


        ' This is reached only when the custom period (index 4) cleared the date and the user left
        ' it empty; the fixed periods always set a date.
        If dteInicio.EditValue = Nothing Then
            mensagem("Informe a data inicial para o extrato.")
            dteInicio.Focus()
            Exit Sub
        End If
        cmdextrato.Connection = cn
        cmdextrato.CommandText = "select * from com_extrato where codprod=@pcodprod and dtlanca >= @pinicio order by chaveextrato"
        cmdextrato.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdextrato.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmdextrato.Parameters("pcodprod").Value = cmbProdutor.EditValue
        cmdextrato.Parameters("pinicio").Value = dteInicio.DateTime
        cmdsegurado.Connection = cn
        ' The query's column order (ramo type, client name, folder key) matches the GetString(0),
        ' GetString(1) and GetInt32(2) reads below. OleDb binds parameters by position, so the
        ' names only serve the lookups in Parameters.
        cmdsegurado.CommandText = "select ramos.tiporamo,clientes.nome,seg_pasta.chavepasta from ((ramos inner join seg_pasta on ramos.codramo=seg_pasta.codramo) inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli where chaveproposta=@pchaveproposta"
        cmdsegurado.Parameters.Add("chaveproposta", OleDb.OleDbType.Integer)
        cmdcomplemento.Connection = cn
        cmdcomplemento.CommandText = "select referente from com_extra where chaveextra=@pchaveextra"
        cmdcomplemento.Parameters.Add("pchaveextra", OleDb.OleDbType.Integer)

        ' Clearing first stops a repeated filter from appending to the previous result.
        ds.Tables("extrato").Clear()
        abrir_cn()
        Dim daextrato As New OleDb.OleDbDataAdapter(cmdextrato)
        daextrato.Fill(ds.Tables("extrato"))
        DsGrafico.extrato.Rows.Clear()
        ' DsGrafico.extrato was just cleared, so Rows(i) is always the row added in this pass, and
        ' display rows stay index-aligned with ds "extrato".
        For i = 0 To ds.Tables("extrato").Rows.Count - 1
            With ds.Tables("extrato").Rows(i)
                DsGrafico.extrato.Rows.Add()
                DsGrafico.extrato.Rows(i)("data") = .Item("dtlanca")
                DsGrafico.extrato.Rows(i)("lancamento") = .Item("descrlanca")
                DsGrafico.extrato.Rows(i)("valor") = .Item("vllanca")
                DsGrafico.extrato.Rows(i)("saldo") = .Item("vlsaldo")
                DsGrafico.extrato.Rows(i)("chaveextrato") = .Item("chaveextrato")
                DsGrafico.extrato.Rows(i)("tipolancamento") = .Item("tipolancamento")
                DsGrafico.extrato.Rows(i)("origem") = .Item("origem")
                DsGrafico.extrato.Rows(i)("pagamento") = .Item("pagamento")
                DsGrafico.extrato.Rows(i)("codprod") = .Item("codprod")
                DsGrafico.extrato.Rows(i)("tipodc") = .Item("tipodc")
                ' An origem of 0 means no linked record. For tipolancamento "C", origem is a
                ' proposal key; for other types it is a com_extra key whose "referente" becomes
                ' the detail.
                If .Item("origem") <> 0 Then
                    If .Item("tipolancamento") = "C" Then
                        cmdsegurado.Parameters("chaveproposta").Value = .Item("origem")
                        dr = cmdsegurado.ExecuteReader
                        ' With no match, segurado and descricao stay unset and chavepasta is 0, so
                        ' cmdDigital offers no file for the row.
                        If dr.Read Then
                            DsGrafico.extrato.Rows(i)("segurado") = dr.GetString(1)
                            DsGrafico.extrato.Rows(i)("descricao") = Trim(gerar_nome_pastaproposta(dr.GetString(0), .Item("origem"), False, False))
                            DsGrafico.extrato.Rows(i)("detalhe") = Trim(dr.GetString(1)) & vbCrLf & Trim(gerar_nome_pastaproposta(dr.GetString(0), .Item("origem"), False, False))
                            DsGrafico.extrato.Rows(i)("chavepasta") = dr.GetInt32(2)
                        Else
                            DsGrafico.extrato.Rows(i)("detalhe") = ""
                            DsGrafico.extrato.Rows(i)("chavepasta") = 0
                        End If
                        dr.Close()
                    Else
                        cmdcomplemento.Parameters("pchaveextra").Value = .Item("origem")
                        ' ExecuteScalar returns Nothing when no com_extra row matches, and the If
                        ' operator turns that into an empty detail.
                        DsGrafico.extrato.Rows(i)("detalhe") = If(cmdcomplemento.ExecuteScalar, "")
                        DsGrafico.extrato.Rows(i)("chavepasta") = 0
                    End If
                Else
                    ' chavepasta is not set here; cmdDigital tests origem <> 0 first with AndAlso,
                    ' so it never reads chavepasta for these rows.
                    DsGrafico.extrato.Rows(i)("detalhe") = ""
                End If

            End With
        Next
        cn.Close()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        Dim printableComponentLink As New PrintableComponentLink(New PrintingSystem)
        printableComponentLink.Component = GridControl1
        ' The title combines the start date, the selected producer's name and the first
        ' "parametros" row's name, so "parametros" needs at least one row.
        wc_auxtitulogrid = "Extrato a Partir de " & formatdate(dteInicio.DateTime) & " - Produtor: " & DsetCadastro.produtores.Rows(cmbProdutor.ItemIndex).Item("nome") & vbCrLf & ds.Tables("parametros").Rows(0).Item("nome")
        AddHandler printableComponentLink.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        printableComponentLink.Margins.Left = 40
        printableComponentLink.Margins.Right = 40
        ' The shared landscape flag is set together with the link's own Landscape property.
        wl_landscape = True
        printableComponentLink.Landscape = True
        printableComponentLink.CreateDocument()
        printableComponentLink.ShowPreview()
    End Sub

    ''' <summary>
    ''' Indexes 0 to 3 set the start to 3, 7, 15 or 30 days before today and keep the date locked.
    ''' Index 4 clears the date and unlocks it, so Filter then insists on a value.
    ''' </summary>
    Private Sub cmbPeriodo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPeriodo.SelectedIndexChanged
        Me.dteInicio.Enabled = False
        Select Case cmbPeriodo.SelectedIndex
            Case 0
                dteInicio.DateTime = Today.AddDays(-3)
            Case 1
                dteInicio.DateTime = Today.AddDays(-7)
            Case 2
                dteInicio.DateTime = Today.AddDays(-15)
            Case 3
                dteInicio.DateTime = Today.AddDays(-30)
            Case 4
                dteInicio.EditValue = Nothing
                Me.dteInicio.Enabled = True
                dteInicio.Focus()
        End Select

    End Sub

    Private Sub cmdDigital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDigital.Click
        ' With no rows, or no focused data row (negative handle), there is nothing to look up.
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The statement row is found through wn_linhadev(GridView1) on DsGrafico.extrato, the
        ' table filled by cmdFiltrar_Click.
        With DsGrafico.extrato.Rows(wn_linhadev(GridView1))
            If .Item("tipolancamento") = "E" Then
                mensagem("Arquivo digital inexistente para este tipo de lançamento.")
                Exit Sub
            End If
            ' Payment entries are filed under origin 6, keyed by chaveextrato, which is the same
            ' pair cmdExcluir_Click checks before deleting.
            If .Item("pagamento") = "S" Then
                wn_digitalorigem = 6 'pagamento ao produtor
                wn_digitalcodorigem = .Item("chaveextrato")
                wc_formdigital = Me.Name
                wc_tituloarqdigital = "Pagamento ao Produtor " & Trim(DsetCadastro.produtores.Rows(cmbProdutor.ItemIndex).Item("nome"))
                wc_subarqdigital = "(" & Trim(.Item("lancamento")) & ") Valor R$ " & Format(.Item("valor"), "###,###,##0.00") & " de " & formatdate(.Item("data"))
                frmArqDigital.ShowDialog()
            ' Commission entries need a resolved proposal folder (chavepasta <> 0) and are filed
            ' as policy issue, keyed by the proposal in origem.
            ElseIf .Item("origem") <> 0 AndAlso .Item("tipolancamento") = "C" AndAlso .Item("chavepasta") <> 0 Then
                wn_digitalorigem = enumTipoDigital.EmissaoApolice
                wn_digitalcodorigem = .Item("origem")
                wn_auxchavepasta = .Item("chavepasta")
                wc_formdigital = Me.Name
                wc_tituloarqdigital = .Item("segurado")
                wc_subarqdigital = .Item("descricao")
                frmArqDigital.ShowDialog()
            Else
                mensagem("Arquivo digital inexistente para este lançamento.")
                Exit Sub
            End If

        End With
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        Dim cmdverificadigital As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim wl_temdig As Boolean

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Only user type 1 may delete.
        If stUsuario.TIPOUSUARIO <> 1 Then
            mensagem("Esta opção só pode ser usada por Administradores do sistema.")
            Exit Sub
        End If
        With DsGrafico.extrato.Rows(wn_linhadev(GridView1))
            ' A payment entry with files under origin 6 is refused, so no archive documents are
            ' left pointing at a deleted entry.
            If .Item("pagamento") = "S" Then
                cmdverificadigital = New OleDb.OleDbCommand
                wl_temdig = False
                cmdverificadigital.Connection = cn
                cmdverificadigital.CommandText = "select * from digital where origem=6 and codorigem=@pcodorigem"
                cmdverificadigital.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
                cmdverificadigital.Parameters("pcodorigem").Value = .Item("chaveextrato")
                abrir_cn()
                dr = cmdverificadigital.ExecuteReader
                If dr.Read Then
                    wl_temdig = True
                End If
                dr.Close()
                cn.Close()
                If wl_temdig Then
                    mensagem("Este lançamento tem documento(s) no Arquivo Digital. Exclua os documentos antes de excluir o lançamento.")
                    Exit Sub
                End If
            End If
            If MsgBox("Se você fez uma baixa de comissão errada, você pode fazer o estorno da baixa para acertar os valores do extrato." & vbCrLf & vbCrLf & "Deseja prossegir com a exclusão ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
            If MsgBox("A linha será excluída e todos os saldo serão acertados. Tem certeza que deseja excluir esta linha.", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
            Dim cmdexclui As OleDb.OleDbCommand
            Dim cmdupdate As OleDb.OleDbCommand
            Dim cmdextrato As OleDb.OleDbCommand
            Dim daextrato As OleDb.OleDbDataAdapter

            Dim wn_saldo As Double
            Dim wn_seq As Integer
            ' Subtracting the entry's own value from its balance gives the balance just before it.
            ' For example, saldo 120 and valor 20 give 100.
            wn_saldo = .Item("saldo") - .Item("valor")
            '1. pega tabela da digitacao seguinte 
            cmdextrato = New OleDb.OleDbCommand
            cmdextrato.Connection = cn
            ' Using >= returns the deleted row first, then every later entry of the same producer
            ' in key order.
            cmdextrato.CommandText = "select * from com_extrato where chaveextrato>=@pchaveextrato and codprod=@pcodprod order by chaveextrato"
            cmdextrato.Parameters.Add("pchaveextrato", OleDb.OleDbType.Integer)
            cmdextrato.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
            cmdextrato.Parameters("pchaveextrato").Value = .Item("chaveextrato")
            cmdextrato.Parameters("pcodprod").Value = .Item("codprod")
            '2.exclui a digitacao(comissao)
            cmdexclui = New OleDb.OleDbCommand
            cmdexclui.Connection = cn
            cmdexclui.CommandText = "delete from com_extrato where chaveextrato=@pchaveextrato"
            cmdexclui.Parameters.Add("pchaveextrato", OleDb.OleDbType.Integer)
            cmdexclui.Parameters("pchaveextrato").Value = .Item("chaveextrato")
            '3. update nas digitacoes seguintes, para alterar o saldo
            cmdupdate = New OleDb.OleDbCommand
            cmdupdate.Connection = cn
            cmdupdate.CommandText = "update com_extrato set vlsaldo=@pvlsaldo where chaveextrato=@pchaveextrato"
            ' The running balance is a Double but is written as Single.
            cmdupdate.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
            cmdupdate.Parameters.Add("pchaveextrato", OleDb.OleDbType.Integer)
            ' If the connection cannot be opened, the delete stops before any transaction starts.
            Try
                abrir_cn()
            Catch ex As Exception
                erro_comum()
                Exit Sub
            End Try

            Dim trans As OleDb.OleDbTransaction

            ' The read, the balance updates and the delete share one transaction, so either all of
            ' them apply or none do.
            trans = cn.BeginTransaction
            cmdextrato.Transaction = trans
            cmdexclui.Transaction = trans
            cmdupdate.Transaction = trans
            Try
                daextrato = New OleDb.OleDbDataAdapter(cmdextrato)
                ds.Tables("exclusao").Clear()
                daextrato.Fill(ds.Tables("exclusao"))
                ' Index 0 is the deleted row and is skipped. Each later row gets the running
                ' balance plus its own vllanca. Starting from 100, later values 30 and -10 give
                ' new balances of 130 and 120.
                For wn_seq = 0 To ds.Tables("exclusao").Rows.Count - 1
                    If wn_seq > 0 Then
                        cmdupdate.Parameters("pchaveextrato").Value = ds.Tables("exclusao").Rows(wn_seq).Item("chaveextrato")
                        wn_saldo = wn_saldo + ds.Tables("exclusao").Rows(wn_seq).Item("vllanca")
                        cmdupdate.Parameters("pvlsaldo").Value = wn_saldo
                        cmdupdate.ExecuteNonQuery()
                    End If
                Next
                ' The row is deleted only after the later balances are rewritten, within the same
                ' transaction.
                cmdexclui.ExecuteNonQuery()
                trans.Commit()
                cn.Close()

                mensagem("Lançamento excluído.")
                ' The form closes after a delete instead of refreshing, so the grid never shows
                ' stale balances.
                Me.Dispose()
            Catch ex As Exception
                ' Rollback undoes any balance updates already written in this transaction.
                trans.Rollback()
                erro_comum()
                Exit Sub
            End Try
        End With
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' frmHelp reads this form's name from the shared variable to pick its topic.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
