Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Module Rotinas

    ''' <summary>
    ''' Builds the current time as a zero-padded 24-hour "HH:MM" string, since Hour gives 0 to 23;
    ''' for example 9 hours and 5 minutes becomes "09:05" through strzero.
    ''' </summary>
    Public Function hora_atual() As String
        Return strzero(Hour(Now), 2) & ":" & strzero(Minute(Now), 2)
    End Function

    ''' <summary>
    ''' Turns text typed in a grid cell into a non-negative Double, giving 0 for non-numeric text
    ''' and for results of 999999999 or more. Only a single dot with no comma anywhere is rewritten
    ''' as a comma before the text is handed to valor.
    ''' </summary>
    Public Function numero_grid(ByVal wc_varnumero As String) As Double

        Dim wc_aux As String = ""
        Dim wc_aux2 As String = ""
        Dim wn_conta As Byte = 0
        Dim wi As Integer

        If IsNumeric(wc_varnumero) Then
            wc_aux = Trim(wc_varnumero)
            ' Counts the dots, but a comma anywhere resets the count to 0 and stops the scan. So
            ' "12.5" counts one dot, while "1.234,5" and "1.234.567" are left as typed.
            For wi = 1 To Len(wc_aux)
                If Mid(wc_aux, wi, 1) = "," Then
                    wn_conta = 0
                    Exit For
                End If
                If Mid(wc_aux, wi, 1) = "." Then
                    wn_conta = wn_conta + 1
                End If
            Next
            ' With exactly one dot, for example "12.5", the dot becomes a comma and the text
            ' "12,5" goes to valor.
            If wn_conta = 1 Then
                For wi = 1 To Len(wc_aux)
                    If Mid(wc_aux, wi, 1) = "." Then
                        wc_aux2 = wc_aux2 + ","
                    Else
                        wc_aux2 = wc_aux2 + Mid(wc_aux, wi, 1)
                    End If
                Next
            Else
                wc_aux2 = wc_aux
            End If

            ' A result that is not positive is multiplied by -1. So negatives come back positive
            ' and 0 stays 0.
            If valor(wc_aux2) > 0 Then
                numero_grid = valor(wc_aux2)
            Else
                numero_grid = valor(wc_aux2) * -1
            End If
        Else
            numero_grid = 0
        End If
        If numero_grid >= 999999999 Then
            numero_grid = 0
        End If
    End Function

    ''' <summary>
    ''' Counts pen_pedido rows whose status is not 3. Type "F" matches the user as destinatario, and
    ''' any other type matches the user as remetente. It returns -1 when opening or the query fails,
    ''' so callers can tell an error apart from a count of zero.
    ''' </summary>
    Public Function verifica_qtd_pendencia(ByVal wc_tipo As String, ByVal wn_usuario As Integer) As Integer
        'pendencia de criação e recebimento
        Dim cmd As New OleDbCommand
        cmd.Connection = cnPendencias
        If wc_tipo = "F" Then
            cmd.CommandText = "select count(chavepedido) from pen_pedido where destinatario=@pdestinatario and status <> 3"
            cmd.Parameters.Add("pdestinatario", OleDbType.Integer)
            cmd.Parameters("pdestinatario").Value = wn_usuario
        Else
            cmd.CommandText = "select count(chavepedido) from pen_pedido where remetente=@premetente and status <> 3"
            cmd.Parameters.Add("premetente", OleDbType.Integer)
            cmd.Parameters("premetente").Value = wn_usuario
        End If
        Try
            cnPendencias.Open()
            verifica_qtd_pendencia = CType(cmd.ExecuteScalar, Integer)
            cnPendencias.Close()
        Catch ex As Exception
            ' Closes cnPendencias only if Open succeeded, leaving the shared connection closed for
            ' the next caller.
            If cnPendencias.State = ConnectionState.Open Then
                cnPendencias.Close()
            End If
            verifica_qtd_pendencia = -1
        End Try

    End Function

    ''' <summary>
    ''' DateDiff with DateInterval.Day counts calendar-day boundaries from the first date to the
    ''' second, so the time of day never matters. Two moments on the same day give 0, making this
    ''' True and data_1_maior_2 False.
    ''' </summary>
    Public Function data_1_maiorigual_2(ByVal wd_data1 As Date, ByVal wd_data2 As Date) As Boolean
        If DateDiff(DateInterval.Day, wd_data1, wd_data2) <= 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Strict form: True only when wd_data2 falls on an earlier calendar day than wd_data1.
    ''' </summary>
    Public Function data_1_maior_2(ByVal wd_data1 As Date, ByVal wd_data2 As Date) As Boolean
        If DateDiff(DateInterval.Day, wd_data1, wd_data2) < 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' True when wd_data1 is on the same day as wd_data2 or on an earlier day.
    ''' </summary>
    Public Function data_1_menorigual_2(ByVal wd_data1 As Date, ByVal wd_data2 As Date) As Boolean
        If DateDiff(DateInterval.Day, wd_data1, wd_data2) >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' True only when wd_data1 falls on an earlier calendar day than wd_data2.
    ''' </summary>
    Public Function data_1_menor_2(ByVal wd_data1 As Date, ByVal wd_data2 As Date) As Boolean
        If DateDiff(DateInterval.Day, wd_data1, wd_data2) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Inclusive on both ends and compared by calendar day, so a date on wd_inicio or wd_final
    ''' counts as inside the range.
    ''' </summary>
    Public Function data_no_intervalo(ByVal wd_data As Date, ByVal wd_inicio As Date, ByVal wd_final As Date) As Boolean
        If DateDiff(DateInterval.Day, wd_inicio, wd_data) >= 0 And DateDiff(DateInterval.Day, wd_data, wd_final) >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns False only for digits and backspace (code 8). Every other key returns True,
    ''' including the dot: code 46 passes the first test but is caught by the second.
    ''' </summary>
    Public Function so_numeros(ByVal mye As System.Windows.Forms.KeyPressEventArgs, ByVal mytext As System.Windows.Forms.TextBox) As Boolean
        'Verifica se *nao eh numero
        If Not Char.IsNumber(mye.KeyChar) And Not Convert.ToInt32(mye.KeyChar) = 8 And Not Convert.ToInt32(mye.KeyChar) = 46 Then
            Return True
            'Verifica se encontrou mais que uma vez
        ElseIf mye.KeyChar = "." Then
            Return True
            'Permite que os numeros sejam digitados
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same gate as Libera_Acesso except that a denial from acesso_opcao (result 0) shows no
    ''' message. The preferences and version messages are still shown. Any change to the shared
    ''' steps must be made in both functions.
    ''' </summary>
    Public Function Libera_Acesso_semmensagem(ByVal wn_codopcao As Integer, ByVal wn_codsubopcao As Integer) As Boolean
        Dim wc_nome As String = ""
        'condição para evitar problemas com o contabil, pois como não sei se tem preferencias, não pode seguir
        'pois o acesso opcao é feito antes das variaveis stUsuario serem montadas
        If (wn_codopcao = 10 And wn_codsubopcao = 110) Or _
           (wn_codopcao = 50 And wn_codsubopcao = 40) Or _
           (wn_codopcao = 50 And wn_codsubopcao = 60) Then
        Else
            ' Reads row 0 of the "parametros" table held in dsParametros, so that row must already
            ' be loaded before any other option pair is checked.
            If Not IsDBNull(dsParametros.Tables("parametros").Rows(0).Item("nome")) Then
                wc_nome = Trim(CType(dsParametros.Tables("parametros").Rows(0).Item("nome"), String))
            End If
            If wc_nome = "" Then
                mensagem("Antes de utilizar as opções do RensaRa, acesse a opção 'PREFERÊNCIAS' na tela inicial, guia 'PRINCIPAL' e cadastre os dados de sua corretora.")
                Return False
            End If
        End If

        ' Administrators skip the per-option table entirely. Outside demo mode they are only
        ' blocked when the system version differs from the versao column in the database.
        If stUsuario.TIPOUSUARIO = 1 Then   'se for ADM
            If wl_demo Then
                Return True
            Else
                ' verifica versão dos bancos
                Dim cmdwk17 As New OleDbCommand
                cmdwk17.CommandText = "select versao from parametros"
                cmdwk17.Connection = cn
                abrir_cn()
                Dim wc_versao_banco As String = CType(cmdwk17.ExecuteScalar(), String)
                cn.Close()
                If Trim(wc_versao) <> Trim(wc_versao_banco) Then
                    mensagem( _
                    "A versão de seu sistema está incompatível com a do Banco de Dados. Provavelmente alguma Estação fez a atualização do sistema. Feche seu sistema e verifique se alguma atualização foi feita.")
                    Return False
                Else
                    Return True
                End If
            End If
        End If
        ' acesso_opcao returns only 0, 1 or 2. Result 1 means a version mismatch, which demo mode
        ' lets through.
        Select Case acesso_opcao(wn_codopcao, wn_codsubopcao)
            Case 0
                Return False
            Case 1
                If wl_demo Then
                    Return True
                Else
                    mensagem( _
                    "A versão de seu sistema está incompatível com a do Banco de Dados. Provavelmente alguma Estação fez a atualização do sistema. Feche seu sistema e verifique se alguma atualização foi feita.")
                    Return False
                End If
            Case 2
                Return True
        End Select

    End Function

    ''' <summary>
    ''' Gates a menu option in three stages. The company name in the preferences must be filled in,
    ''' except for the three option pairs listed below. Administrators only need matching versions.
    ''' Everyone else is judged by acesso_opcao, and a denial shows the user's name.
    ''' </summary>
    Public Function Libera_Acesso(ByVal wn_codopcao As Integer, ByVal wn_codsubopcao As Integer) As Boolean
        Dim wc_nome As String = ""
        'condição para evitar problemas com o contabil, pois como não sei se tem preferencias, não pode seguir
        'pois o acesso opcao é feito antes das variaveis stUsuario serem montadas
        If (wn_codopcao = 10 And wn_codsubopcao = 110) Or _
           (wn_codopcao = 50 And wn_codsubopcao = 40) Or _
           (wn_codopcao = 50 And wn_codsubopcao = 60) Then
        Else
            If Not IsDBNull(dsParametros.Tables("parametros").Rows(0).Item("nome")) Then
                wc_nome = Trim(CType(dsParametros.Tables("parametros").Rows(0).Item("nome"), String))
            End If
            If wc_nome = "" Then
                mensagem("Antes de utilizar as opções do RensaRa, acesse a opção 'PREFERÊNCIAS' na tela inicial, guia 'PRINCIPAL' e cadastre os dados de sua corretora.")
                Return False
            End If
        End If

        If stUsuario.TIPOUSUARIO = 1 Then   'se for ADM
            If wl_demo Then
                Return True
            Else
                ' verifica versão dos bancos
                Dim cmdwk17 As New OleDbCommand
                cmdwk17.CommandText = "select versao from parametros"
                cmdwk17.Connection = cn
                abrir_cn()
                Dim wc_versao_banco As String = CType(cmdwk17.ExecuteScalar(), String)
                cn.Close()
                If Trim(wc_versao) <> Trim(wc_versao_banco) Then
                    mensagem( _
                    "A versão de seu sistema está incompatível com a do Banco de Dados. Provavelmente alguma Estação fez a atualização do sistema. Feche seu sistema e verifique se alguma atualização foi feita.")
                    Return False
                Else
                    Return True
                End If
            End If
        End If
        ' Result 0 shows stUsuario.NOMEUSUARIO in the denial; this is the only difference from
        ' Libera_Acesso_semmensagem.
        Select Case acesso_opcao(wn_codopcao, wn_codsubopcao)
            Case 0
                mensagem("Usuário " & stUsuario.NOMEUSUARIO & " não tem acesso a esta opção.")
                Return False
            Case 1
                If wl_demo Then
                    Return True
                Else
                    mensagem( _
                    "A versão de seu sistema está incompatível com a do Banco de Dados. Provavelmente alguma Estação fez a atualização do sistema. Feche seu sistema e verifique se alguma atualização foi feita.")
                    Return False
                End If
            Case 2
                Return True
        End Select

    End Function

    ''' <summary>
    ''' Looks up the current user's row for a guia/option pair in acesso_usuarios and checks the
    ''' database version on the same open connection. It returns 1 for a version mismatch, 2 for
    ''' access and 0 for denial.
    ''' </summary>
    Public Function acesso_opcao(ByVal wn_codopcao As Integer, ByVal wn_codsubopcao As Integer) As Byte
        Dim cmd As New OleDbCommand
        cmd.CommandText = "select chaveacesso from acesso_usuarios where codusuario=@pcodusuario " & _
        "and chaveguia=@pchaveguia " & _
        "and chaveopcao=@pchaveopcao"
        ' OleDbCommand binds parameters by position, not by name, so these three must stay in the
        ' same order as their placeholders in the SQL.
        cmd.Parameters.Add("pcodusuario", OleDbType.Integer)
        cmd.Parameters.Add("pchaveguia", OleDbType.Integer)
        cmd.Parameters.Add("pchaveopcao", OleDbType.Integer)
        cmd.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO
        cmd.Parameters("pchaveguia").Value = wn_codopcao
        cmd.Parameters("pchaveopcao").Value = wn_codsubopcao
        cmd.Connection = cn

        Dim cmdwk17 As New OleDbCommand
        cmdwk17.CommandText = "select versao from parametros"
        cmdwk17.Connection = cn

        abrir_cn()
        Dim wc_versao_banco As String = CType(cmdwk17.ExecuteScalar(), String)
        Dim rsQuery As OleDb.OleDbDataReader = cmd.ExecuteReader()
        Dim wl_acha As Boolean

        ' Only whether a row exists matters; the chaveacesso value itself is never read.
        If rsQuery.Read Then
            wl_acha = True
        Else
            wl_acha = False
        End If
        ' The reader is closed before cn.Close so that the connection is released with no open
        ' reader.
        rsQuery.Close()
        cn.Close()

        ' The version check comes before the access result, so a mismatch returns 1 even when the
        ' user has a row. A null versao becomes an empty string through Trim.
        If Trim(wc_versao) <> Trim(wc_versao_banco) Then
            'versao diferente do sistema
            Return 1
        End If

        If wl_acha = True Then
            ' For guias 1000, 1100 and 1200 the meaning is reversed: a row found denies access,
            ' and no row grants it.
            If wn_codopcao = 1000 Or wn_codopcao = 1100 Or wn_codopcao = 1200 Then
                Return 0
            Else
                Return 2 'tem acesso
            End If
        Else
            If wn_codopcao = 1000 Or wn_codopcao = 1100 Or wn_codopcao = 1200 Then
                Return 2 'tem acesso
            Else
                Return 0 'acesso negado
            End If

        End If
    End Function

    Public Function Criptografa_Senha(ByVal wc_senha As String, ByVal wn_codaux As Long) As String
        Dim wc_aux1 As String = ((Val(wc_senha) * wn_codaux + 1500) * 4 + 320) * 8
        Return wc_aux1
    End Function

    ''' <summary>
    ''' Formats day and month through strzeron and the year through strzero. Day 5 and month 3
    ''' become "05" and "03", and a year is padded to four digits.
    ''' </summary>
    Public Function formatdate(ByVal wd_dataformat As System.DateTime) As String
        Dim wn_dia As Integer
        Dim wn_mes As Integer
        Dim wn_ano As Integer
        If IsDBNull(wd_dataformat) Then
            Return ""
        End If
        wn_dia = wd_dataformat.Day
        wn_mes = wd_dataformat.Month
        wn_ano = wd_dataformat.Year
        Return strzeron(wn_dia, 2) & "/" & strzeron(wn_mes, 2) & "/" & strzero(wn_ano, 4)
    End Function

    ''' <summary>
    ''' Takes an Object so that database fields can be passed in directly. DBNull and anything
    ''' IsDate rejects both give an empty string. In the format, "/" is replaced by the current
    ''' culture's date separator.
    ''' </summary>
    Public Function formatdatenull(ByVal wd_dataformat As Object) As String
        If IsDBNull(wd_dataformat) Then
            Return ""
        End If

        If IsDate(wd_dataformat) Then
            Return Format(CDate(wd_dataformat), "dd/MM/yyyy")
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Moves focus to novo_campo only when Enter was pressed; any other key is left for the caller
    ''' to handle.
    ''' </summary>
    Public Function muda_enter(ByVal mye As System.Windows.Forms.KeyPressEventArgs, ByVal novo_campo As Control)
        If mye.KeyChar = Convert.ToChar(Keys.Enter) Then
            novo_campo.Focus()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Pulls the digits out of the masked positions 1-2, 4-6, 8-10, 12-15 and 17-18. A fully filled
    ''' mask yields 14 digits for the two-check-digit test. Text that fills only the first three
    ''' groups yields 8 digits for the single-digit test. Any other length fails, and so do all-zero
    ''' digits through Val(cnpj) &gt; 0.
    ''' </summary>
    Public Function Valida_CNPJ(ByVal cnpj As String) As Boolean
        Dim aux, auxSoma, Indice, Digito1, Digito2 As Object
        cnpj = Mid(cnpj, 1, 2) + Mid(cnpj, 4, 3) + Mid(cnpj, 8, 3) + Mid(cnpj, 12, 4) + Mid(cnpj, 17, 2)
        Valida_CNPJ = False
        If Len(cnpj) = 8 And Val(cnpj) > 0 Then
            aux = 0
            auxSoma = 0
            Digito1 = 0
            ' Digits in odd positions are doubled, and a two-digit product adds its digits. For
            ' 1234567 this gives 2,2,6,4,1+0,6,1+4, which sums to 26. The check digit is 10 - 6 =
            ' 4, so "12.345.674" passes.
            For Indice = 1 To 7
                aux = Val(Mid(cnpj, Indice, 1))
                If Indice Mod 2 <> 0 Then
                    aux = aux * 2
                End If
                If aux > 9 Then
                    auxSoma = auxSoma + Int(aux / 10) + aux Mod 10
                Else
                    auxSoma = auxSoma + aux
                End If
            Next
            Digito1 = IIf(auxSoma Mod 10 <> 0, 10 - (auxSoma Mod 10), 0)
            If Digito1 = Val(Mid(cnpj, 8, 1)) Then
                Valida_CNPJ = True
            Else
                Valida_CNPJ = False
            End If
        ElseIf Len(cnpj) = 14 And Val(cnpj) > 0 Then
            aux = 0
            Indice = 0
            Digito1 = 0
            Digito2 = 0
            auxSoma = 5
            ' Weights run 5,4,3,2, then 9 down to 2 across the first 12 digits. A remainder below
            ' 2 gives a check digit of 0, otherwise the digit is 11 minus the remainder.
            For Indice = 1 To 12
                aux = aux + Val(Mid(cnpj, Indice, 1)) * auxSoma
                auxSoma = IIf(auxSoma > 2, auxSoma - 1, 9)
            Next
            aux = aux Mod 11
            Digito1 = IIf(aux > 1, 11 - aux, 0)
            aux = 0
            Indice = 0
            auxSoma = 6
            ' The second check digit repeats the method over 13 digits starting at weight 6, so
            ' the first check digit is included in its sum.
            For Indice = 1 To 13
                aux = aux + Val(Mid(cnpj, Indice, 1)) * auxSoma
                auxSoma = IIf(auxSoma > 2, auxSoma - 1, 9)
            Next
            aux = aux Mod 11
            Digito2 = IIf(aux > 1, 11 - aux, 0)
            If Digito1 = Val(Mid(cnpj, 13, 1)) And Digito2 = Val(Mid(cnpj, 14, 1)) Then
                Valida_CNPJ = True
            Else
                Valida_CNPJ = False
            End If
        Else
            Valida_CNPJ = False
        End If
    End Function

    ''' <summary>
    ''' Extracts 11 digits from the masked positions 1-3, 5-7, 9-11 and 13-14, then checks both
    ''' digits with modulus 11. For 123456789 the first sum is 210 and 210 mod 11 = 1, so 11 - 1 =
    ''' 10, which becomes 0. The second sum is 255 and 255 mod 11 = 2, giving 9. So "123.456.789-09"
    ''' passes.
    ''' </summary>
    Function Valida_CPF(ByVal CPF As String) As Boolean
        Dim Digito1, Digito2 As Integer

        CPF = Mid(CPF, 1, 3) + Mid(CPF, 5, 3) + Mid(CPF, 9, 3) + Mid(CPF, 13, 2)
        If Len(CPF) <> 11 Then
            Valida_CPF = False
            Exit Function
        End If

        Dim wn_dig1 As Integer = 0
        Dim wi As Integer

        For wi = 1 To 9
            wn_dig1 = wn_dig1 + Val(Mid(CPF, wi, 1)) * (11 - wi)
        Next
        ' wn_dig1 - Int(wn_dig1 / 11) * 11 is the remainder of the sum divided by 11. Results of
        ' 10 or 11 are mapped to 0 on the next line.
        Digito1 = 11 - (wn_dig1 - Int(wn_dig1 / 11) * 11)
        If Digito1 = 10 Or Digito1 = 11 Then Digito1 = 0
        If Digito1 <> Val(Mid(CPF, 10, 1)) Then
            Valida_CPF = False
            Exit Function
        End If
        wn_dig1 = 0
        For wi = 1 To 10
            wn_dig1 = wn_dig1 + Val(Mid(CPF, wi, 1)) * (12 - wi)
        Next
        Digito2 = 11 - (wn_dig1 - Int(wn_dig1 / 11) * 11)
        If Digito2 = 10 Or Digito2 = 11 Then Digito2 = 0
        If Digito2 <> Val(Mid(CPF, 11, 1)) Then
            Valida_CPF = False
            Exit Function
        End If
        Valida_CPF = True
    End Function

    ''' <summary>
    ''' Scans the items in order and selects the first one whose display text equals wc_texto
    ''' exactly, then returns its index. With no match it returns -1 and leaves the current
    ''' selection unchanged.
    ''' </summary>
    Public Function indice_combo_autocomplete(ByVal cmbAUX As System.Windows.Forms.ComboBox, ByVal wc_texto As String) As Integer
        Dim wn_indice As Integer = -1
        Dim wi As Integer
        If cmbAUX.Items.Count > 0 Then
            For wi = 0 To cmbAUX.Items.Count - 1
                If cmbAUX.GetItemText(cmbAUX.Items(wi)) = wc_texto Then
                    ' Setting SelectedIndex raises the combo's selection-change events, so any
                    ' handlers run during this search.
                    cmbAUX.SelectedIndex = wi
                    wn_indice = cmbAUX.SelectedIndex
                    Exit For
                End If
            Next
        End If
        Return wn_indice
    End Function

    Public Function valida_entrada(ByVal wc_nomeform As String, ByVal wn_usuario As Integer) As Boolean
        'ATIVAR PARA O CLIENTE QUE NAO TEM ACESSO
        mensagem("Usuário MARCOS não tem autorização para acessar esta rotina.")
        Return True

    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns a Boolean boxed as an Object. The result is True
    ''' only for text IsDate accepts whose date falls within the two literal bounds.
    ''' </summary>
    Public Function myisdate(ByVal wd_mydate As String)   'consiste data invalida
        'retorna objeto --> caso seja utilizado com if, utiliza funcao Diff()
        If IsDate(wd_mydate) Then
            If CType(wd_mydate, Date) >= "01/01/1900" And CType(wd_mydate, Date) <= "31/12/2070" Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' An empty masked date, whose trimmed text is "/  /", fails silently when required and passes
    ''' when optional. Otherwise the text must be a valid date and have each part fully typed, with
    ''' any failure showing wc_mensdata.
    ''' </summary>
    Public Function consiste_data(ByVal wc_data As String, ByVal wl_obrigatoria As Boolean, ByVal wc_mensdata As String)
        If wl_obrigatoria Then
            If Trim(wc_data) = "/  /" Then
                Return False
            End If
        Else
            If Trim(wc_data) = "/  /" Then
                Return True
            End If
        End If
        If Not myisdate(wc_data) Then
            mensagem(wc_mensdata)
            Return False
        End If
        '         12/10/2004
        '     D1D2cD3D4cA1A2A3A4

        If Len(Trim(Mid(wc_data, 1, 2))) <> 2 Then
            mensagem(wc_mensdata)
            Return False
        End If

        If Len(Trim(Mid(wc_data, 4, 2))) <> 2 Then
            mensagem(wc_mensdata)
            Return False
        End If

        If Len(Trim(Mid(wc_data, 7, 4))) <> 4 Then
            mensagem(wc_mensdata)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Left-pads the trimmed text with zeros up to wn_len, so strzero("7", 2) gives "07". Text
    ''' already wn_len long or longer is returned trimmed but not cut.
    ''' </summary>
    Public Function strzero(ByVal wc_var As String, ByVal wn_len As Byte)
        Dim wc_return As String = ""
        Dim wi As Byte
        For wi = 1 To wn_len - Len(Trim(wc_var))
            wc_return = wc_return + "0"
        Next wi
        strzero = wc_return + Trim(wc_var)
    End Function

    ''' <summary>
    ''' Str puts a leading space before positive numbers, so the length is measured after Trim. For
    ''' example, strzeron(3, 2) gives "03".
    ''' </summary>
    Public Function strzeron(ByVal wn_var As Integer, ByVal wn_len As Byte)
        Dim wc_return As String = ""
        Dim wi As Byte
        For wi = 1 To wn_len - Len(Trim(Str(wn_var)))
            wc_return = wc_return + "0"
        Next wi
        strzeron = wc_return + Trim(wn_var)
    End Function

    ''' <summary>
    ''' Same padding as strzeron for Long values, for numbers beyond the Integer range.
    ''' </summary>
    Public Function strzeronl(ByVal wn_var As Long, ByVal wn_len As Byte)
        Dim wc_return As String = ""
        Dim wi As Byte
        For wi = 1 To wn_len - Len(Trim(Str(wn_var)))
            wc_return = wc_return + "0"
        Next wi
        Return wc_return + Trim(wn_var)
    End Function

    ''' <summary>
    ''' Makes every column of the grid NotSortable, so clicking a header no longer reorders the
    ''' rows.
    ''' </summary>
    Public Function trava_grid(ByVal dbgPadrao As System.Windows.Forms.DataGridView) As Boolean
        Dim wi As Integer

        For wi = 0 To dbgPadrao.Columns.Count - 1
            dbgPadrao.Columns.Item(wi).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

    End Function

End Module
