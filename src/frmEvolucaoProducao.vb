' Builds a month-by-month production chart from insurance data. On open the form creates its
' working tables and fills the lookup combos. The filter button checks the period and builds three
' OleDb queries that share one set of filter clauses. It fills the autore, pessoas and refatura
' tables in ds and passes every row to adiciona_dataset, which adds rounded values into
' DsGrafico.grafico_linhas, keyed by a month identifier and a series label. The shared
' wc_auxvarchar picks the grouping mode, and for grouped modes a last pass adds zero rows for
' missing month/series pairs before the print button shows a landscape preview.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraCharts

Public Class frmEvolucaoProducao
    ''' <summary>
    ''' Holds parametros plus the three query result tables; cmdFiltar_Click and cmdImprimir_Click
    ''' look these up by name, so the tables must exist before either button runs.
    ''' </summary>
    Public ds As New DataSet
    Private Sub frmEvolucaoProducao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must run before any filter click, because cmdFiltar_Click calls Clear and Fill on
        ' ds.Tables("autore"), ("pessoas") and ("refatura") without checking that they exist.
        Rotinas.criar_tabela("parametros", ds)
        Rotinas.criar_tabela("autore", ds)
        Rotinas.criar_tabela("pessoas", ds)
        Rotinas.criar_tabela("refatura", ds)

        ' carrega_combos opens and closes the shared connection itself, so no connection is left
        ' open once Load finishes.
        carrega_combos()
        ' Index 0 of cmbData means filter and bucket by emission date (any other index uses the
        ' start of cover); index 0 of cmbEmissao applies no emitted filter.
        cmbData.SelectedIndex = 0
        cmbEmissao.SelectedIndex = 0
        chkInicio.Checked = True
        chkFinal.Checked = True
        ' Setting Checked to a value it already has raises no CheckedChanged, so the Enabled lines
        ' below set the combos and date editors directly instead of relying on the handlers.
        chkRamo.Checked = False
        chkSeguradora.Checked = False
        chkGrupo.Checked = False
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        dteInicio.Enabled = True
        dteFinal.Enabled = True
        cmbRamo.Enabled = False
        cmbGrupo.Enabled = False
        cmbSeguradora.Enabled = False
        ' Leaves the chart empty until the first filter click.
        DsGrafico.grafico_linhas.Rows.Clear()
        ' By default, installment rows in the pessoas and refatura queries are filtered and
        ' grouped by due date instead of the date chosen in cmbData.
        chkDataPessoas.Checked = True
        optLegendaNao.Checked = True
        optLinha.Checked = True
    End Sub
    ''' <summary>
    ''' Loads the ramo, seguradora, produtor and grupo lookups through table adapters that all share
    ''' the connection opened here. It selects the first row of each combo so that EditValue holds a
    ''' value when a filter checkbox is later ticked. It always returns True, and with no declared
    ''' type it returns Object.
    ''' </summary>
    Public Function carrega_combos()
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
     
        ' Each adapter must be given the open shared connection before its Fill call.
        RamosTableAdapter.Connection = cn
        RamosTableAdapter.Fill_todos(DsetCadastro.ramos)
        cmbRamo.ItemIndex = 0
        SeguradorasTableAdapter.Connection = cn
        SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)
        cmbSeguradora.ItemIndex = 0
        ProdutoresTableAdapter.Connection = cn
        ' A producer-profile user only gets their own producer row, and the producer filter is
        ' forced on with its checkbox locked, so every query is limited to that producer.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            ProdutoresTableAdapter.Fill_codprod(DsetCadastro.produtores, stUsuario.CODPRODUTOR)
            chkProdutor.Checked = True
            chkProdutor.Enabled = False
            cmbProdutor.Enabled = True
        Else
            ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
            chkProdutor.Checked = False
            chkProdutor.Enabled = True
            cmbProdutor.Enabled = False
        End If

        ' With the list restricted to one producer, index 0 is that producer, which the forced
        ' filter then uses.
        cmbProdutor.ItemIndex = 0

        GrupospropostaTableAdapter.Connection = cn
        GrupospropostaTableAdapter.Fill(DsCadAux.gruposproposta)
        cmbGrupo.ItemIndex = 0

        cn.Close()
        Return True
    End Function
   
    ''' <summary>
    ''' Checks the period, builds and runs the three queries, and rebuilds the chart rows from their
    ''' results. A later click replaces the earlier data, because every table involved is cleared
    ''' first.
    ''' </summary>
    Private Sub cmdFiltar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFiltar.Click
        ' A bound is only required when its checkbox is ticked; an unticked bound is replaced
        ' further down by a far-off constant date.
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
        ' The label and view settings go on the series template, so they apply to the series the
        ' chart builds from the data.
        If optLegendaNao.Checked Then
            ChartControl1.SeriesTemplate.Label.Visible = False
        Else

            ChartControl1.SeriesTemplate.Label.Visible = True
        End If

        If optLinha.Checked Then
            ChartControl1.SeriesTemplate.ChangeView(ViewType.Line)
        Else

            ChartControl1.SeriesTemplate.ChangeView(ViewType.Bar)
        End If

        Dim wc_camposautore As String
        Dim wc_campospessoas As String
        Dim wc_fromautore As String
        Dim wc_frompessoas As String

        Dim wc_camposrefatura As String
        Dim wc_fromrefatura As String

        ' Splits the data three ways. Where1 takes rows whose ramo type is not P and whose
        ' premioliquido is non-zero. Where2 takes installments of P-type ramos. Where3 takes
        ' installments of R-type ramos with a zero premioliquido. An R proposal with a non-zero
        ' premium therefore counts once, through the first query, and not by installment.
        Dim wc_where1 As String = "ramos.tiporamo<>'P' and premioliquido<>0"
        Dim wc_where2 As String = "ramos.tiporamo='P' and seg_parcelas.status<>2"
        Dim wc_where3 As String = "ramos.tiporamo='R' and seg_parcelas.status<>2 and premioliquido=0"

        ' Each optional filter is appended to all three clauses, so the three result sets always
        ' share the same ramo, seguradora, produtor, grupo and emission filters.
        If chkRamo.Checked = True Then
            wc_where1 = wc_where1 & " and seg_pasta.codramo=" & CInt(cmbRamo.EditValue)
            wc_where2 = wc_where2 & " and seg_pasta.codramo=" & CInt(cmbRamo.EditValue)
            wc_where3 = wc_where3 & " and seg_pasta.codramo=" & CInt(cmbRamo.EditValue)
        End If

        If chkSeguradora.Checked = True Then
            wc_where1 = wc_where1 & " and seg_proposta.codseg=" & CInt(cmbSeguradora.EditValue)
            wc_where2 = wc_where2 & " and seg_proposta.codseg=" & CInt(cmbSeguradora.EditValue)
            wc_where3 = wc_where3 & " and seg_proposta.codseg=" & CInt(cmbSeguradora.EditValue)
        End If

        If chkProdutor.Checked = True Then
            wc_where1 = wc_where1 & " and seg_proposta.codprod=" & CInt(cmbProdutor.EditValue)
            wc_where2 = wc_where2 & " and seg_proposta.codprod=" & CInt(cmbProdutor.EditValue)
            wc_where3 = wc_where3 & " and seg_proposta.codprod=" & CInt(cmbProdutor.EditValue)
        End If

        If chkGrupo.Checked = True Then
            wc_where1 = wc_where1 & " and seg_proposta.codigogrupo=" & CInt(cmbGrupo.EditValue)
            wc_where2 = wc_where2 & " and seg_proposta.codigogrupo=" & CInt(cmbGrupo.EditValue)
            wc_where3 = wc_where3 & " and seg_proposta.codigogrupo=" & CInt(cmbGrupo.EditValue)
        End If

        ' Index 1 keeps only emitted proposals, index 2 only non-emitted ones, and index 0 adds
        ' nothing.
        Select Case cmbEmissao.SelectedIndex
            Case 1
                wc_where1 = wc_where1 & " and seg_proposta.emitido=1"
                wc_where2 = wc_where2 & " and seg_proposta.emitido=1"
                wc_where3 = wc_where3 & " and seg_proposta.emitido=1"
            Case 2
                wc_where1 = wc_where1 & " and seg_proposta.emitido=0"
                wc_where2 = wc_where2 & " and seg_proposta.emitido=0"
                wc_where3 = wc_where3 & " and seg_proposta.emitido=0"
        End Select

        ' The aliases give the loops fixed names (xcodramo, xcodseg, xcodprod, nomeseguradora,
        ' nomeprodutor) for values whose columns exist in more than one joined table. The trailing
        ' * brings in premioliquido, nomeramo and the date columns.
        wc_camposautore = "produtores.codprod as xcodprod,seguradoras.codseg as xcodseg,ramos.codramo as xcodramo,seguradoras.descricao as nomeseguradora,produtores.nome as nomeprodutor,seg_proposta.chaveproposta as codchaveproposta,seg_proposta.chavepasta as codchavepasta,*"
        ' All joins are inner joins, so a proposal missing a matching pasta, ramo, seguradora,
        ' produtor or proposal type row is left out of the chart.
        wc_fromautore = "from ((((seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) inner join produtores on seg_proposta.codprod=produtores.codprod) inner join apoiotipoproposta on seg_proposta.tipoproposta=apoiotipoproposta.codtipoproposta"

        Dim cmdparcelas As OleDbCommand = New OleDbCommand()
        cmdparcelas.Connection = cn
        ' The date column used here must match the one the autore loop reads for its month, or
        ' rows would be bucketed by a date other than the one filtered on.
        If cmbData.SelectedIndex = 0 Then
            cmdparcelas.CommandText = "select " & wc_camposautore & "  " & wc_fromautore & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & wc_where1
        Else
            cmdparcelas.CommandText = "select " & wc_camposautore & "  " & wc_fromautore & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & wc_where1
        End If
        ' OleDb binds parameters by position and not by name, so pinicio must be added before
        ' pfinal to match the order of the placeholders in the command text.
        cmdparcelas.Parameters.Add("pinicio", OleDbType.Date)
        cmdparcelas.Parameters.Add("pfinal", OleDbType.Date)
        ' Using far-off constants when a bound is unticked lets the same query text serve
        ' open-ended ranges.
        If chkInicio.Checked = True Then
            cmdparcelas.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdparcelas.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked = True Then
            cmdparcelas.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdparcelas.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        wc_campospessoas = "produtores.codprod as xcodprod,seguradoras.codseg as xcodseg,ramos.codramo as xcodramo,seguradoras.descricao as nomeseguradora,produtores.nome as nomeprodutor,seg_proposta.chaveproposta as codchaveproposta,seg_proposta.chavepasta as codchavepasta,*"
        ' Starts from seg_parcelas, so this query returns one row per installment, each carrying
        ' its proposal data.
        wc_frompessoas = "from (((((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) inner join produtores on seg_proposta.codprod=produtores.codprod) inner join apoiotipoproposta on seg_proposta.tipoproposta=apoiotipoproposta.codtipoproposta"

        Dim cmdparcelas_seguro As OleDbCommand = New OleDbCommand()
        cmdparcelas_seguro.Connection = cn
        ' When chkDataPessoas is ticked, installments are filtered by due date and cmbData has no
        ' effect on this query.
        If chkDataPessoas.Checked = True Then
            cmdparcelas_seguro.CommandText = "select " & wc_campospessoas & "  " & wc_frompessoas & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & wc_where2
        Else
            If cmbData.SelectedIndex = 0 Then
                cmdparcelas_seguro.CommandText = "select " & wc_campospessoas & "  " & wc_frompessoas & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & wc_where2
            Else
                cmdparcelas_seguro.CommandText = "select " & wc_campospessoas & "  " & wc_frompessoas & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & wc_where2
            End If
        End If
        cmdparcelas_seguro.Parameters.Add("pinicio", OleDbType.Date)
        cmdparcelas_seguro.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked = True Then
            cmdparcelas_seguro.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdparcelas_seguro.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked = True Then
            cmdparcelas_seguro.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdparcelas_seguro.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        wc_camposrefatura = "produtores.codprod as xcodprod,seguradoras.codseg as xcodseg,ramos.codramo as xcodramo,seguradoras.descricao as nomeseguradora,produtores.nome as nomeprodutor,seg_proposta.chaveproposta as codchaveproposta,seg_proposta.chavepasta as codchavepasta,*"
        ' Same joins as the pessoas query; only the where3 clause differs.
        wc_fromrefatura = "from (((((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) inner join produtores on seg_proposta.codprod=produtores.codprod) inner join apoiotipoproposta on seg_proposta.tipoproposta=apoiotipoproposta.codtipoproposta"

        Dim cmdparcelas_refatura As OleDbCommand = New OleDbCommand()
        cmdparcelas_refatura.Connection = cn
        If chkDataPessoas.Checked = True Then
            cmdparcelas_refatura.CommandText = "select " & wc_camposrefatura & "  " & wc_fromrefatura & " where seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal and " & wc_where3
        Else
            If cmbData.SelectedIndex = 0 Then
                cmdparcelas_refatura.CommandText = "select " & wc_camposrefatura & "  " & wc_fromrefatura & " where seg_proposta.dtemissao >= @pinicio and seg_proposta.dtemissao <= @pfinal and " & wc_where3
            Else
                cmdparcelas_refatura.CommandText = "select " & wc_camposrefatura & "  " & wc_fromrefatura & " where seg_proposta.dtiniciovig >= @pinicio and seg_proposta.dtiniciovig <= @pfinal and " & wc_where3
            End If
        End If
        cmdparcelas_refatura.Parameters.Add("pinicio", OleDbType.Date)
        cmdparcelas_refatura.Parameters.Add("pfinal", OleDbType.Date)
        If chkInicio.Checked = True Then
            cmdparcelas_refatura.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdparcelas_refatura.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked = True Then
            cmdparcelas_refatura.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdparcelas_refatura.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        ' Clearing before Fill stops a repeated click from adding the new rows to the old ones.
        ds.Tables("autore").Clear()
        ds.Tables("pessoas").Clear()
        ds.Tables("refatura").Clear()

        ' The Finally block closes the shared connection even if a Fill throws, but the exception
        ' still leaves the method, so the chart is not rebuilt.
        abrir_cn()
        Try
            Dim da = New OleDbDataAdapter(cmdparcelas)
            da.Fill(ds.Tables("autore"))
            da = New OleDbDataAdapter(cmdparcelas_seguro)
            da.Fill(ds.Tables("pessoas"))

            da = New OleDbDataAdapter(cmdparcelas_refatura)
            da.Fill(ds.Tables("refatura"))
        Finally
            cn.Close()
        End Try
        Dim n_mes As Integer
        Dim n_ano As Integer

        ' The chart rows and the two helper lists are rebuilt from scratch on every click.
        DsGrafico.grafico_linhas.Rows.Clear()
        DsGrafico1.meses.Rows.Clear()
        DsGrafico1.series.Rows.Clear()

        ' grafico das parcelas de Autoinvidual
        For i As Integer = 0 To ds.Tables("autore").Rows.Count - 1
            With ds.Tables("autore").Rows(i)
                'Identifica o mês de referência
                n_mes = If(cmbData.SelectedIndex = 0, Month(.Item("dtemissao")), Month(.Item("dtiniciovig")))
                n_ano = If(cmbData.SelectedIndex = 0, Year(.Item("dtemissao")), Year(.Item("dtiniciovig")))

                ' wc_auxvarchar is shared state set outside this method; a value other than the
                ' four cases adds nothing to the chart.
                Select Case wc_auxvarchar
                    Case "Periodo"
                        ' In Periodo mode the year becomes the series label with code 0, so each
                        ' year draws as its own line across the months.
                        adiciona_dataset(n_mes, n_ano, strzeron(n_ano, 4), .Item("premioliquido"), 0)
                    Case "Ramo"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeramo"), .Item("premioliquido"), .Item("xcodramo"))
                    Case "Seguradora"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeseguradora"), .Item("premioliquido"), .Item("xcodseg"))
                    Case "Produtor"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeprodutor"), .Item("premioliquido"), .Item("xcodprod"))
                End Select
            End With
        Next i

        ' grafico das parcelas de pessoas

        For i As Integer = 0 To ds.Tables("pessoas").Rows.Count - 1
            With ds.Tables("pessoas").Rows(i)
                'Identifica o mês de referência
                If chkDataPessoas.Checked = True Then
                    ' Matches the due-date filter used by the pessoas query when chkDataPessoas is
                    ' ticked.
                    n_mes = Month(.Item("vencimento"))
                    n_ano = Year(.Item("vencimento"))
                Else
                    n_mes = If(cmbData.SelectedIndex = 0, Month(.Item("dtemissao")), Month(.Item("dtiniciovig")))
                    n_ano = If(cmbData.SelectedIndex = 0, Year(.Item("dtemissao")), Year(.Item("dtiniciovig")))
                End If

                Select Case wc_auxvarchar
                    Case "Periodo"
                        ' Installment rows add parcelacalculo per installment instead of the
                        ' proposal's premioliquido.
                        adiciona_dataset(n_mes, n_ano, strzeron(n_ano, 4), .Item("parcelacalculo"), 0)
                    Case "Ramo"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeramo"), .Item("parcelacalculo"), .Item("xcodramo"))
                    Case "Seguradora"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeseguradora"), .Item("parcelacalculo"), .Item("xcodseg"))
                    Case "Produtor"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeprodutor"), .Item("parcelacalculo"), .Item("xcodprod"))
                End Select
            End With
        Next i


        ' The refatura rows are bucketed and added the same way as the pessoas rows, so both add
        ' into the same month/series totals.
        For i As Integer = 0 To ds.Tables("refatura").Rows.Count - 1
            With ds.Tables("refatura").Rows(i)
                'Identifica o mês de referência
                If chkDataPessoas.Checked = True Then
                    n_mes = Month(.Item("vencimento"))
                    n_ano = Year(.Item("vencimento"))
                Else
                    n_mes = If(cmbData.SelectedIndex = 0, Month(.Item("dtemissao")), Month(.Item("dtiniciovig")))
                    n_ano = If(cmbData.SelectedIndex = 0, Year(.Item("dtemissao")), Year(.Item("dtiniciovig")))
                End If
                Select Case wc_auxvarchar
                    Case "Periodo"
                        adiciona_dataset(n_mes, n_ano, strzeron(n_ano, 4), .Item("parcelacalculo"), 0)
                    Case "Ramo"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeramo"), .Item("parcelacalculo"), .Item("xcodramo"))
                    Case "Seguradora"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeseguradora"), .Item("parcelacalculo"), .Item("xcodseg"))
                    Case "Produtor"
                        adiciona_dataset(n_mes, n_ano, .Item("nomeprodutor"), .Item("parcelacalculo"), .Item("xcodprod"))
                End Select
            End With
        Next i

        Dim l_localizou As Boolean

        ' Periodo mode is skipped. Only the grouped modes get the zero-padding pass, which gives
        ' every series a point at every month that appears.
        If wc_auxvarchar <> "Periodo" Then

            ' First pass: collects the distinct month identifiers into meses and the distinct
            ' series codes into series.
            For i As Integer = 0 To DsGrafico.grafico_linhas.Rows.Count - 1
                'localizar o mês
                n_mes = -1
                For j As Integer = 0 To DsGrafico1.meses.Rows.Count - 1
                    If DsGrafico.grafico_linhas.Rows(i).Item("identificador") = DsGrafico1.meses.Rows(j).Item("identificador") Then
                        n_mes = i
                        Exit For
                    End If
                Next
                If n_mes = -1 Then
                    DsGrafico1.meses.Rows.Add()
                    DsGrafico1.meses.Rows(DsGrafico1.meses.Rows.Count - 1).Item("identificador") = DsGrafico.grafico_linhas.Rows(i).Item("identificador")
                    DsGrafico1.meses.Rows(DsGrafico1.meses.Rows.Count - 1).Item("descricao") = DsGrafico.grafico_linhas.Rows(i).Item("descricao")
                End If
                'localizar a serie
                n_mes = -1
                For j As Integer = 0 To DsGrafico1.series.Rows.Count - 1
                    If DsGrafico.grafico_linhas.Rows(i).Item("codigo_serie") = DsGrafico1.series.Rows(j).Item("codigo") Then
                        n_mes = i
                        Exit For
                    End If
                Next
                If n_mes = -1 Then
                    DsGrafico1.series.Rows.Add()
                    DsGrafico1.series.Rows(DsGrafico1.series.Rows.Count - 1).Item("codigo") = DsGrafico.grafico_linhas.Rows(i).Item("codigo_serie")
                    DsGrafico1.series.Rows(DsGrafico1.series.Rows.Count - 1).Item("descricao") = DsGrafico.grafico_linhas.Rows(i).Item("serie")
                End If

            Next
            ' Second pass: for each month and series pair with no chart row, adds a zero row. For
            ' example, 2 months, 3 series and 4 existing rows lead to 2 added zero rows. The cost
            ' grows as months × series × chart rows.
            For i As Integer = 0 To DsGrafico1.meses.Rows.Count - 1
                For j As Integer = 0 To DsGrafico1.series.Rows.Count - 1
                    l_localizou = False
                    For k As Integer = 0 To DsGrafico.grafico_linhas.Rows.Count - 1
                        If DsGrafico1.meses.Rows(i).Item("identificador") = DsGrafico.grafico_linhas.Rows(k).Item("identificador") And _
                        DsGrafico1.series.Rows(j).Item("codigo") = DsGrafico.grafico_linhas.Rows(k).Item("codigo_serie") Then
                            l_localizou = True
                        End If
                    Next
                    If l_localizou = False Then
                        DsGrafico.grafico_linhas.Rows.Add()
                        DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("descricao") = DsGrafico1.meses.Rows(i).Item("descricao")
                        DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("valor") = 0
                        DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("serie") = DsGrafico1.series.Rows(j).Item("descricao")
                        DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("codigo_serie") = DsGrafico1.series.Rows(j).Item("codigo")
                        DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("identificador") = DsGrafico1.meses.Rows(i).Item("identificador")
                    End If
                Next j
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Adds one value into grafico_linhas. It first builds the month key and axis text for the
    ''' current mode, then either adds the value to the row with the same identifier and series
    ''' label or appends a new row. Every call to it goes through the three loops in
    ''' cmdFiltar_Click.
    ''' </summary>
    Function adiciona_dataset(ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wc_serie As String, ByVal wn_valor As Double, ByVal wn_codigoserie As Integer) As Boolean
        Dim wc_mesextenso As String
        Dim wc_identificador As String
        Dim wc_descricao As String
        Dim wl_localizou As Boolean = False

        wl_localizou = False

        ' mes_extenso turns the month number into the text shown under the number on the axis
        ' label.
        wc_mesextenso = mes_extenso(wn_mes)

        Select Case wc_auxvarchar
            Case "Periodo"
                ' In Periodo mode the identifier is the month alone, so a March row from any year
                ' lands on the same point, and the year only separates the rows through the series
                ' label.
                wc_descricao = strzeron(wn_mes, 2) & vbCrLf & wc_mesextenso
                wc_identificador = strzeron(wn_mes, 2)
            Case "Ramo"
                wc_descricao = strzeron(wn_ano, 4) & "/" & strzeron(wn_mes, 2) & vbCrLf & wc_mesextenso
                ' The grouped modes put the padded year before the padded month, so the same month
                ' of different years gives different points.
                wc_identificador = strzeron(wn_ano, 4) & strzeron(wn_mes, 2)
            Case "Seguradora"
                wc_descricao = strzeron(wn_ano, 4) & "/" & strzeron(wn_mes, 2) & vbCrLf & wc_mesextenso
                wc_identificador = strzeron(wn_ano, 4) & strzeron(wn_mes, 2)
            Case "Produtor"
                wc_descricao = strzeron(wn_ano, 4) & "/" & strzeron(wn_mes, 2) & vbCrLf & wc_mesextenso
                wc_identificador = strzeron(wn_ano, 4) & strzeron(wn_mes, 2)
        End Select

        'verificar se ja existe
        For k As Integer = 0 To DsGrafico.grafico_linhas.Rows.Count - 1
            With DsGrafico.grafico_linhas.Rows(k)
                If .Item("identificador") = wc_identificador And .Item("serie") = wc_serie Then
                    wl_localizou = True
                    ' Each value is rounded before it is added. Two values of 0.004 each round to
                    ' 0 and add up to 0, where their unrounded sum of 0.008 would round to 0.01.
                    .Item("valor") += Math.Round(wn_valor, 2)
                    Exit For
                End If
            End With
        Next
        If wl_localizou = False Then
            DsGrafico.grafico_linhas.Rows.Add()
            DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("descricao") = wc_descricao
            DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("valor") = Math.Round(wn_valor, 2)
            DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("serie") = wc_serie
            DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("codigo_serie") = wn_codigoserie
            DsGrafico.grafico_linhas.Rows(DsGrafico.grafico_linhas.Rows.Count - 1).Item("identificador") = wc_identificador
        End If

        ' Commits the row state of the whole table after every single addition.
        DsGrafico.grafico_linhas.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' This handler and the five below tie the Enabled state of each combo or date editor to its
    ''' checkbox, so only editors whose filter or bound is active can be edited.
    ''' </summary>
    Private Sub chkRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRamo.CheckedChanged
        cmbRamo.Enabled = chkRamo.Checked
    End Sub

    Private Sub chkSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeguradora.CheckedChanged
        cmbSeguradora.Enabled = chkSeguradora.Checked
    End Sub

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    Private Sub chkGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrupo.CheckedChanged
        cmbGrupo.Enabled = chkGrupo.Checked
    End Sub
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Disposing the form closes it without running any further filter or print code.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sends the current chart to a print preview. The title above it is built from the active
    ''' period bounds and the first parametros row.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        Dim wc_filtro As String = ""
        Dim Link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)

        ' Stretch mode scales the chart to fill the printable page area.
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch


        ' The link prints the chart control exactly as last drawn, so the preview shows the most
        ' recent filter results.
        Link.Component = ChartControl1
        'parte de filtros


        If chkInicio.Checked = True And chkFinal.Checked = True Then
            wc_filtro = wc_filtro & "- Período de " & Format(dteInicio.DateTime, "d") & " até " & Format(dteFinal.DateTime, "d")
        ElseIf chkInicio.Checked = True Then
            wc_filtro = wc_filtro & "- A partir de " & Format(dteInicio.DateTime, "d")
        ElseIf chkFinal.Checked = True Then
            wc_filtro = wc_filtro & "- Até " & Format(dteFinal.DateTime, "d")
        End If
        ' The title is kept in the shared wc_auxtitulogrid instead of being passed to the link,
        ' and Rows(0) needs at least one row in parametros.
        wc_auxtitulogrid = "Evolução da Produção " & wc_filtro & vbCrLf & ds.Tables("parametros").Rows(0).Item("nome")

        ' Each click builds a new link, so the handler is attached once for each preview.
        AddHandler Link.CreateMarginalHeaderArea, New DevExpress.XtraPrinting.CreateAreaEventHandler(AddressOf Link_CreateMarginalHeaderArea)
        Link.Margins.Left = 40
        Link.Margins.Right = 40

        ' The shared wl_landscape flag is set together with the link's own Landscape property.
        wl_landscape = True
        Link.Landscape = True
        Link.CreateDocument()
        Link.ShowPreview()
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Sets the shared wc_formhelp to this form's name before frmHelp is shown, so the help
        ' form can see which form asked for it.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
