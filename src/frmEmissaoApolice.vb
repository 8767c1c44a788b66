' Lists policy issuances for a date range, either by issue date or by validity date, and lets the
' user print the grid or open digital files for one row. Load builds the "parametros" table in ds
' and sets the default filter state. The filter button fills the typed emissao_apolices table
' through its table adapter over the shared connection cn, then adds display text to each row.
' Printing and the digital-file button read that same table and ds, and they pass data to other
' forms through module-level variables set just before those forms open.
Imports DevExpress.XtraPrinting

Public Class frmEmissaoApolice

  ''' <summary>
  ''' Holds the "parametros" table; the "nome" of its first row becomes the second line of the print
  ''' title.
  ''' </summary>
  Public ds As New DataSet

  Private Sub frmEmissaoApolice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Size = New Point(wn_widthform, wn_heightform)
    Me.CenterToParent()

    ' Runs before carrega_combos, which loads rows into this same "parametros" table.
    criar_tabela("parametros", ds)
    carrega_combos()

    ' Index 0 filters by issue date; any other index filters by validity date.
    cmbData.SelectedIndex = 0
    chkInicio.Checked = True
    chkFinal.Checked = True

    ' Both bounds start checked but empty, so filtering before picking dates stops at the first
    ' date message.
    dteInicio.EditValue = Nothing
    dteFinal.EditValue = Nothing

    dteInicio.Enabled = True
    dteFinal.Enabled = True

    DsDevFinanceiro.emissao_apolices.Rows.Clear()
  End Sub
  ''' <summary>
  ''' Opens cn only long enough to load the parameters, then always returns True.
  ''' </summary>
  Public Function carrega_combos()
    abrir_cn()

    carrega_tabela("parametros", "parametros", "nome", ds)

    cn.Close()

    Return True
  End Function

  Private Sub cmdFiltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltar.Click
    ' A checked bound must have a date; an unchecked bound is not checked here.
    If chkInicio.Checked = True Then
      If dteInicio.EditValue = Nothing Then
        mensagem("Data de início do período inválida.")
        dteInicio.Focus()
        Exit Sub
      End If
    End If
    If chkFinal.Checked = True Then
      If dteFinal.EditValue = Nothing Then
        mensagem("Data de final do período inválida.")
        dteFinal.Focus()
        Exit Sub
      End If
    End If

    Dim dt_inicio As Date, dt_final As Date

    ' An unchecked bound is replaced by a far past or far future date, so the same range queries
    ' also serve open-ended ranges. The day-first strings are converted to Date using the current
    ' culture.
    If chkInicio.Checked = True Then
      dt_inicio = dteInicio.DateTime
    Else
      dt_inicio = "01/01/1850"
    End If

    If chkFinal.Checked = True Then
      dt_final = dteFinal.DateTime
    Else
      dt_final = "31/12/2150"
    End If

    abrir_cn()

    ' Clearing first makes each filter show only its own results.
    DsDevFinanceiro.emissao_apolices.Rows.Clear()

    Emissao_apolicesTableAdapter.Connection = cn

    ' Producer-profile users get only the policies of their own producer code.
    If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
      If cmbData.SelectedIndex = 0 Then ' data de emissao
        Emissao_apolicesTableAdapter.Fill_emissao_produtor(DsDevFinanceiro.emissao_apolices, dt_inicio, dt_final, stUsuario.CODPRODUTOR)
      Else
        Emissao_apolicesTableAdapter.Fill_vigencia_produtor(DsDevFinanceiro.emissao_apolices, dt_inicio, dt_final, stUsuario.CODPRODUTOR)
      End If
    Else
      If cmbData.SelectedIndex = 0 Then ' data de emissao
        Emissao_apolicesTableAdapter.Fill_emissao(DsDevFinanceiro.emissao_apolices, dt_inicio, dt_final)
      Else
        Emissao_apolicesTableAdapter.Fill_vigencia(DsDevFinanceiro.emissao_apolices, dt_inicio, dt_final)
      End If
    End If

    For i As Integer = 0 To DsDevFinanceiro.emissao_apolices.Rows.Count - 1
      With DsDevFinanceiro.emissao_apolices.Rows(i)
        ' An emitido value of 0 shows "NÃO"; any other value shows "SIM".
        .Item("descricaoemitido") = IIf(.Item("emitido") = 0, "NÃO", "SIM")
        .Item("descricaoseguro") = gerar_nome_pastaproposta(.Item("tiporamo"), .Item("codchaveproposta"), False, False)
        ' A status outside these four cases leaves descricao_status unchanged.
        Select Case .Item("status")
          Case enumStatusProposta.Ativa : .Item("descricao_status") = "ATIVA"
          Case enumStatusProposta.Renovada_Endossada : .Item("descricao_status") = "RENOVADA/ENDOSSADA"
          Case enumStatusProposta.Cancelada : .Item("descricao_status") = "CANCELADA"
          Case enumStatusProposta.Inativada : .Item("descricao_status") = "INATIVA"
        End Select
      End With
    Next

    cn.Close()
  End Sub

  Private Sub chkInicio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
    dteInicio.Enabled = chkInicio.Checked
  End Sub

  Private Sub chkFinal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
    dteFinal.Enabled = chkFinal.Checked
  End Sub

  Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
    Me.Dispose()
  End Sub

  Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
    Dim printableLink As New PrintableComponentLink(New PrintingSystem())

    printableLink.Component = GridControl1
    ' Fails if "parametros" has no rows.
    wc_auxtitulogrid = "Emissão de Apólices" & vbNewLine & ds.Tables("parametros").Rows(0).Item("nome")

    AddHandler printableLink.CreateMarginalHeaderArea, New CreateAreaEventHandler(AddressOf Link_CreateMarginalHeaderArea)

    printableLink.Margins.Left = 40
    printableLink.Margins.Right = 40

    ' wl_landscape is set alongside the link's own Landscape flag before the document is created.
    wl_landscape = True
    printableLink.Landscape = True
    printableLink.CreateDocument()
    printableLink.ShowPreview()
  End Sub

  Private Sub cmdDigital_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDigital.Click
    With GridView1
      ' Nothing happens unless the grid has rows and one of them is focused.
      If .RowCount = 0 Then Exit Sub
      If .FocusedRowHandle < 0 Then Exit Sub
    End With

    wn_digitalorigem = enumTipoDigital.EmissaoApolice
    wc_formdigital = Me.Name

    ' The focused grid row is passed through wn_linhadev to pick the matching table row.
    With DsDevFinanceiro.emissao_apolices.Rows(wn_linhadev(GridView1))
      wn_digitalcodorigem = .Item("codchaveproposta")
      wn_auxchavepasta = .Item("codchavepasta")

      wc_tituloarqdigital = .Item("nomecliente")
      wc_formdigital = Me.Name
      wc_subarqdigital = .Item("descricaoseguro")
    End With

    ' Shown modally, so the values set above stay in place while the digital-file form is open.
    frmArqDigital.ShowDialog()
  End Sub

  Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
    wc_formhelp = Trim(Me.Name)
    frmHelp.Show()
  End Sub
End Class
