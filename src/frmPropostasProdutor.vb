''' <summary>
''' Builds a report of proposal and claim counts, either per producer or per group, over an optional
''' date range, and writes it into DsDevFinanceiro.propostas_produtor. Load creates five working
''' tables in the form's DataSet ds and leaves both date bounds checked but empty. The Filtrar click
''' checks that each enabled bound has a date, then calls filtrar_produtor or filtrar_grupo. Each of
''' these runs three queries, fills the propostas, vencendo and sinistro tables, and merges them
''' into one output row per code. It then adds a productive total, looks up a display name and turns
''' the remaining nulls into zeros. Both modes put the code in the codprod column and the name in
''' produtor, so only the first grid column's caption changes between them.
''' </summary>
Public Class frmPropostasProdutor

    ' classe para calcular propostas/sinistros por produtor!
    Dim ds As New DataSet

    ''' <summary>
    ''' Runs once when the form opens. It empties the output table and creates the working tables
    ''' that the filter methods later clear and fill. Both bounds start checked but empty, so a date
    ''' must be picked for each (or its box unchecked) before the first filter succeeds.
    ''' </summary>
    Private Sub frmPropostasProdutor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        DsDevFinanceiro.propostas_produtor.Rows.Clear()
        ' The filter methods find these tables by name, so they must exist before the first click.
        ' "produtores" and "grupos" are filled by the carrega helpers, and the other three by data
        ' adapters.
        criar_tabela("propostas", ds)
        criar_tabela("vencendo", ds)
        criar_tabela("sinistro", ds)
        criar_tabela("produtores", ds)
        criar_tabela("grupos", ds)
        chkInicio.Checked = True
        chkFinal.Checked = True
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        dteInicio.Enabled = True
        dteFinal.Enabled = True

        ' Producer mode is the default. Both cmdFiltrar and cmdImprimir read this option to choose
        ' between the producer report and the group report.
        optProdutor.Checked = True
    End Sub

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click

        ' A checked bound must hold a date. An unchecked bound is replaced by a far-off default
        ' inside the filter methods, so it is not validated here. The first bound that fails stops
        ' the click before any query runs.
        If chkInicio.Checked AndAlso dteInicio.EditValue = Nothing Then
            mensagem("Data de início do período inválida.")
            dteInicio.Focus()
            Exit Sub
        ElseIf chkFinal.Checked AndAlso dteFinal.EditValue = Nothing Then
            mensagem("Data de final do período inválida.")
            dteFinal.Focus()
            Exit Sub
        End If

        ' Both filter methods write codes into codprod and names into produtor, so only the first
        ' column's caption has to follow the mode.
        If optProdutor.Checked Then
            filtrar_produtor()
            GridView1.Columns(0).Caption = "Produtor"
        Else
            filtrar_grupo()
            GridView1.Columns(0).Caption = "Grupo"
        End If

    End Sub

    ''' <summary>
    ''' Producer report. Fetches three grouped result sets for the range and merges them into one
    ''' output row per codprod using a linear search. It then derives the productive total, attaches
    ''' the producer's name and zeroes any count no query supplied. Always returns True; any failure
    ''' propagates as an exception, since nothing here catches it.
    ''' </summary>
    Public Function filtrar_produtor()

        Dim inicio, final As Date

        Dim cmd, cmd_finalizadas, cmd_sinistro As OleDb.OleDbCommand

        Dim num As Integer

        Dim row As DataRow


        ' An unchecked bound becomes an open end. The literal strings are written day first, so
        ' their implicit conversion to Date relies on the current culture reading them that way,
        ' which gives a range from 1850 to 2150.
        If chkInicio.Checked Then
            inicio = dteInicio.DateTime
        Else
            inicio = "01/01/1850"
        End If
        If chkFinal.Checked Then
            final = dteFinal.DateTime
        Else
            final = "31/12/2150"
        End If


        ' Discards earlier results, so a second filter with a different range never merges into
        ' old output rows or old working data.
        DsDevFinanceiro.propostas_produtor.Rows.Clear()
        ds.Tables("propostas").Rows.Clear()
        ds.Tables("vencendo").Rows.Clear()
        ds.Tables("sinistro").Rows.Clear()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Counts proposals whose validity starts within the range, one row per (codprod,
        ' tipoproposta) pair. OleDb binds parameters by position, not by name, so the two Add
        ' calls must stay in the same order as the placeholders in the text.
        cmd.CommandText = "select codprod,tipoproposta,count(chaveproposta) as total from seg_proposta where dtiniciovig >= @pinivio and dtiniciovig <= @pfinal group by codprod,tipoproposta order by codprod"
        cmd.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmd.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmd.Parameters("pinicio").Value = inicio
        cmd.Parameters("pfinal").Value = final

        cmd_finalizadas = New OleDb.OleDbCommand
        cmd_finalizadas.Connection = cn
        ' Returns one row per distinct origem per producer, among proposals whose validity ends in
        ' the range, whose tipoproposta is not 4, whose status is 1 or 2 and whose automatica is
        ' 'N'. The merge loop counts these rows, so vencendo counts distinct origem values, not
        ' proposals.
        cmd_finalizadas.CommandText = "select origem,codprod from seg_proposta where dtfinalvig >= @pinivio and dtfinalvig <= @pfinal and tipoproposta<>4 and (status=1 or status=2) and automatica='N' group by origem,codprod order by codprod"
        cmd_finalizadas.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmd_finalizadas.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmd_finalizadas.Parameters("pinicio").Value = inicio
        cmd_finalizadas.Parameters("pfinal").Value = final

        cmd_sinistro = New OleDb.OleDbCommand
        cmd_sinistro.Connection = cn
        ' Counts claims whose dtaviso falls in the range, credited to the producer of each claim's
        ' proposal. Claims with no matching proposal drop out of the inner join.
        cmd_sinistro.CommandText = "select seg_proposta.codprod,count(sinistro_processo.chavesinistro) as total from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chaveproposta where dtaviso >= @pinivio and dtaviso <= @pfinal group by seg_proposta.codprod"
        cmd_sinistro.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmd_sinistro.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmd_sinistro.Parameters("pinicio").Value = inicio
        cmd_sinistro.Parameters("pfinal").Value = final


        DsDevFinanceiro.propostas_produtor.Rows.Clear()
        ' The connection is opened once for the three fills and the name load, and closed before
        ' the in-memory merge starts.
        abrir_cn()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("propostas"))
        da = New OleDb.OleDbDataAdapter(cmd_finalizadas)
        da.Fill(ds.Tables("vencendo"))
        da = New OleDb.OleDbDataAdapter(cmd_sinistro)
        da.Fill(ds.Tables("sinistro"))

        'carrega produtores
        carrega_tabela_cm("produtores", "produtores", "codprod", ds, "select codprod,nome from produtores")

        cn.Close()

        ' First merge pass. Each (producer, type) row finds or creates that producer's output row
        ' and stores its total in the column for its type. For example, rows (7,1,10) and (7,2,3)
        ' give producer 7 novos 10 and renovacoes 3. A type outside 1 to 4 still creates the row
        ' but sets no count.
        For i = 0 To ds.Tables("propostas").Rows.Count - 1

            row = ds.Tables("propostas").Rows(i)
            num = -1

            ' Linear search by code, repeated for every input row, so the cost grows with output
            ' rows times input rows. num stays -1 when no output row has this code yet.
            For j = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
                If row("codprod") = DsDevFinanceiro.propostas_produtor.Rows(j)("codprod") Then
                    num = j
                    Exit For
                End If
            Next

            If num = -1 Then
                ' The new row is appended at the end, so its index is Count - 1.
                DsDevFinanceiro.propostas_produtor.Rows.Add()
                num = DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            End If

            DsDevFinanceiro.propostas_produtor.Rows(num)("codprod") = row("codprod")

            Select Case row("tipoproposta")
                Case 1
                    DsDevFinanceiro.propostas_produtor.Rows(num)("novos") = row("total")
                Case 2
                    DsDevFinanceiro.propostas_produtor.Rows(num)("renovacoes") = row("total")
                Case 3
                    DsDevFinanceiro.propostas_produtor.Rows(num)("endossos") = row("total")
                Case 4
                    DsDevFinanceiro.propostas_produtor.Rows(num)("cancelamentos") = row("total")
            End Select

        Next

        ' Second pass. Each result row adds one to vencendo, starting at 1 while the column is
        ' still null. For example, producer 7 with origem values A, A and B yields two rows, so
        ' vencendo becomes 2.
        For i = 0 To ds.Tables("vencendo").Rows.Count - 1

            row = ds.Tables("vencendo").Rows(i)
            num = -1

            For j = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
                If row("codprod") = DsDevFinanceiro.propostas_produtor.Rows(j)("codprod") Then
                    num = j
                    Exit For
                End If
            Next

            If num = -1 Then
                DsDevFinanceiro.propostas_produtor.Rows.Add()
                num = DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            End If

            DsDevFinanceiro.propostas_produtor.Rows(num)("codprod") = row("codprod")

            If IsDBNull(DsDevFinanceiro.propostas_produtor.Rows(num)("vencendo")) Then
                DsDevFinanceiro.propostas_produtor.Rows(num)("vencendo") = 1
            Else
                DsDevFinanceiro.propostas_produtor.Rows(num)("vencendo") += 1
            End If

        Next

        ' Third pass. The query already returns one total per producer, so the total is assigned
        ' rather than accumulated.
        For i = 0 To ds.Tables("sinistro").Rows.Count - 1

            row = ds.Tables("sinistro").Rows(i)
            num = -1

            For j = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
                If row("codprod") = DsDevFinanceiro.propostas_produtor.Rows(j)("codprod") Then
                    num = j
                    Exit For
                End If
            Next

            If num = -1 Then
                DsDevFinanceiro.propostas_produtor.Rows.Add()
                num = DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            End If

            DsDevFinanceiro.propostas_produtor.Rows(num)("codprod") = row("codprod")
            DsDevFinanceiro.propostas_produtor.Rows(num)("sinistros") = row("total")

        Next

        ' Final pass over every output row, including rows created only by the vencendo or
        ' sinistro passes.
        For i = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            With DsDevFinanceiro.propostas_produtor.Rows(i)
                ' produtivas adds the new, renewal and endorsement counts and leaves out
                ' cancellations. It is computed before the null columns below are set to zero, so
                ' each term goes through nulo_zero. With novos 10, renovacoes 3 and a null
                ' endossos, the result is 13.
                .Item("produtivas") = nulo_zero(.Item("novos")) + nulo_zero(.Item("renovacoes")) + nulo_zero(.Item("endossos"))

                'verifica o nome do produtor
                For j = 0 To ds.Tables("produtores").Rows.Count - 1
                    ' If no producer matches the code, produtor stays null.
                    If .Item("codprod") = ds.Tables("produtores").Rows(j)("codprod") Then
                        .Item("produtor") = ds.Tables("produtores").Rows(j)("nome")
                        Exit For
                    End If
                Next

                ' Counts that no query provided are set to 0, so every count column holds a
                ' number.
                If IsDBNull(.Item("novos")) Then .Item("novos") = 0
                If IsDBNull(.Item("renovacoes")) Then .Item("renovacoes") = 0
                If IsDBNull(.Item("endossos")) Then .Item("endossos") = 0
                If IsDBNull(.Item("cancelamentos")) Then .Item("cancelamentos") = 0
                If IsDBNull(.Item("vencendo")) Then .Item("vencendo") = 0
                If IsDBNull(.Item("sinistros")) Then .Item("sinistros") = 0
                If IsDBNull(.Item("produtivas")) Then .Item("produtivas") = 0
            End With
        Next

        Return True

    End Function

    ''' <summary>
    ''' Group report. Runs the same three queries and merge as filtrar_produtor, but keyed by
    ''' codigogrupo. The group code goes into the codprod output column and the group description
    ''' into produtor, so the grid and the print code need no changes.
    ''' </summary>
    Public Function filtrar_grupo()

        Dim inicio, final As Date

        Dim cmd, cmd_finalizadas, cmd_sinistro As OleDb.OleDbCommand

        Dim num As Integer

        Dim row As DataRow


        If chkInicio.Checked Then
            inicio = dteInicio.DateTime
        Else
            inicio = "01/01/1850"
        End If
        If chkFinal.Checked Then
            final = dteFinal.DateTime
        Else
            final = "31/12/2150"
        End If


        DsDevFinanceiro.propostas_produtor.Rows.Clear()
        ds.Tables("propostas").Rows.Clear()
        ds.Tables("vencendo").Rows.Clear()
        ds.Tables("sinistro").Rows.Clear()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Same count as the producer query but grouped by codigogrupo. The date parameters are
        ' again bound by position, so their Add order must match the placeholders.
        cmd.CommandText = "select codigogrupo,tipoproposta,count(chaveproposta) as total from seg_proposta where dtiniciovig >= @pinivio and dtiniciovig <= @pfinal group by codigogrupo,tipoproposta order by codigogrupo"
        cmd.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmd.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmd.Parameters("pinicio").Value = inicio
        cmd.Parameters("pfinal").Value = final

        cmd_finalizadas = New OleDb.OleDbCommand
        cmd_finalizadas.Connection = cn
        ' Here the vencendo rows are distinct (origem, codigogrupo) pairs, and the merge below
        ' counts them one by one.
        cmd_finalizadas.CommandText = "select origem,codigogrupo from seg_proposta where dtfinalvig >= @pinivio and dtfinalvig <= @pfinal and tipoproposta<>4 and (status=1 or status=2) and automatica='N' group by origem,codigogrupo order by codigogrupo"
        cmd_finalizadas.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmd_finalizadas.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmd_finalizadas.Parameters("pinicio").Value = inicio
        cmd_finalizadas.Parameters("pfinal").Value = final

        cmd_sinistro = New OleDb.OleDbCommand
        cmd_sinistro.Connection = cn
        cmd_sinistro.CommandText = "select seg_proposta.codigogrupo,count(sinistro_processo.chavesinistro) as total from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chaveproposta where dtaviso >= @pinivio and dtaviso <= @pfinal group by seg_proposta.codigogrupo"
        cmd_sinistro.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmd_sinistro.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmd_sinistro.Parameters("pinicio").Value = inicio
        cmd_sinistro.Parameters("pfinal").Value = final


        DsDevFinanceiro.propostas_produtor.Rows.Clear()
        abrir_cn()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("propostas"))
        da = New OleDb.OleDbDataAdapter(cmd_finalizadas)
        da.Fill(ds.Tables("vencendo"))
        da = New OleDb.OleDbDataAdapter(cmd_sinistro)
        da.Fill(ds.Tables("sinistro"))

        'carrega grupos
        carrega_tabela("grupos", "gruposproposta", "codigogrupo", ds)

        cn.Close()

        For i = 0 To ds.Tables("propostas").Rows.Count - 1

            row = ds.Tables("propostas").Rows(i)
            num = -1

            For j = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
                ' Group codes are compared with the codprod column because in this mode that
                ' column holds the group code.
                If row("codigogrupo") = DsDevFinanceiro.propostas_produtor.Rows(j)("codprod") Then
                    num = j
                    Exit For
                End If
            Next

            If num = -1 Then
                DsDevFinanceiro.propostas_produtor.Rows.Add()
                num = DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            End If

            DsDevFinanceiro.propostas_produtor.Rows(num)("codprod") = row("codigogrupo")

            Select Case row("tipoproposta")
                Case 1
                    DsDevFinanceiro.propostas_produtor.Rows(num)("novos") = row("total")
                Case 2
                    DsDevFinanceiro.propostas_produtor.Rows(num)("renovacoes") = row("total")
                Case 3
                    DsDevFinanceiro.propostas_produtor.Rows(num)("endossos") = row("total")
                Case 4
                    DsDevFinanceiro.propostas_produtor.Rows(num)("cancelamentos") = row("total")
            End Select

        Next

        For i = 0 To ds.Tables("vencendo").Rows.Count - 1

            row = ds.Tables("vencendo").Rows(i)
            num = -1

            For j = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
                If row("codigogrupo") = DsDevFinanceiro.propostas_produtor.Rows(j)("codprod") Then
                    num = j
                    Exit For
                End If
            Next

            If num = -1 Then
                DsDevFinanceiro.propostas_produtor.Rows.Add()
                num = DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            End If

            DsDevFinanceiro.propostas_produtor.Rows(num)("codprod") = row("codigogrupo")

            If IsDBNull(DsDevFinanceiro.propostas_produtor.Rows(num)("vencendo")) Then
                ' As in the producer report, the first row for a group sets 1 and each later row
                ' adds one.
                DsDevFinanceiro.propostas_produtor.Rows(num)("vencendo") = 1
            Else
                DsDevFinanceiro.propostas_produtor.Rows(num)("vencendo") += 1
            End If

        Next

        For i = 0 To ds.Tables("sinistro").Rows.Count - 1

            row = ds.Tables("sinistro").Rows(i)
            num = -1

            For j = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
                If row("codigogrupo") = DsDevFinanceiro.propostas_produtor.Rows(j)("codprod") Then
                    num = j
                    Exit For
                End If
            Next

            If num = -1 Then
                DsDevFinanceiro.propostas_produtor.Rows.Add()
                num = DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            End If

            DsDevFinanceiro.propostas_produtor.Rows(num)("codprod") = row("codigogrupo")
            DsDevFinanceiro.propostas_produtor.Rows(num)("sinistros") = row("total")

        Next

        For i = 0 To DsDevFinanceiro.propostas_produtor.Rows.Count - 1
            With DsDevFinanceiro.propostas_produtor.Rows(i)
                ' Same formula as the producer report, so cancellations are again excluded from
                ' produtivas.
                .Item("produtivas") = nulo_zero(.Item("novos")) + nulo_zero(.Item("renovacoes")) + nulo_zero(.Item("endossos"))

                'verifica a descrição do grupo
                For j = 0 To ds.Tables("grupos").Rows.Count - 1
                    ' The name comes from descricaogrupo in the loaded gruposproposta data. It
                    ' stays null when no group matches.
                    If .Item("codprod") = ds.Tables("grupos").Rows(j)("codigogrupo") Then
                        .Item("produtor") = ds.Tables("grupos").Rows(j)("descricaogrupo")
                        Exit For
                    End If
                Next

                If IsDBNull(.Item("novos")) Then .Item("novos") = 0
                If IsDBNull(.Item("renovacoes")) Then .Item("renovacoes") = 0
                If IsDBNull(.Item("endossos")) Then .Item("endossos") = 0
                If IsDBNull(.Item("cancelamentos")) Then .Item("cancelamentos") = 0
                If IsDBNull(.Item("vencendo")) Then .Item("vencendo") = 0
                If IsDBNull(.Item("sinistros")) Then .Item("sinistros") = 0
                If IsDBNull(.Item("produtivas")) Then .Item("produtivas") = 0
            End With
        Next

        Return True

    End Function

    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        ' Unchecking a bound disables its date editor. The filter methods then ignore that editor
        ' and use the open-end default.
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' The title is chosen from the option as it stands at print time, which need not be the
        ' mode the grid was last filtered with.
        If optProdutor.Checked Then
            botao_imprimir(GridControl1, "Relatório de Propostas por Produtor", True)
        Else
            botao_imprimir(GridControl1, "Relatório de Propostas por Grupo", True)
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Stores this form's name in the shared wc_formhelp before showing frmHelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub
End Class
