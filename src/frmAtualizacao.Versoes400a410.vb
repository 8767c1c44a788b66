' Upgrades the database one version at a time (4.00 to 4.10), one function per step, each
' returning True on success and False on failure. Three steps only hand the target version to
' troca_versao. The others build OleDb commands on the shared connection cn, open it with
' abrir_cn, start one transaction, run their data fixes and write the target version into
' parametros, then commit. On any error they roll back and return False, so a failed step leaves
' neither the data fixes nor the new version number in place. Each of these transactional steps
' closes cn on every exit path, so the next step has to open it again.
Imports System.Data.OleDb
Imports CydeVel.Rotinas


Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' No data change is needed for this step, so the result is whatever troca_versao returns for
    ''' the target version.
    ''' </summary>
    Public Function atualiza_versao_400_401(ByVal wc_versaotroca As String) As Boolean

        Return troca_versao(wc_versaotroca)

    End Function

    ''' <summary>
    ''' Like the previous step, this only records the new version through troca_versao.
    ''' </summary>
    Public Function atualiza_versao_401_402(ByVal wc_versaotroca As String) As Boolean

        Return troca_versao(wc_versaotroca)

    End Function

    ''' <summary>
    ''' Fills the missing client code for every client whose codigocliente is null. The code is
    ''' built by strzeron from that client's codcli and the width 5; for codcli 42 the call is
    ''' strzeron(42, 5). Clients that already have a code are not touched.
    ''' </summary>
    Public Function atualiza_versao_402_403(ByVal wc_versaotroca As String) As Boolean

        Dim ds As New DataSet()
        ' criar_tabela is called before the adapter fills ds.Tables("clientes"), because Fill
        ' needs that named table to exist in the DataSet.
        Call criar_tabela("clientes", ds)

        Dim cmd_up_versao As OleDbCommand
        cmd_up_versao = New OleDbCommand
        cmd_up_versao.Connection = cn
        ' The update has no WHERE clause, so versao is set on every row of parametros.
        cmd_up_versao.CommandText = "update parametros set versao=@pversao"
        cmd_up_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_up_versao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_clientes_atu As OleDbCommand
        cmd_clientes_atu = New OleDbCommand
        cmd_clientes_atu.Connection = cn
        cmd_clientes_atu.CommandText = "update clientes set codigocliente=@pcodigocliente where codcli=@pcodcli"
        cmd_clientes_atu.Parameters.Add("pcodigocliente", OleDbType.VarChar)
        cmd_clientes_atu.Parameters.Add("pcodcli", OleDbType.Integer)

        Dim sql_clientes As New OleDbCommand
        sql_clientes.Connection = cn
        sql_clientes.CommandText = "select codcli,codigocliente from clientes"

        ' If the connection cannot be opened, the function returns False before any transaction
        ' exists, so nothing has been written.
        Try

            Call abrir_cn()

        Catch pproblema As Exception

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            atualiza_versao_402_403 = False
            Exit Function

        End Try

        Dim controle_movimento As OleDbTransaction
        ' Every command that runs on cn is given this transaction, because ADO.NET rejects a
        ' command whose Transaction is unset while its connection has a pending transaction.
        controle_movimento = cn.BeginTransaction

        cmd_up_versao.Transaction = controle_movimento
        cmd_clientes_atu.Transaction = controle_movimento
        sql_clientes.Transaction = controle_movimento

        Try

            Dim da_clientes As New OleDbDataAdapter
            da_clientes = New OleDbDataAdapter(sql_clientes)
            da_clientes.Fill(ds.Tables("clientes"))

            Dim linha As Integer

            ' If clients is empty, the loop does nothing and only the version number changes.
            For linha = 0 To ds.Tables("clientes").Rows.Count - 1

                Dim dr As DataRow

                dr = ds.Tables("clientes").Rows(linha)

                ' Only null codes are rewritten, so a second run leaves codes that were already
                ' filled unchanged.
                If IsDBNull(dr("codigocliente")) Then

                    ' CInt on a null codcli throws, which sends control to the Catch and rolls
                    ' back the whole step.
                    cmd_clientes_atu.Parameters("pcodigocliente").Value = strzeron(CInt(dr("codcli")), 5)
                    cmd_clientes_atu.Parameters("pcodcli").Value = dr("codcli")
                    cmd_clientes_atu.ExecuteNonQuery()

                End If

                dr = Nothing

            Next

            ' The version is written after the data fix but in the same transaction, so both are
            ' committed together or not at all.
            cmd_up_versao.ExecuteNonQuery()

            controle_movimento.Commit()

            cn.Close()

            atualiza_versao_402_403 = True
            Exit Function

        Catch ex As Exception
            ' Rollback also undoes the version update, so the database stays at the old version
            ' and this step can be run again.
            controle_movimento.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            atualiza_versao_402_403 = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Deletes rows whose item or origin key is 0 from five seg_ tables and from camposseguroitem.
    ''' This step reads nothing back; it only runs deletes.
    ''' </summary>
    Public Function atualiza_versao_403_404(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_up_versao As OleDbCommand
        cmd_up_versao = New OleDbCommand
        cmd_up_versao.Connection = cn
        cmd_up_versao.CommandText = "update parametros set versao=@pversao"
        cmd_up_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_up_versao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_alt As OleDbCommand
        cmd_alt = New OleDbCommand
        cmd_alt.Connection = cn

        Try

            Call abrir_cn()

        Catch pproblema As Exception

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            atualiza_versao_403_404 = False
            Exit Function

        End Try

        Dim controle_movimento As OleDbTransaction
        controle_movimento = cn.BeginTransaction

        cmd_up_versao.Transaction = controle_movimento
        cmd_alt.Transaction = controle_movimento

        Try

            ' The version is updated before the deletes, but it is still inside the transaction,
            ' so a failed delete rolls it back as well.
            cmd_up_versao.ExecuteNonQuery()

            ' One command object is reused by swapping its CommandText. Its Transaction, set once
            ' above, stays in force for each delete.
            cmd_alt.CommandText = "delete from seg_itenscobertura where chaveitem=0"
            cmd_alt.ExecuteNonQuery()

            cmd_alt.CommandText = "delete from seg_itensclausula where chaveitem=0"
            cmd_alt.ExecuteNonQuery()

            cmd_alt.CommandText = "delete from seg_beneficiarios where chaveitem=0"
            cmd_alt.ExecuteNonQuery()

            cmd_alt.CommandText = "delete from seg_dependentes where chaveitem=0"
            cmd_alt.ExecuteNonQuery()

            cmd_alt.CommandText = "delete from seg_movimento where chaveitem=0"
            cmd_alt.ExecuteNonQuery()

            ' This table is keyed by codorigem rather than chaveitem, but it is cleared on the
            ' same zero value.
            cmd_alt.CommandText = "delete from camposseguroitem where codorigem=0"
            cmd_alt.ExecuteNonQuery()

            controle_movimento.Commit()

            cn.Close()

            atualiza_versao_403_404 = True
            Exit Function

        Catch ex As Exception
            controle_movimento.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            atualiza_versao_403_404 = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Renumbers installments. For each proposal that has at least one installment with chavefatura
    ''' 0, all of that proposal's installments, not only those with chavefatura 0, are ordered by
    ''' chaveparcela and given nparcela 1, 2, 3 and so on. For example, keys 17, 9 and 30 are read
    ''' as 9, 17, 30 and get nparcela 1, 2 and 3.
    ''' </summary>
    Public Function atualiza_versao_404_405(ByVal wc_versaotroca As String) As Boolean

        Dim ds As New DataSet()
        ' The two DataSet tables are used as buffers. "seg_parcelas" receives the distinct
        ' proposal keys, and "proposta" receives the installment keys of the proposal being
        ' processed.
        Call criar_tabela("seg_parcelas", ds)
        Call criar_tabela("proposta", ds)

        Dim cmd_proposta As OleDbCommand
        cmd_proposta = New OleDbCommand()
        cmd_proposta.Connection = cn
        ' The GROUP BY returns each qualifying chaveproposta once, so each proposal is renumbered
        ' once.
        cmd_proposta.CommandText = "select chaveproposta from seg_parcelas where chavefatura=0 group by chaveproposta"

        Dim cmd_parcelas As OleDbCommand
        cmd_parcelas = New OleDbCommand()
        cmd_parcelas.Connection = cn
        cmd_parcelas.CommandText = "select chaveparcela from seg_parcelas where chaveproposta=@pchaveproposta order by chaveparcela"
        cmd_parcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)

        Dim cmd_up_parcela As OleDbCommand
        cmd_up_parcela = New OleDbCommand()
        cmd_up_parcela.Connection = cn
        cmd_up_parcela.CommandText = "update seg_parcelas set nparcela=@pnparcela where chaveparcela=@pchaveparcela"
        cmd_up_parcela.Parameters.Add("pnparcela", OleDbType.Integer)
        cmd_up_parcela.Parameters.Add("pchaveparcela", OleDbType.Integer)

        Dim cmd_up_versao As OleDbCommand
        cmd_up_versao = New OleDbCommand
        cmd_up_versao.Connection = cn
        cmd_up_versao.CommandText = "update parametros set versao=@pversao"
        cmd_up_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_up_versao.Parameters("pversao").Value = wc_versaotroca

        Try

            Call abrir_cn()

        Catch pproblema As Exception

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            atualiza_versao_404_405 = False
            Exit Function

        End Try

        Dim controle_movimento As OleDbTransaction
        controle_movimento = cn.BeginTransaction

        cmd_up_versao.Transaction = controle_movimento
        cmd_proposta.Transaction = controle_movimento
        cmd_parcelas.Transaction = controle_movimento
        cmd_up_parcela.Transaction = controle_movimento

        Try

            ' The version is written first, but the whole step is still one transaction with the
            ' renumbering.
            cmd_up_versao.ExecuteNonQuery()

            Dim dap As New OleDbDataAdapter(cmd_proposta)
            dap.Fill(ds.Tables("seg_parcelas"))

            Dim linha_proposta As Integer
            For linha_proposta = 0 To ds.Tables("seg_parcelas").Rows.Count - 1

                Dim dr As DataRow
                dr = ds.Tables("seg_parcelas").Rows(linha_proposta)

                ' The buffer must be cleared because Fill appends rows. Without this, the inner
                ' loop would also walk the earlier proposals' installments and give them wrong
                ' numbers.
                ds.Tables("proposta").Rows.Clear()

                cmd_parcelas.Parameters("pchaveproposta").Value = dr("chaveproposta")

                ' A new adapter is made for each proposal so that it runs cmd_parcelas with the
                ' proposal key just placed in its parameter.
                dap = New OleDbDataAdapter(cmd_parcelas)
                dap.Fill(ds.Tables("proposta"))

                Dim linha_parcela As Integer
                For linha_parcela = 0 To ds.Tables("proposta").Rows.Count - 1

                    ' The row index starts at 0, so adding 1 makes the first installment by key
                    ' order number 1.
                    cmd_up_parcela.Parameters("pnparcela").Value = linha_parcela + 1
                    cmd_up_parcela.Parameters("pchaveparcela").Value = ds.Tables("proposta").Rows(linha_parcela)("chaveparcela")
                    cmd_up_parcela.ExecuteNonQuery()

                Next

                dr = Nothing

            Next

            controle_movimento.Commit()

            cn.Close()

            atualiza_versao_404_405 = True
            Exit Function

        Catch ex As Exception
            controle_movimento.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            atualiza_versao_404_405 = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Runs exactly the same installment renumbering as the 4.04 to 4.05 step. For data that has
    ''' not changed, it assigns the same numbers again.
    ''' </summary>
    Public Function atualiza_versao_405_406(ByVal wc_versaotroca As String) As Boolean

        Dim ds As New DataSet()
        Call criar_tabela("seg_parcelas", ds)
        Call criar_tabela("proposta", ds)

        Dim cmd_proposta As OleDbCommand
        cmd_proposta = New OleDbCommand()
        cmd_proposta.Connection = cn
        cmd_proposta.CommandText = "select chaveproposta from seg_parcelas where chavefatura=0 group by chaveproposta"

        Dim cmd_parcelas As OleDbCommand
        cmd_parcelas = New OleDbCommand()
        cmd_parcelas.Connection = cn
        cmd_parcelas.CommandText = "select chaveparcela from seg_parcelas where chaveproposta=@pchaveproposta order by chaveparcela"
        cmd_parcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)

        Dim cmd_up_parcela As OleDbCommand
        cmd_up_parcela = New OleDbCommand()
        cmd_up_parcela.Connection = cn
        cmd_up_parcela.CommandText = "update seg_parcelas set nparcela=@pnparcela where chaveparcela=@pchaveparcela"
        cmd_up_parcela.Parameters.Add("pnparcela", OleDbType.Integer)
        cmd_up_parcela.Parameters.Add("pchaveparcela", OleDbType.Integer)

        Dim cmd_up_versao As OleDbCommand
        cmd_up_versao = New OleDbCommand
        cmd_up_versao.Connection = cn
        cmd_up_versao.CommandText = "update parametros set versao=@pversao"
        cmd_up_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_up_versao.Parameters("pversao").Value = wc_versaotroca

        Try

            Call abrir_cn()

        Catch pproblema As Exception

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            atualiza_versao_405_406 = False
            Exit Function

        End Try

        Dim controle_movimento As OleDbTransaction
        controle_movimento = cn.BeginTransaction

        cmd_up_versao.Transaction = controle_movimento
        cmd_proposta.Transaction = controle_movimento
        cmd_parcelas.Transaction = controle_movimento
        cmd_up_parcela.Transaction = controle_movimento

        Try

            cmd_up_versao.ExecuteNonQuery()

            Dim dap As New OleDbDataAdapter(cmd_proposta)
            dap.Fill(ds.Tables("seg_parcelas"))

            Dim linha_proposta As Integer
            ' Each qualifying proposal is handled on its own: its installment buffer is cleared,
            ' refilled by key order and renumbered from 1.
            For linha_proposta = 0 To ds.Tables("seg_parcelas").Rows.Count - 1

                Dim dr As DataRow
                dr = ds.Tables("seg_parcelas").Rows(linha_proposta)

                ' Clearing before each Fill stops the previous proposal's installments from being
                ' renumbered with this proposal's numbering.
                ds.Tables("proposta").Rows.Clear()

                cmd_parcelas.Parameters("pchaveproposta").Value = dr("chaveproposta")

                dap = New OleDbDataAdapter(cmd_parcelas)
                dap.Fill(ds.Tables("proposta"))

                Dim linha_parcela As Integer
                For linha_parcela = 0 To ds.Tables("proposta").Rows.Count - 1

                    cmd_up_parcela.Parameters("pnparcela").Value = linha_parcela + 1
                    cmd_up_parcela.Parameters("pchaveparcela").Value = ds.Tables("proposta").Rows(linha_parcela)("chaveparcela")
                    cmd_up_parcela.ExecuteNonQuery()

                Next

                dr = Nothing

            Next

            controle_movimento.Commit()

            cn.Close()

            atualiza_versao_405_406 = True
            Exit Function

        Catch ex As Exception
            controle_movimento.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            atualiza_versao_405_406 = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Sets codigosusep to '00000' for each insurer whose code is null or contains only spaces.
    ''' Insurers that already have a code are left as they are.
    ''' </summary>
    Public Function atualiza_versao_406_407(ByVal wc_versaotroca As String) As Boolean

        Dim ds As New DataSet()
        Call criar_tabela("seguradoras", ds)

        Dim cmd_up_versao As OleDbCommand
        cmd_up_versao = New OleDbCommand
        cmd_up_versao.Connection = cn
        cmd_up_versao.CommandText = "update parametros set versao=@pversao"
        cmd_up_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_up_versao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_upseguradora As OleDbCommand
        cmd_upseguradora = New OleDbCommand
        cmd_upseguradora.Connection = cn
        cmd_upseguradora.CommandText = "update seguradoras set codigosusep='00000' where codseg=@pcodseg"
        cmd_upseguradora.Parameters.Add("pcodseg", OleDbType.Integer)

        Dim sql_seguradoras As New OleDbCommand
        sql_seguradoras.Connection = cn
        ' Only the key and the code are read, which is all the null or blank test below needs.
        sql_seguradoras.CommandText = "select codseg,codigosusep from seguradoras order by codseg"

        Try

            Call abrir_cn()

        Catch pproblema As Exception

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            atualiza_versao_406_407 = False
            Exit Function

        End Try

        Dim controle_movimento As OleDbTransaction
        controle_movimento = cn.BeginTransaction

        cmd_up_versao.Transaction = controle_movimento
        cmd_upseguradora.Transaction = controle_movimento
        sql_seguradoras.Transaction = controle_movimento

        Try

            Dim da_seguradoras As New OleDbDataAdapter
            da_seguradoras = New OleDbDataAdapter(sql_seguradoras)
            da_seguradoras.Fill(ds.Tables("seguradoras"))

            Dim linha As Integer

            For linha = 0 To ds.Tables("seguradoras").Rows.Count - 1

                Dim dr As DataRow

                dr = ds.Tables("seguradoras").Rows(linha)

                ' Null is tested first and blank in a separate ElseIf, because CStr on a DBNull
                ' value throws. Both cases run the same update.
                If IsDBNull(dr("codigosusep")) Then

                    cmd_upseguradora.Parameters("pcodseg").Value = dr("codseg")
                    cmd_upseguradora.ExecuteNonQuery()

                ElseIf Trim(CStr(dr("codigosusep"))) = "" Then

                    cmd_upseguradora.Parameters("pcodseg").Value = dr("codseg")
                    cmd_upseguradora.ExecuteNonQuery()

                End If

                dr = Nothing

            Next

            ' The version is written after all insurers are fixed, inside the same transaction as
            ' those fixes.
            cmd_up_versao.ExecuteNonQuery()

            controle_movimento.Commit()

            cn.Close()

            atualiza_versao_406_407 = True
            Exit Function

        Catch ex As Exception
            controle_movimento.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            atualiza_versao_406_407 = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Sets contribuicao to 0 on coverage-item rows where it is null. Each row is matched in the
    ''' update by its codramo, chaveitem and chavecobertura.
    ''' </summary>
    Public Function atualiza_versao_407_408(ByVal wc_versaotroca As String) As Boolean

        Dim ds As New DataSet()
        Call criar_tabela("seg_itenscobertura", ds)

        Dim cmd_up_versao As OleDbCommand
        cmd_up_versao = New OleDbCommand
        cmd_up_versao.Connection = cn
        cmd_up_versao.CommandText = "update parametros set versao=@pversao"
        cmd_up_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_up_versao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_itemcobertura As OleDbCommand
        cmd_itemcobertura = New OleDbCommand
        cmd_itemcobertura.Connection = cn
        ' The WHERE clause uses the three columns read from the loaded row to find that same row
        ' in the database. If several rows share these values, all of them are updated.
        cmd_itemcobertura.CommandText = "update seg_itenscobertura set contribuicao=0 where codramo=@pcodramo and chaveitem=@pchaveitem and chavecobertura=@pchavecobertura"
        cmd_itemcobertura.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_itemcobertura.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmd_itemcobertura.Parameters.Add("pchavecobertura", OleDbType.Integer)

        Dim sql_itemcobertura As New OleDbCommand
        sql_itemcobertura.Connection = cn
        ' The whole table is loaded into memory, although the loop only uses contribuicao and the
        ' three key columns.
        sql_itemcobertura.CommandText = "select * from seg_itenscobertura"

        Try

            Call abrir_cn()

        Catch pproblema As Exception

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            atualiza_versao_407_408 = False
            Exit Function

        End Try

        Dim controle_movimento As OleDbTransaction
        controle_movimento = cn.BeginTransaction

        cmd_up_versao.Transaction = controle_movimento
        cmd_itemcobertura.Transaction = controle_movimento
        sql_itemcobertura.Transaction = controle_movimento

        Try

            Dim dap As OleDbDataAdapter
            dap = New OleDbDataAdapter()
            dap = New OleDbDataAdapter(sql_itemcobertura)
            dap.Fill(ds.Tables("seg_itenscobertura"))

            Dim linha As Integer

            For linha = 0 To ds.Tables("seg_itenscobertura").Rows.Count - 1

                Dim dr As DataRow

                dr = ds.Tables("seg_itenscobertura").Rows(linha)

                ' Rows that already have a contribution value keep it, so running the step again
                ' changes nothing.
                If IsDBNull(dr("contribuicao")) Then

                    cmd_itemcobertura.Parameters("pcodramo").Value = dr("codramo")
                    cmd_itemcobertura.Parameters("pchaveitem").Value = dr("chaveitem")
                    cmd_itemcobertura.Parameters("pchavecobertura").Value = dr("chavecobertura")
                    cmd_itemcobertura.ExecuteNonQuery()

                End If

                dr = Nothing

            Next

            ' The version only changes in the database if this and the updates before it are
            ' committed.
            cmd_up_versao.ExecuteNonQuery()

            controle_movimento.Commit()

            cn.Close()

            atualiza_versao_407_408 = True
            Exit Function

        Catch ex As Exception
            ' Rollback discards both the zero-filled contributions and the version number.
            controle_movimento.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            atualiza_versao_407_408 = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' This step needs no data change and returns troca_versao's result for the target version.
    ''' </summary>
    Public Function atualiza_versao_408_409(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    ''' <summary>
    ''' Works like the 4.07 to 4.08 step but on franquiapadrao: coverage-item rows where it is null
    ''' get 0. Each row is matched by codramo, chaveitem and chavecobertura.
    ''' </summary>
    Public Function atualiza_versao_409_410(ByVal wc_versaotroca As String) As Boolean

        Dim ds As New DataSet()
        Call criar_tabela("seg_itenscobertura", ds)

        Dim cmd_up_versao As OleDbCommand
        cmd_up_versao = New OleDbCommand
        cmd_up_versao.Connection = cn
        cmd_up_versao.CommandText = "update parametros set versao=@pversao"
        cmd_up_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_up_versao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_itemcobertura As OleDbCommand
        cmd_itemcobertura = New OleDbCommand
        cmd_itemcobertura.Connection = cn
        cmd_itemcobertura.CommandText = "update seg_itenscobertura set franquiapadrao=0 where codramo=@pcodramo and chaveitem=@pchaveitem and chavecobertura=@pchavecobertura"
        cmd_itemcobertura.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_itemcobertura.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmd_itemcobertura.Parameters.Add("pchavecobertura", OleDbType.Integer)

        Dim sql_itemcobertura As New OleDbCommand
        sql_itemcobertura.Connection = cn
        sql_itemcobertura.CommandText = "select * from seg_itenscobertura"

        Try

            Call abrir_cn()

        Catch pproblema As Exception

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            atualiza_versao_409_410 = False
            Exit Function

        End Try

        Dim controle_movimento As OleDbTransaction
        controle_movimento = cn.BeginTransaction

        cmd_up_versao.Transaction = controle_movimento
        cmd_itemcobertura.Transaction = controle_movimento
        sql_itemcobertura.Transaction = controle_movimento

        Try

            Dim dap As OleDbDataAdapter
            dap = New OleDbDataAdapter()
            dap = New OleDbDataAdapter(sql_itemcobertura)
            dap.Fill(ds.Tables("seg_itenscobertura"))

            Dim linha As Integer

            For linha = 0 To ds.Tables("seg_itenscobertura").Rows.Count - 1

                Dim dr As DataRow

                dr = ds.Tables("seg_itenscobertura").Rows(linha)

                ' Only null values are replaced, and an existing franquiapadrao, including 0, is
                ' kept.
                If IsDBNull(dr("franquiapadrao")) Then

                    cmd_itemcobertura.Parameters("pcodramo").Value = dr("codramo")
                    cmd_itemcobertura.Parameters("pchaveitem").Value = dr("chaveitem")
                    cmd_itemcobertura.Parameters("pchavecobertura").Value = dr("chavecobertura")
                    cmd_itemcobertura.ExecuteNonQuery()

                End If

                dr = Nothing

            Next

            ' Recording 4.10 happens last, so a failure in any earlier update keeps the old
            ' version after the rollback.
            cmd_up_versao.ExecuteNonQuery()

            controle_movimento.Commit()

            cn.Close()

            atualiza_versao_409_410 = True
            Exit Function

        Catch ex As Exception
            ' After a rollback, cn is closed if still open, matching the other steps so the caller
            ' always gets a closed connection back.
            controle_movimento.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            atualiza_versao_409_410 = False
            Exit Function
        End Try

    End Function

End Class
