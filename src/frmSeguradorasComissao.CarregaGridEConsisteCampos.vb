' Loads, checks and deletes the commission setup of one insurer, whose code wn_codseg is read from
' the row selected in frmSeguradoras. The Load handler sets that code and creates the runtime
' tables. It then calls carrega_grid, which fills the lookup tables and the payment-flow grid,
' then calls monta_grid. monta_grid builds one configura_ca row per line of business from defaults
' overlaid with stored values. consiste_campos checks the edited data and returns False at the
' first problem. cmdExcluir removes both commission tables for the insurer in one transaction.
Imports DevExpress.XtraGrid.Views


Partial Public Class frmSeguradorasComissao
    Inherits System.Windows.Forms.Form

    Private Sub frmSeguradorasComissao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only wider host screens get the larger 1000x650 size; otherwise the designer size is
        ' kept.
        If wn_widthform > 800 Then
            Me.Size = New Point(1000, 650)
            Me.CenterToParent()
        End If

        ' Every query in this form filters on wn_codseg, so it must be set here before
        ' carrega_grid runs.
        wn_codseg = frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2))("codseg")
        Me.XtraTabControl1.SelectedTabPageIndex = 0

        'cria os datatables em tempo de execução
        Call criar_tabela("ramos", ds)
        Call criar_tabela("seguradorascomissao", ds)
        carrega_grid()
    End Sub

    Function carrega_grid()
        'carrega dados da tabela seguradorasfluxo
        Dim sq As New OleDb.OleDbCommand
        ' Only lines of type A or R are offered, sorted by ordem; this order becomes the row order
        ' of configura_ca in monta_grid.
        sq.CommandText = "select codramo,nomeramo from ramos where tiporamo='A' or tiporamo='R' order by ordem"
        sq.Connection = cn
        ' Clearing first keeps a reload from appending duplicate rows.
        ds.Tables("ramos").Clear()
        Dim da As New OleDb.OleDbDataAdapter(sq)
        da.Fill(ds.Tables("ramos"))

        'possui apoio para o formulário
        Me.ProdutoresTableAdapter.Connection = cn
        Me.ProdutoresTableAdapter.Fill(Me.DsCadAux.produtores)

        Me.ApoiorateioTableAdapter.Connection = cn
        Me.ApoiorateioTableAdapter.Fill(Me.DsCadAux.apoiorateio)

        Me.ApoiofluxocaTableAdapter.Connection = cn
        Me.ApoiofluxocaTableAdapter.Fill(Me.DsCadAux.apoiofluxoca)

        Me.ApoiocomissaotipoTableAdapter.Connection = cn
        Me.ApoiocomissaotipoTableAdapter.Fill(Me.DsetApoio.apoiocomissaotipo)

        Me.ApoiocomissaodivideTableAdapter.Connection = cn
        Me.ApoiocomissaodivideTableAdapter.Fill(Me.DsetApoio.apoiocomissaodivide)

        Me.ApoiocomissaoadTableAdapter.Connection = cn
        Me.ApoiocomissaoadTableAdapter.Fill(Me.DsetApoio.apoiocomissaoad)

        Me.ApoiocomissaoqtdTableAdapter.Connection = cn
        Me.ApoiocomissaoqtdTableAdapter.Fill(Me.DsetApoio.apoiocomissaoqtd)

        'preenche o grid de fluxo da seguradora
        Me.SeguradorasfluxoTableAdapter.Connection = cn
        ' Fill_codseg loads only the flow rows of the current insurer.
        Me.SeguradorasfluxoTableAdapter.Fill_codseg(Me.DsetCadastro.seguradorasfluxo, wn_codseg)

        'Caso a seguradora não possua fluxo de pagamento, cria um fluxo padrão
        'apenas para simplificar o preenchimento
        If DsetCadastro.seguradorasfluxo.Rows.Count = 0 Then
            Me.chkCustoPrimeira.Checked = False
            Me.chkEsgotamentoDiferente.Checked = False

            ' Seeds twelve rows, one per installment count qtdp 1 to 12. Each row has one
            ' commission installment, a fixed flow (F), 100% net and simple mode.
            For i As Integer = 1 To 12
                Dim r As DataRow = DsetCadastro.seguradorasfluxo.NewRow
                r("qtdp") = i
                r("qtdc") = 1
                r("tipofluxo") = "F"
                r("pliquida") = 100
                r("pagaadicional") = "S"
                r("simples") = "S"
                DsetCadastro.seguradorasfluxo.Rows.Add(r)
            Next
            ' AcceptChanges marks the seeded rows Unchanged, so an adapter update would not insert
            ' them unless they are later edited.
            Me.DsetCadastro.seguradorasfluxo.AcceptChanges()

        Else
            ' The notice label stays visible only when the default flow had to be seeded.
            Me.lblAviso.Visible = False

            ' Both check boxes are taken from the first flow row only, treating "S" as checked.
            If Me.DsetCadastro.seguradorasfluxo.Rows(0)("ca_primeira") = "S" Then
                Me.chkCustoPrimeira.Checked = True
            Else
                Me.chkCustoPrimeira.Checked = False
            End If

            If Me.DsetCadastro.seguradorasfluxo.Rows(0)("esgotamentodiferente") = "S" Then
                Me.chkEsgotamentoDiferente.Checked = True
            Else
                Me.chkEsgotamentoDiferente.Checked = False
            End If

        End If

        ' Runs after the flow is loaded so the per-line grid is rebuilt on every call of
        ' carrega_grid.
        Call monta_grid()

        ' The result is always True; callers cannot detect a failure from it.
        Return True

    End Function

    Function monta_grid() As Boolean
        'carrega dados da tabela seguradoracomissao
        Dim sqr As New OleDb.OleDbCommand
        Dim sq As New OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter

        sqr.Connection = cn
        ' sqr is reused for every line of business, and only pcodramo changes per pass. OleDb
        ' binds parameters by position, so the Add order must match the order of the placeholders.
        sqr.CommandText = "select * from seguradorascomissao where codramo=@pcodramo and codseg=@pcodseg"
        sqr.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sqr.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        sqr.Parameters("pcodseg").Value = wn_codseg

        'carrega dados da seguradora
        sq.Connection = cn
        sq.CommandText = "select descricao,tipocalculo from seguradoras where codseg=@pcodseg"
        sq.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        sq.Parameters("pcodseg").Value = wn_codseg

        ' configura_ca is rebuilt from scratch each time, so edits not yet saved are discarded.
        DsCadAux.configura_ca.Rows.Clear()

        abrir_cn()
        Dim dr As OleDb.OleDbDataReader = sq.ExecuteReader
        ' Only the first row is read. tipocalculo "P" selects the simple discount option, and any
        ' other value selects the differentiated one.
        dr.Read()
        lblSeguradora.Text = dr.GetString(0)
        If dr.GetString(1) = "P" Then
            optDescontoSimples.Checked = True
        Else
            optDescontoDiferenciado.Checked = True
        End If
        dr.Close()

        'triagem dos dados
        For i As Integer = 0 To ds.Tables("ramos").Rows.Count - 1
            'crio o dataset vazio
            DsCadAux.configura_ca.Rows.Add()
            ' The row just added is always the last one, so it is addressed by Count - 1 here and
            ' in the copy below.
            With DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)
                ' recupero todos os ramos da seguradora
                .Item("codramo") = ds.Tables("ramos").Rows(i)("CODRAMO")
                .Item("ramo") = ds.Tables("ramos").Rows(i)("NOMERAMO")

                'crio uma configuração padrão para o ramo
                .Item("pcomissao") = 0
                .Item("ca") = 0
                .Item("pagaca") = False
                .Item("pca") = 0
                .Item("imposto") = False
                .Item("tiporateio") = 1
                .Item("codprod") = 0
                .Item("parcelada") = 0
                .Item("percentualiss") = 0
            End With

            'recupera a configuração da comissão da seguradora
            sqr.Parameters("pcodramo").Value = ds.Tables("ramos").Rows(i)("CODRAMO")
            ' Cleared per line so that Rows(0) below belongs to the current codramo and not to an
            ' earlier one.
            ds.Tables("seguradorascomissao").Rows.Clear()

            da = New OleDb.OleDbDataAdapter(sqr)
            da.Fill(ds.Tables("seguradorascomissao"))

            ' With no stored record the line keeps its defaults.
            If ds.Tables("seguradorascomissao").Rows.Count = 0 Then
                Continue For
            End If

            ' Only the first stored record is used. Each column overwrites the default only when
            ' it is not null. pagaca and imposto are stored as "S"/other and become Booleans, e.g.
            ' "S" gives True and "N" gives False.
            With ds.Tables("seguradorascomissao").Rows(0)
                If Not IsDBNull(.Item("pcomissao")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("pcomissao") = .Item("pcomissao")
                End If
                If Not IsDBNull(.Item("ca")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("ca") = .Item("ca")
                End If
                If Not IsDBNull(.Item("pagaca")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("pagaca") = (.Item("pagaca") = "S")
                End If
                If Not IsDBNull(.Item("pca")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("pca") = .Item("pca")
                End If
                If Not IsDBNull(.Item("imposto")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("imposto") = (.Item("imposto") = "S")
                End If
                If Not IsDBNull(.Item("tiporateio")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("tiporateio") = .Item("tiporateio")
                End If
                If Not IsDBNull(.Item("codprod")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("codprod") = .Item("codprod")
                End If
                If Not IsDBNull(.Item("parcelada")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("parcelada") = .Item("parcelada")
                End If
                If Not IsDBNull(.Item("percentualiss")) Then
                    DsCadAux.configura_ca.Rows(DsCadAux.configura_ca.Rows.Count - 1)("percentualiss") = .Item("percentualiss")
                End If
            End With
        Next
        ' The connection opened before the insurer query is closed only after all lines are read.
        cn.Close()

        Return True

    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes the form without saving anything.
        Me.Dispose()
    End Sub

    Function consiste_campos() As Boolean

        ' Commits any cell still being edited in the flow grid so the checks below see its value.
        Me.SeguradorasfluxoBindingSource.EndEdit()

        'Não deve haver produtor com tiporateio 2(valor sobre o custo de apólice) 
        'e com codprod <1
        For Each r As DataRow In DsCadAux.configura_ca.Rows
            If r("tiporateio") = 2 And r("codprod") < 1 Then
                mensagem("Informe o produtor para o receber a comissão sobre o custo de apólice para o ramo " & Trim(r("ramo")) & ".")
                Return False
            End If
        Next

        'verifica percentual para fluxo líquido
        For Each r As DataRow In DsetCadastro.seguradorasfluxo.Rows
            ' Reading fields of a deleted DataRow raises an exception, so deleted rows are skipped
            ' here and in the next loop.
            If r.RowState = DataRowState.Deleted Then Continue For
            ' Rows of type E must give a nonzero net percentage.
            If r("tipofluxo") = "E" AndAlso r("pliquida") = 0 Then
                mensagem("Informe o percentual da parcela líquida para pagamento do seguro em " & r("qtdp") & " parcela(s).")
                Return False
            End If
        Next

        ' testa o preenchimento dos percentuais
        For i As Integer = 0 To DsetCadastro.seguradorasfluxo.Rows.Count - 1
            If DsetCadastro.seguradorasfluxo.Rows(i).RowState = DataRowState.Deleted Then Continue For
            ' Only non-simple fixed flows have their percentage columns checked; the seeded rows
            ' (simples "S") skip this.
            If DsetCadastro.seguradorasfluxo.Rows(i)("simples") = "N" And DsetCadastro.seguradorasfluxo.Rows(i)("tipofluxo") = "F" Then

                Dim tot As Single = 0
                Dim jj As Byte = 0 'conta a quantidade de parcelas preenchidas

                ' Columns are addressed by position: ordinals 7 through 18 are taken as the twelve
                ' installment percentages. For qtdc 3 with 50, 30 and 20 in columns 7 to 9, tot is
                ' 100 and jj is 3.
                For j As Byte = 7 To 7 + 11

                    tot = tot + DsetCadastro.seguradorasfluxo.Rows(i)(j)
                    If DsetCadastro.seguradorasfluxo.Rows(i)(j) <> 0 Then
                        jj = jj + 1
                    End If
                Next

                'verifica se o total é de 100%
                If tot <> 100 Then
                    mensagem("O percentual total de comissão para pagamento do seguro em " & DsetCadastro.seguradorasfluxo.Rows(i)("qtdp") & " parcela(s) deve ser de 100%.")
                    Return False
                End If

                'verifica se a quantidade de parcelas preenchidas confere com a informada
                If jj <> DsetCadastro.seguradorasfluxo.Rows(i)("qtdc") Then
                    mensagem("Quantidade de parcelas de comissão divergente do informado para pagamento do seguro em " & DsetCadastro.seguradorasfluxo.Rows(i)("qtdp") & " parcela(s).")
                    Return False
                End If

                'verifica a sequencia dos percentuais preenchidos
                For j As Byte = 1 To DsetCadastro.seguradorasfluxo.Rows(i)("qtdc")
                    If DsetCadastro.seguradorasfluxo.Rows(i)(j + 6) = 0 Then
                        mensagem("Sequencia de percentuais de comissão inválidos para pagamento do seguro em " & DsetCadastro.seguradorasfluxo.Rows(i)("qtdp") & " parcela(s).")
                        Return False
                    End If
                Next

            End If

        Next

        ' Reached only when every non-deleted row passes all checks.
        Return True

    End Function

    Private Sub cmdExcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click

        ' Nothing is deleted unless the user answers Yes.
        If MsgBox("Confirma a exclusão das configurações de comissão ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Removes every commission row of the insurer across all lines of business, then its
        ' payment flow below.
        Dim cmddeletecomissao As New OleDb.OleDbCommand
        cmddeletecomissao.Connection = cn
        cmddeletecomissao.CommandText = "delete from seguradorascomissao where codseg=@pcodseg"
        cmddeletecomissao.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cmddeletecomissao.Parameters("pcodseg").Value = wn_codseg

        Dim cmddeletefluxo As New OleDb.OleDbCommand
        cmddeletefluxo.Connection = cn
        cmddeletefluxo.CommandText = "delete from seguradorasfluxo where codseg=@pcodseg"
        cmddeletefluxo.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cmddeletefluxo.Parameters("pcodseg").Value = wn_codseg

        ' If the connection cannot be opened, the error is reported and nothing is deleted.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' Both deletes share one transaction, so either both tables lose the insurer's rows or
        ' neither does.
        Dim t As OleDb.OleDbTransaction = cn.BeginTransaction

        cmddeletecomissao.Transaction = t
        cmddeletefluxo.Transaction = t

        Try

            cmddeletecomissao.ExecuteNonQuery()
            cmddeletefluxo.ExecuteNonQuery()

            t.Commit()
            cn.Close()
            ' The parent grid row is marked "-" only after the commit succeeds.
            frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2))("unb_configurada") = "-"

            'fecha o form
            Me.Dispose()

        Catch ex As Exception
            ' If either delete fails, both are undone and the form stays open.
            t.Rollback()
            erro_comum()
        End Try

    End Sub

End Class
