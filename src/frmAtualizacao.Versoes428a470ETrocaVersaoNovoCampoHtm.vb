' Holds a chain of database upgrade steps on the form, each moving the data from one program
' version to the next and writing the target version string, passed in as wc_versaotroca, into
' parametros. Steps that change nothing else only call troca_versao. The rest build their commands
' on the shared connection cn, open it through abrir_cn, enlist every command in one transaction,
' run their own statements together with the version write, then commit and close, or roll back
' and close and return False. criar_novo_campo and novo_htm are helpers that run straight on cn
' without opening it or using a transaction, so a caller must open cn first.
Imports System.Data.OleDb

Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------
    Public Function atualiza_versao_428_429(ByVal wc_versaotroca As String) As Boolean
        ' The version write has no WHERE clause, so it sets versao on every row of parametros. It
        ' is built before the connection is opened and only runs later, inside the transaction.
        Dim cmmd_Geral As New OleDbCommand
        Dim transgrav As OleDbTransaction
        'atualização cmmd geral
        cmmd_Geral.Connection = cn
        cmmd_Geral.CommandText = "update parametros set versao=@pversao"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        'atualização extra
        Dim cmmd_atualizaextra As New OleDbCommand
        cmmd_atualizaextra.Connection = cn
        '--------------------------------------------------------------
        Try
            ' If abrir_cn throws, the step returns False before any transaction starts, and cn is
            ' closed in case it was left open.
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_428_429 = False
            Exit Function
        End Try
        ' Both commands get the transaction because an OleDb command run on a connection that has
        ' a pending local transaction throws unless its Transaction property is set.
        transgrav = cn.BeginTransaction()
        cmmd_Geral.Transaction = transgrav
        cmmd_atualizaextra.Transaction = transgrav
        Try
            ' The column type change and the version write are committed together, so if the
            ' change fails the stored version keeps its old value.
            cmmd_atualizaextra.CommandText = "alter table seg_proposta alter column premioliquido double"
            cmmd_atualizaextra.ExecuteNonQuery()
            'gravações obrigatórias
            cmmd_Geral.ExecuteNonQuery()
            transgrav.Commit()
            cn.Close()
            atualiza_versao_428_429 = True
        Catch exc As Exception
            ' Any failure in the block undoes the column change and the version write, and the
            ' step reports False.
            transgrav.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_428_429 = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_429_430(ByVal wc_versaotroca As String) As Boolean
        ' This step and the other one-line steps change no schema or data, so they only write the
        ' new version through troca_versao.
        atualiza_versao_429_430 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_430_431(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_430_431 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_431_432(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_431_432 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_432_433(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_432_433 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_433_434(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_433_434 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_434_435(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_434_435 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_435_436(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_435_436 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_436_437(ByVal wc_versaotroca As String) As Boolean
        Dim cmmd_Geral As New OleDbCommand
        Dim transgrav As OleDbTransaction
        'atualização cmmd geral
        cmmd_Geral.Connection = cn
        cmmd_Geral.CommandText = "update parametros set versao=@pversao"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        'atualização extra
        Dim cmmd_atualizaextra As New OleDbCommand
        cmmd_atualizaextra.Connection = cn
        '--------------------------------------------------------------
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_436_437 = False
            Exit Function
        End Try
        transgrav = cn.BeginTransaction()
        cmmd_Geral.Transaction = transgrav
        cmmd_atualizaextra.Transaction = transgrav
        Try
            ' This only rewrites the description of option 140. If no row has codigo 140, zero
            ' rows change, no error is raised and the step still commits.
            cmmd_atualizaextra.CommandText = "update parametros_opcoes set descricao='Habilitar sistema de segurança do banco de dados.' where codigo=140"
            cmmd_atualizaextra.ExecuteNonQuery()
            'gravações obrigatórias
            cmmd_Geral.ExecuteNonQuery()
            transgrav.Commit()
            cn.Close()
            atualiza_versao_436_437 = True
        Catch exc As Exception
            transgrav.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_436_437 = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_437_438(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_437_438 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_438_439(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_438_439 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_439_440(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_439_440 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_440_441(ByVal wc_versaotroca As String) As Boolean
        Dim cmmd_Geral As New OleDbCommand
        Dim transgrav As OleDbTransaction
        'atualização cmmd geral
        cmmd_Geral.Connection = cn
        ' This version write also sets ceponline to 'S' on every row. It can only run after the
        ' column is added at 145, which is why cmmd_Geral executes after cmmd_atualizaextra in the
        ' block below.
        cmmd_Geral.CommandText = "update parametros set versao=@pversao,ceponline='S'"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        'atualização extra
        Dim cmmd_atualizaextra As New OleDbCommand
        cmmd_atualizaextra.Connection = cn
        '--------------------------------------------------------------
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_440_441 = False
            Exit Function
        End Try
        transgrav = cn.BeginTransaction()
        cmmd_Geral.Transaction = transgrav
        cmmd_atualizaextra.Transaction = transgrav
        Try
            ' Adds ceponline as a single-character column. The default 'S' is filled in by
            ' cmmd_Geral in the same transaction.
            cmmd_atualizaextra.CommandText = "alter table parametros add ceponline char(01)"
            'atualiza o campo de ceponline com o padrão S
            'caso na instalação o campo seja N (no caso do cadastro de endereços no ar), a atualização das 
            'informações de CEP será realizada on-line
            cmmd_atualizaextra.ExecuteNonQuery()
            'gravações obrigatórias
            cmmd_Geral.ExecuteNonQuery()
            transgrav.Commit()
            ' After the commit the variable is cleared so that, if reloading parametros into
            ' dsParametros throws, the catch block skips Rollback on an already committed
            ' transaction. In that case the step returns False even though the new column and
            ' version are already stored.
            transgrav = Nothing
            'recarga parâmetros            
            carrega_tabela("parametros", _
                            "parametros", _
                            "nome", _
                            dsParametros)
            '--------------------------------------------------------------
            cn.Close()
            atualiza_versao_440_441 = True
        Catch exc As Exception
            ' The Nothing check separates a failure before the commit, which is rolled back, from
            ' a failure in the reload after it.
            If transgrav IsNot Nothing Then transgrav.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_440_441 = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_441_442(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_441_442 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_442_443(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_442_443 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_443_444(ByVal wc_versaotroca As String) As Boolean
        ' This step uses one command per target table. Each must be enlisted in the transaction
        ' below before it runs.
        Dim cmmd_Geral As New OleDbCommand
        Dim transgrav As OleDbTransaction
        'atualização cmmd geral
        cmmd_Geral.Connection = cn
        cmmd_Geral.CommandText = "update parametros set versao=@pversao"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        'atualização extra
        Dim cmmd_opcao As New OleDbCommand
        cmmd_opcao.Connection = cn
        '
        Dim cmmd_acesso As New OleDbCommand
        cmmd_acesso.Connection = cn
        '
        Dim cmmd_help As New OleDbCommand
        cmmd_help.Connection = cn
        '
        Dim cmmd_bandeira As New OleDbCommand
        cmmd_bandeira.Connection = cn
        ' Only descricao is given, so the other columns of the new card-brand row take whatever
        ' the table supplies by default.
        cmmd_bandeira.CommandText = "insert into apoiobandeiracartao (descricao) values ('OUTROS')"
        '--------------------------------------------------------------
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_443_444 = False
            Exit Function
        End Try
        ' Every command created above is enlisted, so the version write, the option, the access
        ' entry, both help rows and the brand row are committed or rolled back as one unit.
        transgrav = cn.BeginTransaction()
        cmmd_Geral.Transaction = transgrav
        cmmd_opcao.Transaction = transgrav
        cmmd_acesso.Transaction = transgrav
        cmmd_help.Transaction = transgrav
        cmmd_bandeira.Transaction = transgrav
        Try
            'gravações obrigatórias
            cmmd_Geral.ExecuteNonQuery()
            ' Adds option 150 with value 'N', so the new behaviour starts switched off.
            cmmd_opcao.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (150,'Apenas usuários Administradores podem alterar/excluir atendimentos ao cliente.','N')"
            cmmd_opcao.ExecuteNonQuery()
            cmmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,506,'CADASTROS DE APOIO','BANDEIRAS CARTÃO DE CRÉDITO')"
            cmmd_acesso.ExecuteNonQuery()
            ' cmmd_help is reused by swapping its CommandText, so both forms get help rows
            ' pointing at the same page 0307.
            cmmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBandeiras','0307','Bandeiras Cartão de Crédito')"
            cmmd_help.ExecuteNonQuery()
            cmmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBandeirasManutencao','0307','Bandeiras Cartão de Crédito Manutenção')"
            cmmd_help.ExecuteNonQuery()
            cmmd_bandeira.ExecuteNonQuery()
            transgrav.Commit()
            cn.Close()
            atualiza_versao_443_444 = True
        Catch exc As Exception
            ' A failure on any of the six statements discards all of them, including the version
            ' write.
            transgrav.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_443_444 = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_444_445(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_444_445 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_445_446(ByVal wc_versaotroca As String) As Boolean
        ' This step declares its transaction only after the connection has opened, further down.
        Dim cmmd_Geral As New OleDbCommand
        'atualização cmmd geral
        cmmd_Geral.Connection = cn
        cmmd_Geral.CommandText = "update parametros set versao=@pversao"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        '
        Dim dsplaca As DataSet
        ' criar_tabela must add a table named "placa" to dsplaca. The Fill below looks it up by
        ' that name and would get Nothing otherwise.
        dsplaca = New DataSet
        Call criar_tabela("placa", _
                          dsplaca)
        Dim cmmd_itens As New OleDbCommand
        cmmd_itens.Connection = cn
        ' Empty plates are excluded in SQL. Rows whose placa is NULL also drop out because
        ' comparing NULL with '' is not true, and the IsDBNull test below guards again.
        cmmd_itens.CommandText = "select chaveitem,placa from seg_itensauto where placa<>''"
        Dim cmmd_itensalteracao As New OleDbCommand
        cmmd_itensalteracao.Connection = cn
        ' OleDb binds parameters by position, not by name, so pplaca must be added before
        ' pchaveitem to match their order in the statement.
        cmmd_itensalteracao.CommandText = "update seg_itensauto set placa=@pplaca where chaveitem=@pchaveitem"
        cmmd_itensalteracao.Parameters.Add("pplaca", OleDbType.VarChar)
        cmmd_itensalteracao.Parameters.Add("pchaveitem", OleDbType.Integer)
        '--------------------------------------------------------------
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_445_446 = False
            Exit Function
        End Try
        'realiza transação
        Dim transgrav As OleDbTransaction
        Dim n_indice As Integer
        Dim dAdapterplaca As OleDbDataAdapter
        ' The read, the per-row updates and the version write share one transaction, so a failure
        ' partway through leaves no plates rewritten.
        transgrav = cn.BeginTransaction()
        cmmd_Geral.Transaction = transgrav
        cmmd_itens.Transaction = transgrav
        cmmd_itensalteracao.Transaction = transgrav
        Try
            dAdapterplaca = New OleDbDataAdapter(cmmd_itens)
            ' Fill reuses the open connection, and it runs inside the transaction because
            ' cmmd_itens has it set.
            dAdapterplaca.Fill(dsplaca.Tables("placa"))
            For n_indice = 0 To dsplaca.Tables("placa").Rows.Count - 1
                Dim dr_recebida As DataRow = dsplaca.Tables("placa").Rows(n_indice)
                If Not IsDBNull(dr_recebida.Item("placa")) Then
                    ' Only 7-character plates whose last four characters are numeric are
                    ' reformatted, with Mid counting from 1. For example, ABC1234 becomes ABC-1234
                    ' at the next line. An already formatted ABC-1234 has 8 characters and is
                    ' skipped, so rerunning the loop does not add a second hyphen, and ABC12D4
                    ' fails IsNumeric and stays as it is.
                    If Len(dr_recebida.Item("placa")) = 7 AndAlso IsNumeric(Mid(dr_recebida.Item("placa"), 4, 4)) Then
                        cmmd_itensalteracao.Parameters("pplaca").Value = Mid(dr_recebida.Item("placa"), 1, 3) & "-" & Mid(dr_recebida.Item("placa"), 4, 4)
                        cmmd_itensalteracao.Parameters("pchaveitem").Value = dr_recebida.Item("chaveitem")
                        cmmd_itensalteracao.ExecuteNonQuery()
                    End If
                End If
            Next

            'gravações obrigatórias
            cmmd_Geral.ExecuteNonQuery()
            ' The version is written only after every plate update has succeeded, so a failed run
            ' keeps the old version and the conversion can be repeated.
            transgrav.Commit()
            cn.Close()
            atualiza_versao_445_446 = True
        Catch exc As Exception
            transgrav.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_445_446 = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_446_447(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_446_447 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_447_450(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_447_450 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_450_451(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_450_451 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_451_452(ByVal wc_versaotroca As String) As Boolean
        Dim cmmd_Geral As New OleDbCommand
        Dim transgrav As OleDbTransaction
        'atualização cmmd geral
        cmmd_Geral.Connection = cn
        cmmd_Geral.CommandText = "update parametros set versao=@pversao"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        'atualização extra
        Dim cmmd_atualizaextra As New OleDbCommand
        cmmd_atualizaextra.Connection = cn
        ' Each proposal with origem 0 gets its own chaveproposta as its origin. Rows where origem
        ' is NULL do not match origem=0 and keep NULL.
        cmmd_atualizaextra.CommandText = "update seg_proposta set origem=chaveproposta where origem=0"
        '--------------------------------------------------------------
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_451_452 = False
            Exit Function
        End Try
        transgrav = cn.BeginTransaction()
        cmmd_Geral.Transaction = transgrav
        cmmd_atualizaextra.Transaction = transgrav
        Try
            cmmd_atualizaextra.ExecuteNonQuery()
            'gravações obrigatórias
            cmmd_Geral.ExecuteNonQuery()
            transgrav.Commit()
            cn.Close()
            atualiza_versao_451_452 = True
        Catch exc As Exception
            transgrav.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_451_452 = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_452_460(ByVal wc_versaotroca As String) As Boolean
        Dim cmmd_Geral As New OleDbCommand
        Dim transgrav As OleDbTransaction
        'atualização cmmd geral
        cmmd_Geral.Connection = cn
        cmmd_Geral.CommandText = "update parametros set versao=@pversao"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        'atualização extra
        Dim cmmd_atualizaextra As New OleDbCommand
        cmmd_atualizaextra.Connection = cn
        '--------------------------------------------------------------
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_452_460 = False
            Exit Function
        End Try
        transgrav = cn.BeginTransaction()
        cmmd_Geral.Transaction = transgrav
        cmmd_atualizaextra.Transaction = transgrav
        Try
            'gravações obrigatórias
            cmmd_Geral.ExecuteNonQuery()
            ' Adds option 160 with value 'N', so the new client-view behaviour starts switched
            ' off.
            cmmd_atualizaextra.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (160,'Utilizar visualização de clientes baseado nos produtores das propostas.','N')"
            cmmd_atualizaextra.ExecuteNonQuery()
            transgrav.Commit()
            cn.Close()
            atualiza_versao_452_460 = True
        Catch exc As Exception
            transgrav.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            atualiza_versao_452_460 = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_460_461(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_460_461 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_461_462(ByVal wc_versaotroca As String) As Boolean
        atualiza_versao_461_462 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function atualiza_versao_462_470(ByVal wc_versaotroca As String) As Boolean
        ' Last step in this range; it only writes the version.
        atualiza_versao_462_470 = troca_versao(wc_versaotroca)
    End Function
    '-------------------------------------------------------------------
    Public Function troca_versao(ByVal wc_versaotroca As String) As Boolean
        'atualiza apenas a versão no parametros
        Dim cmmd_Geral As New OleDbCommand
        ' A single statement needs no transaction here. False is returned if either opening the
        ' connection or the update fails, and cn is closed in both cases.
        cmmd_Geral.Connection = cn
        cmmd_Geral.CommandText = "update parametros set versao=@pversao"
        cmmd_Geral.Parameters.Add("pversao", OleDbType.VarChar)
        cmmd_Geral.Parameters("pversao").Value = wc_versaotroca
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            troca_versao = False
            Exit Function
        End Try

        Try
            cmmd_Geral.ExecuteNonQuery()
            cn.Close()
            troca_versao = True
        Catch exc As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            troca_versao = False
        End Try
    End Function
    '-------------------------------------------------------------------
    Public Function criar_novo_campo(ByVal wc_nomecampo As String, _
           ByVal wc_nometabela As String, _
           ByVal wc_tipotamanho As String, _
           ByVal wc_default As String, _
           ByVal wc_padrao As String, _
           ByVal wn_padrao As Integer) As Object
        ' Checks whether the column exists by reading the schema of a one-row query. The table and
        ' column names are joined straight into the SQL text. Nothing here opens cn or catches
        ' errors, so the caller must have cn open and handle exceptions. The result is True
        ' whether or not the column was added.
        Dim cmmd_leitura As New OleDbCommand
        Dim dsleitura As New DataSet
        cmmd_leitura.Connection = cn
        cmmd_leitura.CommandText = "select top 1 * from " & wc_nometabela

        Dim daleitura As New OleDbDataAdapter(cmmd_leitura)
        ' Fill builds the columns from the query's schema even when the table has no rows, so the
        ' Contains test also works on an empty table.
        daleitura.Fill(dsleitura)
        If Not dsleitura.Tables(0).Columns.Contains(wc_nomecampo) Then
            'não existe nada foi feito, então cria
            Dim cmmd_novocampo As New OleDbCommand
            cmmd_novocampo.Connection = cn
            cmmd_novocampo.CommandText = "alter table " & wc_nometabela & " add " & wc_nomecampo & " " & wc_tipotamanho
            'campo default
            Dim cmmd_default As New OleDbCommand
            ' wc_default "X" means no backfill. "C" puts wc_padrao into the SQL unquoted, so the
            ' caller passes the quotes, e.g. 'S' with its quotes gives "set campo='S'". Any other
            ' code uses wn_padrao, e.g. 0 gives "set campo=0". The update has no WHERE and touches
            ' every row.
            If wc_default <> "X" Then
                cmmd_default.Connection = cn
                If wc_default = "C" Then
                    'é caracter
                    cmmd_default.CommandText = "update " & wc_nometabela & " set " & wc_nomecampo & "=" & wc_padrao
                Else
                    'é numérico
                    cmmd_default.CommandText = "update " & wc_nometabela & " set " & wc_nomecampo & "=" & wn_padrao
                End If
            End If

            ' The column is added before the backfill runs because the update refers to the new
            ' column.
            cmmd_novocampo.ExecuteNonQuery()
            If wc_default <> "X" Then cmmd_default.ExecuteNonQuery()
        End If

        criar_novo_campo = True

    End Function
    '-------------------------------------------------------------------
    Public Function novo_htm(ByVal wc_nomeformulario As String, _
                             ByVal wc_nomehtm As String, _
                             ByVal wc_obs As String) As Boolean
        'pesquisa se atualmente existe um htm
        Dim cmdPesquisa As New OleDbCommand
        ' A help row counts as present only when both the form name and the htm name match. The
        ' same form with a different page gets an additional row.
        cmdPesquisa.Connection = cn
        cmdPesquisa.CommandText = "select * from help where nomeformulario=@pnomeformulario and nomehtm=@pnomehtm"
        cmdPesquisa.Parameters.Add("pnomeformulario", OleDbType.VarChar)
        cmdPesquisa.Parameters.Add("pnomehtm", OleDbType.VarChar)
        cmdPesquisa.Parameters("pnomeformulario").Value = wc_nomeformulario
        cmdPesquisa.Parameters("pnomehtm").Value = wc_nomehtm
        'inserção
        Dim cmdInsere As New OleDbCommand
        cmdInsere.Connection = cn
        cmdInsere.CommandText = "insert into help (nomeformulario,nomehtm,obs) values (@pnomeformulario,@pnomehtm,@pobs)"
        cmdInsere.Parameters.Add("pnomeformulario", OleDbType.VarChar)
        cmdInsere.Parameters.Add("pnomehtm", OleDbType.VarChar)
        cmdInsere.Parameters.Add("pobs", OleDbType.VarChar)
        cmdInsere.Parameters("pnomeformulario").Value = wc_nomeformulario
        cmdInsere.Parameters("pnomehtm").Value = wc_nomehtm
        cmdInsere.Parameters("pobs").Value = wc_obs
        Dim drRecebe As OleDbDataReader
        Dim lexistehelp As Boolean = False
        ' The reader is closed before the insert because ADO.NET does not allow another command on
        ' a connection while a DataReader on it is still open.
        drRecebe = cmdPesquisa.ExecuteReader
        If drRecebe.Read Then
            lexistehelp = True
        End If
        drRecebe.Close()
        ' The insert runs only when the search found no row, so calling this twice with the same
        ' form and page adds one row. Errors are not caught, and the function returns True
        ' whenever it completes.
        If Not lexistehelp Then
            'insere no help
            cmdInsere.ExecuteNonQuery()
        End If

        Return True

    End Function
    'frmAtualizacao_Bibliotecas
    '------------------------------------------------------
    Private Sub cmdBibliotecas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBibliotecas.Click
        ' Clicking cmdBibliotecas only hides the fraBibliotecas frame.
        fraBibliotecas.Visible = False
    End Sub
End Class
