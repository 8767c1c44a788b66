Imports System.Data.OleDb
Imports System.Data


''' <summary>
''' Runs the start-up licensing sequence for the application and the helpers it relies on.
''' procedimentos_entrada loads the local parameter, control, user and option tables into
''' dsParametros over the shared connection cn. It then chooses between demo mode, first-time
''' registration, online serial registration, periodic online validation, the local checksum and
''' expiry check in valida_entrada_sistema, and a database-version comparison. Each online step
''' first goes through the web service proxy (registra_serial_produto, valida_rensara); when that
''' returns False it falls back to a direct SQL Server path (registra2_serial_produto with
''' registrar2_serial, valida2_rensara with validacao2_rensara). Callers compare the retorno column
''' of a one-row answer with 0, TRAVA or X, and write the outcome both to the local tables and to
''' row 0 of dsParametros, so later checks in the same run see the new state without reloading.
''' </summary>
Module Validacao

    ''' <summary>
    ''' Row count of seg_proposta, read in procedimentos_entrada and sent as qtdorcamento by
    ''' valida_rensara and valida2_rensara. It stays 0 if the count query returns no row, or if
    ''' those validators run before procedimentos_entrada.
    ''' </summary>
    Public wn_auxqtd As Integer = 0

    ''' <summary>
    ''' Returns True only when start-up may continue. Every False path has already shown the user a
    ''' message or a dialog. The order of steps matters: tables must be loaded before any Rows(0)
    ''' access, registration runs before validation, and valida_entrada_sistema runs only after the
    ''' online steps have had a chance to refresh validade, conferencia and bloqueio.
    ''' </summary>
    Function procedimentos_entrada() As Boolean
        ' Prepares the four tables in dsParametros that carrega_tabela fills below. Every later
        ' step reads Rows(0) of them, so an empty parametros or controle table makes those reads
        ' throw instead of returning False.
        Call criar_tabela("parametros", dsParametros)
        Call criar_tabela("controle", dsParametros)
        Call criar_tabela("usuarios", dsParametros)
        Call criar_tabela("parametros_opcoes", dsParametros)
        Dim cm As OleDbCommand
        Dim cm_usuario As New OleDbCommand
        ' The machine type decides which table and connection hold the last login. The command is
        ' only executed for type S; for other types it is built but never run.
        If wc_tipodemaquina = "S" Then

            cm_usuario.CommandText = "select usuariologin from parametros"
            cm_usuario.Connection = cn
        Else
            cm_usuario.CommandText = "select usuariologin from tabela"
            cm_usuario.Connection = cnConection
        End If
        cm = New OleDbCommand
        cm.Connection = cn
        ' The count feeds wn_auxqtd, which the validation calls report to the licence server as
        ' the number of proposals.
        cm.CommandText = "select count(chaveproposta) as total from seg_proposta"
        Dim dr As OleDbDataReader
        ' cn must be open for the loads and for the two queries below; it is closed again before
        ' any dialog is shown.
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", dsParametros)
        ' In demo mode controle is not loaded, which is why every later read of controle is
        ' guarded by Not wl_demo or sits after the demo early return.
        If Not wl_demo Then
            carrega_tabela("controle", "controle", "primeira", dsParametros)
        End If

        carrega_tabela("usuarios", "usuarios", "ordem", dsParametros)
        carrega_tabela("parametros_opcoes", "parametros_opcoes", "codigo", dsParametros)
        ' ExecuteScalar needs cm_usuario's connection to be open; for type S that is cn, opened
        ' just above.
        If wc_tipodemaquina = "S" Then
            wn_ultimologin = cm_usuario.ExecuteScalar()
        End If

        ' If the reader returns a row, its first column replaces wn_auxqtd. If the table query
        ' yields no row, the previous value is kept.
        dr = cm.ExecuteReader()
        If dr.Read() Then
            wn_auxqtd = dr.GetValue(0)
        End If
        ' Option 80 switches the default ordering: S gives C, and anything else, including a
        ' missing option, gives D.
        If confere_parametros_opcoes(80, False) = "S" Then
            wc_ordempadrao = "C"
        Else
            wc_ordempadrao = "D"
        End If
        If Not wl_demo Then
            ' For a database at version 3.26, relatorio is rewritten to the weighted digit sum of
            ' the serial, so the checksum test in valida_entrada_sistema passes. For serial
            ' 1234567890 that stores 285.
            If Trim(dsParametros.Tables("parametros").Rows(0).Item("versao")) = "3.26" Then
                Dim cmRelatorio As New OleDbCommand
                cmRelatorio.Connection = cn
                cmRelatorio.CommandText = "update parametros set relatorio=@prelatorio"
                cmRelatorio.Parameters.Add("prelatorio", OleDbType.Integer)
                cmRelatorio.Parameters("prelatorio").Value = soma_serial(dsParametros.Tables("controle").Rows(0).Item("serial"))
                cmRelatorio.ExecuteNonQuery()
                ' The in-memory row is updated as well because valida_entrada_sistema compares
                ' against dsParametros, not the database.
                dsParametros.Tables("parametros").Rows(0).Item("relatorio") = soma_serial(dsParametros.Tables("controle").Rows(0).Item("serial"))
            End If
        End If

        cn.Close()
        If Not wl_demo Then
            ' A blank or null registro skips the check. Only a non-empty registro that fails
            ' validaRegistro stops start-up.
            If Not IsDBNull(dsParametros.Tables("controle").Rows(0).Item("registro")) Then
                If Trim(dsParametros.Tables("controle").Rows(0).Item("registro")) <> "" Then
                    If Not validaRegistro(dsParametros.Tables("controle").Rows(0).Item("registro")) Then
                        mensagem("Numero de Registro Inválido.")
                        Return False
                        Exit Function
                    End If
                End If
            End If
        End If
        ' Demo mode shows its dialog and always returns True, bypassing registration, online
        ' validation, the local checksum and the version comparison.
        If wl_demo Then
            frmDemo.ShowDialog()
            With dsParametros.Tables("parametros").Rows(0)
                ' relatorio 0 marks a demo installation not yet reported. controle_demo writes 1
                ' to the database once the service confirms, so later starts skip the call.
                If .Item("relatorio") = 0 Then
                    Call controle_demo()
                End If
            End With
            Return True
            Exit Function
        End If

        ' primeira = 1 marks the first run. wl_confirma is cleared before frmRegistro opens, so
        ' start-up continues only if the dialog sets it to True.
        Dim wc_primeira As String = dsParametros.Tables("controle").Rows(0).Item("primeira")
        wc_versaomdb = dsParametros.Tables("parametros").Rows(0).Item("versao")
        If wc_primeira = "1" Then 'aqui é o primeiro registro do RensaRa
            Call mensagem("Você está acessando o RensaRa pela primeira vez. Na próxima tela digite o Número do Registro que você recebeu por email.")
            wl_avisosenha = True
            wl_confirma = False
            frmRegistro.ShowDialog()
            If Not wl_confirma Then
                Return False
                Exit Function
            End If
        Else
            wl_avisosenha = False
        End If
        'aqui vai fazer o registro  do serial
        With dsParametros.Tables("controle").Rows(0)
            If .Item("serialregistrada") = "N" Then
                ' datapregistro on or before today allows the attempt. A date in the future
                ' postpones registration to a later start.
                If data_1_menorigual_2(.Item("datapregistro"), Today) Then
                    If Not IsDBNull(dsParametros.Tables("parametros").Rows(0).Item("nome")) Then
                        If dsParametros.Tables("parametros").Rows(0).Item("nome") <> "" Then
                            If Trim(wc_versaomdb) = Trim(wc_versao) Then
                                ' The direct SQL path runs only when the web service call threw,
                                ' since registra_serial_produto returns True for every answer it
                                ' receives.
                                If Not registra_serial_produto("ENTRADA") Then
                                    registra2_serial_produto("ENTRADA")
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End With
        'aqui vai fazer a validaçao
        With dsParametros.Tables("controle").Rows(0)
            If .Item("serialregistrada") = "S" Then
                ' Online validation happens at most once per day. Each outcome of valida_rensara
                ' except TRAVA pushes datawebservice to tomorrow, and TRAVA sets bloqueio to S,
                ' which also closes this block.
                If data_1_menorigual_2(.Item("datawebservice"), Today) Then
                    If .Item("bloqueio") = "N" Then
                        If Not IsDBNull(dsParametros.Tables("parametros").Rows(0).Item("nome")) Then
                            If Trim(wc_versaomdb) = Trim(wc_versao) Then
                                ' valida_rensara returns False on an X answer or an exception.
                                ' Only then is the direct SQL validator tried.
                                If Not valida_rensara() Then
                                    valida2_rensara()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End With
        ' The local checksum and expiry check runs only when the database and program versions
        ' match. A mismatch is handled by the version comparison below instead.
        If Trim(wc_versaomdb) = Trim(wc_versao) Then
            If Not valida_entrada_sistema() Then
                Return False
                Exit Function
            End If
        End If
        If Trim(wc_versaomdb) <> Trim(wc_versao) Then

            Dim iVersaoBD As Integer
            Dim iVersao As Integer
            ' Versions are compared as integers made of the first character and the two characters
            ' after the dot. For example, 3.26 becomes 326 and 4.01 becomes 401, so 4.01 counts as
            ' newer. This assumes a one-digit major and a two-digit minor part.
            iVersaoBD = Val(Mid(Trim(wc_versaomdb), 1, 1) + Mid(Trim(wc_versaomdb), 3, 2))
            iVersao = Val(Mid(Trim(wc_versao), 1, 1) + Mid(Trim(wc_versao), 3, 2))

            ' A database newer than the program cannot be opened, and start-up stops with an
            ' upgrade message.
            If iVersaoBD > iVersao Then
                Call mensagem("O Banco de Dados do RensaRa está na Versão " + Trim(wc_versaomdb) + " e o Sistema está na Versão " + Trim(wc_versao) + ". Acesse nosso site (www.atualizacoes-sistema.example) e faça a atualização do sistema.")
                Return False
                Exit Function
            Else
                wl_confirma = False
                ' An older database is offered to the update dialog. As with registration,
                ' wl_confirma is cleared first and must come back True to continue.
                frmAtualizacao.ShowDialog()

                If wl_confirma Then

                Else
                    Return False
                    Exit Function
                End If
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Weighted digit sum of the first ten characters of the serial: each character's numeric value
    ''' is multiplied by its position. For 1234567890 this gives 1+4+9+16+25+36+49+64+81+0 = 285.
    ''' Non-digit characters and positions past the end count as 0, so an empty serial sums to 0.
    ''' </summary>
    Function soma_serial(ByVal wc_serial As String) As Integer
        Dim wn_fator As Integer = 1
        soma_serial = 0
        While wn_fator <= 10
            soma_serial = soma_serial + (Val(Mid(wc_serial, wn_fator, 1)) * wn_fator)
            wn_fator = wn_fator + 1
        End While
    End Function
    ''' <summary>
    ''' Offline licence check on the loaded rows. It requires the serial checksum to match relatorio
    ''' and conferencia to match the encoded validade. Once validade has arrived or bloqueio is S,
    ''' it forces an online validation that the user must accept.
    ''' </summary>
    Function valida_entrada_sistema() As Boolean
        Dim wc_suporte, wc_mensagem As String
        wc_suporte = dsParametros.Tables("parametros").Rows(0).Item("suporte")
        With dsParametros.Tables("controle").Rows(0)
            ' relatorio stores soma_serial of the serial. Any change to the serial without a
            ' matching relatorio stops start-up here.
            If soma_serial(.Item("serial").ToString) <> dsParametros.Tables("parametros").Rows(0).Item("relatorio") Then
                Call mensagem("Falha na validação do sistema. Favor entrar em contato com nosso suporte pelo e-mail " + wc_suporte + " e informe o número de registro " & dsParametros.Tables("controle").Rows(0).Item("registro") & ".")
                Return False
                Exit Function
            End If
            ' conferencia must equal criptSenha of the formatted validade. This is why every
            ' writer of validade in this module also writes conferencia computed from the same
            ' date.
            If criptSenha(formatdate(.Item("validade"))) <> .Item("conferencia") Then
                Call mensagem("Falha na validade do sistema. Favor entrar em contato com nosso suporte pelo e-mail " + wc_suporte + " e informe o número de registro " & dsParametros.Tables("controle").Rows(0).Item("registro") & ".")
                Return False
                Exit Function
            End If
            ' Expiry compares dtos_data forms of validade and today. Reaching the validade day
            ' counts as expired.
            If dtos_data(.Item("validade")) <= dtos_data(Today) Or .Item("bloqueio") = "S" Then
                wc_mensagem = "Nosso Servidor está pedindo que seja feita a validação do sistema e este procedimento é feito on-line (com a internet conectada)."
                wc_mensagem = wc_mensagem + vbNewLine + "Conecte seu computador e clique no botão confirma para fazer a validação. Caso tenha algum problema, entre em contato via e-mail pelo endereço " + wc_suporte + ", assunto : VALIDAÇÃO PENDENTE OFF-LINE. Na mensagem, informe o Nome, o CNPJ e o Telefone de sua corretora."
                ' Only the web service validator is tried here; valida2_rensara is not used on
                ' this path.
                If MsgBox(wc_mensagem, MsgBoxStyle.YesNo, "Validação") = MsgBoxResult.Yes Then
                    If Not valida_rensara() Then
                        Call mensagem("Não foi possível fazer validação online.")
                        Return False
                        Exit Function
                    Else
                        ' valida_rensara returns True for a TRAVA answer too, and only sets
                        ' bloqueio to S in memory. The in-memory flag therefore decides between
                        ' continuing and refusing.
                        If .Item("bloqueio") = "N" Then
                            Return True
                            Exit Function
                        Else
                            Call mensagem("Não foi possível fazer validação online.")
                            Return False
                            Exit Function
                        End If
                    End If
                Else
                    ' Declining the prompt refuses start-up without contacting the server.
                    Return False
                    Exit Function
                End If
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Registers the serial through the web service. The tipo argument is passed through as the
    ''' tipo column. Returns False only when building the answer or writing the result throws. An
    ''' answer other than 0 or TRAVA leaves the local tables untouched and still returns True.
    ''' </summary>
    Public Function registra_serial_produto(ByVal wc_tipo As String) As Boolean
        Dim ws As New webvelmerex.Service
        Dim ds As New DataSet
        Dim dt As DataTable
        Dim dr As DataRow
        '------------alimenta informaçoes para o webservice
        dt = New DataTable
        ds.Tables.Add(dt)
        ' The single row combines the registration fields from controle with the company fields
        ' from parametros.
        ds.Tables(0).Columns.Add("registro", GetType(System.String))
        ds.Tables(0).Columns.Add("validade", GetType(Date))
        ds.Tables(0).Columns.Add("serial", GetType(System.String))
        ds.Tables(0).Columns.Add("serialregistrada", GetType(System.String))
        ds.Tables(0).Columns.Add("datapregistro", GetType(Date))
        ds.Tables(0).Columns.Add("nome", GetType(System.String))
        ds.Tables(0).Columns.Add("endereco", GetType(System.String))
        ds.Tables(0).Columns.Add("bairro", GetType(System.String))
        ds.Tables(0).Columns.Add("cidade", GetType(System.String))
        ds.Tables(0).Columns.Add("estado", GetType(System.String))
        ds.Tables(0).Columns.Add("cep", GetType(System.String))
        ds.Tables(0).Columns.Add("fone", GetType(System.String))
        ds.Tables(0).Columns.Add("fax", GetType(System.String))
        ds.Tables(0).Columns.Add("website", GetType(System.String))
        ds.Tables(0).Columns.Add("email", GetType(System.String))
        ds.Tables(0).Columns.Add("versao", GetType(System.String))
        ds.Tables(0).Columns.Add("tipo", GetType(System.String))

        dr = ds.Tables(0).NewRow
        With dsParametros.Tables("controle").Rows(0)
            ' Null controle fields are replaced so the typed columns accept them: strings become
            ' empty and dates become today.
            If IsDBNull(.Item("registro")) Then
                dr("registro") = ""
            Else
                dr("registro") = .Item("registro")
            End If
            If IsDBNull(.Item("validade")) Then
                dr("validade") = Today
            Else
                dr("validade") = .Item("validade")
            End If
            If IsDBNull(.Item("serial")) Then
                dr("serial") = ""
            Else
                dr("serial") = .Item("serial")
            End If

            If IsDBNull(.Item("serialregistrada")) Then
                dr("serialregistrada") = ""
            Else
                dr("serialregistrada") = .Item("serialregistrada")
            End If
            If IsDBNull(.Item("datapregistro")) Then
                dr("datapregistro") = Today
            Else
                dr("datapregistro") = .Item("datapregistro")
            End If
        End With

        ' Null company fields from parametros are sent as empty strings.
        With dsParametros.Tables("parametros").Rows(0)
            If IsDBNull(.Item("nome")) Then
                dr("nome") = ""
            Else
                dr("nome") = .Item("nome")
            End If
            If IsDBNull(.Item("endereco")) Then
                dr("endereco") = ""
            Else
                dr("endereco") = .Item("endereco")
            End If
            If IsDBNull(.Item("bairro")) Then
                dr("bairro") = ""
            Else
                dr("bairro") = .Item("bairro")
            End If
            If IsDBNull(.Item("cidade")) Then
                dr("cidade") = ""
            Else
                dr("cidade") = .Item("cidade")
            End If
            If IsDBNull(.Item("estado")) Then
                dr("estado") = ""
            Else
                dr("estado") = .Item("estado")
            End If
            If IsDBNull(.Item("cep")) Then
                dr("cep") = ""
            Else
                dr("cep") = .Item("cep")
            End If
            If IsDBNull(.Item("fone")) Then
                dr("fone") = ""
            Else
                dr("fone") = .Item("fone")
            End If
            If IsDBNull(.Item("fax")) Then
                dr("fax") = ""
            Else
                dr("fax") = .Item("fax")
            End If
            If IsDBNull(.Item("website")) Then
                dr("website") = ""
            Else
                dr("website") = .Item("website")
            End If
            If IsDBNull(.Item("email")) Then
                dr("email") = ""
            Else
                dr("email") = .Item("email")
            End If
            If IsDBNull(.Item("versao")) Then
                dr("versao") = ""
            Else
                dr("versao") = .Item("versao")
            End If
        End With
        dr("tipo") = wc_tipo
        ds.Tables(0).Rows.Add(dr)
        ' AcceptChanges leaves the added row in Unchanged state before the DataSet is handed to
        ' the service.
        ds.AcceptChanges()
        Dim cm As New OleDbCommand
        '---------------------------------------------------
        cm.Connection = cn
        ' This dtlicenca update is prepared outside the Try and shared by both answer branches,
        ' which run it only when the server returns a renewal date.
        cm.CommandText = "update parametros set dtlicenca=@pdtlicenca"
        cm.Parameters.Add("pdtlicenca", OleDbType.Date)
        Try
            Dim dsRetorno As New DataSet
            Dim vRetorno As Object
            ' Any failure here, including a missing retorno column or an empty answer table, lands
            ' in the Catch and returns False, which triggers the direct SQL fallback.
            dsRetorno = ws.registrar_serial_licenca(ds)
            vRetorno = dsRetorno.Tables(0).Rows(0).Item("retorno")
            ' Answer 0 marks the serial as registered and schedules the next online validation for
            ' tomorrow.
            If vRetorno = "0" Then
                Dim cm2 As New OleDbCommand
                cm2.Connection = cn
                cm2.CommandText = "update controle set serialregistrada='S',datawebservice=@pdatawebservice"
                cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
                ' The in-memory row is updated before the database so the validation block in
                ' procedimentos_entrada sees serialregistrada S and a datawebservice of tomorrow
                ' in this run.
                dsParametros.Tables("controle").Rows(0).Item("serialregistrada") = "S"
                dsParametros.Tables("controle").Rows(0).Item("datawebservice") = (Today).AddDays(1)
                abrir_cn()
                cm2.ExecuteNonQuery()
                ' dtrenovacao is optional. dtlicenca is changed only when the answer holds
                ' something IsDate accepts.
                If IsDate(dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")) Then
                    cm.Parameters("pdtlicenca").Value = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                    cm.ExecuteNonQuery()
                    dsParametros.Tables("parametros").Rows(0).Item("dtlicenca") = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                End If
                cn.Close()
                Return True
                Exit Function
            ElseIf vRetorno = "TRAVA" Then

                ' TRAVA also registers the serial, but sets bloqueio to S. The next
                ' valida_entrada_sistema then requires a successful online validation.
                Dim cm3 As New OleDbCommand
                cm3.Connection = cn
                cm3.CommandText = "update controle set serialregistrada='S',datawebservice=@pdatawebservice,bloqueio='S'"
                cm3.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm3.Parameters("pdatawebservice").Value = (Today).AddDays(1)

                dsParametros.Tables("controle").Rows(0).Item("bloqueio") = "S"
                dsParametros.Tables("controle").Rows(0).Item("serialregistrada") = "S"
                dsParametros.Tables("controle").Rows(0).Item("datawebservice") = (Today).AddDays(1)
                abrir_cn()

                cm3.ExecuteNonQuery()
                If IsDate(dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")) Then
                    cm.Parameters("pdtlicenca").Value = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                    cm.ExecuteNonQuery()
                    dsParametros.Tables("parametros").Rows(0).Item("dtlicenca") = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                End If
                cn.Close()
            End If
            ' Reached for TRAVA and for any unrecognised answer such as X. Returning True here
            ' means the caller does not try the direct SQL path.
            Return True
        Catch ex As Exception
            ' Exceptions from the service call or the local updates end here. Any changes already
            ' applied to dsParametros stay in place.
            Return False
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Same payload and local handling as registra_serial_produto, but the answer comes from
    ''' registrar2_serial. On success it also grants a ten-day validade, which the web service
    ''' branch does not write.
    ''' </summary>
    Public Function registra2_serial_produto(ByVal wc_tipo As String) As Boolean
        Dim ds As New DataSet
        Dim dt As DataTable
        Dim dr As DataRow
        '------------alimenta informaçoes para o webservice
        dt = New DataTable
        ds.Tables.Add(dt)
        ' registrar2_serial reads these columns by name, so the two column lists must stay in step
        ' with its parameter assignments.
        ds.Tables(0).Columns.Add("registro", GetType(System.String))
        ds.Tables(0).Columns.Add("validade", GetType(Date))
        ds.Tables(0).Columns.Add("serial", GetType(System.String))
        ds.Tables(0).Columns.Add("serialregistrada", GetType(System.String))
        ds.Tables(0).Columns.Add("datapregistro", GetType(Date))
        ds.Tables(0).Columns.Add("nome", GetType(System.String))
        ds.Tables(0).Columns.Add("endereco", GetType(System.String))
        ds.Tables(0).Columns.Add("bairro", GetType(System.String))
        ds.Tables(0).Columns.Add("cidade", GetType(System.String))
        ds.Tables(0).Columns.Add("estado", GetType(System.String))
        ds.Tables(0).Columns.Add("cep", GetType(System.String))
        ds.Tables(0).Columns.Add("fone", GetType(System.String))
        ds.Tables(0).Columns.Add("fax", GetType(System.String))
        ds.Tables(0).Columns.Add("website", GetType(System.String))
        ds.Tables(0).Columns.Add("email", GetType(System.String))
        ds.Tables(0).Columns.Add("versao", GetType(System.String))
        ds.Tables(0).Columns.Add("tipo", GetType(System.String))

        dr = ds.Tables(0).NewRow
        With dsParametros.Tables("controle").Rows(0)
            If IsDBNull(.Item("registro")) Then
                dr("registro") = ""
            Else
                dr("registro") = .Item("registro")
            End If
            If IsDBNull(.Item("validade")) Then
                dr("validade") = Today
            Else
                dr("validade") = .Item("validade")
            End If
            If IsDBNull(.Item("serial")) Then
                dr("serial") = ""
            Else
                dr("serial") = .Item("serial")
            End If

            If IsDBNull(.Item("serialregistrada")) Then
                dr("serialregistrada") = ""
            Else
                dr("serialregistrada") = .Item("serialregistrada")
            End If
            If IsDBNull(.Item("datapregistro")) Then
                dr("datapregistro") = Today
            Else
                dr("datapregistro") = .Item("datapregistro")
            End If
        End With

        With dsParametros.Tables("parametros").Rows(0)
            If IsDBNull(.Item("nome")) Then
                dr("nome") = ""
            Else
                dr("nome") = .Item("nome")
            End If
            If IsDBNull(.Item("endereco")) Then
                dr("endereco") = ""
            Else
                dr("endereco") = .Item("endereco")
            End If
            If IsDBNull(.Item("bairro")) Then
                dr("bairro") = ""
            Else
                dr("bairro") = .Item("bairro")
            End If
            If IsDBNull(.Item("cidade")) Then
                dr("cidade") = ""
            Else
                dr("cidade") = .Item("cidade")
            End If
            If IsDBNull(.Item("estado")) Then
                dr("estado") = ""
            Else
                dr("estado") = .Item("estado")
            End If
            If IsDBNull(.Item("cep")) Then
                dr("cep") = ""
            Else
                dr("cep") = .Item("cep")
            End If
            If IsDBNull(.Item("fone")) Then
                dr("fone") = ""
            Else
                dr("fone") = .Item("fone")
            End If
            If IsDBNull(.Item("fax")) Then
                dr("fax") = ""
            Else
                dr("fax") = .Item("fax")
            End If
            If IsDBNull(.Item("website")) Then
                dr("website") = ""
            Else
                dr("website") = .Item("website")
            End If
            If IsDBNull(.Item("email")) Then
                dr("email") = ""
            Else
                dr("email") = .Item("email")
            End If
            If IsDBNull(.Item("versao")) Then
                dr("versao") = ""
            Else
                dr("versao") = .Item("versao")
            End If
        End With
        dr("tipo") = wc_tipo
        ds.Tables(0).Rows.Add(dr)
        ds.AcceptChanges()
        Dim cm As New OleDbCommand
        '---------------------------------------------------
        cm.Connection = cn
        cm.CommandText = "update parametros set dtlicenca=@pdtlicenca"
        cm.Parameters.Add("pdtlicenca", OleDbType.Date)
        Try
            Dim dsRetorno As New DataSet
            Dim vRetorno As Object

            ' Never throws for server problems: registrar2_serial turns them into an X answer,
            ' which falls through both branches and returns True.
            dsRetorno = registrar2_serial(ds)
            vRetorno = dsRetorno.Tables(0).Rows(0).Item("retorno")

            If vRetorno = "0" Then
                Dim cm2 As New OleDbCommand
                cm2.Connection = cn
                ' Answer 0 also sets validade to today plus ten days, with conferencia recomputed
                ' from the same date. For example, registering on the 5th gives validade on the
                ' 15th, and on the 15th valida_entrada_sistema asks for online validation.
                cm2.CommandText = "update controle set serialregistrada='S',datawebservice=@pdatawebservice,validade=@pvalidade,conferencia=@pconferencia"
                cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm2.Parameters.Add("pvalidade", OleDbType.Date)
                cm2.Parameters.Add("pconferencia", OleDbType.VarChar)
                cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
                cm2.Parameters("pvalidade").Value = (Today).AddDays(10)
                cm2.Parameters("pconferencia").Value = criptSenha(formatdate((Today).AddDays(10)))
                dsParametros.Tables("controle").Rows(0).Item("serialregistrada") = "S"
                dsParametros.Tables("controle").Rows(0).Item("datawebservice") = (Today).AddDays(1)
                dsParametros.Tables("controle").Rows(0).Item("validade") = (Today).AddDays(10)
                ' conferencia is written in memory with the same encoded date as the database,
                ' keeping the check in valida_entrada_sistema consistent for this run.
                dsParametros.Tables("controle").Rows(0).Item("conferencia") = criptSenha(formatdate((Today).AddDays(10)))
                abrir_cn()
                cm2.ExecuteNonQuery()
                If IsDate(dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")) Then
                    cm.Parameters("pdtlicenca").Value = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                    cm.ExecuteNonQuery()
                    dsParametros.Tables("parametros").Rows(0).Item("dtlicenca") = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                End If
                cn.Close()
                Return True
                Exit Function
            ElseIf vRetorno = "TRAVA" Then

                ' TRAVA registers the serial as blocked. bloqueio S then forces the online prompt
                ' in valida_entrada_sistema.
                Dim cm3 As New OleDbCommand
                cm3.Connection = cn
                cm3.CommandText = "update controle set serialregistrada='S',datawebservice=@pdatawebservice,bloqueio='S'"
                cm3.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm3.Parameters("pdatawebservice").Value = (Today).AddDays(1)

                dsParametros.Tables("controle").Rows(0).Item("bloqueio") = "S"
                dsParametros.Tables("controle").Rows(0).Item("serialregistrada") = "S"
                dsParametros.Tables("controle").Rows(0).Item("datawebservice") = (Today).AddDays(1)
                abrir_cn()

                cm3.ExecuteNonQuery()
                If IsDate(dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")) Then
                    cm.Parameters("pdtlicenca").Value = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                    cm.ExecuteNonQuery()
                    dsParametros.Tables("parametros").Rows(0).Item("dtlicenca") = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                End If
                cn.Close()
            End If
            ' Reached for TRAVA and for X. Only an exception in the local writes returns False.
            Return True
        Catch ex As Exception
            Return False
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Registers a serial directly against the licence database and returns a one-row table with
    ''' retorno (0, TRAVA or X) and, when compras has the registro, dtrenovacao. All writes share
    ''' one transaction, so a failure part-way leaves no partial registration.
    ''' </summary>
    Function registrar2_serial(ByVal dsSerial As DataSet) As DataSet
        Dim cnx As SqlClient.SqlConnection
        Dim cm1 As SqlClient.SqlCommand
        Dim cm2 As SqlClient.SqlCommand
        Dim cm3 As SqlClient.SqlCommand
        Dim cm4 As SqlClient.SqlCommand
        Dim wn As Integer
        Dim dr1 As SqlClient.SqlDataReader
        Dim dr2 As SqlClient.SqlDataReader
        Dim trn As SqlClient.SqlTransaction
        Dim dsRetorno As New DataSet
        Dim dtRetorno As DataTable
        Dim drRetorno As DataRow
        dtRetorno = New DataTable
        dsRetorno.Tables.Add(dtRetorno)
        ' The answer table matches what registra2_serial_produto reads: a string retorno and an
        ' optional dtrenovacao.
        dsRetorno.Tables(0).Columns.Add("retorno", GetType(System.String))
        dsRetorno.Tables(0).Columns.Add("dtrenovacao", GetType(System.DateTime))
        Try
            cnx = New SqlClient.SqlConnection
            ' Connect Timeout=20 limits how long an unreachable server delays start-up before Open
            ' throws and X is returned.
            cnx.ConnectionString = "User ID=SEU_USUARIO;PWD=SUA_SENHA;Initial Catalog=velmerex;Connect Timeout=20;Data Source=licencas.example,1433"
            cm1 = New SqlClient.SqlCommand
            cm1.Connection = cnx
            ' Presence of the registro in listanegra is enough to block; qtde itself is not used
            ' here.
            cm1.CommandText = "select qtde from listanegra where registro=@pregistro"
            cm1.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm1.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")
            cm2 = New SqlClient.SqlCommand
            cm2.Connection = cnx
            ' compras holds the purchase status and renewal date for the registro. The first
            ' matching row decides.
            cm2.CommandText = "select codsituacao,dtrenovacao from compras where registro=@pregistro"
            cm2.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm2.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")

            cm4 = New SqlClient.SqlCommand
            cm4.Connection = cnx
            ' travados logs each blocked attempt with today's date, registro and serial.
            cm4.CommandText = "insert into travados (data,registro,serial) values (@pdata,@pregistro,@pserial)"
            cm4.Parameters.Add("pdata", SqlDbType.SmallDateTime)
            cm4.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm4.Parameters.Add("pserial", SqlDbType.VarChar)

            cm4.Parameters("pdata").Value = Today
            cm4.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")
            cm4.Parameters("pserial").Value = dsSerial.Tables(0).Rows(0).Item("serial")

            cm3 = New SqlClient.SqlCommand
            cm3.Connection = cnx
            ' softregistrado receives a row on every path that reaches the server, blocked or not.
            cm3.CommandText = "insert into softregistrado (registro,validade,serial,nome,endereco,bairro,cidade,estado,cep,fone,fax,website,email,versao,dataregistro,tipo) values (@pregistro,@pvalidade,@pserial,@pnome,@pendereco,@pbairro,@pcidade,@pestado,@pcep,@pfone,@pfax,@pwebsite,@pemail,@pversao,@pdataregistro,@ptipo)"
            cm3.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm3.Parameters.Add("pvalidade", SqlDbType.SmallDateTime)
            cm3.Parameters.Add("pserial", SqlDbType.VarChar)
            cm3.Parameters.Add("pnome", SqlDbType.VarChar)
            cm3.Parameters.Add("pendereco", SqlDbType.VarChar)
            cm3.Parameters.Add("pbairro", SqlDbType.VarChar)
            cm3.Parameters.Add("pcidade", SqlDbType.VarChar)
            cm3.Parameters.Add("pestado", SqlDbType.VarChar)
            cm3.Parameters.Add("pcep", SqlDbType.VarChar)
            cm3.Parameters.Add("pfone", SqlDbType.VarChar)
            cm3.Parameters.Add("pfax", SqlDbType.VarChar)
            cm3.Parameters.Add("pwebsite", SqlDbType.VarChar)
            cm3.Parameters.Add("pemail", SqlDbType.VarChar)
            cm3.Parameters.Add("pversao", SqlDbType.VarChar)
            cm3.Parameters.Add("pdataregistro", SqlDbType.SmallDateTime)
            cm3.Parameters.Add("ptipo", SqlDbType.VarChar)
            With dsSerial.Tables(0).Rows(0)
                cm3.Parameters("pregistro").Value = .Item("registro")
                cm3.Parameters("pvalidade").Value = .Item("validade")
                cm3.Parameters("pserial").Value = .Item("serial")
                cm3.Parameters("pnome").Value = .Item("nome")
                cm3.Parameters("pendereco").Value = .Item("endereco")
                cm3.Parameters("pbairro").Value = .Item("bairro")
                cm3.Parameters("pcidade").Value = .Item("cidade")
                cm3.Parameters("pestado").Value = .Item("estado")
                cm3.Parameters("pcep").Value = .Item("cep")
                cm3.Parameters("pfone").Value = .Item("fone")
                cm3.Parameters("pfax").Value = .Item("fax")
                cm3.Parameters("pwebsite").Value = .Item("website")
                cm3.Parameters("pemail").Value = .Item("email")
                cm3.Parameters("pversao").Value = .Item("versao")
                ' dataregistro is the server-side registration day, independent of the client's
                ' datapregistro.
                cm3.Parameters("pdataregistro").Value = Today
                cm3.Parameters("ptipo").Value = .Item("tipo")

            End With
            Try
                ' A failed Open returns X without starting a transaction, so nothing is written on
                ' the server.
                cnx.Open()
            Catch exc As Exception
                If cnx.State = ConnectionState.Open Then
                    cnx.Close()
                End If
                drRetorno = dsRetorno.Tables(0).NewRow
                drRetorno("retorno") = "X"
                dsRetorno.Tables(0).Rows.Add(drRetorno)
                dsRetorno.AcceptChanges()
                Return dsRetorno
                Exit Function
            End Try

            ' Each command must be given the transaction explicitly. SqlClient refuses to run a
            ' command without it while the connection has a pending local transaction.
            trn = cnx.BeginTransaction
            cm1.Transaction = trn
            cm2.Transaction = trn
            cm3.Transaction = trn
            cm4.Transaction = trn
            Try
                ' A listanegra hit inserts both the registration and the travados log, then
                ' returns TRAVA without a renewal date.
                dr1 = cm1.ExecuteReader
                If dr1.Read Then
                    'já foi registrado na lista negra

                    dr1.Close()
                    ' The reader is closed first because a SqlConnection without multiple active
                    ' result sets allows only one open reader at a time.
                    cm3.ExecuteNonQuery()
                    cm4.ExecuteNonQuery()
                    trn.Commit()
                    cnx.Close()
                    drRetorno = dsRetorno.Tables(0).NewRow
                    drRetorno("retorno") = "TRAVA"
                    dsRetorno.Tables(0).Rows.Add(drRetorno)
                    dsRetorno.AcceptChanges()
                    Return dsRetorno
                    Exit Function
                Else

                    ' Closed before cm2 runs, for the same one-reader-per-connection rule.
                    dr1.Close()


                    dr2 = cm2.ExecuteReader
                    If dr2.Read Then
                        ' GetInt32 and GetDateTime need an int codsituacao and a non-null
                        ' dtrenovacao. Otherwise they throw, the transaction is rolled back and X
                        ' is returned.
                        wn = dr2.GetInt32(0)
                        ' Status 3 or 4 blocks. The renewal date is still returned so the client
                        ' can store dtlicenca.
                        If wn = 3 Or wn = 4 Then 'senao está negado, libera normal

                            drRetorno = dsRetorno.Tables(0).NewRow
                            drRetorno("retorno") = "TRAVA"
                            ' The date is copied into the answer before dr2 is closed, since the
                            ' reader cannot be read afterwards.
                            drRetorno("dtrenovacao") = dr2.GetDateTime(1)
                            dsRetorno.Tables(0).Rows.Add(drRetorno)
                            dsRetorno.AcceptChanges()
                            dr2.Close()

                            cm3.ExecuteNonQuery()
                            cm4.ExecuteNonQuery()
                            trn.Commit()
                            cnx.Close()
                            Return dsRetorno
                        Else
                            ' Any other status registers normally and returns 0 with the renewal
                            ' date.
                            drRetorno = dsRetorno.Tables(0).NewRow
                            drRetorno("retorno") = "0"
                            drRetorno("dtrenovacao") = dr2.GetDateTime(1)
                            dsRetorno.Tables(0).Rows.Add(drRetorno)
                            dsRetorno.AcceptChanges()
                            dr2.Close()
                            ' The normal path inserts only softregistrado; travados is written
                            ' only when blocking.
                            cm3.ExecuteNonQuery()
                            trn.Commit()
                            cnx.Close()
                            Return dsRetorno

                            Exit Function
                        End If
                    Else

                        ' A registro with no compras row is blocked and gets no renewal date.
                        drRetorno = dsRetorno.Tables(0).NewRow
                        drRetorno("retorno") = "TRAVA"
                        dsRetorno.Tables(0).Rows.Add(drRetorno)
                        dsRetorno.AcceptChanges()
                        dr2.Close()

                        cm3.ExecuteNonQuery()
                        cm4.ExecuteNonQuery()
                        trn.Commit()
                        cnx.Close()
                        Return dsRetorno
                        Exit Function
                    End If
                End If
            Catch exc As Exception
                ' Rolling back undoes any insert already made in this attempt before X is
                ' returned.
                trn.Rollback()
                If cnx.State = ConnectionState.Open Then
                    cnx.Close()
                End If
                drRetorno = dsRetorno.Tables(0).NewRow
                drRetorno("retorno") = "X"
                dsRetorno.Tables(0).Rows.Add(drRetorno)
                dsRetorno.AcceptChanges()
                Return dsRetorno
                Exit Function
            End Try
        Catch exc As Exception
            ' Reached when building the commands throws, for example when the payload lacks a
            ' column or row. No connection was opened on this path.
            drRetorno = dsRetorno.Tables(0).NewRow
            drRetorno("retorno") = "X"
            dsRetorno.Tables(0).Rows.Add(drRetorno)
            dsRetorno.AcceptChanges()
            Return dsRetorno
            Exit Function
        End Try

    End Function
    ''' <summary>
    ''' Validates the registered serial through the web service and applies the answer locally.
    ''' Returns False on X or an exception, which lets procedimentos_entrada try valida2_rensara.
    ''' Returns True for TRAVA, leaving the block to be detected through bloqueio.
    ''' </summary>
    Public Function valida_rensara() As Boolean
        Dim ws As New webvelmerex.Service
        Dim ds As New DataSet
        Dim dt As DataTable
        Dim dr As DataRow
        dt = New DataTable
        Dim wl_resp As Boolean = True
        ds.Tables.Add(dt)
        ds.Tables(0).Columns.Add("registro", GetType(System.String))
        ds.Tables(0).Columns.Add("serial", GetType(System.String))
        ' Only registro, serial, the proposal count and the program version are sent. Null
        ' registro or serial are sent as empty strings.
        ds.Tables(0).Columns.Add("qtdorcamento", GetType(System.Int32))
        ds.Tables(0).Columns.Add("versao", GetType(System.String))
        dr = ds.Tables(0).NewRow
        If IsDBNull(dsParametros.Tables("controle").Rows(0).Item("registro")) Then
            dr("registro") = ""
        Else
            dr("registro") = dsParametros.Tables("controle").Rows(0).Item("registro")
        End If
        If IsDBNull(dsParametros.Tables("controle").Rows(0).Item("serial")) Then
            dr("serial") = ""
        Else
            dr("serial") = dsParametros.Tables("controle").Rows(0).Item("serial")
        End If
        ' wn_auxqtd holds the count read in procedimentos_entrada. If validation runs before that,
        ' 0 is sent.
        dr("qtdorcamento") = wn_auxqtd
        dr("versao") = wc_versao
        ds.Tables(0).Rows.Add(dr)
        ds.AcceptChanges()
        Dim cm2 As New OleDbCommand
        cm2.Connection = cn
        Dim cm As New OleDbCommand
        '---------------------------------------------------
        cm.Connection = cn
        cm.CommandText = "update parametros set dtlicenca=@pdtlicenca"
        cm.Parameters.Add("pdtlicenca", OleDbType.Date)
        Try
            Dim dsRetorno As DataSet
            Dim vRetorno As Object
            dsRetorno = New DataSet
            ' The reply row is expected to hold retorno and dtrenovacao columns. Missing ones
            ' throw into the Catch.
            dsRetorno = ws.validacao_rensara_licenca(ds)
            vRetorno = dsRetorno.Tables(0).Rows(0).Item("retorno")
            ' TRAVA only sets bloqueio. datawebservice is not advanced, but bloqueio S keeps the
            ' daily validation block closed.
            If vRetorno = "TRAVA" Then
                cm2.CommandText = "update controle set bloqueio='S'"
                dsParametros.Tables("controle").Rows(0).Item("bloqueio") = "S"
                wl_resp = True
            ElseIf vRetorno = "X" Then
                ' X postpones the next online attempt to tomorrow in the database only. The
                ' in-memory datawebservice is unchanged.
                cm2.CommandText = "update controle set datawebservice=@pdatawebservice"
                cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
                wl_resp = False
            Else

                ' Any other retorno counts as success: bloqueio is cleared, the next check is
                ' scheduled for tomorrow, and validade is extended by 30 days with a matching
                ' conferencia.
                cm2.CommandText = "update controle set bloqueio='N',datawebservice=@pdatawebservice,validade=@pvalidade,conferencia=@pconferencia"
                cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm2.Parameters.Add("pvalidade", OleDbType.Date)
                cm2.Parameters.Add("pconferencia", OleDbType.VarChar)
                cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
                ' For example, a successful validation on the 1st sets validade to the 31st, the
                ' day on which valida_entrada_sistema next forces an online check. The in-memory
                ' validade and conferencia are not updated here.
                cm2.Parameters("pvalidade").Value = (Today).AddDays(30)
                cm2.Parameters("pconferencia").Value = criptSenha(formatdate((Today).AddDays(30)))


                dsParametros.Tables("controle").Rows(0).Item("bloqueio") = "N"
                dsParametros.Tables("controle").Rows(0).Item("datawebservice") = (Today).AddDays(1)
                ' On success retorno carries the server-side product version, kept in
                ' wc_versaoservidor.
                wc_versaoservidor = Trim(dsRetorno.Tables(0).Rows(0).Item("retorno"))
                wl_resp = True
            End If
            ' The connection is opened only now, after the answer is known, so a slow service call
            ' does not hold cn open.
            abrir_cn()
            cm2.ExecuteNonQuery()
            ' Every non-exception answer, including TRAVA and X, may carry a renewal date;
            ' dtlicenca follows it whenever it is a valid date.
            If IsDate(dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")) Then
                cm.Parameters("pdtlicenca").Value = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                cm.ExecuteNonQuery()
                dsParametros.Tables("parametros").Rows(0).Item("dtlicenca") = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
            End If
            cn.Close()
            Return wl_resp
        Catch ex As Exception
            ' On failure the next attempt is still postponed to tomorrow, so a server that cannot
            ' be reached is not retried on every start that day.
            cm2.CommandText = "update controle set datawebservice=@pdatawebservice"
            cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
            cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
            abrir_cn()
            cm2.ExecuteNonQuery()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Same payload and local handling as valida_rensara, but the answer comes from
    ''' validacao2_rensara over a direct SQL connection. X and exceptions return False; TRAVA
    ''' returns True with bloqueio set to S.
    ''' </summary>
    Public Function valida2_rensara() As Boolean

        Dim ds As New DataSet
        Dim dt As DataTable
        Dim dr As DataRow
        dt = New DataTable
        Dim wl_resp As Boolean = True
        ds.Tables.Add(dt)
        ds.Tables(0).Columns.Add("registro", GetType(System.String))
        ds.Tables(0).Columns.Add("serial", GetType(System.String))
        ds.Tables(0).Columns.Add("qtdorcamento", GetType(System.Int32))
        ds.Tables(0).Columns.Add("versao", GetType(System.String))
        dr = ds.Tables(0).NewRow
        If IsDBNull(dsParametros.Tables("controle").Rows(0).Item("registro")) Then
            dr("registro") = ""
        Else
            dr("registro") = dsParametros.Tables("controle").Rows(0).Item("registro")
        End If
        If IsDBNull(dsParametros.Tables("controle").Rows(0).Item("serial")) Then
            dr("serial") = ""
        Else
            dr("serial") = dsParametros.Tables("controle").Rows(0).Item("serial")
        End If
        dr("qtdorcamento") = wn_auxqtd
        dr("versao") = wc_versao
        ds.Tables(0).Rows.Add(dr)
        ds.AcceptChanges()
        Dim cm2 As New OleDbCommand
        cm2.Connection = cn
        Dim cm As New OleDbCommand
        '---------------------------------------------------
        cm.Connection = cn
        cm.CommandText = "update parametros set dtlicenca=@pdtlicenca"
        cm.Parameters.Add("pdtlicenca", OleDbType.Date)
        Try
            Dim dsRetorno As DataSet
            Dim vRetorno As Object
            dsRetorno = New DataSet
            ' validacao2_rensara reports server problems as X rather than throwing, so that
            ' branch, not the Catch, usually handles an unreachable server.
            dsRetorno = validacao2_rensara(ds)
            vRetorno = dsRetorno.Tables(0).Rows(0).Item("retorno")
            ' As in valida_rensara, the block is stored in memory so the caller's bloqueio check
            ' can refuse start-up.
            If vRetorno = "TRAVA" Then
                cm2.CommandText = "update controle set bloqueio='S'"
                dsParametros.Tables("controle").Rows(0).Item("bloqueio") = "S"
                wl_resp = True
            ElseIf vRetorno = "X" Then
                cm2.CommandText = "update controle set datawebservice=@pdatawebservice"
                cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
                wl_resp = False
            Else

                ' Success extends validade by 30 days and writes conferencia from the same date,
                ' as the web service path does.
                cm2.CommandText = "update controle set bloqueio='N',datawebservice=@pdatawebservice,validade=@pvalidade,conferencia=@pconferencia"
                cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
                cm2.Parameters.Add("pvalidade", OleDbType.Date)
                cm2.Parameters.Add("pconferencia", OleDbType.VarChar)
                cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
                cm2.Parameters("pvalidade").Value = (Today).AddDays(30)
                cm2.Parameters("pconferencia").Value = criptSenha(formatdate((Today).AddDays(30)))


                dsParametros.Tables("controle").Rows(0).Item("bloqueio") = "N"
                dsParametros.Tables("controle").Rows(0).Item("datawebservice") = (Today).AddDays(1)
                ' Here retorno is the version string validacao2_rensara read from produtos.
                wc_versaoservidor = Trim(dsRetorno.Tables(0).Rows(0).Item("retorno"))
                wl_resp = True
            End If
            abrir_cn()
            cm2.ExecuteNonQuery()
            If IsDate(dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")) Then
                cm.Parameters("pdtlicenca").Value = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
                cm.ExecuteNonQuery()
                dsParametros.Tables("parametros").Rows(0).Item("dtlicenca") = dsRetorno.Tables(0).Rows(0).Item("dtrenovacao")
            End If
            cn.Close()
            Return wl_resp
        Catch ex As Exception
            cm2.CommandText = "update controle set datawebservice=@pdatawebservice"
            cm2.Parameters.Add("pdatawebservice", OleDbType.Date)
            cm2.Parameters("pdatawebservice").Value = (Today).AddDays(1)
            abrir_cn()
            cm2.ExecuteNonQuery()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Checks a registro and serial directly against the licence database. It returns TRAVA, X, or
    ''' the current product version as retorno, which callers treat as success. The checks run in
    ''' order: registration with status 1, purchase status, then listanegra. The first failing check
    ''' decides, and most paths also log to travados. Statements run without a transaction, so each
    ''' write takes effect immediately.
    ''' </summary>
    Public Function validacao2_rensara(ByVal dsSerial As DataSet) As DataSet
        Dim dsRetorno As DataSet = New DataSet
        Dim drRetorno As DataRow
        Dim dtRetorno As DataTable
        dtRetorno = New DataTable
        dsRetorno.Tables.Add(dtRetorno)
        dsRetorno.Tables(0).Columns.Add("retorno", GetType(System.String))
        dsRetorno.Tables(0).Columns.Add("dtrenovacao", GetType(System.DateTime))
        Try
            Dim cm1 As SqlClient.SqlCommand
            Dim vOldacesso As Int32 = 0
            Dim wc_versaonet As String = ""
            Dim cnx As SqlClient.SqlConnection
            Dim cm2 As SqlClient.SqlCommand
            Dim cm3 As SqlClient.SqlCommand
            Dim cm4 As SqlClient.SqlCommand
            Dim dr1 As SqlClient.SqlDataReader
            Dim cm5 As SqlClient.SqlCommand
            Dim dr2 As SqlClient.SqlDataReader
            Dim wn As Integer
            Dim cm6 As SqlClient.SqlCommand
            Dim cm7 As SqlClient.SqlCommand
            Dim dtVencimento As Date
            ' Set when the registro appears in listanegra. It then decides between blocking and
            ' returning the product version.
            Dim wl_listanegra As Boolean = False ' verificar se o registro ja está na listanegra
            ' Initial value before the product version is read; it is only returned if the
            ' connection succeeds and the registro passes every check.
            wc_versaonet = "X"
            cnx = New SqlClient.SqlConnection
            cnx.ConnectionString = "User ID=SEU_USUARIO;PWD=SUA_SENHA;Initial Catalog=velmerex;Connect Timeout=20;Data Source=licencas.example,1433"
            cm1 = New SqlClient.SqlCommand
            cm1.Connection = cnx
            cm1.CommandText = "select qtde from listanegra where registro=@pregistro"
            cm1.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm1.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")
            cm2 = New SqlClient.SqlCommand
            cm2.Connection = cnx
            ' Records the day, proposal count and client version of this access on the matching
            ' softregistrado row.
            cm2.CommandText = "update softregistrado set ultimoacesso=@pultimoacesso,qtdorcamento=@pqtdorcamento,versao=@pversao where registro=@pregistro and serial=@pserial"
            cm2.Parameters.Add("pultimoacesso", SqlDbType.SmallDateTime)
            cm2.Parameters.Add("pqtdorcamento", SqlDbType.Int)
            cm2.Parameters.Add("pversao", SqlDbType.VarChar)
            cm2.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm2.Parameters.Add("pserial", SqlDbType.VarChar)
            cm2.Parameters("pultimoacesso").Value = Today
            cm2.Parameters("pqtdorcamento").Value = dsSerial.Tables(0).Rows(0).Item("qtdorcamento")
            ' Payloads without a versao column still update softregistrado, with X.XX as the
            ' version text.
            If dsSerial.Tables(0).Columns.Contains("versao") Then
                cm2.Parameters("pversao").Value = dsSerial.Tables(0).Rows(0).Item("versao")
            Else
                cm2.Parameters("pversao").Value = "X.XX"
            End If

            cm2.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")
            cm2.Parameters("pserial").Value = dsSerial.Tables(0).Rows(0).Item("serial")

            cm3 = New SqlClient.SqlCommand
            cm3.Connection = cnx
            ' cm3 increments the listanegra counter for repeated validations of a blacklisted
            ' registro.
            cm3.CommandText = "update listanegra set qtde=@pqtde where registro=@pregistro"
            cm3.Parameters.Add("pqtde", SqlDbType.Int)
            cm3.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm3.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")
            cm4 = New SqlClient.SqlCommand
            cm4.Connection = cnx
            ' Only rows with status 1 count as registered; any other status fails the first check.
            cm4.CommandText = "select serial from softregistrado where registro=@pregistro and serial=@pserial and status=1" 'o status=1 quando à foi executado o patch com a liberação do campo status
            cm4.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm4.Parameters.Add("pserial", SqlDbType.VarChar)
            cm4.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")
            cm4.Parameters("pserial").Value = dsSerial.Tables(0).Rows(0).Item("serial")

            cm6 = New SqlClient.SqlCommand
            cm6.Connection = cnx
            ' cm6 logs a blocked validation with today's date.
            cm6.CommandText = "insert into travados (data,registro,serial) values (@pdata,@pregistro,@pserial)"
            cm6.Parameters.Add("pdata", SqlDbType.SmallDateTime)
            cm6.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm6.Parameters.Add("pserial", SqlDbType.VarChar)

            cm6.Parameters("pdata").Value = Today
            cm6.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")
            cm6.Parameters("pserial").Value = dsSerial.Tables(0).Rows(0).Item("serial")

            cm5 = New SqlClient.SqlCommand
            cm5.Connection = cnx
            ' cm5 reads the current product version that becomes retorno on success.
            cm5.CommandText = "select versao from produtos where prefixo='13'"

            cm7 = New SqlClient.SqlCommand
            cm7.Connection = cnx
            ' cm7 reads the purchase status and renewal date, as registrar2_serial does.
            cm7.CommandText = "select codsituacao,dtrenovacao from compras where registro=@pregistro"
            cm7.Parameters.Add("pregistro", SqlDbType.VarChar)
            cm7.Parameters("pregistro").Value = dsSerial.Tables(0).Rows(0).Item("registro")

            '-------------------------------------------------
            Try
                ' A failed Open returns X, so the caller only postpones the next attempt.
                cnx.Open()
            Catch exc As Exception
                If cnx.State = ConnectionState.Open Then
                    cnx.Close()
                End If
                drRetorno = dsRetorno.Tables(0).NewRow
                drRetorno("retorno") = "X"
                dsRetorno.Tables(0).Rows.Add(drRetorno)
                dsRetorno.AcceptChanges()
                Return dsRetorno
                Exit Function
            End Try
            dr1 = cm4.ExecuteReader
            ' A registro and serial pair not registered with status 1 is logged and blocked,
            ' without updating the access record.
            If dr1.Read = False Then  'verifica se o registro e serial esta gravado no servidor
                'o registro ou o serial nao foi gravado no servidor

                dr1.Close()

                cm6.ExecuteNonQuery()
                cnx.Close()
                drRetorno = dsRetorno.Tables(0).NewRow
                drRetorno("retorno") = "TRAVA"
                dsRetorno.Tables(0).Rows.Add(drRetorno)
                dsRetorno.AcceptChanges()
                Return dsRetorno
                Exit Function
            End If
            dr1.Close()
            dr2 = cm7.ExecuteReader
            ' dtVencimento keeps the renewal date so the later listanegra and success answers can
            ' return it too.
            If dr2.Read Then
                wn = dr2.GetInt32(0)
                dtVencimento = dr2.GetDateTime(1)
                ' Status 3 or 4 blocks, but still records the access through cm2 before logging
                ' the block.
                If wn = 3 Or wn = 4 Then 'senao está negado, libera normal

                    drRetorno = dsRetorno.Tables(0).NewRow
                    drRetorno("retorno") = "TRAVA"
                    drRetorno("dtrenovacao") = dtVencimento
                    dsRetorno.Tables(0).Rows.Add(drRetorno)
                    dsRetorno.AcceptChanges()
                    dr2.Close()

                    ' cm2 runs after dr2 is closed because only one reader may be open on the
                    ' connection.
                    cm2.ExecuteNonQuery()
                    cm6.ExecuteNonQuery()
                    cnx.Close()
                    Return dsRetorno
                    Exit Function
                Else
                    dr2.Close()
                End If
            Else

                ' No purchase row blocks without a renewal date and without updating the access
                ' record.
                dr2.Close()

                cm6.ExecuteNonQuery()
                cnx.Close()
                drRetorno = dsRetorno.Tables(0).NewRow
                drRetorno("retorno") = "TRAVA"
                dsRetorno.Tables(0).Rows.Add(drRetorno)
                dsRetorno.AcceptChanges()
                Return dsRetorno
                Exit Function
            End If
            'aqui deve verificar se o serial nao infrigiu o limite,
            dr1 = cm1.ExecuteReader
            ' Blacklisting is checked only for registrations that passed both earlier checks.
            If dr1.Read Then
                wl_listanegra = True

            End If
            dr1.Close()
            If wl_listanegra Then 'acrecenta sessão porque o serial é repetitivo
                ' The counter is read again by scalar and written back plus one; for example, qtde
                ' 2 becomes 3. A null qtde would make this conversion throw, ending in the outer
                ' Catch with X.
                vOldacesso = cm1.ExecuteScalar
                cm3.Parameters("pqtde").Value = vOldacesso + 1
                cm3.ExecuteNonQuery()
                cm6.ExecuteNonQuery()
                drRetorno = dsRetorno.Tables(0).NewRow
                drRetorno("retorno") = "TRAVA"
                drRetorno("dtrenovacao") = dtVencimento
                dsRetorno.Tables(0).Rows.Add(drRetorno)
                dsRetorno.AcceptChanges()
            Else
                ' The version string returned here is the success signal for valida_rensara and
                ' valida2_rensara, which treat anything other than TRAVA or X as success.
                wc_versaonet = cm5.ExecuteScalar
                drRetorno = dsRetorno.Tables(0).NewRow
                drRetorno("retorno") = wc_versaonet
                drRetorno("dtrenovacao") = dtVencimento
                dsRetorno.Tables(0).Rows.Add(drRetorno)
                dsRetorno.AcceptChanges()

            End If
            ' The access record is updated for both the blacklisted and the normal outcome.
            cm2.ExecuteNonQuery()
            cnx.Close()
            Return dsRetorno
        Catch exc As Exception

            ' Errors after Open end here without closing cnx explicitly, and are reported as X
            ' like a connection failure.
            drRetorno = dsRetorno.Tables(0).NewRow
            drRetorno("retorno") = "X"
            dsRetorno.Tables(0).Rows.Add(drRetorno)
            dsRetorno.AcceptChanges()
            Return dsRetorno
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Reports a demo installation to the web service. Only when the service answers True does it
    ''' set relatorio to 1 in the database, so procedimentos_entrada stops calling it on later
    ''' starts. The in-memory relatorio is not changed.
    ''' </summary>
    Public Function controle_demo()
        Dim ws As New webvelmerex.Service
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update parametros set relatorio=1"
        Try
            ' If the service answers False, nothing is written and the report is retried on the
            ' next demo start.
            Dim wl_resp As Boolean = ws.instalacao_demo("13")
            If wl_resp Then
                abrir_cn()
                cm.ExecuteNonQuery()
                cn.Close()
            End If
            ' True means no exception occurred, not that the service accepted the report.
            Return True
        Catch ex As Exception
            Return False
            Exit Function
        End Try
    End Function
End Module
