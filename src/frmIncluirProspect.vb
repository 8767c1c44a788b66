' Adds or edits a prospect contact in the prospect_extra table, either for an already registered
' client or for a new one given by name and phones. Load fills the ramo, status and produtor
' combos and, when the shared mode wc_auxoperacao is not "I", copies the row selected in
' frmProspect's grid into the controls. The registered client's code lives in wn_codcliprospect,
' set either on load or by the client picker dialog. Confirm validates the input, runs an insert
' or an update built from one parameter list, and closes the form, setting wl_confirma on success.
Imports System.Data.OleDb

Public Class frmIncluirProspect
    ''' <summary>
    ''' Code of the registered client tied to the contact; 0 means no client is chosen yet, which
    ''' confirm rejects.
    ''' </summary>
    Dim wn_codcliprospect As Integer
    ''' <summary>
    ''' Row position inside frmProspect's extracliente or extranovo table, taken from the indice
    ''' column of the selected grid row.
    ''' </summary>
    Dim wn_auxindice As Integer
    ''' <summary>
    ''' Each time the form is activated, entry starts at the contact date.
    ''' </summary>
    Private Sub frmIncluirProspect_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        dteData.Focus()
    End Sub
    Private Sub frmIncluirProspect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wn_codcliprospect = 0
        ' The combos are filled first, so each starts at its first item; the edit branch may then
        ' overwrite their values.
        carrega_combos()
        ' "I" means a new contact, which starts in registered-client mode with today's date and
        ' blank fields.
        If wc_auxoperacao = "I" Then
            optClienteCadastrado.Checked = True
            fraClienteCadastrado.Visible = True
            fraClienteNovo.Visible = False
            dteData.DateTime = Today
            txtDescricao.Text = ""
            txtObs.Text = ""
            txtCliente.Text = ""
            txtFones.Text = ""
            lblCliente.Text = "clique no botão para escolher o cliente"
        Else
            Try
                With frmProspect
                    ' In edit mode, the selected grid row of frmProspect gives the index into the
                    ' detail tables, and its tipo picks which table is read.
                    wn_auxindice = .DsetOutros.prospect.Rows(wn_linhadev(.GridView1))("indice")
                    ' A tipo of 2 reads extracliente, the registered-client table; any other value
                    ' reads extranovo.
                    If .DsetOutros.prospect.Rows(wn_linhadev(.GridView1))("tipo") = 2 Then
                        wn_codcliprospect = .ds.Tables("extracliente").Rows(wn_auxindice)("xcodcli")
                        lblCliente.Text = .ds.Tables("extracliente").Rows(wn_auxindice)("xnomecliente")
                        optClienteCadastrado.Checked = True
                        fraClienteCadastrado.Visible = True
                        fraClienteNovo.Visible = False
                        dteData.DateTime = .ds.Tables("extracliente").Rows(wn_auxindice)("dtcontato")
                        txtDescricao.Text = .ds.Tables("extracliente").Rows(wn_auxindice)("descrseguro")
                        txtObs.Text = .ds.Tables("extracliente").Rows(wn_auxindice)("xobs")
                        cmbStatus.EditValue = .ds.Tables("extracliente").Rows(wn_auxindice)("statusprospect")
                        cmbRamo.EditValue = .ds.Tables("extracliente").Rows(wn_auxindice)("xcodramo")
                        ' Name and phones belong only to the new-client frame, so they are cleared
                        ' here.
                        txtCliente.Text = ""
                        txtFones.Text = ""
                    Else
                        optClienteNovo.Checked = True
                        fraClienteCadastrado.Visible = False
                        fraClienteNovo.Visible = True
                        dteData.DateTime = .ds.Tables("extranovo").Rows(wn_auxindice)("dtcontato")
                        txtCliente.Text = .ds.Tables("extranovo").Rows(wn_auxindice)("xnomecliente")
                        txtFones.Text = .ds.Tables("extranovo").Rows(wn_auxindice)("fonescliente")
                        txtDescricao.Text = .ds.Tables("extranovo").Rows(wn_auxindice)("descrseguro")
                        txtObs.Text = .ds.Tables("extranovo").Rows(wn_auxindice)("xobs")
                        cmbStatus.EditValue = .ds.Tables("extranovo").Rows(wn_auxindice)("statusprospect")
                        cmbRamo.EditValue = .ds.Tables("extranovo").Rows(wn_auxindice)("xcodramo")
                        cmbProdutor.EditValue = .ds.Tables("extranovo").Rows(wn_auxindice)("xcodprod")
                    End If
                End With
            Catch ex As Exception
                ' Any failure while reading the selected row goes to the shared error handler, and
                ' the controls keep whatever was filled before it.
                erro_comum()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Binds the three table adapters to the shared connection cn, fills their lookup tables and
    ''' selects the first item of each combo. A Produtor user gets only their own producer row
    ''' through Fill_codprod; other profiles get all producers. Returns True in every case.
    ''' </summary>
    Public Function carrega_combos()
        RamosTableAdapter.Connection = cn
        RamosTableAdapter.Fill_todos(DsetCadastro.ramos)
        cmbRamo.ItemIndex = 0
        ApoiostatusprospectTableAdapter.Connection = cn
        ApoiostatusprospectTableAdapter.Fill(DsetApoio.apoiostatusprospect)
        cmbStatus.ItemIndex = 0
        ProdutoresTableAdapter.Connection = cn
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            ProdutoresTableAdapter.Fill_codprod(DsetCadastro.produtores, stUsuario.CODPRODUTOR)
        Else
            ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        End If
        cmbProdutor.ItemIndex = 0
        Return True
    End Function
    Private Sub cmdSelecionarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelecionarCliente.Click
        ' Shared globals carry data to and from frmImportarCliente. wn_auxvarint goes in as the
        ' user's producer code, or -1 for other profiles, and is read back as the client code,
        ' with wc_auxvarchar2 as the name. Both are read back only if wl_confirmanivel3 is true
        ' after the dialog closes.
        wl_confirmanivel3 = False
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            wn_auxvarint = stUsuario.CODPRODUTOR
        Else
            wn_auxvarint = -1
        End If
        frmImportarCliente.ShowDialog()
        If wl_confirmanivel3 Then
            wn_codcliprospect = wn_auxvarint
            lblCliente.Text = wc_auxvarchar2
        End If
    End Sub
    ''' <summary>
    ''' Each option button shows or hides only its own frame.
    ''' </summary>
    Private Sub optClienteCadastrado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optClienteCadastrado.CheckedChanged
        fraClienteCadastrado.Visible = optClienteCadastrado.Checked
    End Sub
    Private Sub optClienteNovo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optClienteNovo.CheckedChanged
        fraClienteNovo.Visible = optClienteNovo.Checked
        If optClienteNovo.Checked Then
            txtCliente.Focus()
        End If
    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            ' Closing here leaves wl_confirma untouched.
            Me.Dispose()
        End If
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Registered mode needs a picked client. New mode needs a name, then phones, checked in
        ' that order with focus moved to the first empty field. Both modes need a description.
        If optClienteCadastrado.Checked Then
            If wn_codcliprospect = 0 Then
                mensagem("Selecione o cliente para incluir o contato.")
                Exit Sub
            End If
        Else
            If txtCliente.Text = "" Then
                mensagem("Informe o nome do cliente.")
                txtCliente.Focus()
                Exit Sub
            ElseIf txtFones.Text = "" Then
                mensagem("Informe os telefones do cliente.")
                txtFones.Focus()
                Exit Sub
            End If
        End If
        If txtDescricao.Text = "" Then
            mensagem("Informe a descrição do seguro.")
            txtDescricao.Focus()
            Exit Sub
        End If
        If MsgBox("Pode salvar contato ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The command uses the shared connection cn, which is opened only just before execution.
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' Both statements list their placeholders in the order in which the parameters are added
        ' below. The update adds its key last, matching its where clause.
        If wc_auxoperacao = "I" Then
            cm.CommandText = "insert into prospect_extra " & _
                "(dtcontato,clientecadastrado,codcli,nomecliente,fonescliente,codprod,codramo,descrseguro,statusprospect,obs) " & _
                "values (@pdtcontato,@pclientecadastrado,@pcodcli,@pnomecliente,@pfonescliente,@pcodprod,@pcodramo,@pdescrseguro,@pstatusprospect,@pobs)"
        Else
            cm.CommandText = "update prospect_extra set dtcontato=@pdtcontato,clientecadastrado=@pclientecadastrado,codcli=@pcodcli," & _
                "nomecliente=@pnomecliente,fonescliente=@pfonescliente,codprod=@pcodprod,codramo=@pcodramo," & _
                "descrseguro=@pdescrseguro,statusprospect=@pstatusprospect,obs=@pobs where chaveprospect=@pchaveprospect"
        End If
        cm.Parameters.Add("pdtcontato", OleDbType.Date)
        cm.Parameters.Add("pclientecadastrado", OleDbType.VarChar)
        cm.Parameters.Add("pcodcli", OleDbType.Integer)
        cm.Parameters.Add("pnomecliente", OleDbType.VarChar)
        cm.Parameters.Add("pfonescliente", OleDbType.VarChar)
        cm.Parameters.Add("pcodprod", OleDbType.Integer)
        cm.Parameters.Add("pcodramo", OleDbType.Integer)
        cm.Parameters.Add("pdescrseguro", OleDbType.VarChar)
        cm.Parameters.Add("pstatusprospect", OleDbType.Integer)
        cm.Parameters.Add("pobs", OleDbType.VarChar)
        cm.Parameters("pdtcontato").Value = dteData.DateTime
        ' A registered contact stores the client code with an empty name and phones and producer
        ' 0; a new contact stores code 0 with the typed name, phones and chosen producer. For
        ' example, picking client 57 saves clientecadastrado "S", codcli 57 and codprod 0.
        If optClienteCadastrado.Checked Then
            cm.Parameters("pclientecadastrado").Value = "S"
            cm.Parameters("pcodcli").Value = wn_codcliprospect
            cm.Parameters("pnomecliente").Value = ""
            cm.Parameters("pfonescliente").Value = ""
            cm.Parameters("pcodprod").Value = 0
        Else
            cm.Parameters("pclientecadastrado").Value = "N"
            cm.Parameters("pcodcli").Value = 0
            cm.Parameters("pnomecliente").Value = txtCliente.Text
            cm.Parameters("pfonescliente").Value = txtFones.Text
            cm.Parameters("pcodprod").Value = cmbProdutor.EditValue
        End If
        cm.Parameters("pcodramo").Value = cmbRamo.EditValue
        cm.Parameters("pdescrseguro").Value = txtDescricao.Text
        cm.Parameters("pstatusprospect").Value = cmbStatus.EditValue
        cm.Parameters("pobs").Value = txtObs.Text
        ' In edit mode ("A"), the key comes from the origem column of frmProspect's grid row that
        ' is selected at the moment of confirming, not at load.
        If wc_auxoperacao = "A" Then
            cm.Parameters.Add("pchavepropect", OleDbType.Integer)
            With frmProspect
                cm.Parameters("pchavepropect").Value = .DsetOutros.prospect.Rows(wn_linhadev(.GridView1))("origem")
            End With
        End If
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' Success is signalled through the shared flag wl_confirma before the form is
            ' disposed. On an exception the form stays open after erro_comum, so the user can
            ' retry.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads the name of the requesting form from the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
