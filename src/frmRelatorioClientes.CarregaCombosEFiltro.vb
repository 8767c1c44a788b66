' Builds a client report from a filter panel. On load, the form fills its combo boxes from the
' database and resets every filter control. When Filtrar is clicked, it checks the extra-field
' inputs, builds one SQL query from the ticked filters and fills the "filtro" table with the
' result. It then runs one query per found client to get that client's address, phones and e-mail,
' and flattens them into text columns of DsDevClientes.clientes_relatorio. All queries go through
' the shared connection cn and the shared DataSet ds, so the tables must be created on load before
' any filter runs.
Imports DevExpress.XtraReports.UI
Partial Public Class frmRelatorioClientes
    Inherits System.Windows.Forms.Form

    Private Sub frmRelatorioClientes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' wl_primeira stays True only while the load steps below run, and is set back to False
        ' once combos and filters are in place.
        wl_primeira = True
        ' The "filtro", "fones" and "parametros" tables must exist in ds before carrega_combos and
        ' cmdFiltrar_Click fill or clear them by name.
        Call criar_tabela("filtro", ds)
        Call criar_tabela("fones", ds)
        Call criar_tabela("parametros", ds)

        ' The splitter starts wide so the filter panel is shown, and cmdFiltros stays hidden until
        ' a filter has run.
        SplitContainerControl1.SplitterPosition = 228
        cmdFiltros.Visible = False

        Call carrega_combos()
        Call monta_filtro()
        wl_primeira = False
    End Sub

    ''' <summary>
    ''' Fills each lookup combo through its TableAdapter on cn and selects the first entry. It
    ''' returns True in every case, and callers ignore the value.
    ''' </summary>
    Function carrega_combos()
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)

        ' cn is closed here, and each adapter Fill below opens and closes it again by itself.
        cn.Close()

        RamosTableAdapter.Connection = cn
        RamosTableAdapter.Fill_todos(DsetCadastro.ramos)
        cmbRamo.ItemIndex = 0

        SeguradorasTableAdapter.Connection = cn
        SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)
        cmbSeguradora.ItemIndex = 0

        ApoiostatusclienteTableAdapter.Connection = cn
        ApoiostatusclienteTableAdapter.Fill(DsetApoio.apoiostatuscliente)
        cmbStatus.ItemIndex = 0

        ProdutoresTableAdapter.Connection = cn
        ' A user with the Produtor profile only gets their own producer row, so the producer combo
        ' cannot offer anyone else.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            ProdutoresTableAdapter.Fill_codprod(DsetCadastro.produtores, stUsuario.CODPRODUTOR)
        Else
            ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        End If
        cmbProdutor.ItemIndex = 0

        ApoioatividadeTableAdapter.Connection = cn
        ApoioatividadeTableAdapter.Fill(DsetApoio.apoioatividade)
        cmbRamoAtividade.ItemIndex = 0

        ApoioprofissaoTableAdapter.Connection = cn
        ApoioprofissaoTableAdapter.Fill(DsetApoio.apoioprofissao)
        cmbProfissao.ItemIndex = 0

        ApoiocamposclienteTableAdapter.Connection = cn
        ApoiocamposclienteTableAdapter.Fill(DsetCliente.apoiocamposcliente)
        ' The extra-field combo is only preset when at least one extra field is configured.
        ' Otherwise its value is left unset.
        If DsetCliente.apoiocamposcliente.Rows.Count <> 0 Then
            cmbExtra.EditValue = DsetCliente.apoiocamposcliente.Rows(0)("codigo")
        End If

        Return True
    End Function

    ''' <summary>
    ''' Resets every filter to "off" with its combo disabled, and picks the default ordering. Like
    ''' carrega_combos, it always returns True.
    ''' </summary>
    Function monta_filtro()
        chkRamo.Checked = False
        cmbRamo.Enabled = False

        ' For a Produtor user, the producer filter is forced on and cannot be unticked, which
        ' keeps the report limited to their own clients.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            chkProdutor.Enabled = False
            chkProdutor.Checked = True
            cmbProdutor.Enabled = True
        Else
            chkProdutor.Enabled = True
            chkProdutor.Checked = False
            cmbProdutor.Enabled = False
        End If

        chkSeguradora.Checked = False
        cmbSeguradora.Enabled = False

        chkStatus.Checked = False
        cmbStatus.Enabled = False

        chkProfissao.Checked = False
        cmbProfissao.Enabled = False

        chkRamoAtividade.Checked = False
        cmbRamoAtividade.Enabled = False

        chkEndereco.Checked = False
        chkFone.Checked = False
        chkEmail.Checked = False

        ' wc_ordempadrao set to "C" makes code the default order, and any other value gives name
        ' order.
        If wc_ordempadrao = "C" Then
            optCodigo.Checked = True
        Else
            optNome.Checked = True
        End If
        optAmbas.Checked = True

        chkExtra.Checked = False
        cmbExtra.Enabled = False
        fraExtraCombo.Visible = False
        fraExtraData.Visible = False
        lblExtra.Text = ""
        chkInicioExtra.Checked = False
        chkFinalExtra.Checked = False
        dteInicioExtra.EditValue = Nothing
        dteFinalExtra.EditValue = Nothing
        dteInicioExtra.Enabled = False
        dteFinalExtra.Enabled = False

        chkAniversario.Checked = False
        cmbMes.Enabled = False
        cmbMes.SelectedIndex = 0

        fraOrdem.Enabled = True
        fraPessoa.Enabled = True

        Return True
    End Function

    ''' <summary>
    ''' Checks the inputs, rebuilds the "filtro" table with the matching clients, then fills one
    ''' clientes_relatorio row per client with joined address, phone and e-mail text.
    ''' </summary>
    Private Sub cmdFiltrar_Click(sender As System.Object, e As System.EventArgs) Handles cmdFiltrar.Click
        Dim cm As New OleDb.OleDbCommand
        Dim scl As String = ""
        Dim shav As String
        Dim sfrom As String

        shav = ""
        sfrom = ""

        ' VERIFICA SE EXISTE CAMPO EXTRA CONFIGURADO
        If chkExtra.Checked Then
            ' A visible answer combo means a text-type extra field. If its text is empty, no
            ' client has an answer to filter on, so the routine stops before touching the report.
            If cmbExtraResposta.Visible = True Then
                If Trim(cmbExtraResposta.Text) = "" Then
                    mensagem("O campo extra " & Trim(cmbExtra.Text) & " ainda não foi utilizado em nenhum cliente. Não pode ser usado para filtro.")
                    Exit Sub
                End If
            Else
                ' For a date-type extra field, a ticked start or end box must have a date, or the
                ' routine stops and focuses the empty editor.
                If chkInicioExtra.Checked = True Then
                    If dteInicioExtra.EditValue = Nothing Then
                        mensagem("Informe a data inicial do período do campo extra.")
                        dteInicioExtra.Focus()
                        Exit Sub
                    End If
                End If
                If chkFinalExtra.Checked = True Then
                    If dteFinalExtra.EditValue = Nothing Then
                        mensagem("Informe a data final do período do campo extra.")
                        dteFinalExtra.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If


        ' Once the inputs are valid, the filter panel collapses to 29 and cmdFiltros is shown.
        SplitContainerControl1.SplitterPosition = 29
        cmdFiltros.Visible = True

        cm.Connection = cn
        ds.Tables("filtro").Clear()

        ' Producer and status use inner joins, so clients without a matching producer or status
        ' row are dropped from the result. Document type and marital status use left joins and may
        ' be null.
        shav = "produtores.nome as nomeprodutor,apoiostatuscliente.descricao as descrstatus,apoiotipodocumento.descricao as descrdoc,apoioecivil.descricao as descrecivil,clientes.*"
        sfrom = "from (((clientes inner join produtores on clientes.produtor=produtores.codprod) inner join apoiostatuscliente on clientes.status=apoiostatuscliente.codigo) left join apoiotipodocumento on clientes.tipodoc=apoiotipodocumento.codigo) left join apoioecivil on clientes.ecivil=apoioecivil.codigo"

        ' Every filter below is added with " and ", so this first condition lets each one be
        ' appended without checking whether it is the first.
        scl = "codcli<>0"
        ' With both ramo and seguradora ticked, one subquery needs a single active proposal
        ' (status=1) that matches both. chkRamoNao turns it into an exclusion. When only
        ' seguradora is ticked, no exclusion form is used.
        If chkRamo.Checked And chkSeguradora.Checked Then
            If chkRamoNao.Checked = True Then
                scl = scl & " and clientes.codcli not in (select codcli from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta where seg_pasta.codramo=" & cmbRamo.EditValue & " and seg_proposta.codseg=" & cmbSeguradora.EditValue & " and seg_proposta.status=1)"
            Else
                scl = scl & " and clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta where seg_pasta.codramo=" & cmbRamo.EditValue & " and seg_proposta.codseg=" & cmbSeguradora.EditValue & " and seg_proposta.status=1)"
            End If
        Else
            If chkRamo.Checked Then
                If chkRamoNao.Checked = True Then
                    scl = scl & " and clientes.codcli not in (select codcli from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta where seg_pasta.codramo=" & cmbRamo.EditValue & " and seg_proposta.status=1)"
                Else
                    scl = scl & " and clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta where seg_pasta.codramo=" & cmbRamo.EditValue & " and seg_proposta.status=1)"
                End If
            End If
            If chkSeguradora.Checked Then
                scl = scl & " and clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta where seg_proposta.codseg=" & cmbSeguradora.EditValue & " and seg_proposta.status=1)"
            End If
        End If
        If chkProdutor.Checked Then
            scl = scl & " and clientes.produtor=" & cmbProdutor.EditValue
        End If
        If chkStatus.Checked Then
            scl = scl & " and clientes.status=" & cmbStatus.EditValue
        End If
        ' The birthday filter only matches individuals ('F') and overrides the person-type
        ' options. The month is the combo index plus one, so index 0 gives month 1. optAmbas adds
        ' no condition.
        If chkAniversario.Checked Then
            ' CONDICOES DO ANIVERSARIO
            scl = scl & " and clientes.pessoa='F' and month(clientes.nascimento)=" & cmbMes.SelectedIndex + 1
        Else
            If optFisica.Checked Then
                scl = scl & " and clientes.pessoa='F'"
            End If
            If optJuridica.Checked Then
                scl = scl & " and clientes.pessoa='J'"
            End If
        End If
        If chkProfissao.Checked Then
            scl = scl & " and clientes.profissao=" & cmbProfissao.EditValue
        End If
        If chkRamoAtividade.Checked Then
            scl = scl & " and clientes.ramoatividade=" & cmbRamoAtividade.EditValue
        End If
        ' The extra field's type is read from the row at the combo's ItemIndex, which assumes the
        ' combo lists apoiocamposcliente in table order. Type "T" matches the answer text, and any
        ' other type uses a date range.
        If chkExtra.Checked AndAlso cmbExtra.ItemIndex >= 0 Then
            If DsetCliente.apoiocamposcliente.Rows(cmbExtra.ItemIndex)("tipo") = "T" Then
                scl = scl & " and clientes.codcli in (select codcli from camposcliente where codcampo=" & cmbExtra.EditValue & " and descricao=@pdescricao)"
                cm.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar).Value = cmbExtraResposta.Text
            Else
                scl = scl & " and clientes.codcli in (select codcli from camposcliente where codcampo=" & cmbExtra.EditValue & " and data >= @pinicio and data <= @pfinal)"
                ' OleDb binds parameters by position, so pinicio must be added before pfinal to
                ' match their order in the text. These are the only parameters on cm.
                cm.Parameters.Add("pinicio", OleDb.OleDbType.Date)
                cm.Parameters.Add("pfinal", OleDb.OleDbType.Date)
                If chkInicioExtra.Checked Then
                    cm.Parameters("pinicio").Value = dteInicioExtra.DateTime
                Else
                    ' An unticked end of the range gets a very early or very late date, so that
                    ' end is left open in effect while the query text stays the same.
                    cm.Parameters("pinicio").Value = CDate("01/01/1850")
                End If
                If chkFinalExtra.Checked Then
                    cm.Parameters("pfinal").Value = dteFinalExtra.DateTime
                Else
                    cm.Parameters("pfinal").Value = CDate("31/12/2150")
                End If
            End If
        End If
        ' PREPARANDO SQL DE FILTRO
        If chkAniversario.Checked Then
            cm.CommandText = "select " & shav & "  " & sfrom & " where " & scl & " order by day(clientes.nascimento)"
        Else
            If optCodigo.Checked Then
                cm.CommandText = "select " & shav & "  " & sfrom & " where " & scl & " order by clientes.codcli"
            Else
                cm.CommandText = "select " & shav & "  " & sfrom & " where " & scl & " order by clientes.nome"
            End If
        End If

        ' The three detail commands are prepared once and reused for each client, and only the
        ' pcodcli value changes on each pass.
        Dim cmendereco As New OleDb.OleDbCommand
        cmendereco.Connection = cn
        cmendereco.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep " & _
                            "from enderecoscliente where padrao='S' and codcli=@pcodcli"
        cmendereco.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmfone As New OleDb.OleDbCommand
        cmfone.Connection = cn
        cmfone.CommandText = "select apoiofone.descricao,fonescliente.telefone from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where codcli=@pcodcli"
        cmfone.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmemail As New OleDb.OleDbCommand
        cmemail.Connection = cn
        cmemail.CommandText = "select internet from internetcliente where padrao='S' and codcli=@pcodcli"
        cmemail.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)


        ' TRAZENDO OS REGISTROS PARA FILTRAR
        abrir_cn()

        Dim ad As New OleDb.OleDbDataAdapter(cm)
        Dim dr As DataRow
        ' cn is open at this point, so Fill leaves it open for the per-client readers, and the
        ' final Close releases it.
        ad.Fill(ds.Tables("filtro"))

        Dim l, li, lin As Integer
        Dim sendereco, sfone As String
        Dim rscliente As OleDb.OleDbDataReader
        Dim drfone As DataRow

        DsDevClientes.clientes_relatorio.Rows.Clear()
        For li = 0 To ds.Tables("filtro").Rows.Count - 1
            dr = ds.Tables("filtro").Rows(li)

            ' Each filtered client adds exactly one report row, and l points at that new last row.
            DsDevClientes.clientes_relatorio.Rows.Add()
            l = DsDevClientes.clientes_relatorio.Rows.Count - 1

            DsDevClientes.clientes_relatorio.Rows(l)("cliente") = dr("nome")
            DsDevClientes.clientes_relatorio.Rows(l)("produtor") = dr("nomeprodutor")

            sendereco = ""
            ' PEGANDO ENDERECOS PADRAO
            cmendereco.Parameters("pcodcli").Value = dr("codcli")

            rscliente = cmendereco.ExecuteReader
            ' The address is only built when the logradouro (column 1) is not null. The other
            ' columns are added in column order and skipped when null, so the report gets an empty
            ' string if there is no default address or no street.
            If rscliente.Read Then
                If Not IsDBNull(rscliente.GetValue(1)) Then
                    If Not IsDBNull(rscliente.GetValue(0)) Then sendereco = sendereco & Trim(rscliente.GetString(0)) & " "
                    sendereco = sendereco & Trim(rscliente.GetString(1)) & " "
                    If Not IsDBNull(rscliente.GetValue(2)) Then sendereco = sendereco & Trim(rscliente.GetString(2)) & " "
                    If Not IsDBNull(rscliente.GetValue(3)) Then sendereco = sendereco & Trim(rscliente.GetString(3)) & " "
                    If Not IsDBNull(rscliente.GetValue(4)) Then sendereco = sendereco & Trim(rscliente.GetString(4)) & " "
                    If Not IsDBNull(rscliente.GetValue(5)) Then sendereco = sendereco & Trim(rscliente.GetString(5)) & " "
                    If Not IsDBNull(rscliente.GetValue(6)) Then sendereco = sendereco & Trim(rscliente.GetString(6)) & " "
                    If Not IsDBNull(rscliente.GetValue(7)) Then sendereco = sendereco & Trim(rscliente.GetString(7)) & " "
                    sendereco = Trim(sendereco)
                End If
            End If
            DsDevClientes.clientes_relatorio.Rows(l)("endereco") = sendereco
            ' Each reader must be closed before the next ExecuteReader on cn, because an open
            ' reader blocks further commands on the same connection.
            rscliente.Close()

            ' PEGANDO TELEFONES
            sfone = ""
            cmfone.Parameters("pcodcli").Value = dr("codcli")
            ' "fones" is cleared for each client, and a new adapter fills it. Phones are joined as
            ' "description number" with two spaces between entries.
            ds.Tables("fones").Clear()

            ad = New OleDb.OleDbDataAdapter(cmfone)
            ad.Fill(ds.Tables("fones"))
            For lin = 0 To ds.Tables("fones").Rows.Count - 1
                drfone = ds.Tables("fones").Rows(lin)
                sfone = sfone & drfone("descricao") & " " & drfone("telefone") & "  "
            Next
            ' SE FOR EMPRESA INSERE CONTATO
            If dr("pessoa") = "J" Then
                If Trim(sfone) <> "" Then
                    sfone = Trim(sfone) & " - Contato: " & dr("contato")
                End If
            End If
            sfone = Trim(sfone)
            DsDevClientes.clientes_relatorio.Rows(l)("fone") = sfone

            ' PEGANDO EMAIL
            cmemail.Parameters("pcodcli").Value = dr("codcli")
            rscliente = cmemail.ExecuteReader
            ' Only the first default e-mail row is used. A null or missing e-mail leaves the
            ' column unset.
            If rscliente.Read Then
                If Not IsDBNull(rscliente.GetValue(0)) Then
                    DsDevClientes.clientes_relatorio.Rows(l)("email") = rscliente.GetValue(0)
                End If
            End If
            rscliente.Close()
        Next

        cn.Close()

    End Sub

End Class
