' Upgrades the database to the version string passed in by applying every change in one OleDb
' transaction on the shared connection cn. It stamps the version in parametros, registers help
' pages for new forms, adds access options, creates the padroesimpressao table and fills it with
' one default row. If opening the connection fails, the function returns False before any
' transaction starts. If any statement fails, the pending work is rolled back and it returns
' False; otherwise it commits, closes cn and returns True.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form

#Region "Versões antigas para 3.14"
    Public Function atualiza_versao_314_316(ByVal wc_versaotroca As String) As Boolean
        ' The update has no WHERE clause, so every row of parametros gets the new version.
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update parametros set versao=@pversao"
        ' OleDb binds parameters by position, not by name, so the single parameter fills the one
        ' placeholder even though "pversao" differs from "@pversao".
        cm.Parameters.Add("pversao", OleDbType.VarChar)
        cm.Parameters.Item("pversao").Value = wc_versaotroca

        Dim cm_padroes As New OleDbCommand
        cm_padroes.Connection = cn

        Dim cm_tabela As New OleDbCommand
        cm_tabela.Connection = cn
        Dim cm_acesso As New OleDbCommand
        cm_acesso.Connection = cn
        Dim cm_help As New OleDbCommand
        cm_help.Connection = cn

        ' abrir_cn must succeed before BeginTransaction; on failure there is no transaction yet,
        ' so the function only closes cn and returns False.
        Try
            Call abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        Dim Trans As OleDbTransaction

        Trans = cn.BeginTransaction

        ' Each command has to be enlisted, because OleDb refuses to execute a command on a
        ' connection with a pending transaction unless the command carries that transaction.
        cm.Transaction = Trans
        cm_padroes.Transaction = Trans
        cm_tabela.Transaction = Trans
        cm_acesso.Transaction = Trans
        cm_acesso.Transaction = Trans
        cm_help.Transaction = Trans
        '******************************************************************************************************************************************
        Dim wc_colunas As String = ""
        Dim wc_campos As String = ""
        Dim wc_valores As String = ""
        Try

            ' The version is written first, but it only persists if Commit is reached, so a
            ' failure in any later step leaves the old version in place.
            cm.ExecuteNonQuery()

            '******************************************************************************************************************************************
            cm_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFichaAuto','0177','Ficha de Seguro Auto')"
            cm_help.ExecuteNonQuery()
            cm_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFichaRE','0178','Ficha de Seguro RE')"
            cm_help.ExecuteNonQuery()
            cm_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFichaPessoas','0179','Ficha de Seguros Pessoais')"
            cm_help.ExecuteNonQuery()
            cm_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProducaoSeguradora','0180','Produção por Seguradora')"
            cm_help.ExecuteNonQuery()
            cm_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProducaoRamo','0181','Produção por Ramo')"
            cm_help.ExecuteNonQuery()
            cm_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProducaoProdutor','0182','Produção por Produtor')"
            cm_help.ExecuteNonQuery()
            cm_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEmissaoApolice','0183','Emissão de Apólice')"
            cm_help.ExecuteNonQuery()
            '****************************************************************************************************************************************************
            '****************************************************************************************************************************************************
            cm_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,97,'PROPOSTAS DE SEGUROS','IMPRIMIR FICHA DO SEGURO')"
            cm_acesso.ExecuteNonQuery()
            cm_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,216,'PRODUÇÃO PARCELAS CLIENTE','EMISSÃO DE APÓLICES')"
            cm_acesso.ExecuteNonQuery()
            cm_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,217,'PRODUÇÃO PARCELAS CLIENTE','PRODUÇÃO TOTAL POR SEGURADORA')"
            cm_acesso.ExecuteNonQuery()
            cm_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,218,'PRODUÇÃO PARCELAS CLIENTE','PRODUÇÃO TOTAL POR RAMO')"
            cm_acesso.ExecuteNonQuery()
            cm_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,219,'PRODUÇÃO PARCELAS CLIENTE','PRODUÇÃO TOTAL POR PRODUTOR')"
            cm_acesso.ExecuteNonQuery()
            '****************************************************************************************************************************************************

            wc_colunas = "A_COR char(01),A_CLIENTEPF char(01),A_CLIENTEPJ char(01),A_ENDERECO char(01),A_TELEFONES char(01),A_INTERNET char(01),A_PARCELAS char(01),A_PREMIOS char(01),A_COMISSOES char(01),A_EXTRAPROPOSTA char(01),A_OBSPROPOSTA char(01),A_COBERTURAS char(01),A_CLAUSULAS char(01),A_CONDUTORES char(01),A_PERFIL char(01),A_ACESSORIOS char(01),A_OBSITEM char(01),A_EXTRAITEM char(01),A_TITULO varchar(50),A_ASSINA char(01),"
            wc_colunas = wc_colunas + "P_COR char(01),P_CLIENTEPF char(01),P_CLIENTEPJ char(01),P_ENDERECO char(01),P_TELEFONES char(01),P_INTERNET char(01),P_PARCELAS char(01),P_COMISSOES char(01),P_EXTRAPROPOSTA char(01),P_OBSPROPOSTA char(01),P_COBERTURAS char(01),P_CLAUSULAS char(01),P_DEPENDENTES char(01),P_ALTERACOES char(01),P_BENEFICIARIOS char(01),P_OBSITEM char(01),P_EXTRAITEM char(01),P_TITULO varchar(50),P_ASSINA char(01),"
            wc_colunas = wc_colunas + "R_COR char(01),R_CLIENTEPF char(01),R_CLIENTEPJ char(01),R_ENDERECO char(01),R_TELEFONES char(01),R_INTERNET char(01),R_PARCELAS char(01),R_PREMIOS char(01),R_COMISSOES char(01),R_EXTRAPROPOSTA char(01),R_OBSPROPOSTA char(01),R_COBERTURAS char(01),R_CLAUSULAS char(01),R_OBSITEM char(01),R_EXTRAITEM char(01),R_TITULO varchar(50),R_ASSINA char(01),localbackup varchar(200)"
            ' If padroesimpressao already exists, this statement throws and the Catch rolls back
            ' the inserts already made in the transaction.
            cm_tabela.CommandText = "create table padroesimpressao (" + wc_colunas + ")"
            '*****24082010
            cm_tabela.ExecuteNonQuery()

            ' wc_campos and wc_valores must stay aligned column by column: 20 A_ columns, 19 P_
            ' columns and 18 R_ entries (including localbackup) give 57 names and 57 values. For
            ' example, the fourth A_ value 'P' goes to A_ENDERECO, and 'Ficha de Seguro' goes to
            ' A_TITULO.
            wc_campos = wc_campos + "A_COR,A_CLIENTEPF,A_CLIENTEPJ,A_ENDERECO,A_TELEFONES,A_INTERNET,A_PARCELAS,A_PREMIOS,A_COMISSOES,A_EXTRAPROPOSTA,A_OBSPROPOSTA,A_COBERTURAS,A_CLAUSULAS,A_CONDUTORES,A_PERFIL,A_ACESSORIOS,A_OBSITEM,A_EXTRAITEM,A_TITULO,A_ASSINA,"
            wc_valores = wc_valores + "'N','S','S','P','S','P','S','S','N','N','N','S','S','S','S','S','N','N','Ficha de Seguro','N',"
            wc_campos = wc_campos + "P_COR,P_CLIENTEPF,P_CLIENTEPJ,P_ENDERECO,P_TELEFONES,P_INTERNET,P_PARCELAS,P_COMISSOES,P_EXTRAPROPOSTA,P_OBSPROPOSTA,P_COBERTURAS,P_CLAUSULAS,P_DEPENDENTES,P_ALTERACOES,P_BENEFICIARIOS,P_OBSITEM,P_EXTRAITEM,P_TITULO,P_ASSINA,"
            ' The P_ group has no PREMIOS column, so this list is one shorter than the A_ list,
            ' and the positions after P_PARCELAS shift accordingly.
            wc_valores = wc_valores + "'N','S','S','P','S','P','S','N','N','N','S','S','S','N','S','N','N','Ficha de Seguro','N',"
            wc_campos = wc_campos + "R_COR,R_CLIENTEPF,R_CLIENTEPJ,R_ENDERECO,R_TELEFONES,R_INTERNET,R_PARCELAS,R_PREMIOS,R_COMISSOES,R_EXTRAPROPOSTA,R_OBSPROPOSTA,R_COBERTURAS,R_CLAUSULAS,R_OBSITEM,R_EXTRAITEM,R_TITULO,R_ASSINA,localbackup"
            ' The last value, '', belongs to localbackup and closes the list without a trailing
            ' comma.
            wc_valores = wc_valores + "'N','S','S','P','S','P','S','S','N','N','N','S','S','N','N','Ficha de Seguro','N',''"


            ' The table receives exactly one row, holding the defaults for all three groups.
            cm_padroes.CommandText = "insert into padroesimpressao (" + wc_campos + ") values (" + wc_valores + ")"
            '*****24082010
            cm_padroes.ExecuteNonQuery()

            ' Commit must come before Close, because closing a connection with an uncommitted
            ' transaction discards that transaction's work.
            Trans.Commit()

            cn.Close()
            Return True
        Catch ex As Exception
            ' Rollback undoes everything executed through Trans since BeginTransaction, including
            ' the version stamp. The connection is then closed if it is still open.
            Trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try


    End Function

#End Region

End Class
