''' <summary>
''' Lets a user open a new claim process, or edit an existing one, for one insured item and record
''' the loss on each of its coverages. On load, the header, claim and loss tables are created and
''' the form fields are reset. The lookups and the policy header are then filled, and in edit mode
''' ("A") the saved claim is loaded too. Several module-level values are read rather than passed as
''' arguments: the item and proposal keys, the claim key, the operation code and the branch type. On
''' confirm, the claim row and its per-coverage loss rows are written in one transaction.
''' </summary>
Public Class frmAberturaSinistroRE

    ''' <summary>
    ''' Holds the "cabec", "sinistro" and "prejuizo" tables. They are filled by carrega_combos and
    ''' read by carrega_cabec and carrega_processo.
    ''' </summary>
    Public ds As New DataSet
    Public wl_primeira As Boolean
    Dim wc_auxoperacaox As String
    Private Sub frmAberturaSinistroRE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' wl_primeira is True only while this load sequence runs. The order below matters:
        ' carrega_cabec reads the header row and carrega_processo reads the claim row, and
        ' carrega_combos fills both.
        wl_primeira = True
        criar_tabela("cabec", ds)
        criar_tabela("sinistro", ds)
        criar_tabela("prejuizo", ds)
        iniciar_form()
        carrega_combos()
        carrega_cabec()
        If wc_auxoperacao = "A" Then
            carrega_processo()
        End If
        wl_primeira = False
        ' In consult mode nothing can be saved, so the confirm button is disabled.
        If wc_consultaproposta = "S" Then
            cmdConfirma.Enabled = False
        Else
            cmdConfirma.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Resets every input to a blank or today's value. It also empties the header table, so the
    ''' header is filled only by carrega_combos. Always returns True.
    ''' </summary>
    Function iniciar_form()
        dteData.DateTime = Today
        txtAviso.Text = ""
        txtVistoria.Text = ""
        txtObs.Text = ""
        dteAviso.DateTime = Today
        timeSinistro.EditValue = Nothing
        txtNumeroBO.Text = ""
        txtLocalBO.Text = ""
        txtDescricaoSinistro.Text = ""
        txtDanosSinistro.Text = ""
        ' Clearing here keeps Rows(0) in carrega_cabec pointing at the row just queried for this
        ' item.
        ds.Tables("cabec").Rows.Clear()
        optAPSegurado.Checked = True
        Return True
    End Function
    Function carrega_combos()
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        Dim Da As OleDb.OleDbDataAdapter
        Dim qr As String
        ' Branch type "R" reads the item's address from seg_itensre, and any other type reads the
        ' holder from seg_itenspessoas. Both queries alias the branch code as ramosinistro, which
        ' the coverage fill below depends on.
        If stRamo.tiporamo = "R" Then
            qr = "seg_pasta.codramo as ramosinistro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso,seg_itensre.tipologradouro,seg_itensre.logradouro,seg_itensre.numero,seg_itensre.complemento,seg_itensre.nitem,seguradoras.descricao,clientes.nome,clientes.codcli,clientes.pessoa"
            cm.CommandText = "select " & qr & " from (((seg_itensre inner join seg_proposta on seg_itensre.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg where seg_itensre.chaveitem=@pchaveitem"
        Else
            qr = "seg_pasta.codramo as ramosinistro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso,seg_itenspessoas.titular,seguradoras.descricao,clientes.nome,clientes.codcli,clientes.pessoa"
            cm.CommandText = "select " & qr & " from (((seg_itenspessoas inner join seg_proposta on seg_itenspessoas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg where seg_itenspessoas.chaveitem=@pchaveitem"
        End If
        cm.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cm.Parameters("pchaveitem").Value = wn_chaveitemsinistro
        abrir_cn()
        ' All fills share one open connection, and Finally closes it even if a fill throws. If the
        ' item query returns no row, Rows(0) throws here.
        Try
        Da = New OleDb.OleDbDataAdapter(cm)
        Da.Fill(ds.Tables("cabec"))
        CoberturasTableAdapter.Connection = cn
        CoberturasTableAdapter.Fill(DsSinistro.coberturas, ds.Tables("cabec").Rows(0).Item("ramosinistro"), wn_chaveitemsinistro)
        ApoiostatussinistroTableAdapter.Connection = cn
        ApoiostatussinistroTableAdapter.Fill(DsSinistro.apoiostatussinistro)
        ' Defaults status and nature to their first entry. In edit mode carrega_processo runs
        ' afterwards and overwrites both with the saved values.
        cmbStatus.ItemIndex = 0
        Sinistro_naturezaTableAdapter.Connection = cn
        Sinistro_naturezaTableAdapter.Fill_tiporamo(DsSinistro.sinistro_natureza, stRamo.tiporamo)
        cmbNatureza.ItemIndex = 0
        If wc_auxoperacao = "A" Then
            ' In edit mode the saved claim row and its loss rows are loaded while the connection
            ' is still open.
            carrega_tabela_pint("sinistro", "sinistro_processo", "chavesinistro", ds, "chavesinistro", wn_chavesinistro)
            carrega_tabela_pint("prejuizo", "sinistro_prejuizo", "chavesinistro", ds, "chavesinistro", wn_chavesinistro)
        End If
        Finally
            cn.Close()
        End Try
        Dim x, y As Integer
        ' Merges the saved loss rows into the coverage grid. Each coverage is first reset to not
        ' affected, zero deductible and zero loss, then takes the values of any loss row matching
        ' branch, item and coverage key. If several rows match, the last one wins.
        For x = 0 To DsSinistro.coberturas.Rows.Count - 1
            With DsSinistro.coberturas.Rows(x)
                .Item("afetada") = False
                .Item("franquia") = 0
                .Item("prejuizo") = 0
                For y = 0 To ds.Tables("prejuizo").Rows.Count - 1
                    If .Item("codramo") = ds.Tables("prejuizo").Rows(y).Item("codramo") And _
                       .Item("chaveitem") = ds.Tables("prejuizo").Rows(y).Item("chaveitem") And _
                       .Item("chavecobertura") = ds.Tables("prejuizo").Rows(y).Item("chavecobertura") Then
                        ' The right-hand "=" is a comparison, so afetada becomes a Boolean. For
                        ' example, a loss row with sinistro 1, franquia 200 and prejuizo 1500
                        ' gives afetada True, franquia 200 and prejuizo 1500.
                        .Item("afetada") = ds.Tables("prejuizo").Rows(y).Item("sinistro") = 1
                        .Item("franquia") = ds.Tables("prejuizo").Rows(y).Item("franquia")
                        .Item("prejuizo") = ds.Tables("prejuizo").Rows(y).Item("prejuizo")
                    End If
                Next
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Shows the insured name, the validity period, the policy numbers and the insurer from the
    ''' single header row. It needs carrega_combos to have run first. Always returns True.
    ''' </summary>
    Function carrega_cabec()
        With ds.Tables("cabec").Rows(0)
            fraItem.Text = .Item("nome")
            lblVigencia.Text = formatdate(.Item("dtiniciovig")) & " a " & formatdate(.Item("dtfinalvig"))
            lblProposta.Text = .Item("nproposta")
            lblApolice.Text = .Item("napolice")
            lblEndosso.Text = .Item("nendosso")
            ' Only branch type "R" has an item number; the other type shows "-".
            If stRamo.tiporamo = "R" Then
                lblItem.Text = .Item("nitem")
            Else
                lblItem.Text = "-"
            End If
            lblSeguradora.Text = .Item("descricao")
            If stRamo.tiporamo = "R" Then
                If IsDBNull(.Item("tipologradouro")) Then
                    MsgBox("tipologradouro")
                End If
                If IsDBNull(.Item("logradouro")) Then
                    MsgBox("logradouro")
                End If
                If IsDBNull(.Item("numero")) Then
                    MsgBox("numero")
                End If
                If IsDBNull(.Item("complemento")) Then
                    MsgBox("complemento")
                End If
                ' ToString turns DBNull into an empty string. Each part is trimmed and joined with
                ' single spaces, and the outer Trim drops spaces left by blank parts at either
                ' end. For example, "Rua", "Flores", "10" and an empty complement give "Rua Flores
                ' 10".
                lblDescricao.Text = Trim(Trim(.Item("tipologradouro").ToString) & " " & Trim(.Item("logradouro").ToString) & " " & Trim(.Item("numero").ToString) & " " & Trim(.Item("complemento").ToString))
            Else
                lblDescricao.Text = Trim(.Item("titular"))
            End If
        End With
        Return True
    End Function
    ''' <summary>
    ''' Copies the saved claim row into the form in edit mode. The time is guarded for DBNull, so a
    ''' missing hour keeps the empty value set by iniciar_form.
    ''' </summary>
    Function carrega_processo()
        With ds.Tables("sinistro").Rows(0)
            dteAviso.DateTime = .Item("dtaviso")
            txtAviso.Text = .Item("avisosinistro")
            txtVistoria.Text = .Item("vistoriasinistro")
            cmbNatureza.EditValue = .Item("naturezasinistro")
            cmbStatus.EditValue = .Item("status")
            dteData.DateTime = .Item("dtsinistro")
            If Not IsDBNull(.Item("horasinistro")) Then
                timeSinistro.EditValue = .Item("horasinistro")
            End If
            txtNumeroBO.Text = .Item("numerobo")
            txtLocalBO.Text = .Item("localbo")
            txtDescricaoSinistro.Text = .Item("descrsinistro")
            txtDanosSinistro.Text = .Item("danossinistro")
            txtObs.Text = .Item("obssinistro")
            ' The impactobonus codes 0, 1 and 2 map to the same option buttons that
            ' cmdConfirma_Click uses when saving. Any other value leaves the insured-party option
            ' set by iniciar_form.
            Select Case .Item("impactobonus")
                Case 0
                    optAPSegurado.Checked = True
                Case 1
                    optAPTerceiro.Checked = True
                Case 2
                    optSemIndenizacao.Checked = True
            End Select
        End With
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Consult mode closes without asking, since nothing could have been saved.
        If wc_consultaproposta = "S" Then
            Dispose()
        Else
            If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
                Dispose()
            End If
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If MsgBox("Confirma gravação do processo ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim cmGrava As New OleDb.OleDbCommand
        cmGrava.Connection = cn
        ' "I" inserts a new claim row; otherwise the row keyed by wn_chavesinistro is updated.
        If wc_auxoperacao = "I" Then
            cmGrava.CommandText = "insert into sinistro_processo (status,chaveproposta,chaveitem,dtsinistro,naturezasinistro,avisosinistro,vistoriasinistro,obssinistro,dtaviso,horasinistro,numerobo,localbo,descrsinistro,danossinistro,impactobonus) values (@pstatus,@pchaveproposta,@pchaveitem,@pdtsinistro,@pnaturezasinistro,@pavisosinistro,@pvistoriasinistro,@pobssinistrodtaviso,@pdtaviso,@phorasinistro,@pnumerobo,@plocalbo,@pdescrsinistro,@pdanossinistro,@pimpactobonus)"
        Else
            cmGrava.CommandText = "update sinistro_processo set status=@pstatus,chaveproposta=@pchaveproposta,chaveitem=@pchaveitem,dtsinistro=@pdtsinistro,naturezasinistro=@pnaturezasinistro,avisosinistro=@pavisosinistro,vistoriasinistro=@pvistoriasinistro,obssinistro=@pobssinistro,dtaviso=@pdtaviso,horasinistro=@phorasinistro,numerobo=@pnumerobo,localbo=@plocalbo,descrsinistro=@pdescrsinistro,danossinistro=@pdanossinistro,impactobonus=@pimpactobonus where chavesinistro=@pchavesinistro"
        End If
        ' OleDb binds these parameters by the order they are added, not by name, so this order
        ' must follow the placeholders in the SQL. pchavesinistro is added last because it is the
        ' last placeholder in the UPDATE.
        cmGrava.Parameters.Add("pstatus", OleDb.OleDbType.Integer)
        cmGrava.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmGrava.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cmGrava.Parameters.Add("pdtsinistro", OleDb.OleDbType.Date)
        cmGrava.Parameters.Add("pnaturezasinistro", OleDb.OleDbType.Integer)
        cmGrava.Parameters.Add("pavisosinistro", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("pvistoriasinistro", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("pobssinistro", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("pdtaviso", OleDb.OleDbType.Date)
        cmGrava.Parameters.Add("phorasinistro", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("pnumerobo", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("plocalbo", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("pdescrsinistro", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("pdanossinistro", OleDb.OleDbType.VarChar)
        cmGrava.Parameters.Add("pimpactobonus", OleDb.OleDbType.Integer)
        If wc_auxoperacao = "A" Then
            cmGrava.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        End If
        cmGrava.Parameters("pstatus").Value = cmbStatus.EditValue
        cmGrava.Parameters("pchaveproposta").Value = wn_chavepropostasinistro
        cmGrava.Parameters("pchaveitem").Value = wn_chaveitemsinistro
        cmGrava.Parameters("pdtsinistro").Value = dteData.DateTime
        cmGrava.Parameters("pnaturezasinistro").Value = cmbNatureza.EditValue
        cmGrava.Parameters("pavisosinistro").Value = txtAviso.Text
        cmGrava.Parameters("pvistoriasinistro").Value = txtVistoria.Text
        cmGrava.Parameters("pobssinistro").Value = txtObs.Text
        cmGrava.Parameters("pdtaviso").Value = dteAviso.DateTime
        cmGrava.Parameters("phorasinistro").Value = timeSinistro.Text
        cmGrava.Parameters("pnumerobo").Value = txtNumeroBO.Text
        cmGrava.Parameters("plocalbo").Value = txtLocalBO.Text
        cmGrava.Parameters("pdescrsinistro").Value = txtDescricaoSinistro.Text
        cmGrava.Parameters("pdanossinistro").Value = txtDanosSinistro.Text
        ' Select Case True takes the first option button that is checked, giving 0, 1 or 2.
        Select Case True
            Case optAPSegurado.Checked
                cmGrava.Parameters("pimpactobonus").Value = 0
            Case optAPTerceiro.Checked
                cmGrava.Parameters("pimpactobonus").Value = 1
            Case optSemIndenizacao.Checked
                cmGrava.Parameters("pimpactobonus").Value = 2
        End Select
        If wc_auxoperacao = "A" Then
            cmGrava.Parameters("pchavesinistro").Value = wn_chavesinistro
        End If
        ' In edit mode the claim's loss rows are deleted and then rewritten from the grid. This
        ' way coverages cleared by the user leave no stale rows behind.
        Dim cmDel As New OleDb.OleDbCommand
        cmDel.Connection = cn
        cmDel.CommandText = "delete from sinistro_prejuizo where chavesinistro=@pchavesinistro"
        cmDel.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        cmDel.Parameters("pchavesinistro").Value = wn_chavesinistro
        Dim cmInsC As New OleDb.OleDbCommand
        cmInsC.Connection = cn
        cmInsC.CommandText = "insert into sinistro_prejuizo (chavesinistro,codramo,chaveitem,chavecobertura,sinistro,franquia,prejuizo) values (@pchavesinistro,@pcodramo,@pchaveitem,@pchavecobertura,@psinistro,@pfranquia,@pprejuizo)"
        cmInsC.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        cmInsC.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmInsC.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cmInsC.Parameters.Add("pchavecobertura", OleDb.OleDbType.Integer)
        cmInsC.Parameters.Add("psinistro", OleDb.OleDbType.Integer)
        cmInsC.Parameters.Add("pfranquia", OleDb.OleDbType.Single)
        cmInsC.Parameters.Add("pprejuizo", OleDb.OleDbType.Double)
        Dim cmCh As New OleDb.OleDbCommand
        cmCh.Connection = cn
        cmCh.CommandText = "select @@identity"
        ' If the connection cannot be opened, the shared error routine runs and nothing is
        ' written.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' All four commands share this transaction, so the claim row and its loss rows are saved
        ' or rolled back together.
        Dim tr As OleDb.OleDbTransaction
        tr = cn.BeginTransaction
        cmGrava.Transaction = tr
        cmCh.Transaction = tr
        cmDel.Transaction = tr
        cmInsC.Transaction = tr
        Try
            cmGrava.ExecuteNonQuery()
            If wc_auxoperacao = "A" Then
                cmDel.ExecuteNonQuery()
            Else
                ' In insert mode the key is unknown until now. This reads the identity
                ' generated by the insert on this connection, so the coverage rows below point at
                ' the process row just inserted.
                wn_chavesinistro = cmCh.ExecuteScalar
            End If
            Dim x As Integer
            ' A coverage is stored if it is marked affected or has a nonzero loss or deductible.
            ' For example, afetada False with franquia 100 is stored with sinistro 0, while False
            ' with 0 and 0 is skipped.
            For x = 0 To DsSinistro.coberturas.Rows.Count - 1
                If DsSinistro.coberturas.Rows(x).Item("afetada") = True Or _
                   DsSinistro.coberturas.Rows(x).Item("prejuizo") <> 0 Or _
                   DsSinistro.coberturas.Rows(x).Item("franquia") <> 0 Then
                    cmInsC.Parameters("pchavesinistro").Value = wn_chavesinistro
                    cmInsC.Parameters("pcodramo").Value = DsSinistro.coberturas.Rows(x).Item("codramo")
                    cmInsC.Parameters("pchaveitem").Value = DsSinistro.coberturas.Rows(x).Item("chaveitem")
                    cmInsC.Parameters("pchavecobertura").Value = DsSinistro.coberturas.Rows(x).Item("chavecobertura")
                    cmInsC.Parameters("psinistro").Value = IIf(DsSinistro.coberturas.Rows(x).Item("afetada") = True, 1, 0)
                    cmInsC.Parameters("pfranquia").Value = DsSinistro.coberturas.Rows(x).Item("franquia")
                    cmInsC.Parameters("pprejuizo").Value = DsSinistro.coberturas.Rows(x).Item("prejuizo")
                    cmInsC.ExecuteNonQuery()
                End If
            Next
            ' wl_confirma is set only after a successful commit, just before the form closes.
            tr.Commit()
            cn.Close()
            wl_confirma = True
            Dispose()
        Catch ex As Exception
            ' On any failure, all writes in the transaction are undone and the form stays open.
            tr.Rollback()
            erro_comum()
        End Try
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes the form's name to the help form before showing it.
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub
End Class
