' Builds a list of the insured group's inclusions and exclusions for one proposal within a chosen
' period, then shows it as a printed report or as an exported grid. The load handler creates
' working tables in ds. The filter button checks the period fields and calls carrega_grid, which
' reads principal holders and dependents into ds and turns each source row into zero, one or two
' rows of DsDevSeguros.grupo_movimento. The print and export handlers return at once when
' GridView1 has no rows. They read the broker name from the first row of the parametros table,
' which is filled only by carrega_grid, so a filter must run before either of them.
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting

Public Class frmGrupoMovimento

    Dim wn_total As Single

    ''' <summary>
    ''' Working tables titulares, dependentes and parametros are created here at load and refilled
    ''' on each filter; they are raw query results, not the displayed rows.
    ''' </summary>
    Public ds As New DataSet

    ''' <summary>
    ''' Both period boxes start checked with empty dates, so the user must enter both dates or
    ''' uncheck a box before the filter validation passes.
    ''' </summary>
    Private Sub frmGrupoMovimento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Size = New Point(wn_widthform, wn_heightform)
        CenterToParent()
        criar_tabela("titulares", ds)
        criar_tabela("dependentes", ds)
        criar_tabela("parametros", ds)
        chkInicio.Checked = True
        chkFinal.Checked = True
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' A checked bound with no date stops the filter with a message and focus on that field; an
    ''' unchecked bound needs no date.
    ''' </summary>
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        If chkInicio.Checked = True AndAlso dteInicio.EditValue = Nothing Then
            mensagem("Data de início do período inválida.")
            dteInicio.Focus()
            Exit Sub
        End If
        If chkFinal.Checked = True AndAlso dteFinal.EditValue = Nothing Then
            mensagem("Data de final do período inválida.")
            dteFinal.Focus()
            Exit Sub
        End If
        carrega_grid()
    End Sub

    ''' <summary>
    ''' Computes the period, runs both queries, then rebuilds grupo_movimento from scratch, and
    ''' always returns True. Each source row yields an inclusion row when dtinclusao is in the
    ''' period and an exclusion row when status is "I" and dtexclusao is in the period. For a period
    ''' of days 10 to 20, a holder included on day 5 and excluded on day 15 gives only an EXCLUSÃO
    ''' row; one included on day 12 and excluded on day 18 gives both rows.
    ''' </summary>
    Public Function carrega_grid()
        Dim dti, dtf As Date
        ' An unchecked bound becomes a far-off date parsed by CDate, so that side of the period
        ' never excludes a row.
        If chkInicio.Checked = True Then
            dti = dteInicio.DateTime
        Else
            dti = CDate("01/01/1850")
        End If
        If chkFinal.Checked = True Then
            dtf = dteFinal.DateTime
        Else
            dtf = CDate("31/12/2150")
        End If
        Dim cmdTitular As New OleDbCommand
        cmdTitular.Connection = cn
        ' Limits rows to the proposal in wn_auxchaveproposta and adds the civil-status
        ' description; the period test here is wider than the final one, and the loops below
        ' decide which rows are shown.
        cmdTitular.CommandText = "select apoioecivil.descricao as estadocivil,* from seg_itenspessoas inner join apoioecivil on seg_itenspessoas.ecivil=apoioecivil.codigo where chaveproposta=@pchaveproposta and ((seg_itenspessoas.dtinclusao >= @pinicio and seg_itenspessoas.dtinclusao <= @pfinal) or (seg_itenspessoas.dtexclusao >= @pinicio and seg_itenspessoas.dtinclusao <= @pfinal)) order by titular"
        cmdTitular.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdTitular.Parameters.Add("pinicio", OleDbType.Date)
        cmdTitular.Parameters.Add("pfinal", OleDbType.Date)
        cmdTitular.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdTitular.Parameters("pinicio").Value = dti
        cmdTitular.Parameters("pfinal").Value = dtf
        Dim cmdDependente As New OleDbCommand
        cmdDependente.Connection = cn
        ' Dependents join to their holder row through chaveitem, which supplies the proposal
        ' filter and the holder name used in NOME.
        cmdDependente.CommandText = "select apoioecivil.descricao as estadocivil,apoiorelacao.descricao as nomerelacao,seg_dependentes.*,seg_itenspessoas.titular from ((seg_dependentes inner join apoioecivil on seg_dependentes.ecivil=apoioecivil.codigo) inner join apoiorelacao on seg_dependentes.relacao=apoiorelacao.codigo) inner join seg_itenspessoas on seg_itenspessoas.chaveitem=seg_dependentes.chaveitem where chaveproposta=@pchaveproposta and ((seg_dependentes.dtinclusao >= @pinicio and seg_dependentes.dtinclusao <= @pfinal) or (seg_dependentes.dtexclusao >= @pinicio and seg_dependentes.dtinclusao <= @pfinal)) order by seg_dependentes.ordem"
        cmdDependente.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdDependente.Parameters.Add("pinicio", OleDbType.Date)
        cmdDependente.Parameters.Add("pfinal", OleDbType.Date)
        cmdDependente.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdDependente.Parameters("pinicio").Value = dti
        cmdDependente.Parameters("pfinal").Value = dtf
        ' Clearing before Fill keeps repeated filters from piling up old rows.
        ds.Tables("titulares").Clear()
        ds.Tables("dependentes").Clear()
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter(cmdTitular)
        da.Fill(ds.Tables("titulares"))
        da = New OleDbDataAdapter(cmdDependente)
        da.Fill(ds.Tables("dependentes"))
        cn.Close()
        ' The display table is emptied so it reflects only this filter run.
        DsDevSeguros.grupo_movimento.Rows.Clear()
        Dim w, I As Integer
        Dim rst As DataRow
        For w = 0 To ds.Tables("titulares").Rows.Count - 1
            rst = ds.Tables("titulares").Rows(w)
            ' The inclusion row is written only when dtinclusao passes both helper comparisons
            ' against dti and dtf.
            If data_1_maiorigual_2(CDate(rst("dtinclusao")), dti) And data_1_menorigual_2(CDate(rst("dtinclusao")), dtf) Then
                DsDevSeguros.grupo_movimento.Rows.Add()
                I = DsDevSeguros.grupo_movimento.Rows.Count - 1
                DsDevSeguros.grupo_movimento.Rows(I)("OPERACAO") = "INCLUSÃO"
                DsDevSeguros.grupo_movimento.Rows(I)("TIPO") = "TITULAR"
                DsDevSeguros.grupo_movimento.Rows(I)("NOME") = rst("titular")
                DsDevSeguros.grupo_movimento.Rows(I)("NASCIMENTO") = rst("nascimento")
                ' A null birth date gives an age of 0 instead of calling calcula_idade.
                If IsDBNull(rst("nascimento")) Then
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = 0
                Else
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = calcula_idade(CDate(rst("nascimento")))
                End If
                DsDevSeguros.grupo_movimento.Rows(I)("ECIVIL") = rst("estadocivil")
                ' Any sexo value other than "M", including empty or null, is shown as FEMININO.
                DsDevSeguros.grupo_movimento.Rows(I)("SEXO") = IIf(rst("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                DsDevSeguros.grupo_movimento.Rows(I)("DTOPERACAO") = rst("dtinclusao")
                DsDevSeguros.grupo_movimento.Rows(I)("VIGENCIA") = rst("dtiniciovig")
                DsDevSeguros.grupo_movimento.Rows(I)("NOMEMAE") = rst("nomemae")
            End If
            ' Exclusion rows use dtexclusao as the operation date and dtfinalvig as the coverage
            ' date, while inclusion rows use dtinclusao and dtiniciovig.
            If rst("status") = "I" AndAlso (data_1_maiorigual_2(CDate(rst("dtexclusao")), dti) And data_1_menorigual_2(CDate(rst("dtexclusao")), dtf)) Then
                DsDevSeguros.grupo_movimento.Rows.Add()
                I = DsDevSeguros.grupo_movimento.Rows.Count - 1
                DsDevSeguros.grupo_movimento.Rows(I)("OPERACAO") = "EXCLUSÃO"
                DsDevSeguros.grupo_movimento.Rows(I)("TIPO") = "TITULAR"
                DsDevSeguros.grupo_movimento.Rows(I)("NOME") = rst("titular")
                DsDevSeguros.grupo_movimento.Rows(I)("NASCIMENTO") = rst("nascimento")
                If IsDBNull(rst("nascimento")) Then
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = 0
                Else
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = calcula_idade(CDate(rst("nascimento")))
                End If
                DsDevSeguros.grupo_movimento.Rows(I)("ECIVIL") = rst("estadocivil")
                DsDevSeguros.grupo_movimento.Rows(I)("SEXO") = IIf(rst("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                DsDevSeguros.grupo_movimento.Rows(I)("DTOPERACAO") = rst("dtexclusao")
                DsDevSeguros.grupo_movimento.Rows(I)("VIGENCIA") = rst("dtfinalvig")
                DsDevSeguros.grupo_movimento.Rows(I)("NOMEMAE") = rst("nomemae")
            End If
        Next
        ' Dependents follow the same two rules as holders; only TIPO and NOME differ.
        For w = 0 To ds.Tables("dependentes").Rows.Count - 1
            rst = ds.Tables("dependentes").Rows(w)
            If data_1_maiorigual_2(CDate(rst("dtinclusao")), dti) And data_1_menorigual_2(CDate(rst("dtinclusao")), dtf) Then
                DsDevSeguros.grupo_movimento.Rows.Add()
                I = DsDevSeguros.grupo_movimento.Rows.Count - 1
                DsDevSeguros.grupo_movimento.Rows(I)("OPERACAO") = "INCLUSÃO"
                ' TIPO holds the relation description instead of the fixed text used for holders.
                DsDevSeguros.grupo_movimento.Rows(I)("TIPO") = rst("nomerelacao")
                ' The dependent's name and the holder's name go on two lines of one cell.
                DsDevSeguros.grupo_movimento.Rows(I)("NOME") = rst("dependente") & vbNewLine & "TITULAR: " & rst("titular")
                DsDevSeguros.grupo_movimento.Rows(I)("NASCIMENTO") = rst("nascimento")
                If IsDBNull(rst("nascimento")) Then
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = 0
                Else
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = calcula_idade(CDate(rst("nascimento")))
                End If
                DsDevSeguros.grupo_movimento.Rows(I)("ECIVIL") = rst("estadocivil")
                DsDevSeguros.grupo_movimento.Rows(I)("SEXO") = IIf(rst("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                DsDevSeguros.grupo_movimento.Rows(I)("DTOPERACAO") = rst("dtinclusao")
                DsDevSeguros.grupo_movimento.Rows(I)("VIGENCIA") = rst("dtiniciovig")
                DsDevSeguros.grupo_movimento.Rows(I)("NOMEMAE") = rst("nomemae")
            End If
            ' As with holders, an exclusion row needs status "I" and an exclusion date inside the
            ' period.
            If rst("status") = "I" AndAlso (data_1_maiorigual_2(CDate(rst("dtexclusao")), dti) And data_1_menorigual_2(CDate(rst("dtexclusao")), dtf)) Then
                DsDevSeguros.grupo_movimento.Rows.Add()
                I = DsDevSeguros.grupo_movimento.Rows.Count - 1
                DsDevSeguros.grupo_movimento.Rows(I)("OPERACAO") = "EXCLUSÃO"
                DsDevSeguros.grupo_movimento.Rows(I)("TIPO") = rst("nomerelacao")
                DsDevSeguros.grupo_movimento.Rows(I)("NOME") = rst("dependente") & vbNewLine & "TITULAR: " & rst("titular")
                DsDevSeguros.grupo_movimento.Rows(I)("NASCIMENTO") = rst("nascimento")
                If IsDBNull(rst("nascimento")) Then
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = 0
                Else
                    DsDevSeguros.grupo_movimento.Rows(I)("IDADE") = calcula_idade(CDate(rst("nascimento")))
                End If
                DsDevSeguros.grupo_movimento.Rows(I)("ECIVIL") = rst("estadocivil")
                DsDevSeguros.grupo_movimento.Rows(I)("SEXO") = IIf(rst("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                DsDevSeguros.grupo_movimento.Rows(I)("DTOPERACAO") = rst("dtexclusao")
                DsDevSeguros.grupo_movimento.Rows(I)("VIGENCIA") = rst("dtfinalvig")
                DsDevSeguros.grupo_movimento.Rows(I)("NOMEMAE") = rst("nomemae")
            End If
        Next
        ' Rows were appended holders first, then dependents; sorting the grid by operation date
        ' mixes both kinds into one time order.
        GridView1.Columns("dtoperacao").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        Return True
    End Function

    ''' <summary>
    ''' Builds period text from whichever boxes are checked and passes it to rptGrupoMovimento as
    ''' part of its title. With only the start checked, the text is "A PARTIR DE" plus the start
    ''' date; with neither checked, it stays empty.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim wc_intervalo As String = ""
        If chkInicio.Checked = True And chkFinal.Checked = True Then
            wc_intervalo = formatdate(dteInicio.DateTime) & " A " & formatdate(dteFinal.DateTime)
        ElseIf chkInicio.Checked = True Then
            wc_intervalo = "A PARTIR DE " & formatdate(dteInicio.DateTime)
        ElseIf chkFinal.Checked = True Then
            wc_intervalo = "ATÉ " & formatdate(dteFinal.DateTime)
        End If
        Dim rel As New rptGrupoMovimento
        ' A missing or unreadable logo file is ignored, so the report still opens without an
        ' image.
        Try
            rel.pctLogo.Image = New Bitmap(logo_relatorio)
        Catch ex As Exception

        End Try
        ' The report binds to the whole DsDevSeguros, which holds the rebuilt grupo_movimento
        ' rows.
        rel.DataSource = DsDevSeguros
        rel.lblTitulo.Text = "Movimentação do Grupo Segurado - Cliente: " & Trim(frmSegPropostas.Text) & " " & wc_intervalo
        rel.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' The broker name comes from the first parametros row loaded in carrega_grid.
        rel.lblCorretora.Text = ds.Tables("parametros").Rows(0)("nome")
        rel.ShowPreview()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Dispose closes the form and releases its controls.
        Dispose()
    End Sub

    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        ' The date editor is usable only while its box is checked; an unchecked bound is replaced
        ' by the far-off default in carrega_grid.
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    ''' <summary>
    ''' Exports the grid as it is shown, with the user's sorting and layout, through a
    ''' PrintableComponentLink. The period text is built the same way as for the printed report.
    ''' </summary>
    Private Sub cmdTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabela.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim wc_intervalo As String = ""
        If chkInicio.Checked = True And chkFinal.Checked = True Then
            wc_intervalo = formatdate(dteInicio.DateTime) & " A " & formatdate(dteFinal.DateTime)
        ElseIf chkInicio.Checked = True Then
            wc_intervalo = "A PARTIR DE " & formatdate(dteInicio.DateTime)
        ElseIf chkFinal.Checked = True Then
            wc_intervalo = "ATÉ " & formatdate(dteFinal.DateTime)
        End If
        ' A new PrintingSystem and link are made on each click, so the handler added below belongs
        ' to this link only.
        Dim GridExporter As DevExpress.XtraPrinting.PrintableComponentLink = New DevExpress.XtraPrinting.PrintableComponentLink(New PrintingSystem)
        GridExporter.Component = GridControl1
        ' The marginal-header handler reads this shared title text: client, period and broker name
        ' on a second line.
        wc_auxtitulogrid = Trim(frmSegPropostas.Text) & " - " & wc_intervalo & vbNewLine & ds.Tables("parametros").Rows(0)("nome")
        AddHandler GridExporter.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        GridExporter.Margins.Left = 40
        GridExporter.Margins.Right = 40
        ' wl_landscape is set along with the link's own Landscape so shared code that reads the
        ' flag sees the same orientation.
        wl_landscape = True
        GridExporter.Landscape = True
        GridExporter.CreateDocument()
        GridExporter.ShowPreview()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form finds the topic for this screen through wc_formhelp, so the value must be
        ' set before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
