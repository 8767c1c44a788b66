' On load, the form sizes and centres itself and creates the named tables in the shared dataset
' ds, and carrega_combos then loads those same tables and fills the combos. carrega_combos first
' reads the brokerage signature and signature name from producer 1 into globals, then loads the
' tables, with letters and letter types filtered by wn_tipocarta. If that type has no letters, it
' returns False and the form closes. Otherwise the load builds the filter, selects the default
' colour, positions the preview, shows the type and the selected letter, and clears both grids.
' Last, it closes the form if the sender e-mail in parametros is null or empty.
Partial Public Class frmMalaPadrao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the tables, fills the combos and shows the first letter. The form is closed when no
    ''' letters exist for this type or the brokerage has no sender e-mail.
    ''' </summary>
    Private Sub frmMalaPadrao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Width is fixed at 800; height comes from the global wn_heightform.
        Me.Size = New System.Drawing.Point(800, wn_heightform)
        Me.CenterToParent()

        'Dimensiona os datasets utilizados para alimentar os controles
        criar_tabela("parametros", ds)
        criar_tabela("cartas_cores", ds)
        criar_tabela("cartas", ds)
        criar_tabela("apoiotipocarta", ds)
        criar_tabela("ramos", ds)
        criar_tabela("seguradoras", ds)
        criar_tabela("produtores", ds)
        criar_tabela("apoiorastreador", ds)
        criar_tabela("formas", ds)
        criar_tabela("licenciamento", ds)
        criar_tabela("filtro", ds)
        criar_tabela("filtrorelacao", ds)

        ' A False result skips the filter, the combo positioning and the e-mail check.
        If carrega_combos() = False Then
            mensagem("Não existem cartas cadastradas para esta rotina. Cadastre uma carta e tente novamente.")
            Me.Close()
        Else

            'monta o filtro
            monta_filtro()

            'posiciona combos
            cmbCor.SelectedIndex = posiciona_combo_dataset(ds, "cartas_cores", "codcor", ds.Tables("parametros").Rows(0).Item("corpadraoemail"))

            posiciona_preview()

            lblTipo.Text = ds.Tables("apoiotipocarta").Rows(0).Item("descrtipocarta")

            ' cmbCarta.SelectedIndex is used as a row index into cartas, the table cmbCarta was
            ' filled from.
            txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao")

            dbgEnvio.Rows.Clear()
            dbgFiltro.Rows.Clear()

            'verifica se tem e-mail cadastrado
            If IsDBNull(ds.Tables("parametros").Rows(0).Item("email")) Then
                mensagem("Não há email cadastrado para a corretora, e esta informação será usada para o remetente da mensagem. Entre na opção PREFERÊNCIAS e cadastre o email da corretora antes de usar esta opção.")
                Me.Close()
            ElseIf ds.Tables("parametros").Rows(0).Item("email") = "" Then
                mensagem("Não há email cadastrado para a corretora, e esta informação será usada para o remetente da mensagem. Entre na opção PREFERÊNCIAS e cadastre o email da corretora antes de usar esta opção.")
                Me.Close()
            End If

        End If

        ' Runs on every path, including after Me.Close has been called.
        optAmbas.Checked = True

    End Sub

    ''' <summary>
    ''' Returns False only when no letters exist for wn_tipocarta; in that case no combo is filled.
    ''' </summary>
    Public Function carrega_combos() As Boolean

        'Retira os dados das variáveis globais
        Dim cmdc As New OleDb.OleDbCommand
        cmdc.Connection = cn
        cmdc.CommandText = "select logoe,nomeassi from produtores where codprod=1"

        ' Reset first, so a missing row or null columns leave both globals empty rather than
        ' holding earlier values.
        wc_AssinaturaCorretora = ""
        wc_NomeAssinaturaCorretora = ""

        ' One connection serves every load below, and the Finally closes it even if a read or load
        ' throws.
        abrir_cn()
        Try

        Dim dtrc As OleDb.OleDbDataReader
        dtrc = cmdc.ExecuteReader()

        If dtrc.Read Then

            If Not IsDBNull(dtrc.GetValue(0)) Then
                wc_AssinaturaCorretora = dtrc.GetString(0)
            End If

            If Not IsDBNull(dtrc.GetValue(1)) Then
                wc_NomeAssinaturaCorretora = dtrc.GetString(1)
            End If

        End If
        dtrc.Close()

        'carrega tabelas de várias fontes
        carrega_tabela("parametros", "parametros", "nome", ds)

        carrega_tabela("cartas_cores", "cartas_cores", "descricao", ds)

        ' Both tables are filtered by tipocarta = wn_tipocarta; the load reads row 0 of
        ' apoiotipocarta for the type label.
        carrega_tabela_pint("cartas", "cartas", "titulo", ds, "tipocarta", wn_tipocarta)

        carrega_tabela_pint("apoiotipocarta", "apoiotipocarta", "descrtipocarta", ds, "tipocarta", wn_tipocarta)

        carrega_tabela("ramos", "ramos", "ordem", ds)

        carrega_tabela("seguradoras", "seguradoras", "ordem", ds)

        carrega_tabela("formas", "apoioformapag", "codigo", ds)

        carrega_tabela("licenciamento", "licenciamento", "final", ds)

        'Carrega os dados da tabela produtor, para uso dentro do programa
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            carrega_tabela_pint("produtores", "produtores", "ordem", ds, "codprod", stUsuario.CODPRODUTOR)
        Else
            carrega_tabela("produtores", "produtores", "ordem", ds)
        End If

        ' Only rows with codigo 2 are loaded.
        carrega_tabela_pint("apoiorastreador", "apoiorastreador", "descricao", ds, "codigo", 2)

        Finally
            cn.Close()
        End Try

        'tratamento caso não existam cartas cadastradas para o tipo em questão
        If ds.Tables("cartas").Rows.Count = 0 Then
            Return False
        End If

        'preenche combos
        preenche_combo(cmbCor, "cartas_cores", "descricao", ds)
        preenche_combo(cmbCarta, "cartas", "titulo", ds)
        preenche_combo(cmbRamo, "ramos", "nomeramo", ds)
        preenche_combo(cmbSeguradora, "seguradoras", "descricao", ds)
        preenche_combo(cmbProdutor, "produtores", "nome", ds)
        cmbBase.Items.Clear()
        ' For type 6, cmbBase lists payment forms. Otherwise it holds three fixed choices, with
        ' CLIENTES selected.
        If wn_tipocarta = 6 Then
            fraBase.Text = "Forma Pagamento"
            preenche_combo(cmbBase, "formas", "descricao", ds)
        Else
            fraBase.Text = "Base de Dados"
            cmbBase.Items.Add("CLIENTES")
            cmbBase.Items.Add("RELACIONAMENTOS")
            cmbBase.Items.Add("AMBAS")
            cmbBase.SelectedIndex = 0
        End If
        ' For type 5, cmbMes lists apoiorastreador descriptions. Otherwise it holds the twelve
        ' month names, with JANEIRO selected.
        If wn_tipocarta = 5 Then
            preenche_combo(cmbMes, "apoiorastreador", "descricao", ds)
        Else
            cmbMes.Items.Clear()
            cmbMes.Items.Add("JANEIRO")
            cmbMes.Items.Add("FEVEREIRO")
            cmbMes.Items.Add("MARÇO")
            cmbMes.Items.Add("ABRIL")
            cmbMes.Items.Add("MAIO")
            cmbMes.Items.Add("JUNHO")
            cmbMes.Items.Add("JULHO")
            cmbMes.Items.Add("AGOSTO")
            cmbMes.Items.Add("SETEMBRO")
            cmbMes.Items.Add("OUTUBRO")
            cmbMes.Items.Add("NOVEMBRO")
            cmbMes.Items.Add("DEZEMBRO")
            cmbMes.SelectedIndex = 0
        End If

        'fim do procedimento com sucesso
        Return True

    End Function

End Class
