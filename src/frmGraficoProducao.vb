' Builds a production chart that totals premium amounts from proposals and installments over a
' date range, grouped by one of four dimensions chosen in cmbTipo. Clicking Filtrar validates the
' date limits, empties the working tables, and calls one filtra_ function. Each function runs
' three OLE DB queries on the shared connection cn and folds the two installment-based results
' into the proposal-based one by key. It then writes one DsGrafico.comissoes row per group,
' holding the group's value and percentage, and the chart and grid display these rows. The print
' button wraps ChartControl1 in a DevExpress printable link whose header combines the same date
' limits with the first nome in parametros.
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The form keeps no filter state of its own; every query reads cmbTipo, cmbData, the check boxes
''' and the date editors at the moment it is built, so a change to any of them takes effect only on
''' the next Filtrar click.
''' </summary>
Public Class frmGraficoProducao
    ''' <summary>
    ''' Holds the working tables autore, pessoas, refatura and parametros for the life of the form;
    ''' Load, every filtra_ function and the print button all reach them by name through this one
    ''' DataSet.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' The four tables must exist in ds before any filter runs, because DataSet.Tables returns
    ''' Nothing for an unknown name and the Clear calls in cmdFiltar_Click would then fail.
    ''' </summary>
    Private Sub frmGraficoProducao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Define Tamanho da Janela
        Me.Size = New Point(wn_widthform, wn_heightform)

        'Deixa Janela no Meio da Tela
        Me.CenterToParent()

        'Cria Tabelas Usando DataSet
        criar_tabela("autore", ds)
        criar_tabela("pessoas", ds)
        criar_tabela("refatura", ds)
        criar_tabela("parametros", ds)

        ' The chart's data table starts empty, so nothing is drawn until the first successful
        ' Filtrar.
        DsGrafico.comissoes.Rows.Clear()

        ' Both limits start enabled but blank, so a Filtrar click before dates are picked is
        ' rejected by consiste_filtro; the user must either pick a date or uncheck that limit.
        chkInicio.Checked = True
        chkFinal.Checked = True
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        ' Index 0 of cmbTipo groups by ramo and index 0 of cmbData filters on
        ' seg_proposta.dtemissao, which is therefore the first grouping and date column used.
        cmbTipo.SelectedIndex = 0
        cmbData.SelectedIndex = 0
        ' Off by default, so every installment in range is summed until the user restricts the
        ' installment queries to number 1.
        chkPrimeiraParcela.Checked = False
    End Sub

#Region "Consistências dos Filtros"
    ''' <summary>
    ''' Checks the start limit before the end limit and returns False at the first checked limit
    ''' whose editor is empty, after showing a message and moving focus to that editor. An unchecked
    ''' limit is never inspected. A start later than the end passes this check, and the queries then
    ''' find no rows.
    ''' </summary>
    Public Function consiste_filtro() As Boolean
        If chkInicio.Checked Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início do período inválida.")
                dteInicio.Focus()
                Return False
            End If
        End If
        If chkFinal.Checked Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final do período inválida.")
                dteFinal.Focus()
                Return False
            End If
        End If
        Return True
    End Function
#End Region
    ''' <summary>
    ''' One recalculation always runs in this order: validation, clearing, exactly one grouping
    ''' function, then the chart title.
    ''' </summary>
    Private Sub cmdFiltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltar.Click
        ' Leaves before any table is touched, so on invalid input the previous chart and grid stay
        ' as they were.
        If consiste_filtro() = False Then Exit Sub

        ' Fill appends rows to what a table already holds, so without this clearing a second click
        ' would merge the new totals onto the old ones. comissoes is emptied as well because the
        ' filter functions address its rows by a loop index starting at 0.
        ds.Tables("autore").Clear()
        ds.Tables("pessoas").Clear()
        ds.Tables("refatura").Clear()
        DsGrafico.comissoes.Rows.Clear()

        ' Indexes 0 to 3 select ramo, seguradora, produtor or grupo, and each function sets the
        ' grid's first column caption to match. Any other index calls none of them and leaves
        ' comissoes empty.
        Select Case cmbTipo.SelectedIndex
            Case Is = 0
                filtra_ramo()
            Case Is = 1
                filtra_seguradora()
            Case Is = 2
                filtra_produtor()
            Case Is = 3
                filtra_grupo()
        End Select

        ' The total in the title is read from the grid's summary on the valor column, not from
        ' totalgeral inside the filter function. The format gives two decimals, at least one
        ' integer digit and the current culture's separators, so 1234.5 shows as 1,234.50 under
        ' en-US.
        ChartControl1.Titles(0).Text = "Valor Total: " & Format(GridView2.Columns("valor").SummaryItem.SummaryValue, "###,###,##0.00")
    End Sub

#Region "Filtros dos dados para Gráficos"
#Region "Por Ramo"
    ''' <summary>
    ''' Groups by ramos.codramo and nomeramo. Proposal premioliquido is summed for ramos whose
    ''' tiporamo is not 'P'. Installment parcelacalculo is summed for tiporamo 'P', and separately
    ''' for tiporamo 'R' proposals with zero premioliquido. Both installment sets are folded into
    ''' autore by codramo, and autore then becomes one comissoes row per ramo with its share of the
    ''' grand total. The function has no As clause, so it returns True as an Object.
    ''' </summary>
    Public Function filtra_ramo()
        ' The same grid and comissoes table serve all four groupings; only this caption tells them
        ' apart.
        GridView2.Columns(0).Caption = "Ramo"

        Dim sqlr, sqlrpessoas, sqlrrefatura As Data.OleDb.OleDbCommand
        Dim dar As Data.OleDb.OleDbDataAdapter
        Dim frompessoas, whereautore, fromrefatura, whereparcelas As String

        ' seg_pasta links each proposal to its ramo, and the inner joins drop any proposal without
        ' a matching pasta or ramo row.
        Dim from_pro As String = "from (seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo"

        'Select Comando
        sqlr = New Data.OleDb.OleDbCommand
        ' All three commands share the form-wide connection cn, which abrir_cn opens once just
        ' before the fills.
        sqlr.Connection = cn

        ' tiporamo 'P' is left out here because its amounts come from the installment query below.
        whereautore = "ramos.tiporamo<>'P' and premioliquido<>0"

        ' Index 0 filters on seg_proposta.dtemissao and any other index on
        ' seg_proposta.dtiniciovig; chkDataPessoas never affects this first query.
        If cmbData.SelectedIndex = 0 Then
            sqlr.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereautore & " group by ramos.codramo,ramos.nomeramo"
        Else
            sqlr.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereautore & " group by ramos.codramo,ramos.nomeramo"
        End If
        ' The OLE DB provider binds parameters by position and ignores their names, so pinicio
        ' must be added before pfinal to match the order of the two placeholders in the text.
        sqlr.Parameters.Add("pinicio", OleDbType.Date)
        sqlr.Parameters.Add("pfinal", OleDbType.Date)
        ' When the start limit is unchecked, a far past fixed date keeps the same SQL text valid
        ' and excludes no ordinary record on that side; the editor's value is then ignored.
        If chkInicio.Checked Then
            sqlr.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlr.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlr.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlr.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        ' The second command sums parcelacalculo for tiporamo 'P'. It uses the same grouping
        ' columns as the first, so its rows can be matched to autore by codramo.
        sqlrpessoas = New Data.OleDb.OleDbCommand
        sqlrpessoas.Connection = cn

        ' Installments with status 2 are left out of this sum and of the 'R' sum below.
        whereparcelas = "ramos.tiporamo='P' and seg_parcelas.status<>2"
        ' When checked, only installment number 1 counts. For example, a proposal with three
        ' installments of 100 in range adds 300 unchecked and 100 checked.
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        ' The join starts from seg_parcelas, so a proposal with no installment rows contributes
        ' nothing to this sum.
        frompessoas = "from ((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo"

        ' When checked, each installment is dated by its own seg_parcelas.vencimento and counts if
        ' that date is in range, even when its proposal's date is not. When unchecked, the
        ' proposal date chosen by cmbData applies, as in the first query.
        If chkDataPessoas.Checked = True Then
            sqlrpessoas.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by ramos.codramo,ramos.nomeramo"
        Else
            ' The branches for index 0 and 1 choose the same two proposal columns as the first
            ' query.
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrpessoas.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by ramos.codramo,ramos.nomeramo"
                Case Is = 1
                    sqlrpessoas.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by ramos.codramo,ramos.nomeramo"
            End Select
        End If

        ' Bound in the same order and with the same open-range dates as sqlr. Each command needs
        ' its own parameter objects, because an OleDbParameter belongs to only one collection.
        sqlrpessoas.Parameters.Add("pinicio", OleDbType.Date)
        sqlrpessoas.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrpessoas.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrpessoas.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrpessoas.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrpessoas.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        ' The third command covers tiporamo 'R' and uses the same installment sum and grouping.
        sqlrrefatura = New Data.OleDb.OleDbCommand
        sqlrrefatura.Connection = cn

        ' premioliquido=0 mirrors premioliquido<>0 in whereautore. A proposal is therefore summed
        ' either by its net premium in the first query or by its installments here, never both.
        whereparcelas = "ramos.tiporamo='R' and seg_parcelas.status<>2 and premioliquido=0"
        ' Applies the same first-installment rule as the 'P' query.
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        ' The joins are the same as in frompessoas; only the WHERE clause differs between the two
        ' installment queries.
        fromrefatura = "from ((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo"

        If chkDataPessoas.Checked = True Then
            sqlrrefatura.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by ramos.codramo,ramos.nomeramo"
        Else
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrrefatura.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by ramos.codramo,ramos.nomeramo"
                Case Is = 1
                    sqlrrefatura.CommandText = "select ramos.codramo,ramos.nomeramo,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by ramos.codramo,ramos.nomeramo"
            End Select
        End If

        ' Bound in the same positional order as the other two commands.
        sqlrrefatura.Parameters.Add("pinicio", OleDbType.Date)
        sqlrrefatura.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrrefatura.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrrefatura.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrrefatura.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrrefatura.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If
        ' Opening once here lets the three Fill calls and carrega_tabela_cm reuse one open
        ' connection. A data adapter leaves an already open connection open, so cn must be closed
        ' explicitly below.
        abrir_cn()

        'Abre Conexão com SIC
        dar = New OleDbDataAdapter(sqlr)
        'Preeche Tabela vinda do SIC e salva no DataSet
        dar.Fill(ds.Tables("autore"))
        ' Each emptied table now receives one row per codramo from its own query, with columns
        ' named as in that query's SELECT list.
        dar = New OleDbDataAdapter(sqlrpessoas)
        dar.Fill(ds.Tables("pessoas"))
        dar = New OleDbDataAdapter(sqlrrefatura)
        dar.Fill(ds.Tables("refatura"))
        ' parametros is loaded here and in the other filtra_ functions. The print header reads
        ' its first row and loads the table itself when no filter has run yet.
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        ' Closed before the merge, which works only on the in-memory tables.
        cn.Close()

        Dim tpessoas As Integer
        Dim tlinhapessoas As DataRow
        Dim linhapospessoas As Integer
        Dim mudoupessoas As Boolean

        Dim trefatura As Integer
        Dim tlinharefatura As DataRow
        Dim linhaposrefatura As Integer
        Dim mudourefatura As Boolean

        Dim totalgeral As Single

        ' The sum starts at zero, is collected after both folds, and so covers all three sources.
        totalgeral = 0
        ' Folds pessoas into autore. For each pessoas row, the inner loop searches autore for the
        ' same codramo and adds the amount to the first match. Example: autore holds ramo 1 = 500,
        ' and pessoas holds ramo 1 = 200 and ramo 3 = 50; afterwards autore holds ramo 1 = 700
        ' plus a new row ramo 3 = 50.
        For tpessoas = 0 To ds.Tables("pessoas").Rows.Count - 1
            tlinhapessoas = ds.Tables("pessoas").Rows(tpessoas)
            mudoupessoas = False
            ' The inner For reads the row count each time it starts, so rows appended for earlier
            ' pessoas rows are searched too.
            For linhapospessoas = 0 To ds.Tables("autore").Rows.Count - 1
                If tlinhapessoas("codramo") = ds.Tables("autore").Rows(linhapospessoas)("codramo") Then
                    mudoupessoas = True
                    ' DataTable column lookup ignores case when no two names differ only by case,
                    ' so VALORTOTAL, valortotal and NOMERAMO reach the columns named valortotal
                    ' and nomeramo in the query.
                    ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") = ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") + tlinhapessoas("VALORTOTAL")
                    Exit For
                End If
            Next
            ' With no match, the ramo gets a new autore row holding the key, name and amount from
            ' the pessoas row; a ramo with only 'P' business ends up with only this row.
            If mudoupessoas = False Then
                ' Rows.Add() with no arguments appends an empty row, which is then the last row,
                ' so Count - 1 addresses it for the three assignments.
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codramo") = tlinhapessoas("codramo")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("NOMERAMO") = tlinhapessoas("NOMERAMO")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinhapessoas("valortotal")
            End If
            tlinhapessoas = Nothing
        Next

        ' The same fold runs for refatura after the pessoas fold, so it can add onto rows created
        ' there. Continuing the example, refatura ramo 3 = 25 turns that row into 75.
        For trefatura = 0 To ds.Tables("refatura").Rows.Count - 1
            tlinharefatura = ds.Tables("refatura").Rows(trefatura)
            mudourefatura = False
            For linhaposrefatura = 0 To ds.Tables("autore").Rows.Count - 1
                If tlinharefatura("codramo") = ds.Tables("autore").Rows(linhaposrefatura)("codramo") Then
                    mudourefatura = True
                    ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") = ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") + tlinharefatura("VALORTOTAL")
                    Exit For
                End If
            Next
            If mudourefatura = False Then
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codramo") = tlinharefatura("codramo")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("NOMERAMO") = tlinharefatura("NOMERAMO")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinharefatura("valortotal")
            End If
            tlinharefatura = Nothing
        Next

        Dim tautore As Integer
        Dim tlinhaautore As DataRow
        ' Copies each merged autore row into comissoes in the same order; descricao and
        ' descricaogrid both start as the ramo name, and valor gets the merged total.
        For tautore = 0 To ds.Tables("autore").Rows.Count - 1
            tlinhaautore = ds.Tables("autore").Rows(tautore)
            ' totalgeral collects the grand total. Every percentage needs the complete total, so
            ' they are computed in a second pass below.
            totalgeral = totalgeral + tlinhaautore("VALORTOTAL")
            ' Rows(tautore) is the row just added. This holds only because comissoes is empty when the
            ' loop starts and rows are appended in order.
            DsGrafico.comissoes.Rows.Add()
            DsGrafico.comissoes.Rows(tautore).Item("descricao") = tlinhaautore("NOMERAMO")
            DsGrafico.comissoes.Rows(tautore).Item("descricaogrid") = tlinhaautore("NOMERAMO")
            DsGrafico.comissoes.Rows(tautore).Item("valor") = tlinhaautore("VALORTOTAL")
            tlinhaautore = Nothing
        Next

        Dim t As Integer
        ' This second pass runs once totalgeral is final. PERCENTUAL is valor * 100 / totalgeral,
        ' rounded to two places with Math.Round's default round-to-even rule. For example, values
        ' 700, 75 and 225 give a total of 1000 and shares of 70, 7.5 and 22.5.
        For t = 0 To DsGrafico.comissoes.Rows.Count - 1
            DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") = Math.Round(DsGrafico.comissoes.Rows(t).Item("valor") * 100 / totalgeral, 2)
            ' descricao becomes the label text in the form name = percent % = amount, for example
            ' "name = 70 % = 700.00" with en-US separators. descricaogrid keeps the bare name.
            DsGrafico.comissoes.Rows(t).Item("descricao") = DsGrafico.comissoes.Rows(t).Item("descricao") & " = " & DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") & " % = " & Format(DsGrafico.comissoes.Rows(t).Item("valor"), "###,###,##0.00")
        Next
        Return True
    End Function
#End Region

#Region "Por Seguradora"
    ''' <summary>
    ''' Follows the same three-query process as filtra_ramo but groups by seguradoras.codseg and
    ''' descricao. The tiporamo rules still decide which source each amount comes from, so the ramos
    ''' join stays in every FROM clause.
    ''' </summary>
    Public Function filtra_seguradora()
        GridView2.Columns(0).Caption = "Seguradora"

        Dim sqlr, sqlrpessoas, sqlrrefatura As Data.OleDb.OleDbCommand
        Dim dar As Data.OleDb.OleDbDataAdapter
        Dim frompessoas, whereautore, fromrefatura, whereparcelas As String

        ' Adds the seguradoras join on seg_proposta.codseg; a proposal whose codseg has no
        ' seguradoras row is left out of this sum.
        Dim from_pro As String = "from ((seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg"

        'Select Comando
        sqlr = New Data.OleDb.OleDbCommand
        sqlr.Connection = cn

        ' Applies the same source split as the ramo grouping: 'P' comes from installments, and
        ' zero-premium proposals are left to the 'R' query.
        whereautore = "ramos.tiporamo<>'P' and premioliquido<>0"

        If cmbData.SelectedIndex = 0 Then
            sqlr.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereautore & " group by seguradoras.codseg,seguradoras.descricao"
        Else
            sqlr.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereautore & " group by seguradoras.codseg,seguradoras.descricao"
        End If
        ' pinicio is added first for the same positional-binding reason as in every command here.
        sqlr.Parameters.Add("pinicio", OleDbType.Date)
        sqlr.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlr.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlr.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlr.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlr.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        sqlrpessoas = New Data.OleDb.OleDbCommand
        sqlrpessoas.Connection = cn

        whereparcelas = "ramos.tiporamo='P' and seg_parcelas.status<>2"
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        ' The four-table join ends with seguradoras, so each installment is grouped by the
        ' seguradora of its proposal.
        frompessoas = "from (((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg"

        If chkDataPessoas.Checked = True Then
            sqlrpessoas.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by seguradoras.codseg,seguradoras.descricao"
        Else
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrpessoas.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by seguradoras.codseg,seguradoras.descricao"
                Case Is = 1
                    sqlrpessoas.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by seguradoras.codseg,seguradoras.descricao"
            End Select
        End If

        sqlrpessoas.Parameters.Add("pinicio", OleDbType.Date)
        sqlrpessoas.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrpessoas.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrpessoas.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrpessoas.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrpessoas.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        sqlrrefatura = New Data.OleDb.OleDbCommand
        sqlrrefatura.Connection = cn

        ' Uses the same 'R' condition with premioliquido=0 as the ramo grouping, paired with
        ' premioliquido<>0 in whereautore.
        whereparcelas = "ramos.tiporamo='R' and seg_parcelas.status<>2 and premioliquido=0"
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        fromrefatura = "from (((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg"

        If chkDataPessoas.Checked = True Then
            sqlrrefatura.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by seguradoras.codseg,seguradoras.descricao"
        Else
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrrefatura.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by seguradoras.codseg,seguradoras.descricao"
                Case Is = 1
                    sqlrrefatura.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by seguradoras.codseg,seguradoras.descricao"
            End Select
        End If

        sqlrrefatura.Parameters.Add("pinicio", OleDbType.Date)
        sqlrrefatura.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrrefatura.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrrefatura.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrrefatura.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrrefatura.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If
        ' Opened once for the three fills and the parametros load, then closed right after them.
        abrir_cn()

        'Abre Conexão com SIC
        dar = New OleDbDataAdapter(sqlr)
        'Preeche Tabela vinda do SIC e salva no DataSet
        dar.Fill(ds.Tables("autore"))
        dar = New OleDbDataAdapter(sqlrpessoas)
        dar.Fill(ds.Tables("pessoas"))
        dar = New OleDbDataAdapter(sqlrrefatura)
        dar.Fill(ds.Tables("refatura"))
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()

        Dim tpessoas As Integer
        Dim tlinhapessoas As DataRow
        Dim linhapospessoas As Integer
        Dim mudoupessoas As Boolean

        Dim trefatura As Integer
        Dim tlinharefatura As DataRow
        Dim linhaposrefatura As Integer
        Dim mudourefatura As Boolean

        Dim totalgeral As Single

        totalgeral = 0
        ' The fold is keyed on codseg instead of codramo; otherwise the match, add and append
        ' steps are the same as in filtra_ramo.
        For tpessoas = 0 To ds.Tables("pessoas").Rows.Count - 1
            tlinhapessoas = ds.Tables("pessoas").Rows(tpessoas)
            mudoupessoas = False
            For linhapospessoas = 0 To ds.Tables("autore").Rows.Count - 1
                If tlinhapessoas("codseg") = ds.Tables("autore").Rows(linhapospessoas)("codseg") Then
                    mudoupessoas = True
                    ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") = ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") + tlinhapessoas("VALORTOTAL")
                    Exit For
                End If
            Next
            If mudoupessoas = False Then
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codseg") = tlinhapessoas("codseg")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("descricao") = tlinhapessoas("descricao")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinhapessoas("valortotal")
            End If
            tlinhapessoas = Nothing
        Next

        For trefatura = 0 To ds.Tables("refatura").Rows.Count - 1
            tlinharefatura = ds.Tables("refatura").Rows(trefatura)
            mudourefatura = False
            For linhaposrefatura = 0 To ds.Tables("autore").Rows.Count - 1
                If tlinharefatura("codseg") = ds.Tables("autore").Rows(linhaposrefatura)("codseg") Then
                    mudourefatura = True
                    ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") = ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") + tlinharefatura("VALORTOTAL")
                    Exit For
                End If
            Next
            If mudourefatura = False Then
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codseg") = tlinharefatura("codseg")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("descricao") = tlinharefatura("descricao")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinharefatura("valortotal")
            End If
            tlinharefatura = Nothing
        Next

        Dim tautore As Integer
        Dim tlinhaautore As DataRow
        For tautore = 0 To ds.Tables("autore").Rows.Count - 1
            tlinhaautore = ds.Tables("autore").Rows(tautore)
            ' The grand total sums the merged seguradora totals.
            totalgeral = totalgeral + tlinhaautore("VALORTOTAL")
            DsGrafico.comissoes.Rows.Add()
            ' autore's descricao is the seguradoras column of that name; it is copied into
            ' comissoes' own descricao column, which the next loop extends into the label text.
            DsGrafico.comissoes.Rows(tautore).Item("descricao") = tlinhaautore("descricao")
            DsGrafico.comissoes.Rows(tautore).Item("descricaogrid") = tlinhaautore("descricao")
            DsGrafico.comissoes.Rows(tautore).Item("valor") = tlinhaautore("VALORTOTAL")
            tlinhaautore = Nothing
        Next

        Dim t As Integer
        For t = 0 To DsGrafico.comissoes.Rows.Count - 1
            ' The percentage and label are built the same way as for the ramo grouping, once
            ' totalgeral is complete.
            DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") = Math.Round(DsGrafico.comissoes.Rows(t).Item("valor") * 100 / totalgeral, 2)
            DsGrafico.comissoes.Rows(t).Item("descricao") = DsGrafico.comissoes.Rows(t).Item("descricao") & " = " & DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") & " % = " & Format(DsGrafico.comissoes.Rows(t).Item("valor"), "###,###,##0.00")
        Next
        Return True
    End Function
#End Region

#Region "Por Produtor"
    ''' <summary>
    ''' Follows the same three-query process as filtra_ramo but groups by produtores.codprod and
    ''' nome, joined through seg_proposta.codprod.
    ''' </summary>
    Public Function filtra_produtor()
        GridView2.Columns(0).Caption = "Produtor"

        Dim sqlr, sqlrpessoas, sqlrrefatura As Data.OleDb.OleDbCommand
        Dim dar As Data.OleDb.OleDbDataAdapter
        Dim frompessoas, whereautore, fromrefatura, whereparcelas As String

        ' A proposal whose codprod has no produtores row drops out of the inner join and is not
        ' counted.
        Dim from_pro As String = "from ((seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join produtores on seg_proposta.codprod=produtores.codprod"

        'Select Comando
        sqlr = New Data.OleDb.OleDbCommand
        sqlr.Connection = cn

        ' Applies the same source split as the other groupings.
        whereautore = "ramos.tiporamo<>'P' and premioliquido<>0"

        If cmbData.SelectedIndex = 0 Then
            sqlr.CommandText = "select produtores.codprod,produtores.nome,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereautore & " group by produtores.codprod,produtores.nome"
        Else
            sqlr.CommandText = "select produtores.codprod,produtores.nome,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereautore & " group by produtores.codprod,produtores.nome"
        End If
        ' Positional binding again requires pinicio before pfinal.
        sqlr.Parameters.Add("pinicio", OleDbType.Date)
        sqlr.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlr.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlr.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlr.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlr.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        sqlrpessoas = New Data.OleDb.OleDbCommand
        sqlrpessoas.Connection = cn

        whereparcelas = "ramos.tiporamo='P' and seg_parcelas.status<>2"
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        ' Installment rows reach produtores through their proposal's codprod.
        frompessoas = "from (((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join produtores on seg_proposta.codprod=produtores.codprod"

        If chkDataPessoas.Checked = True Then
            sqlrpessoas.CommandText = "select produtores.codprod,produtores.nome,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by produtores.codprod,produtores.nome"
        Else
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrpessoas.CommandText = "select produtores.codprod,produtores.nome,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by produtores.codprod,produtores.nome"
                Case Is = 1
                    sqlrpessoas.CommandText = "select produtores.codprod,produtores.nome,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by produtores.codprod,produtores.nome"
            End Select
        End If

        sqlrpessoas.Parameters.Add("pinicio", OleDbType.Date)
        sqlrpessoas.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrpessoas.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrpessoas.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrpessoas.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrpessoas.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        sqlrrefatura = New Data.OleDb.OleDbCommand
        sqlrrefatura.Connection = cn

        ' Uses the same 'R' condition with premioliquido=0 as the other groupings.
        whereparcelas = "ramos.tiporamo='R' and seg_parcelas.status<>2 and premioliquido=0"
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        fromrefatura = "from (((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join produtores on seg_proposta.codprod=produtores.codprod"

        If chkDataPessoas.Checked = True Then
            sqlrrefatura.CommandText = "select produtores.codprod,produtores.nome,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by produtores.codprod,produtores.nome"
        Else
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrrefatura.CommandText = "select produtores.codprod,produtores.nome,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by produtores.codprod,produtores.nome"
                Case Is = 1
                    sqlrrefatura.CommandText = "select produtores.codprod,produtores.nome,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by produtores.codprod,produtores.nome"
            End Select
        End If

        sqlrrefatura.Parameters.Add("pinicio", OleDbType.Date)
        sqlrrefatura.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrrefatura.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrrefatura.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrrefatura.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrrefatura.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If
        ' One open connection serves the three fills and the parametros load.
        abrir_cn()

        'Abre Conexão com SIC
        dar = New OleDbDataAdapter(sqlr)
        'Preeche Tabela vinda do SIC e salva no DataSet
        dar.Fill(ds.Tables("autore"))
        dar = New OleDbDataAdapter(sqlrpessoas)
        dar.Fill(ds.Tables("pessoas"))
        dar = New OleDbDataAdapter(sqlrrefatura)
        dar.Fill(ds.Tables("refatura"))
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()

        Dim tpessoas As Integer
        Dim tlinhapessoas As DataRow
        Dim linhapospessoas As Integer
        Dim mudoupessoas As Boolean

        Dim trefatura As Integer
        Dim tlinharefatura As DataRow
        Dim linhaposrefatura As Integer
        Dim mudourefatura As Boolean

        Dim totalgeral As Single

        totalgeral = 0
        For tpessoas = 0 To ds.Tables("pessoas").Rows.Count - 1
            tlinhapessoas = ds.Tables("pessoas").Rows(tpessoas)
            mudoupessoas = False
            For linhapospessoas = 0 To ds.Tables("autore").Rows.Count - 1
                ' The fold is keyed on codprod; each pessoas row adds to at most one autore row
                ' because Exit For stops at the first match.
                If tlinhapessoas("codprod") = ds.Tables("autore").Rows(linhapospessoas)("codprod") Then
                    mudoupessoas = True
                    ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") = ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") + tlinhapessoas("VALORTOTAL")
                    Exit For
                End If
            Next
            If mudoupessoas = False Then
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codprod") = tlinhapessoas("codprod")
                ' The produtores nome column fills the new row's name.
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("nome") = tlinhapessoas("nome")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinhapessoas("valortotal")
            End If
            tlinhapessoas = Nothing
        Next

        For trefatura = 0 To ds.Tables("refatura").Rows.Count - 1
            tlinharefatura = ds.Tables("refatura").Rows(trefatura)
            mudourefatura = False
            For linhaposrefatura = 0 To ds.Tables("autore").Rows.Count - 1
                If tlinharefatura("codprod") = ds.Tables("autore").Rows(linhaposrefatura)("codprod") Then
                    mudourefatura = True
                    ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") = ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") + tlinharefatura("VALORTOTAL")
                    Exit For
                End If
            Next
            If mudourefatura = False Then
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codprod") = tlinharefatura("codprod")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("nome") = tlinharefatura("nome")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinharefatura("valortotal")
            End If
            tlinharefatura = Nothing
        Next

        Dim tautore As Integer
        Dim tlinhaautore As DataRow
        For tautore = 0 To ds.Tables("autore").Rows.Count - 1
            tlinhaautore = ds.Tables("autore").Rows(tautore)
            ' totalgeral sums every produtor after both folds.
            totalgeral = totalgeral + tlinhaautore("VALORTOTAL")
            DsGrafico.comissoes.Rows.Add()
            ' The produtores nome becomes both the chart label base and the grid description.
            DsGrafico.comissoes.Rows(tautore).Item("descricao") = tlinhaautore("nome")
            DsGrafico.comissoes.Rows(tautore).Item("descricaogrid") = tlinhaautore("nome")
            DsGrafico.comissoes.Rows(tautore).Item("valor") = tlinhaautore("VALORTOTAL")
            tlinhaautore = Nothing
        Next

        Dim t As Integer
        For t = 0 To DsGrafico.comissoes.Rows.Count - 1
            ' The percentage and label text are built the same way as for ramo.
            DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") = Math.Round(DsGrafico.comissoes.Rows(t).Item("valor") * 100 / totalgeral, 2)
            DsGrafico.comissoes.Rows(t).Item("descricao") = DsGrafico.comissoes.Rows(t).Item("descricao") & " = " & DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") & " % = " & Format(DsGrafico.comissoes.Rows(t).Item("valor"), "###,###,##0.00")
        Next
        Return True
    End Function
#End Region

#Region "Por Grupo"
    ''' <summary>
    ''' Follows the same three-query process as filtra_ramo but groups by gruposproposta.codigogrupo
    ''' and descricaogrupo, joined through seg_proposta.codigogrupo.
    ''' </summary>
    Public Function filtra_grupo()
        GridView2.Columns(0).Caption = "Grupo"

        Dim sqlr, sqlrpessoas, sqlrrefatura As Data.OleDb.OleDbCommand
        Dim dar As Data.OleDb.OleDbDataAdapter
        Dim frompessoas, whereautore, fromrefatura, whereparcelas As String

        ' A proposal whose codigogrupo has no gruposproposta row drops out of the inner join.
        Dim from_pro As String = "from ((seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join gruposproposta on seg_proposta.codigogrupo=gruposproposta.codigogrupo"

        'Select Comando
        sqlr = New Data.OleDb.OleDbCommand
        sqlr.Connection = cn

        ' Applies the same source split as the other groupings.
        whereautore = "ramos.tiporamo<>'P' and premioliquido<>0"

        If cmbData.SelectedIndex = 0 Then
            sqlr.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereautore & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
        Else
            sqlr.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_proposta.premioliquido) as valortotal " & from_pro & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereautore & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
        End If
        ' pinicio is bound before pfinal for positional matching.
        sqlr.Parameters.Add("pinicio", OleDbType.Date)
        sqlr.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlr.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlr.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlr.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlr.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        sqlrpessoas = New Data.OleDb.OleDbCommand
        sqlrpessoas.Connection = cn

        whereparcelas = "ramos.tiporamo='P' and seg_parcelas.status<>2"
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        ' Installment rows reach gruposproposta through their proposal's codigogrupo.
        frompessoas = "from (((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join gruposproposta on seg_proposta.codigogrupo=gruposproposta.codigogrupo"

        If chkDataPessoas.Checked = True Then
            sqlrpessoas.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
        Else
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrpessoas.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
                Case Is = 1
                    sqlrpessoas.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_parcelas.parcelacalculo) as valortotal " & frompessoas & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
            End Select
        End If

        sqlrpessoas.Parameters.Add("pinicio", OleDbType.Date)
        sqlrpessoas.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrpessoas.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrpessoas.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrpessoas.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrpessoas.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If

        sqlrrefatura = New Data.OleDb.OleDbCommand
        sqlrrefatura.Connection = cn

        ' Uses the same 'R' condition with premioliquido=0 as the other groupings.
        whereparcelas = "ramos.tiporamo='R' and seg_parcelas.status<>2 and premioliquido=0"
        If chkPrimeiraParcela.Checked = True Then
            whereparcelas = whereparcelas & " and seg_parcelas.nparcela=1"
        End If

        fromrefatura = "from (((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join gruposproposta on seg_proposta.codigogrupo=gruposproposta.codigogrupo"

        If chkDataPessoas.Checked = True Then
            sqlrrefatura.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & whereparcelas & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
        Else
            Select Case cmbData.SelectedIndex
                Case Is = 0
                    sqlrrefatura.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & whereparcelas & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
                Case Is = 1
                    sqlrrefatura.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(seg_parcelas.parcelacalculo) as valortotal " & fromrefatura & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & whereparcelas & " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
            End Select
        End If

        sqlrrefatura.Parameters.Add("pinicio", OleDbType.Date)
        sqlrrefatura.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked Then
            sqlrrefatura.Parameters.Item("pinicio").Value = dteInicio.DateTime
        Else
            sqlrrefatura.Parameters.Item("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            sqlrrefatura.Parameters.Item("pfinal").Value = dteFinal.DateTime
        Else
            sqlrrefatura.Parameters.Item("pfinal").Value = CDate("31/12/2150")
        End If
        ' One open connection serves all four loads, closed right after them.
        abrir_cn()

        'Abre Conexão com SIC
        dar = New OleDbDataAdapter(sqlr)
        'Preeche Tabela vinda do SIC e salva no DataSet
        dar.Fill(ds.Tables("autore"))
        dar = New OleDbDataAdapter(sqlrpessoas)
        dar.Fill(ds.Tables("pessoas"))
        dar = New OleDbDataAdapter(sqlrrefatura)
        dar.Fill(ds.Tables("refatura"))
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()

        Dim tpessoas As Integer
        Dim tlinhapessoas As DataRow
        Dim linhapospessoas As Integer
        Dim mudoupessoas As Boolean

        Dim trefatura As Integer
        Dim tlinharefatura As DataRow
        Dim linhaposrefatura As Integer
        Dim mudourefatura As Boolean

        Dim totalgeral As Single

        totalgeral = 0
        For tpessoas = 0 To ds.Tables("pessoas").Rows.Count - 1
            tlinhapessoas = ds.Tables("pessoas").Rows(tpessoas)
            mudoupessoas = False
            For linhapospessoas = 0 To ds.Tables("autore").Rows.Count - 1
                ' The fold is keyed on codigogrupo and otherwise follows filtra_ramo.
                If tlinhapessoas("codigogrupo") = ds.Tables("autore").Rows(linhapospessoas)("codigogrupo") Then
                    mudoupessoas = True
                    ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") = ds.Tables("autore").Rows(linhapospessoas)("VALORTOTAL") + tlinhapessoas("VALORTOTAL")
                    Exit For
                End If
            Next
            If mudoupessoas = False Then
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codigogrupo") = tlinhapessoas("codigogrupo")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("descricaogrupo") = tlinhapessoas("descricaogrupo")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinhapessoas("valortotal")
            End If
            tlinhapessoas = Nothing
        Next

        For trefatura = 0 To ds.Tables("refatura").Rows.Count - 1
            tlinharefatura = ds.Tables("refatura").Rows(trefatura)
            mudourefatura = False
            For linhaposrefatura = 0 To ds.Tables("autore").Rows.Count - 1
                If tlinharefatura("codigogrupo") = ds.Tables("autore").Rows(linhaposrefatura)("codigogrupo") Then
                    mudourefatura = True
                    ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") = ds.Tables("autore").Rows(linhaposrefatura)("VALORTOTAL") + tlinharefatura("VALORTOTAL")
                    Exit For
                End If
            Next
            If mudourefatura = False Then
                ds.Tables("autore").Rows.Add()
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("codigogrupo") = tlinharefatura("codigogrupo")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("descricaogrupo") = tlinharefatura("descricaogrupo")
                ds.Tables("autore").Rows(ds.Tables("autore").Rows.Count - 1).Item("valortotal") = tlinharefatura("valortotal")
            End If
            tlinharefatura = Nothing
        Next

        Dim tautore As Integer
        Dim tlinhaautore As DataRow
        For tautore = 0 To ds.Tables("autore").Rows.Count - 1
            tlinhaautore = ds.Tables("autore").Rows(tautore)
            totalgeral = totalgeral + tlinhaautore("VALORTOTAL")
            DsGrafico.comissoes.Rows.Add()
            ' descricaogrupo becomes both the label base and the grid description.
            DsGrafico.comissoes.Rows(tautore).Item("descricao") = tlinhaautore("descricaogrupo")
            DsGrafico.comissoes.Rows(tautore).Item("descricaogrid") = tlinhaautore("descricaogrupo")
            DsGrafico.comissoes.Rows(tautore).Item("valor") = tlinhaautore("VALORTOTAL")
            tlinhaautore = Nothing
        Next

        Dim t As Integer
        For t = 0 To DsGrafico.comissoes.Rows.Count - 1
            ' The percentage and label text are built the same way as for ramo.
            DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") = Math.Round(DsGrafico.comissoes.Rows(t).Item("valor") * 100 / totalgeral, 2)
            DsGrafico.comissoes.Rows(t).Item("descricao") = DsGrafico.comissoes.Rows(t).Item("descricao") & " = " & DsGrafico.comissoes.Rows(t).Item("PERCENTUAL") & " % = " & Format(DsGrafico.comissoes.Rows(t).Item("valor"), "###,###,##0.00")
        Next
        Return True
    End Function
#End Region
#End Region

    ''' <summary>
    ''' Unchecking disables the start editor; the queries then ignore its value and use the fixed
    ''' far past date, and consiste_filtro skips it.
    ''' </summary>
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    ''' <summary>
    ''' The end limit follows the same rule, using the far future date when unchecked.
    ''' </summary>
    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    ''' <summary>
    ''' Disposing closes the form at once, and the filtered data in ds and comissoes is not kept
    ''' after that.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' wc_formhelp carries this form's name to frmHelp, which is shown through its default
    ''' instance.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        Call frmHelp.Show()
    End Sub

    ''' <summary>
    ''' Prints the chart as it stands without rerunning the filter, so the period in the title
    ''' follows the date controls even if they changed after the last Filtrar.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        Dim link As PrintableComponentLink
        Dim titulo As String = ""

        ' Create a PrintableComponentLink. 
        link = New PrintableComponentLink(New PrintingSystem())

        ' Stretch scales the chart to fill the printable area of the page.
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch

        ' The link uses the chart as its printable source. 
        link.Component = ChartControl1

        ' Both limits checked give a from-to phrase, only one gives an open-ended phrase, and
        ' neither adds nothing. Format "d" uses the current culture's short date pattern.
        If chkInicio.Checked And chkFinal.Checked Then
            titulo = titulo & "- Período de " & Format(dteInicio.DateTime, "d") & " até " & Format(dteFinal.DateTime, "d")
        ElseIf chkInicio.Checked Then
            titulo = titulo & "- A partir de " & Format(dteInicio.DateTime, "d")
        ElseIf chkFinal.Checked Then
            titulo = titulo & "- Até " & Format(dteFinal.DateTime, "d")
        End If
        If ds.Tables("parametros").Rows.Count = 0 Then
            abrir_cn()
            carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
            cn.Close()
        End If
        ' The header text has two lines: the chart title with its period, and the first nome from
        ' parametros, separated by vbNewLine.
        wc_auxtitulogrid = "Gráfico de Produção " & titulo & vbNewLine & ds.Tables("parametros").Rows(0).Item("nome")

        ' The handler must be attached, and wc_auxtitulogrid and wl_landscape set, before
        ' CreateDocument, because the link raises CreateMarginalHeaderArea while building the
        ' document.
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        wl_landscape = True
        link.Landscape = True
        ' CreateDocument lays out the pages with the margins and landscape setting already
        ' applied, so those settings must be made before this call.
        link.CreateDocument()
        ' Opens the DevExpress preview, from which the document can be printed or exported.
        link.ShowPreview()
    End Sub

    Private Sub cmbData_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
