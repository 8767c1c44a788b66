' Holds shared routines for insurance proposals and folders, all run on the module-level OleDb
' connection cn. The three excluir_proposta_* functions delete one proposal and every dependent
' row, each inside one transaction: child tables first, then the item table, then the proposal
' itself, then reset installments that pointed at it. They commit, or roll back and report on any
' failure. The remaining functions are read-only lookups that build display text (folder name,
' proposal type, plate) or return a flag or count for a proposal or folder. Apart from one retry
' in gerar_nome_pastaproposta, the lookups neither open nor close cn, so it must already be open
' when they are called.
Imports System.Data.OleDb
Module RotinasSeguros
    ''' <summary>
    ''' Deletes an auto proposal and all rows hanging off it, returning True after commit and False
    ''' after rollback. The key is bound to every statement, including ones that filter on
    ''' codorigem, chaveprospect or propostacancela rather than chaveproposta.
    ''' </summary>
    Public Function excluir_proposta_auto(ByVal wn_varproposta As Integer) As Boolean
        ' In VB a comma list with As New gives each name its own new OleDbCommand, so every
        ' statement below has a separate parameter collection.
        Dim cmd_ramo, cmd_itensauto As New OleDbCommand
        Dim cmd_arquivodigital As New OleDbCommand
        Dim cmd_proposta, cmd_campossegurocapa As New OleDbCommand
        Dim cmd_itensperfil, cmd_itenscondutor As New OleDbCommand
        Dim cmd_itenscobertura, cmd_itensclausula As New OleDbCommand
        Dim cmd_itensacessorio, cmd_camposseguroitem As New OleDbCommand
        Dim cmd_comrateio, cmd_comparcelas As New OleDbCommand
        Dim cmd_itensparcelas As New OleDbCommand
        Dim cmd_posvenda, cmd_digital As New OleDbCommand
        Dim cmd_comparcelas_ret, cmd_itensparcelas_ret As New OleDbCommand

        ' The branch code is read from the folder joined to the proposal. It has to run while the
        ' seg_proposta row still exists, which is why it executes before any delete.
        cmd_ramo.CommandText = "select seg_pasta.codramo from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta where seg_proposta.chaveproposta=@pchaveproposta"
        ' The OleDb provider binds parameters by position, not by name, so the order of
        ' Parameters.Add must match the order of the @ placeholders in the SQL.
        cmd_ramo.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_ramo.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_proposta.CommandText = "delete from seg_proposta where chaveproposta=@pchaveproposta"
        cmd_proposta.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_proposta.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_campossegurocapa.CommandText = "delete from campossegurocapa where codorigem=@pcodorigem"
        cmd_campossegurocapa.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmd_campossegurocapa.Parameters("pcodorigem").Value = wn_varproposta

        cmd_itensauto.CommandText = "delete from seg_itensauto where chaveproposta=@pchaveproposta"
        cmd_itensauto.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensauto.Parameters("pchaveproposta").Value = wn_varproposta

        ' This and the next four deletes find their rows through a subquery on seg_itensauto. They
        ' must run before seg_itensauto is emptied, or the subquery returns nothing and the child
        ' rows stay behind.
        cmd_itensperfil.CommandText = "delete from seg_itensperfil where chaveitem in (select chaveitem from seg_itensauto where chaveproposta=@pchaveproposta)"
        cmd_itensperfil.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensperfil.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itenscondutor.CommandText = "delete from seg_itenscondutor where chaveitem in (select chaveitem from seg_itensauto where chaveproposta=@pchaveproposta)"
        cmd_itenscondutor.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itenscondutor.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itenscobertura.CommandText = "delete from seg_itenscobertura where chaveitem in (select chaveitem from seg_itensauto where chaveproposta=@pchaveproposta)"
        cmd_itenscobertura.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itenscobertura.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensclausula.CommandText = "delete from seg_itensclausula where chaveitem in (select chaveitem from seg_itensauto where chaveproposta=@pchaveproposta)"
        cmd_itensclausula.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensclausula.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensacessorio.CommandText = "delete from seg_itensacessorio where chaveitem in (select chaveitem from seg_itensauto where chaveproposta=@pchaveproposta)"
        cmd_itensacessorio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensacessorio.Parameters("pchaveproposta").Value = wn_varproposta

        ' The SQL uses two placeholders, codramo first and then chaveproposta, so the parameters
        ' are added in that same order to bind correctly.
        cmd_camposseguroitem.CommandText = "delete from camposseguroitem where camposseguroitem.codramo=@pcodramo and codorigem in (select chaveitem from seg_itensauto where chaveproposta=@pchaveproposta)"
        cmd_camposseguroitem.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_camposseguroitem.Parameters.Add("pchaveproposta", OleDbType.Integer)
        ' Only the proposal key is set here; pcodramo stays empty until the branch lookup runs
        ' inside the transaction.
        cmd_camposseguroitem.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_comrateio.CommandText = "delete from com_rateio where chaveproposta=@pchaveproposta"
        cmd_comrateio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_comrateio.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_comparcelas.CommandText = "delete from com_parcelas where chaveproposta=@pchaveproposta"
        cmd_comparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_comparcelas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensparcelas.CommandText = "delete from seg_parcelas where chaveproposta=@pchaveproposta"
        cmd_itensparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensparcelas.Parameters("pchaveproposta").Value = wn_varproposta

        ' History rows are matched by the proposal key stored in chaveprospect, and only where
        ' tipoorigem is 1.
        cmd_posvenda.CommandText = "delete from prospect_historico where tipoorigem=1 and chaveprospect=@pchaveprospect"
        cmd_posvenda.Parameters.Add("pchaveprospect", OleDbType.Integer)
        cmd_posvenda.Parameters("pchaveprospect").Value = wn_varproposta

        ' Digital records are matched by the proposal key in codorigem, restricted to origem 31.
        cmd_digital.CommandText = "delete from digital where origem=31 and codorigem=@pcodorigem"
        cmd_digital.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmd_digital.Parameters("pcodorigem").Value = wn_varproposta

        ' Installments that name this proposal in propostacancela get status and propostacancela
        ' set back to 0. This runs after this proposal's own installments are deleted, so only
        ' other proposals' rows change.
        cmd_comparcelas_ret.CommandText = "update com_parcelas set status=0,propostacancela=0 where propostacancela=@ppropostacancela"
        cmd_comparcelas_ret.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmd_comparcelas_ret.Parameters("ppropostacancela").Value = wn_varproposta

        cmd_itensparcelas_ret.CommandText = "update seg_parcelas set status=0,propostacancela=0 where propostacancela=@ppropostacancela"
        cmd_itensparcelas_ret.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmd_itensparcelas_ret.Parameters("ppropostacancela").Value = wn_varproposta

        ' Every command shares the single module connection, so all of them can join the one
        ' transaction begun below.
        cmd_ramo.Connection = cn
        cmd_arquivodigital.Connection = cn
        cmd_itensauto.Connection = cn
        cmd_proposta.Connection = cn
        cmd_campossegurocapa.Connection = cn
        cmd_itensclausula.Connection = cn
        cmd_itenscobertura.Connection = cn
        cmd_itenscondutor.Connection = cn
        cmd_itensperfil.Connection = cn
        cmd_camposseguroitem.Connection = cn
        cmd_itensacessorio.Connection = cn
        cmd_comrateio.Connection = cn
        cmd_comparcelas.Connection = cn
        cmd_itensparcelas.Connection = cn
        cmd_posvenda.Connection = cn
        cmd_digital.Connection = cn
        cmd_comparcelas_ret.Connection = cn
        cmd_itensparcelas_ret.Connection = cn

        ' BeginTransaction needs an open connection, so abrir_cn is called after the commands are
        ' built and before the transaction starts.
        Call abrir_cn()

        Dim DbTrans As OleDbTransaction
        ' While cn has a pending local transaction, ADO.NET rejects any command on it whose
        ' Transaction property is unset. Every command, including the one handed to
        ' excluir_arquivo_digital, is therefore given DbTrans.
        DbTrans = cn.BeginTransaction
        cmd_ramo.Transaction = DbTrans
        cmd_arquivodigital.Transaction = DbTrans
        cmd_itensauto.Transaction = DbTrans
        cmd_proposta.Transaction = DbTrans
        cmd_campossegurocapa.Transaction = DbTrans
        cmd_itensclausula.Transaction = DbTrans
        cmd_itenscobertura.Transaction = DbTrans
        cmd_itenscondutor.Transaction = DbTrans
        cmd_itensperfil.Transaction = DbTrans
        cmd_camposseguroitem.Transaction = DbTrans
        cmd_itensacessorio.Transaction = DbTrans
        cmd_comrateio.Transaction = DbTrans
        cmd_comparcelas.Transaction = DbTrans
        cmd_itensparcelas.Transaction = DbTrans
        cmd_posvenda.Transaction = DbTrans
        cmd_digital.Transaction = DbTrans
        cmd_comparcelas_ret.Transaction = DbTrans
        cmd_itensparcelas_ret.Transaction = DbTrans

        ' excluir_arquivo_digital receives a command already bound to cn and DbTrans, so whatever
        ' it runs through that command commits or rolls back with the rest.
        Try
            'EXCLUIR ITENS

            excluir_arquivo_digital(cmd_arquivodigital, enumTipoDigital.EmissaoApolice, wn_varproposta)
            ' ExecuteScalar returns the first column of the first row, here the folder's codramo,
            ' which the camposseguroitem delete needs so it removes only fields of this branch.
            cmd_camposseguroitem.Parameters("pcodramo").Value = cmd_ramo.ExecuteScalar
            ' Children of the auto items go first, while seg_itensauto still lists the item keys
            ' their subqueries depend on.
            cmd_itensperfil.ExecuteNonQuery()
            cmd_itenscondutor.ExecuteNonQuery()
            cmd_itenscobertura.ExecuteNonQuery()
            cmd_itensclausula.ExecuteNonQuery()
            cmd_itensacessorio.ExecuteNonQuery()
            cmd_camposseguroitem.ExecuteNonQuery()

            ' The item rows are removed only after every table that looks them up by subquery has
            ' been cleared.
            cmd_itensauto.ExecuteNonQuery()
            cmd_campossegurocapa.ExecuteNonQuery()

            cmd_comrateio.ExecuteNonQuery()
            cmd_comparcelas.ExecuteNonQuery()
            cmd_itensparcelas.ExecuteNonQuery()
            cmd_posvenda.ExecuteNonQuery()
            ' The proposal row goes after the branch lookup and the child deletes; the statements
            ' after it filter on the key value alone and do not need the row.
            cmd_proposta.ExecuteNonQuery()
            cmd_digital.ExecuteNonQuery()
            ' The resets come last so they touch only rows of other proposals; this proposal's own
            ' com_parcelas and seg_parcelas rows are already gone.
            cmd_comparcelas_ret.ExecuteNonQuery()
            cmd_itensparcelas_ret.ExecuteNonQuery()

            ' Commit makes all deletes and updates permanent together; the connection is then
            ' closed, so later callers must reopen it.
            DbTrans.Commit()
            cn.Close()

            Return True
        Catch ex As Exception
            ' Any failure from any statement undoes every change made since BeginTransaction,
            ' leaving the proposal and its dependents as they were.
            DbTrans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            ' Inside a Catch the VB Err object holds the caught exception, so its description and
            ' number go to mensagem_erro before False is returned.
            Call mensagem_erro(Err.Description, Err.Number)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes a property-type proposal whose items live in seg_itensre. It follows the same plan
    ''' as the auto version with fewer child tables, and adds a final delete of its faturas rows.
    ''' </summary>
    Public Function excluir_proposta_re(ByVal wn_varproposta As Integer) As Boolean
        Dim cmd_ramo, cmd_itensre, cmd_proposta, cmd_campossegurocapa As New OleDbCommand
        Dim cmd_arquivodigital As New OleDbCommand
        Dim cmd_itenscobertura, cmd_itensclausula As New OleDbCommand
        Dim cmd_camposseguroitem As New OleDbCommand
        Dim cmd_comrateio, cmd_comparcelas As New OleDbCommand
        Dim cmd_itensparcelas As New OleDbCommand
        Dim cmd_posvenda, cmd_digital As New OleDbCommand
        Dim cmd_comparcelas_ret, cmd_itensparcelas_ret As New OleDbCommand
        Dim cmd_faturas As New OleDbCommand

        cmd_ramo.CommandText = "select seg_pasta.codramo from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta where seg_proposta.chaveproposta=@pchaveproposta"
        cmd_ramo.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_ramo.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_proposta.CommandText = "delete from seg_proposta where chaveproposta=@pchaveproposta"
        cmd_proposta.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_proposta.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_campossegurocapa.CommandText = "delete from campossegurocapa where codorigem=@pcodorigem"
        cmd_campossegurocapa.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmd_campossegurocapa.Parameters("pcodorigem").Value = wn_varproposta

        cmd_itensre.CommandText = "delete from seg_itensre where chaveproposta=@pchaveproposta"
        cmd_itensre.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensre.Parameters("pchaveproposta").Value = wn_varproposta

        ' Coverage, clause and custom-field deletes select item keys from seg_itensre, so they
        ' must execute before seg_itensre is cleared.
        cmd_itenscobertura.CommandText = "delete from seg_itenscobertura where chaveitem in (select chaveitem from seg_itensre where chaveproposta=@pchaveproposta)"
        cmd_itenscobertura.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itenscobertura.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensclausula.CommandText = "delete from seg_itensclausula where chaveitem in (select chaveitem from seg_itensre where chaveproposta=@pchaveproposta)"
        cmd_itensclausula.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensclausula.Parameters("pchaveproposta").Value = wn_varproposta

        ' Like the auto version, the branch code comes first and the proposal key second, matching
        ' the placeholder order.
        cmd_camposseguroitem.CommandText = "delete from camposseguroitem where camposseguroitem.codramo=@pcodramo and codorigem in (select chaveitem from seg_itensre where chaveproposta=@pchaveproposta)"
        cmd_camposseguroitem.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_camposseguroitem.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_camposseguroitem.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_comrateio.CommandText = "delete from com_rateio where chaveproposta=@pchaveproposta"
        cmd_comrateio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_comrateio.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_comparcelas.CommandText = "delete from com_parcelas where chaveproposta=@pchaveproposta"
        cmd_comparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_comparcelas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensparcelas.CommandText = "delete from seg_parcelas where chaveproposta=@pchaveproposta"
        cmd_itensparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensparcelas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_posvenda.CommandText = "delete from prospect_historico where tipoorigem=1 and chaveprospect=@pchaveprospect"
        cmd_posvenda.Parameters.Add("pchaveprospect", OleDbType.Integer)
        cmd_posvenda.Parameters("pchaveprospect").Value = wn_varproposta

        cmd_digital.CommandText = "delete from digital where origem=31 and codorigem=@pcodorigem"
        cmd_digital.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmd_digital.Parameters("pcodorigem").Value = wn_varproposta

        cmd_comparcelas_ret.CommandText = "update com_parcelas set status=0,propostacancela=0 where propostacancela=@ppropostacancela"
        cmd_comparcelas_ret.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmd_comparcelas_ret.Parameters("ppropostacancela").Value = wn_varproposta

        cmd_itensparcelas_ret.CommandText = "update seg_parcelas set status=0,propostacancela=0 where propostacancela=@ppropostacancela"
        cmd_itensparcelas_ret.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmd_itensparcelas_ret.Parameters("ppropostacancela").Value = wn_varproposta

        ' Invoice rows are tied directly to the proposal key, so they can be deleted at any point;
        ' here they run last.
        cmd_faturas.CommandText = "delete from faturas where chaveproposta=@pchaveproposta"
        cmd_faturas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_faturas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_ramo.Connection = cn
        cmd_arquivodigital.Connection = cn
        cmd_itensre.Connection = cn
        cmd_proposta.Connection = cn
        cmd_campossegurocapa.Connection = cn
        cmd_itensclausula.Connection = cn
        cmd_itenscobertura.Connection = cn
        cmd_camposseguroitem.Connection = cn
        cmd_comrateio.Connection = cn
        cmd_comparcelas.Connection = cn
        cmd_itensparcelas.Connection = cn
        cmd_posvenda.Connection = cn
        cmd_digital.Connection = cn
        cmd_comparcelas_ret.Connection = cn
        cmd_itensparcelas_ret.Connection = cn
        cmd_faturas.Connection = cn

        ' The connection is opened only now, after all commands are prepared, because the
        ' transaction below requires it open.
        Call abrir_cn()

        Dim DbTrans As OleDbTransaction
        DbTrans = cn.BeginTransaction
        cmd_ramo.Transaction = DbTrans
        cmd_arquivodigital.Transaction = DbTrans
        cmd_itensre.Transaction = DbTrans
        cmd_proposta.Transaction = DbTrans
        cmd_campossegurocapa.Transaction = DbTrans
        cmd_camposseguroitem.Transaction = DbTrans
        cmd_itenscobertura.Transaction = DbTrans
        cmd_itensclausula.Transaction = DbTrans
        cmd_camposseguroitem.Transaction = DbTrans
        cmd_comrateio.Transaction = DbTrans
        cmd_comparcelas.Transaction = DbTrans
        cmd_itensparcelas.Transaction = DbTrans
        cmd_posvenda.Transaction = DbTrans
        cmd_digital.Transaction = DbTrans
        cmd_comparcelas_ret.Transaction = DbTrans
        cmd_itensparcelas_ret.Transaction = DbTrans
        cmd_faturas.Transaction = DbTrans

        Try
            'EXCLUIR ITENS

            excluir_arquivo_digital(cmd_arquivodigital, enumTipoDigital.EmissaoApolice, wn_varproposta)
            ' The branch is fetched before seg_proposta is deleted, since its query joins through
            ' that row.
            cmd_camposseguroitem.Parameters("pcodramo").Value = cmd_ramo.ExecuteScalar
            cmd_itenscobertura.ExecuteNonQuery()
            cmd_itensclausula.ExecuteNonQuery()
            cmd_camposseguroitem.ExecuteNonQuery()
            ' seg_itensre is emptied only after the three subquery-based deletes above have used
            ' it.
            cmd_itensre.ExecuteNonQuery()
            cmd_campossegurocapa.ExecuteNonQuery()
            cmd_comrateio.ExecuteNonQuery()
            cmd_comparcelas.ExecuteNonQuery()
            cmd_itensparcelas.ExecuteNonQuery()
            cmd_posvenda.ExecuteNonQuery()
            cmd_proposta.ExecuteNonQuery()
            cmd_digital.ExecuteNonQuery()
            cmd_comparcelas_ret.ExecuteNonQuery()
            cmd_itensparcelas_ret.ExecuteNonQuery()
            ' The faturas delete still runs inside the transaction, so a failure here also rolls
            ' back everything before it.
            cmd_faturas.ExecuteNonQuery()

            DbTrans.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            ' Rolling back restores every row removed or updated above; the connection is closed
            ' only if still open.
            DbTrans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Call mensagem_erro(Err.Description, Err.Number)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes a proposal whose items are people in seg_itenspessoas, adding dependents,
    ''' beneficiaries and movement rows to the child tables. Otherwise it matches the property
    ''' version, including the faturas delete.
    ''' </summary>
    Public Function excluir_proposta_pessoas(ByVal wn_varproposta As Integer) As Boolean
        Dim cmd_ramo, cmd_itenspessoas, cmd_proposta, cmd_campossegurocapa As New OleDbCommand
        Dim cmd_arquivodigital As New OleDbCommand
        Dim cmd_itenscobertura, cmd_itensclausula As New OleDbCommand
        Dim cmd_itensdependentes, cmd_itensbenef, cmd_itensmovimento As New OleDbCommand
        Dim cmd_camposseguroitem As New OleDbCommand
        Dim cmd_comrateio, cmd_comparcelas As New OleDbCommand
        Dim cmd_itensparcelas As New OleDbCommand
        Dim cmd_posvenda, cmd_digital As New OleDbCommand
        Dim cmd_comparcelas_ret, cmd_itensparcelas_ret As New OleDbCommand
        Dim cmd_faturas As New OleDbCommand

        cmd_ramo.CommandText = "select seg_pasta.codramo from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta where seg_proposta.chaveproposta=@pchaveproposta"
        cmd_ramo.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_ramo.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_proposta.CommandText = "delete from seg_proposta where chaveproposta=@pchaveproposta"
        cmd_proposta.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_proposta.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_campossegurocapa.CommandText = "delete from campossegurocapa where codorigem=@pcodorigem"
        cmd_campossegurocapa.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmd_campossegurocapa.Parameters("pcodorigem").Value = wn_varproposta

        cmd_itenspessoas.CommandText = "delete from seg_itenspessoas where chaveproposta=@pchaveproposta"
        cmd_itenspessoas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itenspessoas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itenscobertura.CommandText = "delete from seg_itenscobertura where chaveitem in (select chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta)"
        cmd_itenscobertura.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itenscobertura.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensclausula.CommandText = "delete from seg_itensclausula where chaveitem in (select chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta)"
        cmd_itensclausula.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensclausula.Parameters("pchaveproposta").Value = wn_varproposta

        ' Dependents, beneficiaries and movements are all found by item key through
        ' seg_itenspessoas, so they share the ordering constraint of the other child deletes.
        cmd_itensdependentes.CommandText = "delete from seg_dependentes where chaveitem in (select chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta)"
        cmd_itensdependentes.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensdependentes.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensbenef.CommandText = "delete from seg_beneficiarios where chaveitem in (select chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta)"
        cmd_itensbenef.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensbenef.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensmovimento.CommandText = "delete from seg_movimento where chaveitem in (select chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta)"
        cmd_itensmovimento.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensmovimento.Parameters("pchaveproposta").Value = wn_varproposta

        ' Custom item fields are limited to this proposal's items and to the branch code filled in
        ' at execution time.
        cmd_camposseguroitem.CommandText = "delete from camposseguroitem where camposseguroitem.codramo=@pcodramo and codorigem in (select chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta)"
        cmd_camposseguroitem.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_camposseguroitem.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_camposseguroitem.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_comrateio.CommandText = "delete from com_rateio where chaveproposta=@pchaveproposta"
        cmd_comrateio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_comrateio.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_comparcelas.CommandText = "delete from com_parcelas where chaveproposta=@pchaveproposta"
        cmd_comparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_comparcelas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_itensparcelas.CommandText = "delete from seg_parcelas where chaveproposta=@pchaveproposta"
        cmd_itensparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itensparcelas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_posvenda.CommandText = "delete from prospect_historico where tipoorigem=1 and chaveprospect=@pchaveprospect"
        cmd_posvenda.Parameters.Add("pchaveprospect", OleDbType.Integer)
        cmd_posvenda.Parameters("pchaveprospect").Value = wn_varproposta

        cmd_digital.CommandText = "delete from digital where origem=31 and codorigem=@pcodorigem"
        cmd_digital.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmd_digital.Parameters("pcodorigem").Value = wn_varproposta

        cmd_comparcelas_ret.CommandText = "update com_parcelas set status=0,propostacancela=0 where propostacancela=@ppropostacancela"
        cmd_comparcelas_ret.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmd_comparcelas_ret.Parameters("ppropostacancela").Value = wn_varproposta

        cmd_itensparcelas_ret.CommandText = "update seg_parcelas set status=0,propostacancela=0 where propostacancela=@ppropostacancela"
        cmd_itensparcelas_ret.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmd_itensparcelas_ret.Parameters("ppropostacancela").Value = wn_varproposta

        cmd_faturas.CommandText = "delete from faturas where chaveproposta=@pchaveproposta"
        cmd_faturas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_faturas.Parameters("pchaveproposta").Value = wn_varproposta

        cmd_ramo.Connection = cn
        cmd_arquivodigital.Connection = cn
        cmd_itenspessoas.Connection = cn
        cmd_proposta.Connection = cn
        cmd_campossegurocapa.Connection = cn
        cmd_itenscobertura.Connection = cn
        cmd_itensclausula.Connection = cn
        cmd_itensdependentes.Connection = cn
        cmd_itensbenef.Connection = cn
        cmd_itensmovimento.Connection = cn
        cmd_camposseguroitem.Connection = cn
        cmd_comrateio.Connection = cn
        cmd_comparcelas.Connection = cn
        cmd_itensparcelas.Connection = cn
        cmd_posvenda.Connection = cn
        cmd_digital.Connection = cn
        cmd_comparcelas_ret.Connection = cn
        cmd_itensparcelas_ret.Connection = cn
        cmd_faturas.Connection = cn

        Call abrir_cn()

        Dim DbTrans As OleDbTransaction
        DbTrans = cn.BeginTransaction
        cmd_ramo.Transaction = DbTrans
        cmd_arquivodigital.Transaction = DbTrans
        cmd_itenspessoas.Transaction = DbTrans
        cmd_proposta.Transaction = DbTrans
        cmd_campossegurocapa.Transaction = DbTrans
        cmd_camposseguroitem.Transaction = DbTrans
        cmd_itenscobertura.Transaction = DbTrans
        cmd_itensclausula.Transaction = DbTrans
        cmd_itensdependentes.Transaction = DbTrans
        cmd_itensbenef.Transaction = DbTrans
        cmd_itensmovimento.Transaction = DbTrans
        cmd_camposseguroitem.Transaction = DbTrans
        cmd_comrateio.Transaction = DbTrans
        cmd_comparcelas.Transaction = DbTrans
        cmd_itensparcelas.Transaction = DbTrans
        cmd_posvenda.Transaction = DbTrans
        cmd_digital.Transaction = DbTrans
        cmd_comparcelas_ret.Transaction = DbTrans
        cmd_itensparcelas_ret.Transaction = DbTrans
        cmd_faturas.Transaction = DbTrans

        Try
            'EXCLUIR ITENS
            excluir_arquivo_digital(cmd_arquivodigital, enumTipoDigital.EmissaoApolice, wn_varproposta)
            ' The branch lookup precedes every delete because it reads seg_proposta joined to
            ' seg_pasta.
            cmd_camposseguroitem.Parameters("pcodramo").Value = cmd_ramo.ExecuteScalar
            ' Coverage, clause, dependent, beneficiary, movement and custom-field rows are cleared
            ' while seg_itenspessoas still holds the item keys.
            cmd_itenscobertura.ExecuteNonQuery()
            cmd_itensclausula.ExecuteNonQuery()
            cmd_itensdependentes.ExecuteNonQuery()
            cmd_itensbenef.ExecuteNonQuery()
            cmd_itensmovimento.ExecuteNonQuery()
            cmd_camposseguroitem.ExecuteNonQuery()
            ' The people items go only after all their children, so no subquery loses its source.
            cmd_itenspessoas.ExecuteNonQuery()
            cmd_campossegurocapa.ExecuteNonQuery()
            cmd_comrateio.ExecuteNonQuery()
            cmd_comparcelas.ExecuteNonQuery()
            cmd_itensparcelas.ExecuteNonQuery()
            cmd_posvenda.ExecuteNonQuery()
            cmd_proposta.ExecuteNonQuery()
            cmd_digital.ExecuteNonQuery()
            cmd_comparcelas_ret.ExecuteNonQuery()
            cmd_itensparcelas_ret.ExecuteNonQuery()
            ' Invoices for the proposal are the final delete before commit.
            cmd_faturas.ExecuteNonQuery()

            DbTrans.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            ' On failure the whole set of changes is rolled back and the error is shown to the
            ' user through mensagem_erro.
            DbTrans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Call mensagem_erro(Err.Description, Err.Number)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reports whether a folder holds any proposal with status 1, by trying to read one such row.
    ''' </summary>
    Public Function status_pasta_ativa(ByVal wn_chavepasta As Integer) As Boolean
        ' Starts as True, so if the query throws (for example, cn is closed) the empty Catch
        ' leaves the function reporting the folder as active.
        Dim wl_status As Boolean = True
        Dim cmd_status As New OleDbCommand

        ' top 1 stops after the first match; only whether a row exists matters, not its value.
        cmd_status.CommandText = "select top 1 status from seg_proposta where chavepasta=@pchavepasta and status=1"
        cmd_status.Parameters.Add("pchavepasta", OleDbType.Integer)
        cmd_status.Parameters("pchavepasta").Value = wn_chavepasta
        ' Runs on cn as found; the function neither opens nor closes it.
        cmd_status.Connection = cn

        Try
            Using dr_status As OleDbDataReader = cmd_status.ExecuteReader
                ' Read returns True when a status-1 proposal exists and False when none does, so a
                ' folder of only other statuses gives False.
                wl_status = dr_status.Read()
            End Using
        Catch ex As Exception

        End Try

        Return wl_status
    End Function
    ''' <summary>
    ''' Builds the display name for a folder or a single proposal. It loads the proposal's folder
    ''' number and frota flag, then describes its items by branch type A, R or P, either as a count
    ''' or as the first item's description. When wl_pasta is True the key is a folder key and the
    ''' newest proposal in it is used; otherwise the key is a proposal key. wl_apolice appends the
    ''' policy number, but only on the folder path.
    ''' </summary>
    Public Function gerar_nome_pastaproposta(ByVal wc_tiporamo As String, ByVal wn_chavepasta As Integer, ByVal wl_pasta As Boolean, ByVal wl_apolice As Boolean) As String
        Dim cmd_dadosproposta, cmd_descricaoitem As OleDbCommand
        Dim leitor_dadosproposta As OleDbDataReader
        ' This default is always replaced: either by "Pasta Vazia" or by one of the branch-based
        ' names below.
        Dim wc_nomepasta As String = "NOVA PASTA"
        Dim wc_complementoapólice As String = ""
        Dim wc_numeropasta As String = ""
        ' Holds the frota column. "N" means describe the first item; the counting branches run for
        ' any other value, but only "S" produces the count-style name.
        Dim wc_iscalculo As String = "N"
        Dim wn_chaveproposta As Integer
        Dim wn_totalicalculo As Integer
        Dim wc_textoitens, wc_textoperfil As String

        cmd_dadosproposta = New OleDbCommand

        wn_chaveproposta = 0
        If wl_pasta Then
            ' Sorting by start date and then end date, both descending, picks the proposal with
            ' the latest term as the one that names the folder.
            cmd_dadosproposta.CommandText = "select top 1 chaveproposta,napolice,numeropasta,frota from seg_proposta where chavepasta=@pchavepasta order by dtiniciovig desc,dtfinalvig desc"
            cmd_dadosproposta.Connection = cn
            cmd_dadosproposta.Parameters.Add("pchavepasta", OleDbType.Integer)
            cmd_dadosproposta.Parameters("pchavepasta").Value = wn_chavepasta

            'CAPTURA O NÚMERO DA APÓLICE
            Try
                ' If the first read fails, the connection is closed, reopened through abrir_cn,
                ' and the query retried once. A second failure is not caught and propagates to the
                ' caller.
                leitor_dadosproposta = cmd_dadosproposta.ExecuteReader
            Catch ex As Exception
                cn.Close()
                Call abrir_cn()
                leitor_dadosproposta = cmd_dadosproposta.ExecuteReader
            End Try

            ' No row means the folder has no proposals, so wn_chaveproposta stays 0 and the name
            ' becomes "Pasta Vazia".
            If leitor_dadosproposta.Read Then
                wn_chaveproposta = leitor_dadosproposta.GetInt32(0)
                If wl_apolice Then
                    ' The policy number is appended only when requested and non-null and
                    ' non-blank; with "123" it adds " Apólice: 123".
                    If Not IsDBNull(leitor_dadosproposta.GetValue(1)) Then
                        If Trim(leitor_dadosproposta.GetString(1)) <> "" Then
                            wc_complementoapólice = " Apólice: " & Trim(leitor_dadosproposta.GetString(1))
                        End If
                    End If
                End If
                If Not IsDBNull(leitor_dadosproposta.GetValue(2)) Then
                    wc_numeropasta = leitor_dadosproposta.GetString(2)
                    wc_numeropasta = Trim(wc_numeropasta)
                End If
                ' GetString requires frota to be a non-null text column; it is read without a
                ' DBNull check, unlike numeropasta.
                wc_iscalculo = leitor_dadosproposta.GetString(3)
            End If
            leitor_dadosproposta.Close()
        Else
            ' Here the same argument is treated as a proposal key; wc_complementoapólice stays
            ' empty on this path, whatever wl_apolice is.
            wn_chaveproposta = wn_chavepasta
            Dim cmd_dadosfrota As New OleDbCommand
            cmd_dadosfrota.Connection = cn
            cmd_dadosfrota.CommandText = "select numeropasta,frota from seg_proposta where chaveproposta=@pchaveproposta"
            ' The parameter name differs from the placeholder, but OleDb binds by position, so
            ' this single value fills @pchaveproposta.
            cmd_dadosfrota.Parameters.Add("pchavepasta", OleDbType.Integer)
            cmd_dadosfrota.Parameters("pchavepasta").Value = wn_chaveproposta

            leitor_dadosproposta = cmd_dadosfrota.ExecuteReader
            If leitor_dadosproposta.Read Then
                If Not IsDBNull(leitor_dadosproposta.GetValue(0)) Then
                    wc_numeropasta = leitor_dadosproposta.GetString(0)

                    wc_numeropasta = Trim(wc_numeropasta)

                End If
                wc_iscalculo = leitor_dadosproposta.GetString(1)
            Else
                ' No matching proposal resets the key to 0, which leads to the "Pasta Vazia" name.
                wn_chaveproposta = 0
            End If
            leitor_dadosproposta.Close()

        End If

        'CRIAR COMANDOS DE TOTAIS
        cmd_descricaoitem = New OleDbCommand
        ' Defaults used when no item is found or the branch type matches no case: a count of 0
        ' with empty texts.
        wn_totalicalculo = 0
        wc_textoperfil = ""
        wc_textoitens = ""

        ' A key of 0 means the folder has no proposal, or no proposal matched the key when wl_pasta
        ' is False. The name is then "Pasta Vazia", plus the folder number prefix when one was found.
        If wn_chaveproposta = 0 Then
            wc_nomepasta = "Pasta Vazia"
        Else
            ' Both helper commands carry the proposal key as their only parameter; the SQL text is
            ' set per branch below.
            Dim cmd_totalitens As New OleDbCommand
            cmd_totalitens.Connection = cn
            cmd_totalitens.Parameters.Add("pchaveproposta", OleDbType.Integer)
            cmd_totalitens.Parameters("pchaveproposta").Value = wn_chaveproposta
            'CRIAR COMANDOS DE TOTAIS
            cmd_descricaoitem.Connection = cn
            cmd_descricaoitem.Parameters.Add("pchaveproposta", OleDbType.Integer)
            cmd_descricaoitem.Parameters("pchaveproposta").Value = wn_chaveproposta

            'DETERMINAR TEXTO DE ACORDO COM TIPO DO RAMO

            Select Case wc_tiporamo
                Case "A"
                    wc_textoitens = "FROTA "
                    ' For a single proposal the first item is described as description -
                    ' manufacture year/model year - plate; years are read with GetInt16, so those
                    ' columns must be 16-bit integers.
                    If wc_iscalculo = "N" Then
                        cmd_descricaoitem.CommandText = "select descr,anofab,anomod,placa from seg_itensauto where chaveproposta=@pchaveproposta"
                        leitor_dadosproposta = cmd_descricaoitem.ExecuteReader
                        If leitor_dadosproposta.Read Then
                            wc_textoperfil = leitor_dadosproposta.GetString(0) & " - " & leitor_dadosproposta.GetInt16(1).ToString & "/" & leitor_dadosproposta.GetInt16(2).ToString & " - " & leitor_dadosproposta.GetString(3)
                            wn_totalicalculo = 1
                        End If
                        leitor_dadosproposta.Close()
                    Else
                        'CONTAR NUMERO DE ITENS NÃO CÁLCULO
                        cmd_totalitens.CommandText = "select count(chaveitem) as totalitens from seg_itensauto where chaveproposta=@pchaveproposta"
                        ' ExecuteScalar returns the count as an Object that is converted
                        ' implicitly to Integer; 4 items later yield "FROTA 4 ITEM(S)".
                        wn_totalicalculo = cmd_totalitens.ExecuteScalar
                    End If
                Case "R"
                    wc_textoitens = "COLETIVA "
                    If wc_iscalculo = "N" Then
                        cmd_descricaoitem.CommandText = "select tipologradouro,logradouro,numero from seg_itensre where chaveproposta=@pchaveproposta"
                        leitor_dadosproposta = cmd_descricaoitem.ExecuteReader
                        If leitor_dadosproposta.Read Then
                            ' The address text is street type, street and number, each trimmed and
                            ' joined by single spaces.
                            wc_textoperfil = Trim(leitor_dadosproposta.GetString(0)) & " " & Trim(leitor_dadosproposta.GetString(1)) & " " & Trim(leitor_dadosproposta.GetString(2))
                            wn_totalicalculo = 1
                        End If
                        leitor_dadosproposta.Close()
                    Else
                        'CONTAR NUMERO DE ITENS NÃO CÁLCULO
                        cmd_totalitens.CommandText = "select count(chaveitem) as totalitens from seg_itensre where chaveproposta=@pchaveproposta"
                        wn_totalicalculo = cmd_totalitens.ExecuteScalar
                    End If

                Case "P"
                    Dim cmd_depen As OleDbCommand
                    Dim wn_chaveitem As Integer
                    wc_textoitens = "GRUPO "
                    ' Only active ('A') insured people count. The first active titular supplies
                    ' the text, and a count of that item's active dependents picks the suffix.
                    If wc_iscalculo = "N" Then
                        wn_chaveitem = 0
                        cmd_descricaoitem.CommandText = "select chaveitem,titular from seg_itenspessoas where chaveproposta=@pchaveproposta and status='A'"
                        leitor_dadosproposta = cmd_descricaoitem.ExecuteReader
                        If leitor_dadosproposta.Read Then
                            wn_chaveitem = leitor_dadosproposta.GetInt32(0)
                            wc_textoperfil = Trim(leitor_dadosproposta.GetString(1))
                            wn_totalicalculo = 1
                        End If
                        leitor_dadosproposta.Close()
                        'VERIFICAR SE EXISTE FAMILIAR
                        cmd_depen = New OleDbCommand
                        cmd_depen.Connection = cn
                        ' If no active item was found, wn_chaveitem is still 0 and the count runs
                        ' for key 0. The total stays 0, so the final name is "ITENS NÃO
                        ' INFORMADOS" whatever suffix is added here.
                        cmd_depen.CommandText = "select count(chaveitem) as totaldep from seg_dependentes where chaveitem=@pchaveitem and seg_dependentes.status='A'"
                        cmd_depen.Parameters.Add("pchaveitem", OleDbType.Integer)
                        cmd_depen.Parameters("pchaveitem").Value = wn_chaveitem
                        ' One or more active dependents mark the titular as " (FAMILIAR)",
                        ' otherwise " (INDIVIDUAL)".
                        If cmd_depen.ExecuteScalar > 0 Then
                            wc_textoperfil = Trim(wc_textoperfil) & " (FAMILIAR)"
                        Else
                            wc_textoperfil = Trim(wc_textoperfil) & " (INDIVIDUAL)"
                        End If
                    Else
                        ' Lives are counted as active titulars plus active dependents of active
                        ' titulars; 3 titulars and 2 dependents give "GRUPO 5 VIDA(S)".
                        cmd_totalitens.CommandText = "select count(chaveitem) as totalitens from seg_itenspessoas where chaveproposta=@pchaveproposta and status='A'"
                        wn_totalicalculo = cmd_totalitens.ExecuteScalar
                        cmd_totalitens.CommandText = "select count(seg_dependentes.chaveitem) as total from seg_dependentes inner join seg_itenspessoas on seg_dependentes.chaveitem=seg_itenspessoas.chaveitem where chaveproposta=@pchaveproposta and seg_dependentes.status='A' and seg_itenspessoas.status='A'"
                        wn_totalicalculo = wn_totalicalculo + cmd_totalitens.ExecuteScalar
                    End If
            End Select

            If wc_iscalculo = "S" Then
                ' The count-style name is prefix, count, then VIDA(S) for people or ITEM(S)
                ' otherwise, then any policy text. A branch type outside A, R and P gives "0
                ' ITEM(S)".
                wc_nomepasta = wc_textoitens & wn_totalicalculo & IIf(wc_tiporamo = "P", " VIDA(S)", " ITEM(S)") & wc_complementoapólice
            Else
                ' A described name requires exactly one item found; a count of 0 gives "ITENS NÃO
                ' INFORMADOS".
                If wn_totalicalculo = 1 Then
                    wc_nomepasta = wc_textoperfil & wc_complementoapólice
                Else
                    wc_nomepasta = "ITENS NÃO INFORMADOS" & wc_complementoapólice
                End If
            End If

        End If
        ' A non-empty folder number is prefixed with " - ", e.g. "12" and "FROTA 4 ITEM(S)" give
        ' "12 - FROTA 4 ITEM(S)".
        If wc_numeropasta <> "" Then
            Return wc_numeropasta & " - " & wc_nomepasta
        Else
            Return wc_nomepasta
        End If

    End Function
    ''' <summary>
    ''' Returns display text for a proposal type. Types 3 and 4 describe the endorsement type
    ''' instead and get a prefix; any other type returns the type table's description untrimmed.
    ''' </summary>
    Public Function gerar_tipo_proposta(ByVal wn_tipoproposta As Integer, ByVal wn_tipoendosso As Integer) As String
        Dim cmd_tipo As New OleDbCommand
        Dim dr_tipo As OleDbDataReader

        ' For types 3 and 4 the lookup key is wn_tipoendosso, so wn_tipoproposta only selects the
        ' prefix afterwards.
        If wn_tipoproposta = 3 Or wn_tipoproposta = 4 Then
            cmd_tipo.CommandText = "select descricaotipoendosso from apoiotipoendosso where codtipoendosso=@pcodtipoendosso"
            cmd_tipo.Parameters.Add("pcodtipoendosso", OleDbType.Integer)
            cmd_tipo.Parameters("pcodtipoendosso").Value = wn_tipoendosso
        Else
            cmd_tipo.CommandText = "select descricaotipoproposta from apoiotipoproposta where codtipoproposta=@pcodtipoproposta"
            cmd_tipo.Parameters.Add("pcodtipoproposta", OleDbType.Integer)
            cmd_tipo.Parameters("pcodtipoproposta").Value = wn_tipoproposta
        End If

        cmd_tipo.Connection = cn
        dr_tipo = cmd_tipo.ExecuteReader
        If dr_tipo.Read Then
            ' Assigning to the function name sets the return value; the reader is still closed
            ' before the function exits.
            Select Case wn_tipoproposta
                Case 3
                    gerar_tipo_proposta = "ENDOSSO " & Trim(dr_tipo.GetString(0))
                Case 4
                    gerar_tipo_proposta = "CANCELAMENTO " & Trim(dr_tipo.GetString(0))
                Case Else
                    ' Other types return the stored description as is, without the Trim applied to
                    ' endorsement texts.
                    gerar_tipo_proposta = dr_tipo.GetString(0)
            End Select
        Else
            ' No matching row in the chosen table yields "TIPO INDEFINIDO" for any type code.
            gerar_tipo_proposta = "TIPO INDEFINIDO"
        End If
        dr_tipo.Close()
    End Function
    ''' <summary>
    ''' Returns the plate of the proposal's auto item, or an empty string when there is no item or
    ''' the plate is null.
    ''' </summary>
    Public Function gerar_placa(ByVal wn_chaveproposta As Integer) As String
        Dim cmd_placa As New OleDbCommand
        cmd_placa.Connection = cn
        ' With several items only the first row returned is read, and with no ORDER BY that row is
        ' whichever the database yields first.
        cmd_placa.CommandText = "select placa from seg_itensauto where chaveproposta=@pchaveproposta"
        cmd_placa.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_placa.Parameters("pchaveproposta").Value = wn_chaveproposta
        Dim dr_placa As OleDbDataReader
        Dim wc_placa As String = ""
        dr_placa = cmd_placa.ExecuteReader

        If dr_placa.Read Then
            If Not IsDBNull(dr_placa.GetValue(0)) Then
                wc_placa = dr_placa.GetString(0)
            End If
        End If

        dr_placa.Close()
        Return wc_placa
    End Function
    ''' <summary>
    ''' Returns how many claim processes reference the proposal.
    ''' </summary>
    Public Function qtd_sinistro(ByVal wn_auxchaveproposta As Integer) As Integer
        Dim cmd_sinistro As OleDbCommand

        Try
            cmd_sinistro = New OleDbCommand
            cmd_sinistro.Connection = cn
            cmd_sinistro.CommandText = "select count(chavesinistro) as totalsinistro from sinistro_processo where chaveproposta=@pchaveproposta"
            cmd_sinistro.Parameters.Add("pchaveproposta", OleDbType.Integer)
            cmd_sinistro.Parameters("pchaveproposta").Value = wn_auxchaveproposta

            ' count always returns one row, so ExecuteScalar gives a number that is converted to
            ' the Integer result; a proposal without claims returns 0.
            Return cmd_sinistro.ExecuteScalar()
        Catch ex As Exception
            ' Any failure, such as a closed connection, also returns 0, so callers cannot tell an
            ' error apart from a proposal with no claims.
            Return 0
        End Try

    End Function

End Module
