' Saves a new invoice and its dependent rows in one database transaction. It inserts the invoice
' header and reads back the identity just generated. It then walks every row of fatura_detalhe to
' insert one installment per row, plus one commission row and its split rows for each row whose
' producer percentages add up to a non-zero value. The five commands are prepared first with their
' fixed values bound once, and per-row values are rebound inside the loops. On success it commits,
' sets wl_confirma and disposes the form; any exception rolls everything back and calls
' erro_comum.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmFaturaDetalhe
    Inherits System.Windows.Forms.Form

#Region "Funções Auxiliares"
    ''' <summary>
    ''' Takes the proposal key from wn_auxchaveproposta, header and payment values from the form's
    ''' controls, and all per-installment data from DsDevSeguros.fatura_detalhe.
    ''' </summary>
    Function salvar_novo() As Boolean
        Dim w_porcentagemtotal As Single, w_imposto As Single, w_valor As Single
        Dim w_seq As Integer, w_campoproduto As Integer, w_vlcampo As Single, w_frow As Integer
        Dim w_chavefatura As Integer
        Dim cmd As OleDbCommand, comd_segp As OleDbCommand, comd_fat As OleDbCommand, comd_cp As OleDbCommand, comd_cr As OleDbCommand
        Dim trans As OleDbTransaction
        Dim drproducao As DataRow

        cmd = New OleDbCommand
        cmd.Connection = cn
        ' OleDb binds parameters by position, not by name, so the Add calls below must follow the
        ' placeholder order in VALUES; the same holds for the other three insert commands.
        cmd.CommandText = "insert into faturas (chaveproposta,dtlancamento,optdatas,automatica,obsfatura)" & _
                            " values (@pchaveproposta,@pdtlancamento,@poptdatas,@pautomatica,@pobsfatura)"
        cmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd.Parameters.Add("pdtlancamento", OleDbType.Date)
        cmd.Parameters.Add("poptdatas", OleDbType.Integer)
        cmd.Parameters.Add("pautomatica", OleDbType.VarChar)
        cmd.Parameters.Add("pobsfatura", OleDbType.VarChar)
        cmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmd.Parameters("pdtlancamento").Value = Today
        ' Stores 1 when optMesmoDia is checked and 2 in every other case.
        cmd.Parameters("poptdatas").Value = IIf(optMesmoDia.Checked, 1, 2)
        cmd.Parameters("pautomatica").Value = IIf(chkAutomatica.Checked, "S", "N")
        cmd.Parameters("pobsfatura").Value = Trim(txtObsfatura.Text)

        'Comando para colher chave da fatura
        comd_fat = New OleDbCommand
        comd_fat.Connection = cn
        ' @@IDENTITY returns the last identity generated on this connection, so it yields the
        ' invoice key only when run on cn right after the header insert.
        comd_fat.CommandText = "select @@IDENTITY"

        'Comando para salvar as parcelas do segurado
        comd_segp = New OleDbCommand
        comd_segp.Connection = cn
        comd_segp.CommandText = "insert into seg_parcelas (chaveproposta,chavefatura,nparcela,vencimento,valor,impostoretido,formapag,agencia,conta,pessoa,ntitulo,parcelacalculo)" & _
                                " values (@pchaveproposta,@pchavefatura,@pnparcela,@pvencimento,@pvalor,@pimpostoretido,@pformapag,'','','F',@pntitulo,@pparcelacalculo)"
        comd_segp.Parameters.Add("pchaveproposta", OleDbType.Integer)
        comd_segp.Parameters.Add("pchavefatura", OleDbType.Integer)
        comd_segp.Parameters.Add("pnparcela", OleDbType.Integer)
        comd_segp.Parameters.Add("pvencimento", OleDbType.Date)
        comd_segp.Parameters.Add("pvalor", OleDbType.Single)
        comd_segp.Parameters.Add("pimpostoretido", OleDbType.Single)
        comd_segp.Parameters.Add("pformapag", OleDbType.Integer)
        comd_segp.Parameters.Add("pntitulo", OleDbType.VarChar)
        comd_segp.Parameters.Add("pparcelacalculo", OleDbType.Single)
        comd_segp.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        ' Proposal key and payment form are the same for every installment, so they are bound once
        ' here, outside the row loop.
        comd_segp.Parameters("pformapag").Value = cmbFormas.EditValue

        'Comando para salvar as COMISSOES na PRODUCAO
        comd_cp = New OleDbCommand
        comd_cp.Connection = cn
        comd_cp.CommandText = "insert into com_parcelas (chaveproposta,chavefatura,seq,nparcela,valor,data,ntitulo)" & _
                                " values (@pchaveproposta,@pchavefatura,@pseq,@pnparcela,@pvalor,@pdata,@pntitulo)"
        comd_cp.Parameters.Add("pchaveproposta", OleDbType.Integer)
        comd_cp.Parameters.Add("pchavefatura", OleDbType.Integer)
        comd_cp.Parameters.Add("pseq", OleDbType.Integer)
        comd_cp.Parameters.Add("pnparcela", OleDbType.Integer)
        comd_cp.Parameters.Add("pvalor", OleDbType.Single)
        comd_cp.Parameters.Add("pdata", OleDbType.Date)
        comd_cp.Parameters.Add("pntitulo", OleDbType.VarChar)
        comd_cp.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        'Comando para salvar o RATEIO das COMISSOES
        comd_cr = New OleDbCommand
        comd_cr.Connection = cn
        comd_cr.CommandText = "insert into com_rateio (chaveproposta,chavefatura,seq,codprod,porcentagem,porcentagemgrade)" & _
                                " values (@pchaveproposta,@pchavefatura,@pseq,@pcodprod,@pporcentagem,@pporcentagemgrade)"
        comd_cr.Parameters.Add("pchaveproposta", OleDbType.Integer)
        comd_cr.Parameters.Add("pchavefatura", OleDbType.Integer)
        comd_cr.Parameters.Add("pseq", OleDbType.Integer)
        comd_cr.Parameters.Add("pcodprod", OleDbType.Integer)
        comd_cr.Parameters.Add("pporcentagem", OleDbType.Single)
        comd_cr.Parameters.Add("pporcentagemgrade", OleDbType.Single)
        comd_cr.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        Try
            ' If the connection cannot be opened, nothing has been written yet, so the function
            ' reports the error and leaves without starting a transaction.
            abrir_cn()
        Catch ex As Exception
            Call erro_comum()
            Exit Function
        End Try

        ' All five commands join this one transaction, so the header, installments, commissions
        ' and splits are committed or rolled back together.
        trans = cn.BeginTransaction
        cmd.Transaction = trans
        comd_fat.Transaction = trans
        comd_segp.Transaction = trans
        comd_cp.Transaction = trans
        comd_cr.Transaction = trans

        Try
            'SEGP - Inserindo na SEG_PARCELAS sem o RETIDO VALOR
            cmd.ExecuteNonQuery()

            ' Must run after the header insert and inside the same transaction: the identity
            ' generated on this connection is taken as the key of the invoice just inserted.
            w_chavefatura = comd_fat.ExecuteScalar

            comd_segp.Parameters("pchavefatura").Value = w_chavefatura
            ' One seg_parcelas row is written per grid row, whether or not that row carries any
            ' commission.
            For w_frow = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
                drproducao = DsDevSeguros.fatura_detalhe.Rows(w_frow)
                comd_segp.Parameters("pnparcela").Value = drproducao.Item("parcela")
                comd_segp.Parameters("pvencimento").Value = drproducao.Item("dtvenc")
                comd_segp.Parameters("pvalor").Value = drproducao.Item("vlparcela")
                comd_segp.Parameters("pimpostoretido").Value = nulo_zero(drproducao.Item("imposto"))
                comd_segp.Parameters("pntitulo").Value = IIf(nulo_ou_vazio(drproducao.Item("titulo")), "", drproducao.Item("titulo"))
                comd_segp.Parameters("pparcelacalculo").Value = drproducao.Item("parcelacalculo")
                comd_segp.ExecuteNonQuery()
                drproducao = Nothing
            Next

            'COMP - Coluna 1 da GRID a finalizacao
            comd_cp.Parameters("pchavefatura").Value = w_chavefatura
            comd_cr.Parameters("pchavefatura").Value = w_chavefatura
            ' w_seq counts only rows that produce a commission, so sequence numbers stay
            ' consecutive (1, 2, 3) even when rows are skipped; a row's com_parcelas and
            ' com_rateio records share the same value.
            w_seq = 1
            For w_frow = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
                'W_PERCENTAGEMTOTAL = PEGA A SOMATORIA DE PERCENTUAIS DE TODAS AS COMISSOES.
                '                     ESSE PERCENTUAL INDICA QUANTO % DA PARCELA(VALOR) FOI DIVIDIDO PARA
                '                     AS COMISSADAS
                'W_IMPOSTO = PERCENTUAL DE IMPOSTO QUE FOI DEFINIDO PARA ESSA PARCELA
                w_porcentagemtotal = soma_percentuais_produtores(w_frow)

                ' The Single is converted to Boolean, so any non-zero total enters the block,
                ' while a total of 0 skips the row entirely, writing no commission and no split.
                If w_porcentagemtotal Then  'SE DIGITOU % COMISSAO ELE SALVA A FATURA
                    'Testar se a fatura possui imposto - Buscar percentual de imposto a descontar de todas as comissadas
                    w_imposto = nulo_zero(DsDevSeguros.fatura_detalhe.Rows(w_frow).Item("imposto"))
                    'Aqui pega o valor da parcela de seguro.
                    'EXEMPLO: Parcela de R$ 100 e temos 30% e 70%
                    w_valor = DsDevSeguros.fatura_detalhe.Rows(w_frow).Item("parcelacalculo") * w_porcentagemtotal / 100
                    ' Example: parcelacalculo 100 with producer columns 10 and 5 gives a total of
                    ' 15 and w_valor 15; with imposto 10 the net becomes 15 - 1.5 = 13.5.
                    If w_imposto Then 'SE TIVER IMPOSTO ELE DESCONTA A MENOS
                        w_valor = w_valor - (w_valor * w_imposto / 100)
                    End If

                    comd_cp.Parameters("pseq").Value = w_seq
                    comd_cp.Parameters("pnparcela").Value = DsDevSeguros.fatura_detalhe.Rows(w_frow).Item("parcela")
                    ' Rounding to two decimals happens only when binding; w_valor itself stays
                    ' unrounded.
                    comd_cp.Parameters("pvalor").Value = Math.Round(w_valor, 2)
                    comd_cp.Parameters("pdata").Value = DsDevSeguros.fatura_detalhe.Rows(w_frow).Item("dtcomissao")
                    comd_cp.Parameters("pntitulo").Value = IIf(nulo_ou_vazio(DsDevSeguros.fatura_detalhe.Rows(w_frow).Item("titulo")), "", DsDevSeguros.fatura_detalhe.Rows(w_frow).Item("titulo"))
                    comd_cp.ExecuteNonQuery()

                    'COMR - Grava todos as colunas das GRADEs
                    For w_campoproduto = 9 To 14
                        ' Columns 9 to 14 of fatura_detalhe hold the per-producer percentages;
                        ' resetting to 0 makes an empty cell count as no share.
                        w_vlcampo = 0
                        If Not nulo_ou_vazio(DsDevSeguros.fatura_detalhe.Rows(w_frow)(w_campoproduto)) Then
                            w_vlcampo = DsDevSeguros.fatura_detalhe.Rows(w_frow)(w_campoproduto)
                        End If
                        ' The same index addresses the GridView1 column, so hidden columns are
                        ' skipped even when they hold a value; this relies on the grid columns
                        ' being in the same order as the table columns.
                        If GridView1.Columns(w_campoproduto).Visible And w_vlcampo <> 0 Then
                            comd_cr.Parameters("pseq").Value = w_seq
                            'No zero do formulario fica a coluna de codigos
                            comd_cr.Parameters("pcodprod").Value = CInt(dbgAuxProd.Item("CODAUX", w_campoproduto - 9).Value)
                            ' Stores each producer's share of the total, e.g. 10 of 15 gives 66.67
                            ' and 5 of 15 gives 33.33, while porcentagemgrade keeps the raw grid
                            ' value; a zero total never reaches this division.
                            comd_cr.Parameters("pporcentagem").Value = (w_vlcampo * 100) / w_porcentagemtotal
                            comd_cr.Parameters("pporcentagemgrade").Value = w_vlcampo
                            comd_cr.ExecuteNonQuery()
                        End If
                    Next
                    w_seq = w_seq + 1
                End If
            Next
            ' The commit comes before wl_confirma is set and the form is disposed, so the caller
            ' sees the confirmation flag only after a successful commit.
            trans.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' Rollback undoes the header and every row inserted so far, so a failure midway leaves
            ' no partial invoice in the tables.
            trans.Rollback()
            Call erro_comum()
        End Try

    End Function
#End Region
End Class
