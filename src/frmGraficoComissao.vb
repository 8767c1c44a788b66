' Sums commission installments from com_parcelas over an optional date range and charts the totals
' grouped by ramos, seguradoras, produtores or gruposproposta, as chosen in cmbTipo.
' cmdFiltrar_Click checks the dates with consiste_filtro, clears the working tables and calls one
' filtra_ function. Each filtra_ function runs a grouped OleDb query into the comissoes table of
' the form-level ds, then copies the rows into DsGrafico.comissoes with a label, a value and a
' percentage of the total. optReceber switches every query between status 0 rows summed on valor
' and filtered by data, and status 1 rows summed on vlrecebido and filtered by dtrecebimento.
' cmdImprimir_Click prints ChartControl1 in landscape under a title built from the chosen dates
' and a nome read from ds.
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts

Public Class frmGraficoComissao
    ''' <summary>
    ''' ds keeps query results between calls: comissoes and extras are refilled on each Filtrar
    ''' click, and parametros is read again when printing.
    ''' </summary>
    Private ds As New DataSet

    ''' <summary>
    ''' Creates the three ds tables the filters use and empties the chart data. Both date bounds
    ''' start checked but blank, so a first Filtrar click without picked dates is stopped by
    ''' consiste_filtro.
    ''' </summary>
    Private Sub frmGraficoComissao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = New Point(wn_widthform, wn_heightform)
        Call CenterToParent()

        Call criar_tabela("comissoes", ds)
        Call criar_tabela("extras", ds)
        Call criar_tabela("parametros", ds)

        DsGrafico.comissoes.Rows.Clear()

        chkInicio.Checked = True
        chkFinal.Checked = True
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing

        ' Index 0 selects the ramos grouping and optReceber selects the status 0 rows, so these
        ' are the defaults on opening.
        cmbTipo.SelectedIndex = 0
        optReceber.Checked = True

    End Sub

    ''' <summary>
    ''' Validation runs before anything is cleared, so when consiste_filtro fails the previous chart
    ''' and grid are left as they were.
    ''' </summary>
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click

        If Not consiste_filtro() Then
            Exit Sub
        End If

        ' These tables must start empty. Fill appends to existing rows, and each filtra_ function
        ' addresses chart rows by the same index as the query rows.
        ds.Tables("comissoes").Clear()
        ds.Tables("extras").Clear()
        DsGrafico.comissoes.Rows.Clear()

        ' Indexes 0 to 3 map to ramos, seguradoras, produtores and gruposproposta. Any other index
        ' leaves all three tables empty.
        Select Case cmbTipo.SelectedIndex
            Case 0
                Call filtra_ramo()
            Case 1
                Call filtra_seguradora()
            Case 2
                Call filtra_produtor()
            Case 3
                Call filtra_grupo()
        End Select

        ' The title total comes from the grid's summary of column valor, not from a filter's
        ' lc_total. The "###,###,##0.00" pattern gives two decimals with group separators, so
        ' 1234567.5 shows as 1,234,567.50 under a comma-grouping culture.
        ChartControl1.Titles.Item(0).Text = "Valor Total: " & Format(Me.GridView1.Columns("valor").SummaryItem.SummaryValue, "###,###,##0.00")

    End Sub

    ''' <summary>
    ''' Totals com_parcelas per ramos by joining through seg_proposta and seg_pasta and loads the
    ''' result into ds comissoes. It then builds one DsGrafico.comissoes row per ramo, holding its
    ''' share of the grand total.
    ''' </summary>
    Public Function filtra_ramo()
        Dim mcomando As Data.OleDb.OleDbCommand
        Dim mdata As Data.OleDb.OleDbDataAdapter
        Dim mwhere As String
        '--------------------------------------------------------------------------------------------------------------------
        Dim mfrom As String
        ' Inner joins drop any installment whose proposal, pasta or ramo has no matching row, so
        ' such values are left out of every total.
        mfrom = "from ((com_parcelas inner join seg_proposta " & _
                "on com_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta " & _
                "on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos " & _
                "on seg_pasta.codramo=ramos.codramo"
        '------
        mcomando = New Data.OleDb.OleDbCommand
        mcomando.Connection = cn

        ' The two branches differ only in the status value, the summed column and the date column
        ' the range applies to. The grouping is the same in both.
        If optReceber.Checked Then
            mwhere = "com_parcelas.status=0"
            mcomando.CommandText = "select ramos.codramo,ramos.nomeramo,sum(com_parcelas.valor) as valortotal " & mfrom & _
                                   " where com_parcelas.data >= @pinicio and com_parcelas.data <= @pfinal and " & mwhere & _
                                   " group by ramos.codramo,ramos.nomeramo"
        Else
            mwhere = "com_parcelas.status=1"
            mcomando.CommandText = "select ramos.codramo,ramos.nomeramo,sum(com_parcelas.vlrecebido) as valortotal " & mfrom & _
                                   " where com_parcelas.dtrecebimento >= @pinicio and com_parcelas.dtrecebimento <= @pfinal and " & mwhere & _
                                   " group by ramos.codramo,ramos.nomeramo"
        End If


        ' OleDb binds parameters by position, not by name, so they are added in the order @pinicio
        ' and @pfinal appear in the command text.
        With mcomando.Parameters
            .Add("pinicio", Data.OleDb.OleDbType.Date)
            .Add("pfinal", Data.OleDb.OleDbType.Date)
        End With

        ' An unchecked bound is replaced by a far date so that one SQL text serves open ranges.
        ' CDate reads these literals with the current culture, and "31/12/2150" parses only where
        ' the day comes first.
        If chkInicio.Checked Then
            mcomando.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            mcomando.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked Then
            mcomando.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            mcomando.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        ' The connection opened here stays open through the parametros load and is closed after
        ' it, so both reads share it.
        Call abrir_cn()

        mdata = New Data.OleDb.OleDbDataAdapter(mcomando)
        mdata.Fill(ds.Tables("comissoes"))

        ' The call passes ds and "parametros". cmdImprimir_Click later reads nome from the first
        ' row of ds.Tables("parametros") for the printed title.
        Call carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()

        '--------------------------------------------------------------------------------------

        Dim vloop As Integer
        Dim lc_total As Single
        Dim rw As DataRow
        ' lc_total must cover every row before any percentage can be computed, so the percentages
        ' are set in a separate second loop.
        lc_total = 0
        For vloop = 0 To ds.Tables("comissoes").Rows.Count - 1
            rw = ds.Tables("comissoes").Rows(vloop)
            lc_total = lc_total + rw("VALORTOTAL")

            ' The row added here is read back as Rows(vloop), so DsGrafico.comissoes must be empty
            ' when the loop starts. cmdFiltrar_Click clears it first.
            DsGrafico.comissoes.Rows.Add()

            ' descricao gets the percentage and value appended in the next loop, while
            ' descricaogrid keeps the bare name.
            DsGrafico.comissoes.Rows(vloop)("descricao") = rw("NOMERAMO")
            DsGrafico.comissoes.Rows(vloop)("descricaogrid") = rw("NOMERAMO")
            DsGrafico.comissoes.Rows(vloop)("valor") = rw("VALORTOTAL")

            rw = Nothing
        Next

        For vloop = 0 To DsGrafico.comissoes.Rows.Count - 1
            ' Example: values 750 and 250 give lc_total 1000 and PERCENTUAL 75 and 25. Math.Round
            ' rounds halves to even, so rounded shares need not add up to exactly 100.
            DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") = Math.Round((DsGrafico.comissoes.Rows(vloop)("valor") * 100) / lc_total, 2)

            ' Continuing the example, the 750 row's descricao becomes its name followed by " = 75
            ' % = 750.00".
            DsGrafico.comissoes.Rows(vloop)("descricao") = DsGrafico.comissoes.Rows(vloop)("descricao") & " = " & _
                                                           DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") & " % = " & _
                                                           Format(DsGrafico.comissoes.Rows(vloop)("valor"), "###,###,##0.00")

        Next


        Return True

    End Function

    ''' <summary>
    ''' Follows the same flow as filtra_ramo. It joins com_parcelas to seguradoras through
    ''' seg_proposta.codseg and labels each row with seguradoras.descricao.
    ''' </summary>
    Function filtra_seguradora()
        Dim mcomando As Data.OleDb.OleDbCommand
        Dim mdata As Data.OleDb.OleDbDataAdapter
        Dim mwhere As String
        '--------------------------------------------------------------------------------------------------------------------
        Dim mfrom As String
        mfrom = "from (com_parcelas inner join seg_proposta " & _
                "on com_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seguradoras " & _
                "on seg_proposta.codseg=seguradoras.codseg"
        '------
        mcomando = New Data.OleDb.OleDbCommand
        mcomando.Connection = cn

        If optReceber.Checked Then
            mwhere = "com_parcelas.status=0"
            mcomando.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(com_parcelas.valor) as valortotal " & mfrom & _
                                   " where com_parcelas.data >= @pinicio and com_parcelas.data <= @pfinal and " & mwhere & _
                                   " group by seguradoras.codseg,seguradoras.descricao"
        Else
            mwhere = "com_parcelas.status=1"
            mcomando.CommandText = "select seguradoras.codseg,seguradoras.descricao,sum(com_parcelas.vlrecebido) as valortotal " & mfrom & _
                                   " where com_parcelas.dtrecebimento >= @pinicio and com_parcelas.dtrecebimento <= @pfinal and " & mwhere & _
                                   " group by seguradoras.codseg,seguradoras.descricao"
        End If


        With mcomando.Parameters
            .Add("pinicio", Data.OleDb.OleDbType.Date)
            .Add("pfinal", Data.OleDb.OleDbType.Date)
        End With

        If chkInicio.Checked Then
            mcomando.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            mcomando.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked Then
            mcomando.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            mcomando.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        Call abrir_cn()

        mdata = New Data.OleDb.OleDbDataAdapter(mcomando)
        mdata.Fill(ds.Tables("comissoes"))

        Call carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()

        '--------------------------------------------------------------------------------------

        Dim vloop As Integer
        Dim lc_total As Single
        Dim rw As DataRow
        lc_total = 0
        ' "DESCRICAO" and "descricao" reach the same column, because DataRow column lookup ignores
        ' case when the name is unique.
        For vloop = 0 To ds.Tables("comissoes").Rows.Count - 1
            rw = ds.Tables("comissoes").Rows(vloop)
            lc_total = lc_total + rw("VALORTOTAL")

            DsGrafico.comissoes.Rows.Add()

            DsGrafico.comissoes.Rows(vloop)("descricao") = rw("DESCRICAO")
            DsGrafico.comissoes.Rows(vloop)("descricaogrid") = rw("descricao")
            DsGrafico.comissoes.Rows(vloop)("valor") = rw("VALORTOTAL")

            rw = Nothing
        Next

        For vloop = 0 To DsGrafico.comissoes.Rows.Count - 1
            DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") = Math.Round((DsGrafico.comissoes.Rows(vloop)("valor") * 100) / lc_total, 2)

            DsGrafico.comissoes.Rows(vloop)("descricao") = DsGrafico.comissoes.Rows(vloop)("descricao") & " = " & _
                                                           DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") & " % = " & _
                                                           Format(DsGrafico.comissoes.Rows(vloop)("valor"), "###,###,##0.00")

        Next

        Return True

    End Function

    ''' <summary>
    ''' Totals per producer from two queries. Parcels with rateioigual='S' are split among producers
    ''' by com_rateio.porcentagem, and parcels with rateioigual='N' and parcelaextra='S' go whole to
    ''' the producer in codprodextra. The second result goes into ds extras and is merged into
    ''' comissoes by CODPROD before the chart rows are built.
    ''' </summary>
    Function filtra_produtor()
        '----------------------------------------------------------------------------
        '           PRIMEIRA PARTE ---> PRODUTOR RECEBENDO POR RATEIO IGUAL
        '----------------------------------------------------------------------------
        Dim mcomando As Data.OleDb.OleDbCommand
        Dim mdata As Data.OleDb.OleDbDataAdapter
        Dim mfrom As String
        Dim mwhere As String
        '--------------------------------------------------------------------------------------------------------------------
        mfrom = "from (com_rateio inner join com_parcelas " & _
                "on com_rateio.chaveproposta=com_parcelas.chaveproposta and " & _
                "com_rateio.chavefatura=com_parcelas.chavefatura and " & _
                "com_rateio.seq=com_parcelas.seq) inner join produtores " & _
                "on com_rateio.codprod=produtores.codprod"
        '------
        mcomando = New Data.OleDb.OleDbCommand
        mcomando.Connection = cn

        ' Both status branches apply the same percentage split. Only the summed column and the
        ' date column change.
        If optReceber.Checked Then
            mwhere = "com_parcelas.status=0"
            mcomando.CommandText = "select produtores.codprod,produtores.nome,sum(com_parcelas.valor * com_rateio.porcentagem / 100) as valortotal " & mfrom & _
                                   " where rateioigual='S' and com_parcelas.data >= @pinicio and com_parcelas.data <= @pfinal and " & mwhere & _
                                   " group by produtores.codprod,produtores.nome"
        Else
            mwhere = "com_parcelas.status=1"
            mcomando.CommandText = "select produtores.codprod,produtores.nome,sum(com_parcelas.vlrecebido * com_rateio.porcentagem / 100) as valortotal " & mfrom & _
                                   " where rateioigual='S' and com_parcelas.dtrecebimento >= @pinicio and com_parcelas.dtrecebimento <= @pfinal and " & mwhere & _
                                   " group by produtores.codprod,produtores.nome"
        End If


        With mcomando.Parameters
            .Add("pinicio", Data.OleDb.OleDbType.Date)
            .Add("pfinal", Data.OleDb.OleDbType.Date)
        End With

        If chkInicio.Checked Then
            mcomando.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            mcomando.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked Then
            mcomando.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            mcomando.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        '------------------------------------------------------------------------------
        '   SEGUNDA PARTE --> PRODUTOR RECEBENDO POR QUALQUER OUTRO RATEIO
        '------------------------------------------------------------------------------
        Dim mcomandoextra As Data.OleDb.OleDbCommand
        '--------------------------------------------------------------------------------------------------------------------
        mfrom = "from com_parcelas inner join produtores " & _
                "on com_parcelas.codprodextra=produtores.codprod"
        '------
        mcomandoextra = New Data.OleDb.OleDbCommand
        mcomandoextra.Connection = cn

        If optReceber.Checked Then
            mwhere = "com_parcelas.status=0"
            mcomandoextra.CommandText = "select produtores.codprod,produtores.nome,sum(com_parcelas.valor) as valortotal " & mfrom & _
                                   " where rateioigual='N' and parcelaextra='S' and com_parcelas.data >= @pinicio and com_parcelas.data <= @pfinal and " & mwhere & _
                                   " group by produtores.codprod,produtores.nome"
        Else
            mwhere = "com_parcelas.status=1"
            mcomandoextra.CommandText = "select produtores.codprod,produtores.nome,sum(com_parcelas.vlrecebido) as valortotal " & mfrom & _
                                   " where rateioigual='N' and parcelaextra='S' and com_parcelas.dtrecebimento >= @pinicio and com_parcelas.dtrecebimento <= @pfinal and " & mwhere & _
                                   " group by produtores.codprod,produtores.nome"
        End If


        ' Each command carries its own parameter pair, so the same bounds are set again here for
        ' the second query.
        With mcomandoextra.Parameters
            .Add("pinicio", Data.OleDb.OleDbType.Date)
            .Add("pfinal", Data.OleDb.OleDbType.Date)
        End With

        If chkInicio.Checked Then
            mcomandoextra.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            mcomandoextra.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked Then
            mcomandoextra.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            mcomandoextra.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        ' Both adapters run while this single connection is open. comissoes receives the rateio
        ' totals and extras receives the codprodextra totals.
        Call abrir_cn()

        mdata = New Data.OleDb.OleDbDataAdapter(mcomando)
        mdata.Fill(ds.Tables("comissoes"))

        mdata = New Data.OleDb.OleDbDataAdapter(mcomandoextra)
        mdata.Fill(ds.Tables("extras"))

        Call carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()

        '--------------------------------------------------------------------------------------

        Dim vloop As Integer
        Dim lc_total As Single
        Dim rw As DataRow
        Dim lc_existeextra As Boolean
        Dim vloop1 As Integer

        lc_total = 0

        ' Merges extras into comissoes. A producer already present gets the extra added to its
        ' total, and the inner search stops at the first match; otherwise a new row is appended.
        ' Example: comissoes with producer 7 at 150, and extras with 7 at 50 and 9 at 20, end as 7
        ' at 200 plus a new row for 9 at 20.
        For vloop = 0 To ds.Tables("extras").Rows.Count - 1
            rw = ds.Tables("extras").Rows(vloop)
            lc_existeextra = False

            For vloop1 = 0 To ds.Tables("comissoes").Rows.Count - 1
                If rw("CODPROD") = ds.Tables("comissoes").Rows(vloop1)("CODPROD") Then
                    lc_existeextra = True
                    ds.Tables("comissoes").Rows(vloop1)("VALORTOTAL") = CDec(ds.Tables("comissoes").Rows(vloop1)("VALORTOTAL")) + CDec(rw("VALORTOTAL"))
                    Exit For
                End If
            Next

            If Not (lc_existeextra) Then
                ' The appended row fills only CODPROD, NOME and VALORTOTAL, the three columns read
                ' by the loops that follow.
                ds.Tables("comissoes").Rows.Add()
                ds.Tables("comissoes").Rows(ds.Tables("comissoes").Rows.Count - 1)("CODPROD") = rw("CODPROD")
                ds.Tables("comissoes").Rows(ds.Tables("comissoes").Rows.Count - 1)("NOME") = rw("NOME")
                ds.Tables("comissoes").Rows(ds.Tables("comissoes").Rows.Count - 1)("VALORTOTAL") = CSng(rw("VALORTOTAL"))
            End If

            rw = Nothing
        Next

        ' Chart rows are built only after the merge, so each CODPROD gets one chart row. With the
        ' example above, lc_total is 220 and the shares round to 90.91 and 9.09.
        For vloop = 0 To ds.Tables("comissoes").Rows.Count - 1
            rw = ds.Tables("comissoes").Rows(vloop)
            lc_total = lc_total + rw("VALORTOTAL")

            DsGrafico.comissoes.Rows.Add()

            DsGrafico.comissoes.Rows(vloop)("descricao") = rw("NOME")
            DsGrafico.comissoes.Rows(vloop)("descricaogrid") = rw("nome")
            DsGrafico.comissoes.Rows(vloop)("valor") = rw("VALORTOTAL")

            rw = Nothing
        Next


        For vloop = 0 To DsGrafico.comissoes.Rows.Count - 1
            DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") = Math.Round((DsGrafico.comissoes.Rows(vloop)("valor") * 100) / lc_total, 2)

            DsGrafico.comissoes.Rows(vloop)("descricao") = DsGrafico.comissoes.Rows(vloop)("descricao") & " = " & _
                                                           DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") & " % = " & _
                                                           Format(DsGrafico.comissoes.Rows(vloop)("valor"), "###,###,##0.00")

        Next

        Return True

    End Function

    ''' <summary>
    ''' Follows the same flow as filtra_ramo. It joins com_parcelas to gruposproposta through
    ''' seg_proposta.codigogrupo and labels each row with descricaogrupo.
    ''' </summary>
    Function filtra_grupo()
        Dim mcomando As Data.OleDb.OleDbCommand
        Dim mdata As Data.OleDb.OleDbDataAdapter
        Dim mwhere As String
        '--------------------------------------------------------------------------------------------------------------------
        Dim mfrom As String
        ' Inner joins leave out installments whose proposal has no matching gruposproposta row.
        mfrom = "from (com_parcelas inner join seg_proposta " & _
                "on com_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join gruposproposta " & _
                "on seg_proposta.codigogrupo=gruposproposta.codigogrupo"
        '------
        mcomando = New Data.OleDb.OleDbCommand
        mcomando.Connection = cn

        If optReceber.Checked Then
            mwhere = "com_parcelas.status=0"
            mcomando.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(com_parcelas.valor) as valortotal " & mfrom & _
                                   " where com_parcelas.data >= @pinicio and com_parcelas.data <= @pfinal and " & mwhere & _
                                   " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
        Else
            mwhere = "com_parcelas.status=1"
            mcomando.CommandText = "select gruposproposta.codigogrupo,gruposproposta.descricaogrupo,sum(com_parcelas.vlrecebido) as valortotal " & mfrom & _
                                   " where com_parcelas.dtrecebimento >= @pinicio and com_parcelas.dtrecebimento <= @pfinal and " & mwhere & _
                                   " group by gruposproposta.codigogrupo,gruposproposta.descricaogrupo"
        End If


        With mcomando.Parameters
            .Add("pinicio", Data.OleDb.OleDbType.Date)
            .Add("pfinal", Data.OleDb.OleDbType.Date)
        End With

        If chkInicio.Checked Then
            mcomando.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            mcomando.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked Then
            mcomando.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            mcomando.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        Call abrir_cn()

        mdata = New Data.OleDb.OleDbDataAdapter(mcomando)
        mdata.Fill(ds.Tables("comissoes"))

        Call carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()

        '--------------------------------------------------------------------------------------

        Dim vloop As Integer
        Dim lc_total As Single
        Dim rw As DataRow
        lc_total = 0
        For vloop = 0 To ds.Tables("comissoes").Rows.Count - 1
            rw = ds.Tables("comissoes").Rows(vloop)
            lc_total = lc_total + rw("VALORTOTAL")

            DsGrafico.comissoes.Rows.Add()

            DsGrafico.comissoes.Rows(vloop)("descricao") = rw("descricaogrupo")
            DsGrafico.comissoes.Rows(vloop)("descricaogrid") = rw("descricaogrupo")
            DsGrafico.comissoes.Rows(vloop)("valor") = rw("VALORTOTAL")

            rw = Nothing
        Next

        For vloop = 0 To DsGrafico.comissoes.Rows.Count - 1
            DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") = Math.Round((DsGrafico.comissoes.Rows(vloop)("valor") * 100) / lc_total, 2)

            DsGrafico.comissoes.Rows(vloop)("descricao") = DsGrafico.comissoes.Rows(vloop)("descricao") & " = " & _
                                                           DsGrafico.comissoes.Rows(vloop)("PERCENTUAL") & " % = " & _
                                                           Format(DsGrafico.comissoes.Rows(vloop)("valor"), "###,###,##0.00")

        Next

        Return True

    End Function

    ''' <summary>
    ''' A checked bound with no date shows a message, moves focus to that editor and returns False,
    ''' so no query runs. Unchecked bounds are not inspected, because the filters then use the far
    ''' default dates.
    ''' </summary>
    Function consiste_filtro() As Boolean
        If chkInicio.Checked Then
            If dteInicio.EditValue = Nothing Then
                Call mensagem("Data de início do período inválida.")
                dteInicio.Focus()
                Return False
            End If
        End If

        If chkFinal.Checked Then
            If dteFinal.EditValue = Nothing Then
                Call mensagem("Data de final do período inválida.")
                dteFinal.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' The editor is usable only while its bound is active. A date left in a disabled editor stays
    ''' there but is ignored by the filters.
    ''' </summary>
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    ''' <summary>
    ''' Disposing the form closes it and releases its controls.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Prints ChartControl1 through a PrintableComponentLink, stretched to the page, in landscape
    ''' with left and right margins of 40, and opens the preview.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        Dim lc_titulo As String
        lc_titulo = ""

        Dim link As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())

        ChartControl1.OptionsPrint.SizeMode = PrintSizeMode.Stretch
        link.Component = ChartControl1

        ' Only checked bounds appear in the title, each in the short date format "d". With neither
        ' checked, the title has no period part.
        If chkInicio.Checked And chkFinal.Checked Then
            lc_titulo = lc_titulo & "- Período de " & Format(dteInicio.DateTime, "d") & " até " & Format(dteFinal.DateTime, "d")
        ElseIf chkInicio.Checked Then
            lc_titulo = lc_titulo & "- A partir de " & Format(dteInicio.DateTime, "d")
        ElseIf chkFinal.Checked Then
            lc_titulo = lc_titulo & "- Até " & Format(dteFinal.DateTime, "d")
        End If

        ' lc_nome stays empty when ds parametros has no rows.
        Dim lc_nome As String = ""
        If ds.Tables("parametros").Rows.Count > 0 Then
            lc_nome = ds.Tables("parametros").Rows(0).Item("nome").ToString
        End If
        ' Example: with only chkInicio checked, the text is "Gráfico de Comissão - A partir de "
        ' plus the start date, then a line break and the nome.
        wc_auxtitulogrid = "Gráfico de Comissão " & lc_titulo & vbCrLf & lc_nome

        ' wc_auxtitulogrid and wl_landscape are set before the header handler is attached and the
        ' document is created, so they hold this report's values when CreateDocument runs.
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        link.Margins.Left = 40
        link.Margins.Right = 40

        wl_landscape = True
        link.Landscape = True

        link.CreateDocument()
        link.ShowPreview()

    End Sub

    ''' <summary>
    ''' wc_formhelp is set before frmHelp.Show, so it already holds this form's trimmed name when
    ''' the help form opens.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
