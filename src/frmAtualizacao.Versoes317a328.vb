' Applies the database schema and data changes for each upgrade step from version 317 to 328, with
' one public function per step that receives the version string to store in parametros.versao.
' Every function follows the same pattern. It builds OleDbCommands on the shared connection cn,
' opens it with abrir_cn, starts one OleDbTransaction and binds every command to it. It then runs
' the version update plus that step's DDL and inserts, and finally commits and closes. An
' exception after the transaction begins rolls back that step's statements along with the version
' write, and each function reports failure by returning False rather than throwing.
Imports System
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.DataSet

Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Step 317 to 318 writes the new version and adds one row to digital_doc. The insert has no
    ''' existence check, so running the step twice writes a second 'COMPROV. PAGAMENTO' row.
    ''' </summary>
    Public Function atualiza_versao_317_318(ByVal wc_versaotroca As String) As Boolean

        ' OleDb binds parameters by position, not by name, so the single parameter added here
        ' fills the @pversao placeholder whatever it is called. The same holds in every function
        ' below.
        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_GravaDocumento As New OleDbCommand
        cmd_GravaDocumento.Connection = cn
        Dim trans As OleDbTransaction
        ' abrir_cn opens the shared connection cn. It sits in its own Try so that an open failure
        ' reports False before any transaction exists, meaning nothing has been written yet.
        Try
            abrir_cn()
        Catch spe As Exception
            ' cn is closed only if it reached the Open state, since abrir_cn may fail either
            ' before or after opening it.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        ' Every command must be given trans before it executes, because ADO.NET refuses to run a
        ' command without its Transaction set while the connection has a pending local
        ' transaction. Any new command added to a step needs the same assignment.
        cmd_GravaVersao.Transaction = trans
        cmd_GravaDocumento.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            cmd_GravaDocumento.CommandText = "insert into digital_doc (descricao,tipouso,ordem) values ('COMPROV. PAGAMENTO',7,1)"
            cmd_GravaDocumento.ExecuteNonQuery()

            ' The commit comes before Close, because closing a connection with a transaction still
            ' pending discards that transaction's changes.
            trans.Commit()

            ' Closing releases cn for the next step, which opens it again through abrir_cn.
            cn.Close()

            Return True
        Catch spe As Exception
            ' Rollback undoes the version update together with the insert, so a failed step leaves
            ' parametros.versao at its previous value.
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 318 to 319 adds franquiapadrao to seg_itenscobertura and impactobonus to
    ''' sinistro_processo, sets a fixed support value in parametros and adds code 7 to
    ''' apoioformapag. If either column already exists, the ALTER raises and the catch rolls back
    ''' everything, including the version write, so the function returns False.
    ''' </summary>
    Public Function atualiza_versao_318_319(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_Grava As New OleDbCommand
        cmd_Grava.Connection = cn
        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        cmd_Grava.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            ' The DEFAULT 0 clause covers rows inserted later. The update that follows sets the
            ' rows already present to 0, so they do not depend on how the engine fills a newly
            ' added column.
            cmd_Grava.CommandText = "alter table seg_itenscobertura add franquiapadrao single default 0"
            cmd_Grava.ExecuteNonQuery()

            cmd_Grava.CommandText = "update seg_itenscobertura set franquiapadrao=0"
            cmd_Grava.ExecuteNonQuery()

            ' This is the same add-then-fill pattern as franquiapadrao, applied to
            ' sinistro_processo.
            cmd_Grava.CommandText = "alter table sinistro_processo add impactobonus tinyint default 0"
            cmd_Grava.ExecuteNonQuery()

            cmd_Grava.CommandText = "update sinistro_processo set impactobonus=0"
            cmd_Grava.ExecuteNonQuery()

            ' The update has no WHERE clause, so every row of parametros gets the same support
            ' value, just as with the version update.
            cmd_Grava.CommandText = "update parametros set suporte='suporte@suporte.example'"
            cmd_Grava.ExecuteNonQuery()

            ' Code 7 is written as a literal key with no existence check; if this insert fails for
            ' any reason, the whole step rolls back.
            cmd_Grava.CommandText = "insert into apoioformapag (codigo,descricao) values (7,'F.C.')"
            cmd_Grava.ExecuteNonQuery()

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 319 to 320 only writes the new version. With no schema or data changes, running it
    ''' again just rewrites the same value.
    ''' </summary>
    Public Function atualiza_versao_319_320(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 320 to 321 adds a visivel column to seg_proposta and then sets it to 0 on every
    ''' existing proposal row, since the DEFAULT clause applies only to later inserts.
    ''' </summary>
    Public Function atualiza_versao_320_321(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_Grava As New OleDbCommand
        cmd_Grava.Connection = cn
        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        cmd_Grava.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            cmd_Grava.CommandText = "alter table seg_proposta add visivel tinyint default 0"
            cmd_Grava.ExecuteNonQuery()

            cmd_Grava.CommandText = "update seg_proposta set visivel=0"
            cmd_Grava.ExecuteNonQuery()

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 321 to 322 only writes the new version.
    ''' </summary>
    Public Function atualiza_versao_321_322(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 322 to 323 only writes the new version, like the previous step.
    ''' </summary>
    Public Function atualiza_versao_322_323(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 323 to 324 adds FIPE columns to seg_itensauto, registers an access option and two help
    ''' entries, and deals with rows whose tipocarta is null in apoiotipocarta and cartas. The
    ''' contents of both tables are read into ds before the transaction starts. The cleanup loops
    ''' then act row by row on that snapshot inside the transaction.
    ''' </summary>
    Public Function atualiza_versao_323_324(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_GravaTabela As New OleDbCommand
        cmd_GravaTabela.Connection = cn
        Dim cmd_GravaAcesso As New OleDbCommand
        cmd_GravaAcesso.Connection = cn

        Dim cmd_GravaHelp As New OleDbCommand
        cmd_GravaHelp.Connection = cn
        Dim cmd_GravaTipoCarta As New OleDbCommand
        cmd_GravaTipoCarta.Connection = cn
        Dim cmd_GravaCartas As New OleDbCommand
        cmd_GravaCartas.Connection = cn

        ' ds holds the snapshot that the cleanup loops iterate. Those loops index
        ' ds.Tables("apoiotipocarta") and ds.Tables("cartas") by name and read the columns
        ' tipocarta, codtipocarta and codcarta, so the names passed to criar_tabela and
        ' carrega_tabela must match these.
        Dim ds As New DataSet

        criar_tabela("apoiotipocarta", ds)
        criar_tabela("cartas", ds)

        Dim trans As OleDbTransaction

        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        ' The loads run after abrir_cn but before BeginTransaction, so they read the committed
        ' table contents and are not part of the transaction that the catch rolls back.
        carrega_tabela("apoiotipocarta", "apoiotipocarta", "tipocarta", ds)

        'carrega cartas
        carrega_tabela("cartas", "cartas", "codcarta", ds)


        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        cmd_GravaTabela.Transaction = trans
        cmd_GravaAcesso.Transaction = trans

        cmd_GravaHelp.Transaction = trans
        cmd_GravaTipoCarta.Transaction = trans
        cmd_GravaCartas.Transaction = trans

        Try

            cmd_GravaVersao.ExecuteNonQuery()

            ' One ALTER adds both codigofipe and valorfipe, and the update after it zeroes both on
            ' existing vehicle item rows.
            cmd_GravaTabela.CommandText = "alter table seg_itensauto add codigofipe double default 0,valorfipe double default 0"
            cmd_GravaTabela.ExecuteNonQuery()

            cmd_GravaTabela.CommandText = "update seg_itensauto set codigofipe=0,valorfipe=0"
            cmd_GravaTabela.ExecuteNonQuery()

            ' chaveguia 10 with chaveopcao 86 registers the new option. Like the other
            ' acesso_opcoes inserts in this document, it uses literal keys with no existence
            ' check.
            cmd_GravaAcesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,86,'','SEGUROS INATIVADOS')"
            cmd_GravaAcesso.ExecuteNonQuery()

            ' Each help row links a form name to a nomehtm page code. These codes continue one
            ' sequence across the steps, running from 0226 and 0227 here up to 0235 in the 327 to
            ' 328 step.
            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSegurosInativos','0226','Relatorio de Seguros Inativados')"
            cmd_GravaHelp.ExecuteNonQuery()

            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscaPlaca','0227','Buscar Placa em Frotas')"
            cmd_GravaHelp.ExecuteNonQuery()

            'limpa apoiotipocarta
            cmd_GravaTipoCarta.CommandText = "delete from apoiotipocarta where codtipocarta=@pcodtipocarta"
            ' The parameter is added once, outside the loop, and only its Value changes per row.
            ' This reuses the same command for each matching row, and an empty table simply skips
            ' the loop.
            cmd_GravaTipoCarta.Parameters.Add("pcodtipocarta", OleDbType.Integer)
            For i As Integer = 0 To ds.Tables("apoiotipocarta").Rows.Count - 1
                With ds.Tables("apoiotipocarta").Rows(i)
                    ' Only apoiotipocarta rows whose tipocarta is null are deleted, matched by
                    ' their codtipocarta; rows that hold a tipocarta value are kept. For example,
                    ' a snapshot with codtipocarta 1 (tipocarta null) and codtipocarta 2
                    ' (tipocarta set) deletes only row 1.
                    If IsDBNull(.Item("tipocarta")) Then
                        cmd_GravaTipoCarta.Parameters("pcodtipocarta").Value = .Item("codtipocarta")
                        cmd_GravaTipoCarta.ExecuteNonQuery()
                    End If
                End With
            Next

            'limpa cartas
            cmd_GravaCartas.CommandText = "update cartas set tipocarta=0 where codcarta=@pcodcarta"
            cmd_GravaCartas.Parameters.Add("pcodcarta", OleDbType.Integer)
            For i As Integer = 0 To ds.Tables("cartas").Rows.Count - 1
                With ds.Tables("cartas").Rows(i)
                    ' In cartas, rows with a null tipocarta are not deleted but updated to
                    ' tipocarta 0, matched by codcarta. Every carta therefore remains, and
                    ' afterwards none of the snapshot's rows holds a null type.
                    If IsDBNull(.Item("tipocarta")) Then
                        cmd_GravaCartas.Parameters("pcodcarta").Value = .Item("codcarta")
                        cmd_GravaCartas.ExecuteNonQuery()
                    End If
                End With
            Next

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 324 to 325 adds the dtlicenca column to parametros, registers a payment-forms access
    ''' option and two help entries. After the commit it reloads parametros into dsParametros.
    ''' </summary>
    Public Function atualiza_versao_324_325(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_GravaTabela As New OleDbCommand
        cmd_GravaTabela.Connection = cn
        Dim cmd_GravaAcesso As New OleDbCommand
        cmd_GravaAcesso.Connection = cn

        Dim cmd_GravaHelp As New OleDbCommand
        cmd_GravaHelp.Connection = cn


        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        cmd_GravaTabela.Transaction = trans
        cmd_GravaAcesso.Transaction = trans
        cmd_GravaHelp.Transaction = trans
        Try

            ' Here the column is added before the version update, but both run in the same
            ' transaction, so a failure in either rolls back the whole step.
            cmd_GravaTabela.CommandText = "alter table parametros add dtlicenca smalldatetime"
            cmd_GravaTabela.ExecuteNonQuery()

            cmd_GravaVersao.ExecuteNonQuery()

            cmd_GravaAcesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,505,'CADASTROS DE APOIO','FORMAS DE PAGAMENTO SEGURO')"
            cmd_GravaAcesso.ExecuteNonQuery()

            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPagtoSeguro','0228','Formas de Pagamento')"
            cmd_GravaHelp.ExecuteNonQuery()

            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPagtoSeguroManutencao','0229','Formas de Pagamento Manutenção')"
            cmd_GravaHelp.ExecuteNonQuery()

            trans.Commit()
            ' Clearing trans after the commit lets the catch tell the two phases apart. If
            ' carrega_tabela or Close throws afterwards, the committed changes stay, no Rollback
            ' is attempted on the finished transaction and the function still returns False.
            trans = Nothing

            ' dsParametros is handed to carrega_tabela only after the commit, so the load runs
            ' against the committed version and the new dtlicenca column.
            carrega_tabela("parametros", "parametros", "nome", dsParametros)

            cn.Close()

            Return True
        Catch spe As Exception
            If trans IsNot Nothing Then trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 325 to 326 creates and fills the licenciamento table, adds orientacao and subir to
    ''' apoioenvelope, and registers three access options and two help entries. CREATE TABLE raises
    ''' if licenciamento already exists, which rolls back the step and returns False.
    ''' </summary>
    Public Function atualiza_versao_325_326(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_GravaCria As New OleDbCommand
        cmd_GravaCria.Connection = cn

        Dim cmd_GravaDados As New OleDbCommand
        cmd_GravaDados.Connection = cn
        Dim cmd_GravaAltera As New OleDbCommand
        cmd_GravaAltera.Connection = cn

        Dim cmd_GravaAcesso As New OleDbCommand
        cmd_GravaAcesso.Connection = cn
        Dim cmd_GravaHelp As New OleDbCommand
        cmd_GravaHelp.Connection = cn


        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        cmd_GravaCria.Transaction = trans

        cmd_GravaDados.Transaction = trans
        cmd_GravaAltera.Transaction = trans
        cmd_GravaAcesso.Transaction = trans

        cmd_GravaHelp.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            ' licenciamento is created with no key and no defaults, so each insert below supplies
            ' all four columns.
            cmd_GravaCria.CommandText = "create table licenciamento (final int,veiculo int,caminhao int,ordem int)"
            cmd_GravaCria.ExecuteNonQuery()

            ' The ten rows map each final digit from 0 to 9 to a veiculo and a caminhao value.
            ' ordem follows the digit except for final 0, which gets ordem 10 so that it sorts
            ' after final 9. For example, final 1 gives veiculo 4 and caminhao 9, while final 0
            ' gives veiculo 12 and caminhao 12.
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (1,4,9,1)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (2,5,9,2)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (3,6,10,3)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (4,7,10,4)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (5,8,10,5)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (6,8,11,6)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (7,9,11,7)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (8,10,11,8)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (9,11,12,9)"
            cmd_GravaDados.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "insert into licenciamento (final,veiculo,caminhao,ordem) values (0,12,12,10)"
            cmd_GravaDados.ExecuteNonQuery()

            ' Both int columns are added in one ALTER. The reused cmd_GravaDados below then sets
            ' both to 0 on existing envelope rows.
            cmd_GravaAltera.CommandText = "alter table apoioenvelope add orientacao int default 0,subir int default 0"
            cmd_GravaAltera.ExecuteNonQuery()

            ' cmd_GravaDados is reused for the fill. Any command works here because all of them carry
            ' trans.
            cmd_GravaDados.CommandText = "update apoioenvelope set orientacao=0,subir=0"
            cmd_GravaDados.ExecuteNonQuery()

            ' These are three options under different guides: chaveguia 1000 with a proposals
            ' subguia, then 30 and 10 with an empty subguia.
            cmd_GravaAcesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,15,'PROPOSTAS DE SEGUROS','CONSULTAR PROPOSTA')"
            cmd_GravaAcesso.ExecuteNonQuery()
            cmd_GravaAcesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (30,150,'','DATAS DE LICENCIAMENTO')"
            cmd_GravaAcesso.ExecuteNonQuery()
            cmd_GravaAcesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,15,'','VISUALIZAR FICHA DO CLIENTE')"
            cmd_GravaAcesso.ExecuteNonQuery()

            ' Help codes 0230 and 0231 follow 0229 from the previous step.
            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDatasLicenciamento','0230','Placas Licenciamento')"
            cmd_GravaHelp.ExecuteNonQuery()
            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmScanner','0231','Scanner')"
            cmd_GravaHelp.ExecuteNonQuery()

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 326 to 327 only writes the new version.
    ''' </summary>
    Public Function atualiza_versao_326_327(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca


        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()


            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 327 to 328 adds CNH fields to relacaocliente and seg_itenscondutor, address and
    ''' document fields to sinistro_processo, and description and workshop fields to
    ''' sinistro_terceiros, then adds four help entries and one access option. Each ALTER is
    ''' followed by an update that fills the new columns on existing rows. The order within each
    ''' pair matters, because the update names columns that exist only after its ALTER has run.
    ''' </summary>
    Public Function atualiza_versao_327_328(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_GravaVersao As New OleDbCommand
        cmd_GravaVersao.Connection = cn
        cmd_GravaVersao.CommandText = "update parametros set versao=@pversao"
        cmd_GravaVersao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_GravaVersao.Parameters("pversao").Value = wc_versaotroca

        Dim cmd_GravaDados As New OleDbCommand
        cmd_GravaDados.Connection = cn
        Dim cmd_GravaAltera As New OleDbCommand
        cmd_GravaAltera.Connection = cn

        Dim cmd_GravaAcesso As New OleDbCommand
        cmd_GravaAcesso.Connection = cn
        Dim cmd_GravaHelp As New OleDbCommand
        cmd_GravaHelp.Connection = cn


        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch spe As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        trans = cn.BeginTransaction()
        cmd_GravaVersao.Transaction = trans

        cmd_GravaDados.Transaction = trans
        cmd_GravaAltera.Transaction = trans
        cmd_GravaAcesso.Transaction = trans

        cmd_GravaHelp.Transaction = trans
        Try

            cmd_GravaVersao.ExecuteNonQuery()

            ' The update below fills the text and int columns but not validadecnh or primeiracnh,
            ' so those two date columns stay unfilled on existing clients.
            cmd_GravaAltera.CommandText = "alter table relacaocliente add numerocnh varchar(20),validadecnh smalldatetime,categoriacnh varchar(05), primeiracnh smalldatetime,avisoaniv int default 0,avisocnh int default 0"
            cmd_GravaAltera.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "update relacaocliente set numerocnh='',categoriacnh='',avisoaniv=0,avisocnh=0"
            cmd_GravaDados.ExecuteNonQuery()


            ' This adds the same columns as relacaocliente plus email. Its update likewise leaves
            ' the two date columns unfilled and sets email to an empty string.
            cmd_GravaAltera.CommandText = "alter table seg_itenscondutor add numerocnh varchar(20),validadecnh smalldatetime,categoriacnh varchar(05), primeiracnh smalldatetime,avisoaniv int default 0,avisocnh int default 0,email varchar(100)"
            cmd_GravaAltera.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "update seg_itenscondutor set numerocnh='',categoriacnh='',avisoaniv=0,avisocnh=0,email=''"
            cmd_GravaDados.ExecuteNonQuery()

            ' The update gives codtipoendereco the value 1 rather than 0 on existing rows. The
            ' text fields start as empty strings, and emissaorg is left unfilled.
            cmd_GravaAltera.CommandText = "alter table sinistro_processo add codtipoendereco int,cep varchar(09), tipologradouro varchar(10), logradouro varchar(60), numero varchar(10), complemento varchar(20), bairro varchar(40), cidade varchar(40), estado varchar(02), numdoc varchar(15), emissaorg smalldatetime, orgaorg varchar(10), mskcpf varchar(14) "
            cmd_GravaAltera.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "update sinistro_processo set codtipoendereco=1,cep='', tipologradouro='', logradouro='', numero='', complemento='', bairro='', cidade='', estado='', numdoc='', orgaorg='', mskcpf=''"
            cmd_GravaDados.ExecuteNonQuery()

            ' descricao and danos are text columns that are filled with empty strings, while
            ' codoficina starts at 0 and contato at an empty string.
            cmd_GravaAltera.CommandText = "alter table sinistro_terceiros add descricao text, danos text, codoficina int, contato varchar(40)"
            cmd_GravaAltera.ExecuteNonQuery()
            cmd_GravaDados.CommandText = "update sinistro_terceiros set descricao='', danos='', codoficina=0, contato=''"
            cmd_GravaDados.ExecuteNonQuery()

            ' Help codes 0232 to 0235 continue the sequence from the previous step.
            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaCNH','0232','Aviso CNH')"
            cmd_GravaHelp.ExecuteNonQuery()
            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaAniversario','0233','Aviso Aniversario')"
            cmd_GravaHelp.ExecuteNonQuery()
            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmScore','0234','Score do Cliente')"
            cmd_GravaHelp.ExecuteNonQuery()
            cmd_GravaHelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPegaDataParcela','0235','Data Parcela Cliente')"
            cmd_GravaHelp.ExecuteNonQuery()

            ' chaveguia 10 with chaveopcao 57 registers the score option, written with literal
            ' keys and no existence check.
            cmd_GravaAcesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,57,'','SCORE DO CLIENTE')"
            cmd_GravaAcesso.ExecuteNonQuery()

            trans.Commit()

            cn.Close()

            Return True
        Catch spe As Exception
            ' A failure in any ALTER, update or insert rolls back the transaction that holds all
            ' of this step's statements and the version write, so parametros.versao keeps its
            ' previous value.
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

End Class
