' Saves an edited invoice and validates its installment grid before that save. salvar_existente
' updates the faturas header and deletes every seg_parcelas, com_parcelas and com_rateio row for
' wn_auxchavefatura. It then rebuilds those rows from DsDevSeguros.fatura_detalhe, all inside one
' transaction on cn. consiste_grade checks that grid first and fills empty comissao cells from the
' producer columns, using preenche_comissao_celula, which also turns null producer cells into
' zero. Both methods treat grid columns 9 to 14 as the six producer percentage columns, tied by
' position to the rows of ds.Tables("produtores").
Imports System.Data.OleDb
Partial Public Class frmFaturaDetalhe
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds all seven commands first and opens the connection only afterwards. It then runs the
    ''' header update, the three deletes and the reinserts in that order under one transaction. On
    ''' success it commits, closes cn, sets wl_confirma and wl_confirmanivel2 and disposes the form.
    ''' On any exception it rolls back, so the old child rows survive, and it reports through
    ''' erro_comum. If opening the connection fails, it exits before any transaction exists.
    ''' </summary>
    Public Function salvar_existente() As Boolean

        Dim wn_i, wn_j, wn_seq As Integer
        ' Sum of the producer percentages for the grid row being processed, from
        ' soma_percentuais_produtores. It decides whether that row gets commission rows and is the
        ' divisor for each producer's share.
        Dim wn_soma_percentuais As Single
        Dim wn_valor_j As Single
        Dim wn_imposto_retido As Single
        Dim wv_valor_parcela As Single

        Dim wn_debug As Integer = 1
        wn_debug = 2

        Dim cmdupdate_fatura = New OleDbCommand
        wn_debug = 3
        cmdupdate_fatura.Connection = cn
        wn_debug = 4
        ' Only the automatica flag and the observation text are written back to the header; the
        ' other faturas columns stay as stored.
        cmdupdate_fatura.CommandText = "update faturas set automatica=@pautomatica,obsfatura=@pobsfatura where chavefatura=@pchavefatura"
        wn_debug = 5
        ' OleDb binds "?" or "@name" placeholders by position, not by name, so each command's
        ' Parameters.Add calls must stay in the same order as the placeholders in its SQL text.
        ' The names only serve for the later Parameters("...") lookups.
        cmdupdate_fatura.Parameters.Add("pautomatica", OleDbType.VarChar)
        cmdupdate_fatura.Parameters.Add("pobsfatura", OleDbType.VarChar)
        wn_debug = 6
        cmdupdate_fatura.Parameters.Add("pchavefatura", OleDbType.Integer)
        wn_debug = 7
        ' The checkbox is stored as the text "S" when checked and "N" otherwise.
        cmdupdate_fatura.Parameters("pautomatica").Value = IIf(chkAutomatica.Checked, "S", "N")
        cmdupdate_fatura.Parameters("pobsfatura").Value = Trim(txtObsfatura.Text)
        wn_debug = 8
        cmdupdate_fatura.Parameters("pchavefatura").Value = wn_auxchavefatura

        wn_debug = 9

        wn_debug = 10
        wn_debug = 11

        Dim cmddelete_seg_parcelas = New OleDbCommand
        wn_debug = 12
        cmddelete_seg_parcelas.Connection = cn
        wn_debug = 13
        ' This delete and the two that follow clear every child row of the invoice. The loops
        ' below then recreate them all from the grid, so any row missing from the grid is gone
        ' after the commit.
        cmddelete_seg_parcelas.CommandText = "delete from seg_parcelas where chavefatura=@pchavefatura"
        wn_debug = 14
        cmddelete_seg_parcelas.Parameters.Add("pchavefatura", OleDbType.Integer)
        wn_debug = 15
        cmddelete_seg_parcelas.Parameters("pchavefatura").Value = wn_auxchavefatura

        wn_debug = 16

        wn_debug = 17
        wn_debug = 18

        Dim cmddelete_com_parcelas = New OleDbCommand
        wn_debug = 19
        cmddelete_com_parcelas.Connection = cn
        wn_debug = 20
        cmddelete_com_parcelas.CommandText = "delete from com_parcelas where chavefatura=@pchavefatura"
        wn_debug = 21
        cmddelete_com_parcelas.Parameters.Add("pchavefatura", OleDbType.Integer)
        wn_debug = 22
        cmddelete_com_parcelas.Parameters("pchavefatura").Value = wn_auxchavefatura

        wn_debug = 23

        wn_debug = 24
        wn_debug = 25

        Dim cmddelete_com_rateio = New OleDbCommand
        wn_debug = 26
        cmddelete_com_rateio.Connection = cn
        wn_debug = 27
        cmddelete_com_rateio.CommandText = "delete from com_rateio where chavefatura=@pchavefatura"
        wn_debug = 28
        cmddelete_com_rateio.Parameters.Add("pchavefatura", OleDbType.Integer)
        wn_debug = 29
        cmddelete_com_rateio.Parameters("pchavefatura").Value = wn_auxchavefatura

        wn_debug = 30

        wn_debug = 31
        wn_debug = 32
        Dim cmdinsert_seg_parcelas = New OleDbCommand
        wn_debug = 33
        cmdinsert_seg_parcelas.Connection = cn
        wn_debug = 34
        ' agencia and conta are always written as empty strings and pessoa as 'F'; only the @
        ' placeholders come from the grid or the form.
        cmdinsert_seg_parcelas.CommandText = "insert into seg_parcelas " & _
            "(chaveproposta,chavefatura,nparcela,vencimento,valor,impostoretido,status,propostacancela,dtpagamento,formapag,agencia,conta,pessoa,ntitulo,parcelacalculo)" & _
            " values (@pchaveproposta,@pchavefatura,@pnparcela,@pvencimento,@pvalor,@pimpostoretido,@pstatus,@ppropostacancela,@pdtpagamento,@pformapag,'','','F',@pntitulo,@pparcelacalculo)"
        wn_debug = 35
        cmdinsert_seg_parcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        wn_debug = 36
        cmdinsert_seg_parcelas.Parameters.Add("pchavefatura", OleDbType.Integer)
        wn_debug = 37
        cmdinsert_seg_parcelas.Parameters.Add("pnparcela", OleDbType.Integer)
        wn_debug = 38
        cmdinsert_seg_parcelas.Parameters.Add("pvencimento", OleDbType.Date)
        wn_debug = 39
        cmdinsert_seg_parcelas.Parameters.Add("pvalor", OleDbType.Single)
        wn_debug = 40
        cmdinsert_seg_parcelas.Parameters.Add("pimpostoretido", OleDbType.Single)
        wn_debug = 41
        cmdinsert_seg_parcelas.Parameters.Add("pstatus", OleDbType.Single)
        wn_debug = 42
        cmdinsert_seg_parcelas.Parameters.Add("ppropostacancela", OleDbType.Single)
        wn_debug = 43
        cmdinsert_seg_parcelas.Parameters.Add("pdtpagamento", OleDbType.Date)
        cmdinsert_seg_parcelas.Parameters.Add("pformapag", OleDbType.Integer)
        cmdinsert_seg_parcelas.Parameters.Add("pntitulo", OleDbType.VarChar)
        cmdinsert_seg_parcelas.Parameters.Add("pparcelacalculo", OleDbType.Single)
        wn_debug = 44
        ' The proposal key and the payment form are the same for every installment, so they are
        ' set once here rather than inside the loop.
        cmdinsert_seg_parcelas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdinsert_seg_parcelas.Parameters("pformapag").Value = cmbFormas.EditValue
        wn_debug = 45

        wn_debug = 46
        wn_debug = 47
        Dim cmdinsert_com_parcelas = New OleDbCommand
        wn_debug = 48
        cmdinsert_com_parcelas.Connection = cn
        wn_debug = 49
        ' One com_parcelas row is written per grid row that has a nonzero producer percentage sum.
        ' seq links it to the com_rateio rows built for the same grid row.
        cmdinsert_com_parcelas.CommandText = "insert into com_parcelas " & _
            "(chaveproposta,chavefatura,seq,nparcela,valor,data,status,propostacancela,dtrecebimento,vlrecebido,ntitulo)" & _
            " values (@pchaveproposta,@pchavefatura,@pseq,@pnparcela,@pvalor,@pdata,@pstatus,@ppropostacancela,@pdtrecebimento,@pvlrecebido,@pntitulo)"
        wn_debug = 50
        cmdinsert_com_parcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        wn_debug = 51
        cmdinsert_com_parcelas.Parameters.Add("pchavefatura", OleDbType.Integer)
        wn_debug = 52
        cmdinsert_com_parcelas.Parameters.Add("pseq", OleDbType.Integer)
        wn_debug = 53
        cmdinsert_com_parcelas.Parameters.Add("pnparcela", OleDbType.Integer)
        wn_debug = 54
        cmdinsert_com_parcelas.Parameters.Add("pvalor", OleDbType.Single)
        wn_debug = 55
        cmdinsert_com_parcelas.Parameters.Add("pdata", OleDbType.Date)
        wn_debug = 56
        cmdinsert_com_parcelas.Parameters.Add("pstatus", OleDbType.Single)
        wn_debug = 57
        cmdinsert_com_parcelas.Parameters.Add("ppropostacancela", OleDbType.Single)
        wn_debug = 58
        cmdinsert_com_parcelas.Parameters.Add("pdtrecebimento", OleDbType.Date)
        wn_debug = 59
        cmdinsert_com_parcelas.Parameters.Add("pvlrecebido", OleDbType.Single)
        cmdinsert_com_parcelas.Parameters.Add("pntitulo", OleDbType.VarChar)
        wn_debug = 60
        cmdinsert_com_parcelas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        wn_debug = 61

        wn_debug = 62
        wn_debug = 63
        Dim cmdinsert_com_rateio = New OleDbCommand
        wn_debug = 64
        cmdinsert_com_rateio.Connection = cn
        wn_debug = 65
        ' Each com_rateio row records one producer's share of a commission installment: its
        ' normalized percentage and the raw value typed in the grid.
        cmdinsert_com_rateio.CommandText = "insert into com_rateio (chaveproposta,chavefatura,seq,codprod,porcentagem,porcentagemgrade)" & _
            " values (@pchaveproposta,@pchavefatura,@pseq,@pcodprod,@pporcentagem,@pporcentagemgrade)"
        wn_debug = 66
        cmdinsert_com_rateio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        wn_debug = 67
        cmdinsert_com_rateio.Parameters.Add("pchavefatura", OleDbType.Integer)
        wn_debug = 68
        cmdinsert_com_rateio.Parameters.Add("pseq", OleDbType.Integer)
        wn_debug = 69
        cmdinsert_com_rateio.Parameters.Add("pcodprod", OleDbType.Integer)
        wn_debug = 70
        cmdinsert_com_rateio.Parameters.Add("pporcentagem", OleDbType.Single)
        wn_debug = 71
        cmdinsert_com_rateio.Parameters.Add("pporcentagemgrade", OleDbType.Single)
        wn_debug = 72
        cmdinsert_com_rateio.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        wn_debug = 73
        wn_debug = 74
        wn_debug = 75
        wn_debug = 76
        wn_debug = 77
        wn_debug = 78
        wn_debug = 79
        wn_debug = 80
        wn_debug = 81
        wn_debug = 82

        Dim myTrans As OleDbTransaction
        'Inicia uma transacao 
        Try
            wn_debug = 83
            abrir_cn()
            wn_debug = 84
        Catch ex As Exception
            wn_debug = 85
            erro_comum()
            wn_debug = 86
            Exit Function
        End Try

        wn_debug = 88
        wn_debug = 89
        ' OleDb requires every command run on a connection with a pending transaction to have that
        ' transaction assigned. Without it, ExecuteNonQuery throws instead of taking part in the
        ' commit or rollback.
        myTrans = cn.BeginTransaction
        wn_debug = 90
        cmdupdate_fatura.Transaction = myTrans
        wn_debug = 91
        cmdinsert_seg_parcelas.Transaction = myTrans
        wn_debug = 92
        cmdinsert_com_parcelas.Transaction = myTrans
        wn_debug = 93
        cmdinsert_com_rateio.Transaction = myTrans
        wn_debug = 94
        cmddelete_seg_parcelas.Transaction = myTrans
        wn_debug = 95
        cmddelete_com_parcelas.Transaction = myTrans
        wn_debug = 96
        cmddelete_com_rateio.Transaction = myTrans
        wn_debug = 97
        wn_debug = 98
        Try
            wn_debug = 99
            wn_debug = 100
            ' The deletes must run before the inserts. Otherwise the reinserted rows would be
            ' removed too, or would sit beside the old ones.
            cmdupdate_fatura.ExecuteNonQuery()
            wn_debug = 101

            wn_debug = 102
            wn_debug = 103
            cmddelete_seg_parcelas.ExecuteNonQuery()
            wn_debug = 104

            cmddelete_com_parcelas.ExecuteNonQuery()
            wn_debug = 105

            cmddelete_com_rateio.ExecuteNonQuery()
            wn_debug = 106

            wn_debug = 107
            wn_debug = 108

            ' The invoice key is the same for every seg_parcelas row, so it is set once outside
            ' the loop.
            cmdinsert_seg_parcelas.Parameters("pchavefatura").Value = wn_auxchavefatura
            wn_debug = 109

            ' Writes one seg_parcelas row for each grid row, whether or not it carries a
            ' commission.
            For wn_j = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1

                'Adiciona as parcelas em seguros

                wn_debug = 110
                cmdinsert_seg_parcelas.Parameters("pnparcela").Value = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("parcela")
                wn_debug = 111
                cmdinsert_seg_parcelas.Parameters("pvencimento").Value = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("dtvenc")
                wn_debug = 112
                cmdinsert_seg_parcelas.Parameters("pvalor").Value = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("vlparcela")

                'Pega o imposto retido
                wn_debug = 114

                ' A null imposto is stored as zero through nulo_zero. A null or empty titulo
                ' becomes an empty string.
                cmdinsert_seg_parcelas.Parameters("pimpostoretido").Value = nulo_zero(DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("imposto"))
                cmdinsert_seg_parcelas.Parameters("pntitulo").Value = IIf(nulo_ou_vazio(DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("titulo")), "", DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("titulo"))

                wn_debug = 118
                'se for inclusao, o dataset original não possuirá um outro parcela
                If nulo_ou_vazio(DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("chaveparcela")) Then
                    wn_debug = 119
                    cmdinsert_seg_parcelas.Parameters("pstatus").Value = 0
                    wn_debug = 120
                    cmdinsert_seg_parcelas.Parameters("ppropostacancela").Value = 0
                    wn_debug = 121
                    cmdinsert_seg_parcelas.Parameters("pdtpagamento").Value = DBNull.Value
                    wn_debug = 122
                Else
                    wn_debug = 123
                    ' Linear search of the previously loaded seg_parcelas table for the row with
                    ' the same chaveparcela; it stops at the first match.
                    For wn_i = 0 To ds.Tables("seg_parcelas").Rows.Count - 1
                        wn_debug = 124
                        If ds.Tables("seg_parcelas").Rows(wn_i).Item("chaveparcela") = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("chaveparcela") Then
                            wn_debug = 125
                            cmdinsert_seg_parcelas.Parameters("pstatus").Value = ds.Tables("seg_parcelas").Rows(wn_i).Item("status")
                            wn_debug = 126
                            cmdinsert_seg_parcelas.Parameters("ppropostacancela").Value = ds.Tables("seg_parcelas").Rows(wn_i).Item("propostacancela")
                            wn_debug = 127
                            cmdinsert_seg_parcelas.Parameters("pdtpagamento").Value = ds.Tables("seg_parcelas").Rows(wn_i).Item("dtpagamento")
                            wn_debug = 128

                            Exit For
                        End If
                        wn_debug = 130
                    Next

                    wn_debug = 131
                End If
                ' parcelacalculo, not vlparcela, is the base that the commission pass below
                ' multiplies by the producer percentages.
                cmdinsert_seg_parcelas.Parameters("pparcelacalculo").Value = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("parcelacalculo")

                wn_debug = 132
                cmdinsert_seg_parcelas.ExecuteNonQuery()
                wn_debug = 133


            Next

            wn_debug = 134

            'Trecho que adiciona as parcelas em comissões e rateio
            wn_debug = 135
            wn_debug = 136
            cmdinsert_com_parcelas.Parameters("pchavefatura").Value = wn_auxchavefatura
            wn_debug = 137
            cmdinsert_com_rateio.Parameters("pchavefatura").Value = wn_auxchavefatura
            wn_debug = 138

            ' wn_seq starts at 1 and advances only after a grid row produces commission rows. Rows
            ' with a zero sum therefore leave no gaps in the sequence shared by com_parcelas and
            ' com_rateio.
            wn_seq = 1
            wn_debug = 139
            For wn_j = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
                wn_debug = 140
                'Verifica a soma dos percentuais, pois podee ser uma segunda parcela
                wn_soma_percentuais = soma_percentuais_produtores(wn_j)
                wn_debug = 141

                ' A row whose producer percentages sum to zero gets no com_parcelas or com_rateio
                ' rows at all.
                If wn_soma_percentuais <> 0 Then

                    wn_debug = 142
                    wn_debug = 144
                    wn_imposto_retido = nulo_zero(DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("imposto"))
                    wn_debug = 148

                    ' Commission equals parcelacalculo times the percentage sum, less the retained
                    ' tax as a percentage of that result. Example: parcelacalculo 1000 with sum 25
                    ' gives 250; imposto 10 removes 25, leaving 225, which is rounded to two
                    ' decimals when stored.
                    wv_valor_parcela = ((DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("parcelacalculo") * wn_soma_percentuais) / 100)
                    wn_debug = 149
                    If wn_imposto_retido <> 0 Then
                        wn_debug = 150
                        wv_valor_parcela = wv_valor_parcela - ((wv_valor_parcela * wn_imposto_retido) / 100)
                        wn_debug = 151
                    End If

                    wn_debug = 152

                    'Incluiu em comissões

                    wn_debug = 153
                    cmdinsert_com_parcelas.Parameters("pseq").Value = wn_seq
                    wn_debug = 154
                    cmdinsert_com_parcelas.Parameters("pnparcela").Value = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("parcela")
                    wn_debug = 155
                    cmdinsert_com_parcelas.Parameters("pvalor").Value = Math.Round(wv_valor_parcela, 2)
                    wn_debug = 156
                    cmdinsert_com_parcelas.Parameters("pdata").Value = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("dtcomissao")
                    cmdinsert_com_parcelas.Parameters("pntitulo").Value = IIf(nulo_ou_vazio(DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("titulo")), "", DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("titulo"))

                    wn_debug = 157
                    wn_debug = 158
                    'se for inclusao, o dataset original não possuirá um parcela
                    If nulo_ou_vazio(DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("chavecomissao")) Then
                        wn_debug = 159
                        cmdinsert_com_parcelas.Parameters("pstatus").Value = 0
                        wn_debug = 160
                        cmdinsert_com_parcelas.Parameters("ppropostacancela").Value = 0
                        wn_debug = 161
                        cmdinsert_com_parcelas.Parameters("pdtrecebimento").Value = DBNull.Value
                        wn_debug = 162
                        cmdinsert_com_parcelas.Parameters("pvlrecebido").Value = 0

                        wn_debug = 163
                    Else
                        wn_debug = 164
                        ' Linear search of the old com_parcelas rows by chavecomissao; the first
                        ' match supplies the values.
                        For wn_i = 0 To ds.Tables("com_parcelas").Rows.Count - 1
                            wn_debug = 165
                            If ds.Tables("com_parcelas").Rows(wn_i).Item("chavecomissao") = DsDevSeguros.fatura_detalhe.Rows(wn_j).Item("chavecomissao") Then
                                wn_debug = 166
                                cmdinsert_com_parcelas.Parameters("pstatus").Value = ds.Tables("com_parcelas").Rows(wn_i).Item("status")
                                wn_debug = 167
                                cmdinsert_com_parcelas.Parameters("ppropostacancela").Value = ds.Tables("com_parcelas").Rows(wn_i).Item("propostacancela")
                                wn_debug = 168
                                cmdinsert_com_parcelas.Parameters("pdtrecebimento").Value = ds.Tables("com_parcelas").Rows(wn_i).Item("dtrecebimento")
                                wn_debug = 169
                                cmdinsert_com_parcelas.Parameters("pvlrecebido").Value = ds.Tables("com_parcelas").Rows(wn_i).Item("vlrecebido")
                                wn_debug = 170

                                Exit For
                            End If
                            wn_debug = 172
                        Next
                        wn_debug = 173
                    End If

                    wn_debug = 174
                    wn_debug = 175
                    ' Runs inside the sum check, so it happens once per grid row that carries
                    ' commission.
                    cmdinsert_com_parcelas.ExecuteNonQuery()

                    wn_debug = 176

                    'Incluiu em rateios

                    wn_debug = 177
                    wn_debug = 178

                    ' Column ordinals 9 to 14 of the grid row are the six producer percentages.
                    ' The same ordinal selects the GridView1 column, and ordinal minus 9 selects
                    ' the produtores row, so column 9 belongs to produtores row 0.
                    For wn_i = 9 To 14
                        wn_debug = 179
                        wn_valor_j = 0

                        wn_debug = 180
                        ' A null or empty cell counts as zero and therefore yields no rateio row.
                        If nulo_ou_vazio(DsDevSeguros.fatura_detalhe.Rows(wn_j)(wn_i)) = False Then
                            wn_debug = 181
                            wn_valor_j = CSng(DsDevSeguros.fatura_detalhe.Rows(wn_j)(wn_i))
                            wn_debug = 182
                        End If

                        wn_debug = 183
                        ' A producer gets a rateio row only when its grid column is visible and
                        ' its value is nonzero.
                        If GridView1.Columns(wn_i).Visible And wn_valor_j <> 0 Then
                            wn_debug = 184
                            cmdinsert_com_rateio.Parameters("pseq").Value = wn_seq
                            wn_debug = 185
                            ' ds.Tables("produtores") must have a row at position wn_i - 9 for
                            ' every visible column holding a value.
                            cmdinsert_com_rateio.Parameters("pcodprod").Value = ds.Tables("produtores").Rows(wn_i - 9).Item("codprod")
                            wn_debug = 186
                            ' The stored share is normalized to the row's total. Example: grid
                            ' values 15 and 10 give a sum of 25, so the shares are 60 and 40,
                            ' while porcentagemgrade keeps 15 and 10.
                            cmdinsert_com_rateio.Parameters("pporcentagem").Value = (wn_valor_j * 100) / wn_soma_percentuais
                            wn_debug = 187
                            cmdinsert_com_rateio.Parameters("pporcentagemgrade").Value = wn_valor_j
                            wn_debug = 188
                            cmdinsert_com_rateio.ExecuteNonQuery()
                            wn_debug = 189
                        End If
                        wn_debug = 190
                    Next

                    wn_debug = 191
                    wn_seq += 1
                    wn_debug = 192

                End If
                wn_debug = 193
            Next

            wn_debug = 194
            ' Closing cn and disposing the form happen only after a successful commit. The two
            ' flags are what the caller can inspect to learn the save went through.
            myTrans.Commit()
            wn_debug = 195
            cn.Close()
            wn_debug = 196
            wl_confirma = True
            wl_confirmanivel2 = True
            wn_debug = 197
            Me.Dispose()
            wn_debug = 198
        Catch ex As Exception
            wn_debug = 199
            ' Rolls back the update, deletes and inserts together, leaving the stored invoice as
            ' it was before the call.
            myTrans.Rollback()
            wn_debug = 200
            erro_comum()
            wn_debug = 201
        End Try
        'fim transação


    End Function

    ''' <summary>
    ''' Returns False after showing a message for the first problem found, and True when the grid
    ''' may be saved. It also changes the data as it runs: null producer cells become zero, and a
    ''' null or zero comissao is replaced by the sum of the visible producer columns. These changes
    ''' stay even when a later check fails.
    ''' </summary>
    Public Function consiste_grade() As Boolean
        Dim wl_parcela_duplicada As Boolean = False
        Dim wnvalor As Single
        Dim wnsoma As Single
        Dim wn_i, wn_j As Integer

        ' An invoice with no installments is rejected before any row is examined.
        If GridView1.RowCount = 0 Then
            mensagem("Deve haver pelo menos uma parcela para que a fatura seja gravada.")
            Return False
        End If

        'Verifica se os dados das parcelas estão preenchidos (não permite combos ainda nulas)
        For wn_j = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
            With DsDevSeguros.fatura_detalhe.Rows(wn_j)
                ' The checks run in a fixed order for each row: parcela present and nonzero, then
                ' a valid dtvenc, then vlparcela and parcelacalculo present and nonzero. Later
                ' messages rely on parcela already being valid, since they quote it.
                If IsDBNull(.Item("parcela")) Then
                    mensagem("Número de parcela não informado para a linha " & wn_j + 1 & ".")
                    Return False
                ElseIf .Item("parcela") = 0 Then
                    mensagem("Número de parcela inválido para a linha " & wn_j + 1 & ".")
                    Return False
                ElseIf Not IsDate(.Item("dtvenc")) Then
                    mensagem("Data de vencimento da parcela número " & .Item("parcela") & " inválida.")
                    Return False
                ElseIf IsDBNull(.Item("vlparcela")) Then
                    mensagem("Valor da parcela número " & .Item("parcela") & " inválida.")
                    Return False
                ElseIf .Item("vlparcela") = 0 Then
                    mensagem("Valor da parcela número " & .Item("parcela") & " inválida.")
                    Return False
                ElseIf IsDBNull(.Item("parcelacalculo")) Then
                    mensagem("Valor da parcela para cálculo número " & .Item("parcela") & " inválida.")
                    Return False
                ElseIf .Item("parcelacalculo") = 0 Then
                    mensagem("Valor da parcela para cálculo número " & .Item("parcela") & " inválida.")
                    Return False
                End If

                wnsoma = soma_percentuais_produtores(wn_j)
                ' A commission due date is only required when the row actually has producer
                ' percentages.
                If IsDBNull(.Item("dtcomissao")) AndAlso wnsoma <> 0 Then
                    mensagem("Data de vencimento da comissão da parcela número " & .Item("parcela") & " inválida.")
                    Return False
                End If

                ' The sum of producer percentages per installment is capped at 300. Exactly 300
                ' passes.
                If wnsoma > 300 Then
                    mensagem("Comissão está ultrapassando o máximo de 300% para a parcela número " & .Item("parcela") & ".")
                    Return False
                End If

                wnvalor = 0
                ' i runs 1 to 6 so that i + 8 covers grid columns 9 to 14, the same producer
                ' columns salvar_existente reads. Hidden columns are skipped and their null cells
                ' are left untouched.
                For wn_i = 1 To 6
                    If GridView1.Columns(wn_i + 8).Visible Then
                        wnvalor += preenche_comissao_celula(wn_j, wn_i + 8)
                    End If
                Next

                ' A comissao the user already entered as nonzero is kept. Only null or zero is
                ' overwritten with the computed sum.
                If IsDBNull(.Item("comissao")) Then
                    .Item("comissao") = wnvalor
                ElseIf .Item("comissao") = 0 Then
                    .Item("comissao") = wnvalor
                End If

            End With
        Next
        'Verifica o percentual comissao preenchido
        wnvalor = 0
        ' Adds comissao over all rows after the fill-in above. The invoice is refused only when
        ' every row ends at zero; for example, values 0, 0 and 5 pass.
        For wn_j = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
            With DsDevSeguros.fatura_detalhe.Rows(wn_j)
                wnvalor += .Item("comissao")
            End With
        Next

        If wnvalor = 0 Then
            mensagem("O percentual de comissão deve ser informado.")
            Return False
        End If


        ' Compares each row's parcela with every other row's. A single repeated number anywhere
        ' sets the flag, and the inner loop stops at the first clash for that row.
        For wn_j = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
            With DsDevSeguros.fatura_detalhe.Rows(wn_j)

                For wn_i = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
                    If .Item("parcela") = DsDevSeguros.fatura_detalhe.Rows(wn_i).Item("parcela") And Not wn_j = wn_i Then
                        wl_parcela_duplicada = True
                        Exit For
                    End If
                Next

            End With
        Next

        If wl_parcela_duplicada Then
            mensagem("Existe número de parcela duplicado. Os números de parcelas devem ser exclusivos. Para identificar uma parcela ou título, utilize a coluna TÍTULO.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Maps grid column 9 to prod01 through column 14 to prod06 and returns that cell as a Single.
    ''' A null cell is overwritten with 0 in the dataset and yields 0. Any other column number
    ''' returns 0 without touching the row.
    ''' </summary>
    Public Function preenche_comissao_celula(ByVal wn_linha As Integer, ByVal wn_coluna As Integer) As Single
        Dim wv_retorno As Single
        Select Case wn_coluna
            Case 9
                If IsDBNull(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod01")) Then
                    DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod01") = 0
                Else
                    wv_retorno = CSng(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod01"))
                End If
            Case 10
                If IsDBNull(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod02")) Then
                    DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod02") = 0
                Else
                    wv_retorno = CSng(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod02"))
                End If
            Case 11
                If IsDBNull(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod03")) Then
                    DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod03") = 0
                Else
                    wv_retorno = CSng(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod03"))
                End If
            Case 12
                If IsDBNull(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod04")) Then
                    DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod04") = 0
                Else
                    wv_retorno = CSng(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod04"))
                End If
            Case 13
                If IsDBNull(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod05")) Then
                    DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod05") = 0
                Else
                    wv_retorno = CSng(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod05"))
                End If
            Case 14
                If IsDBNull(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod06")) Then
                    DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod06") = 0
                Else
                    wv_retorno = CSng(DsDevSeguros.fatura_detalhe.Rows(wn_linha).Item("prod06"))
                End If
        End Select

        Return wv_retorno
    End Function
End Class
