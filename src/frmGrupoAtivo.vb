' Builds a flat list of the active insured people on one proposal and offers it as a report or as
' a printable grid. On load the form creates its working tables in ds and calls carrega_grid. That
' method reads the titulares for wn_auxchaveproposta and, for each one, sums its coverage
' contributions and appends its dependants, writing every row into DsDevSeguros.grupo_ativo. Both
' print buttons read that table and the first "parametros" row, so they depend on carrega_grid
' having run. State is shared through globals such as cn, wn_auxchaveproposta and
' wc_auxtitulogrid.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting


Public Class frmGrupoAtivo

    ''' <summary>
    ''' Working tables "titulares", "dependentes" and "parametros", created on load and filled by
    ''' carrega_grid.
    ''' </summary>
    Public ds As New DataSet
    Dim wn_total As Single

    Private Sub frmGrupoAtivo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.Size = New Point(wn_widthform, wn_heightform)

        Me.CenterToParent()

        ' The tables must exist before carrega_grid clears and fills them by name.
        criar_tabela("titulares", ds)
        criar_tabela("dependentes", ds)
        criar_tabela("parametros", ds)

        carrega_grid()


    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object, and it returns True whenever it finishes.
    ''' An exception still closes the connection in Finally and then reaches the caller.
    ''' </summary>
    Public Function carrega_grid()

        Dim lco_titulares As OleDb.OleDbCommand = New OleDb.OleDbCommand
        lco_titulares.Connection = cn
        ' Ordering by titular name decides the order of the titular blocks in grupo_ativo, and
        ' each titular's dependants follow it directly.
        lco_titulares.CommandText = "select apoioecivil.descricao as estadocivil,* from seg_itenspessoas inner join apoioecivil on seg_itenspessoas.ecivil=apoioecivil.codigo where chaveproposta=@pchaveproposta and status='A' order by titular"
        lco_titulares.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        lco_titulares.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        Dim lco_dependentes As OleDb.OleDbCommand = New OleDb.OleDbCommand
        lco_dependentes.Connection = cn
        ' One command serves every titular; pchaveitem is reassigned inside the loop before each
        ' fill.
        lco_dependentes.CommandText = "select apoioecivil.descricao as estadocivil,apoiorelacao.descricao as nomerelacao,* from (seg_dependentes inner join apoioecivil on seg_dependentes.ecivil=apoioecivil.codigo) inner join apoiorelacao on seg_dependentes.relacao=apoiorelacao.codigo where seg_dependentes.chaveitem=@pchaveitem and status='A' order by seg_dependentes.ordem"
        lco_dependentes.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)

        Dim lco_coberturas As OleDb.OleDbCommand = New OleDb.OleDbCommand
        lco_coberturas.Connection = cn
        ' A titular with no coverage rows still yields one row whose sum is NULL, which is handled
        ' below.
        lco_coberturas.CommandText = "select sum(seg_itenscobertura.contribuicao) as totalcontribuicao from seg_itenscobertura where chaveitem=@pchaveitem"
        lco_coberturas.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)

        ' Clearing stops a reload from stacking rows on old ones; dependentes is cleared for each
        ' titular instead.
        ds.Tables("titulares").Clear()

        Dim lrs_coberturas As OleDb.OleDbDataReader = Nothing

        ' Opens the shared connection, which the Finally block closes again.
        abrir_cn()
        Try
        carrega_tabela("parametros", "parametros", "nome", ds)

        Dim lda_tit As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(lco_titulares)
        lda_tit.Fill(ds.Tables("titulares"))

        Dim lda_dep As OleDb.OleDbDataAdapter
        Dim lde_tit As DataRow
        Dim lde_dep As DataRow
        Dim ln_linha As Integer


        ' The output table is rebuilt from scratch on every call.
        DsDevSeguros.grupo_ativo.Rows.Clear()

        For ln_cont = 0 To ds.Tables("titulares").Rows.Count() - 1

            lde_tit = ds.Tables("titulares").Rows(ln_cont)

            DsDevSeguros.grupo_ativo.Rows.Add()
            ' Index of the row that was just added, used by every assignment that follows.
            ln_linha = DsDevSeguros.grupo_ativo.Rows.Count - 1

            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("TIPO") = "TITULAR"
            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("NOME") = lde_tit.Item("titular")
            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("NASCIMENTO") = lde_tit.Item("nascimento")

            ' A missing birth date gives an age of 0 rather than calling calcula_idade with
            ' DBNull.
            If IsDBNull(lde_tit.Item("nascimento")) Then
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("IDADE") = 0
            Else
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("IDADE") = calcula_idade(lde_tit.Item("nascimento"))
            End If


            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("ECIVIL") = lde_tit.Item("estadocivil")
            ' Any code other than "M", including NULL (DBNull.ToString() is empty), is shown as
            ' FEMININO.
            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("SEXO") = IIf(lde_tit.Item("sexo").ToString() = "M", "MASCULINO", "FEMININO")
            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("INCLUSAO") = lde_tit.Item("dtinclusao")
            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("INICIO") = lde_tit.Item("dtiniciovig")
            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("MAE") = lde_tit.Item("nomemae")
            DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("CPFTITULAR") = lde_tit.Item("CPFTITULAR")

            ' chaveitem links a titular both to its coverage rows and to its dependants.
            lco_coberturas.Parameters("pchaveitem").Value = lde_tit.Item("chaveitem")
            lrs_coberturas = lco_coberturas.ExecuteReader()

            ' For example, coverages of 10.5 and 4.5 give 15. With no rows the sum is NULL and is
            ' stored as 0.
            If lrs_coberturas.Read Then
                If IsDBNull(lrs_coberturas.GetValue(0)) Then
                    DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("CONTRIBUICAO") = 0
                Else
                    DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("CONTRIBUICAO") = lrs_coberturas.GetValue(0)
                End If
            Else
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("CONTRIBUICAO") = 0
            End If
            ' Closed here, before the dependants query runs on the same connection. The Finally
            ' check covers only a reader left open by an exception.
            lrs_coberturas.Close()

            ds.Tables("dependentes").Clear()

            lco_dependentes.Parameters("pchaveitem").Value = lde_tit.Item("chaveitem")
            lda_dep = New OleDb.OleDbDataAdapter(lco_dependentes)
            lda_dep.Fill(ds.Tables("dependentes"))

            For ln_cont2 = 0 To ds.Tables("dependentes").Rows.Count() - 1

                lde_dep = ds.Tables("dependentes").Rows(ln_cont2)

                DsDevSeguros.grupo_ativo.Rows.Add()
                ln_linha = DsDevSeguros.grupo_ativo.Rows.Count - 1

                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("TIPO") = lde_dep.Item("nomerelacao")
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("NOME") = lde_dep.Item("dependente")
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("NASCIMENTO") = lde_dep.Item("nascimento")

                If IsDBNull(lde_dep.Item("nascimento")) Then
                    DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("IDADE") = 0
                Else
                    DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("IDADE") = calcula_idade(lde_dep.Item("nascimento"))
                End If

                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("ECIVIL") = lde_dep.Item("estadocivil")
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("SEXO") = IIf(lde_dep.Item("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("INCLUSAO") = lde_dep.Item("dtinclusao")
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("INICIO") = lde_dep.Item("dtiniciovig")
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("MAE") = lde_dep.Item("nomemae")
                ' A dependant's contribution comes from its own valor column, not from summed
                ' coverages, and its CPFTITULAR is left unset.
                DsDevSeguros.grupo_ativo.Rows(ln_linha).Item("CONTRIBUICAO") = lde_dep.Item("valor")


            Next

        Next

        Finally
            If lrs_coberturas IsNot Nothing AndAlso Not lrs_coberturas.IsClosed Then lrs_coberturas.Close()
            cn.Close()
        End Try

        Return True


    End Function

    Private Sub cmdImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        ' Nothing is printed while the grid is empty.
        If GridView1.RowCount = 0 Then
            Return
        End If

        Dim lrpt_relatorio As New rptGrupoAtivo

        Try
            ' If the logo fails to load for any reason, the report is shown without the new image.
            lrpt_relatorio.pctLogo.Image = New Bitmap(logo_relatorio())
        Catch ex As Exception

        End Try

        lrpt_relatorio.DataSource = DsDevSeguros
        lrpt_relatorio.lblTitulo.Text = "Grupo Segurado - Cliente: " & Me.Text
        lrpt_relatorio.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' Needs at least one parametros row, or Rows(0) throws.
        lrpt_relatorio.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
        lrpt_relatorio.ShowPreview()

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Disposing closes the form.
        Me.Dispose()
    End Sub


    Private Sub cmdTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabela.Click


        Dim lpc_file As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())
        lpc_file.Component = GridControl1


        ' The title is passed through a global that is set before the header handler is attached
        ' and the document is built.
        wc_auxtitulogrid = "Grupo Segurado - Cliente: " & My.Forms.frmSegPropostas.Text & vbCrLf & ds.Tables("parametros").Rows(0).Item("nome")

        AddHandler lpc_file.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        lpc_file.Margins.Left = 40
        lpc_file.Margins.Right = 40

        ' The global flag and the link's own Landscape are both set to True.
        wl_landscape = True
        lpc_file.Landscape = True

        ' CreateDocument builds the pages, which raises the header event, before the preview is
        ' shown.
        lpc_file.CreateDocument()
        lpc_file.ShowPreview()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        ' The help form reads wc_formhelp, so it is set before the form is shown.
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()

    End Sub

End Class
