' Shared helper routines used across the program, built around the module-level connections cn and
' cnCEP, the logged-in user stUsuario and the settings row in dsParametros. Three access checks
' limit a producer user to customers, folders and proposals linked to their producer code, unless
' option 160 switches that check off. A CEP lookup tries an online service first and falls back to
' the local CEP database. The rest are small text, date, null and DataTable helpers; separa_email
' builds on the marker-search helpers. Some routines open and close cn themselves, while
' descricao_grupo and parcela_plano use cn in whatever state the caller left it.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb

Partial Module Rotinas
    ''' <summary>
    ''' Returns True straight away for non-producer users and when option 160 is "N". Otherwise it
    ''' counts rows in clientes that have this customer code and this producer code. A count of
    ''' zero, or any exception, gives False and shows a message to the user.
    ''' </summary>
    Public Function verifica_usuario_produtor_cliente(ByVal wn_codigocliente As Integer, ByVal wn_codigoprodutor As Integer) As Boolean
        If stUsuario.TIPOUSUARIO <> enumTipoPerfil.Produtor Then 'Produtor.
            Return True
        End If
        'Para consultor, verificar se ele é responsável pelo cliente/pasta/proposta.
        'Verifica apenas se a flag 160 da tabela opções estiver definido como S.

        If confere_parametros_opcoes(160, True) = "N" Then 'Não verifica se Produtor/Consultor tem responsabilidade sobre Cliente.
            Return True
        End If

        'Caso contrário verificar se Produtor e Consultor tem responsabilidade sobre o Cliente

        Dim cmdProc As New OleDbCommand
        cmdProc.Connection = cn
        cmdProc.CommandText = "select count(codcli) from clientes where codcli=@pcodcli and produtor=@pcodprod"
        ' OleDb binds parameters by position, not by name, so the Add order must match the order
        ' of the placeholders in the SQL text.
        cmdProc.Parameters.Add("pcodcli", OleDbType.Integer)
        cmdProc.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdProc.Parameters("pcodcli").Value = wn_codigocliente
        cmdProc.Parameters("pcodprod").Value = wn_codigoprodutor

        Dim lretorno As Boolean = False
        Dim wn_conta As Integer = 0
        Try
            abrir_cn()
            ' Under Option Strict Off the scalar count is converted to Integer by late binding.
            wn_conta = cmdProc.ExecuteScalar()
            cn.Close()

            If wn_conta <> 0 Then 'Usuário é responsável pelo Cliente
                lretorno = True
            End If
        Catch ex As Exception
            ' A failed query counts as "not authorised", so database errors also block access and
            ' show the message.
            lretorno = False
        End Try
        If lretorno = False Then
            mensagem("Usuário/Produtor não autorizado para este cliente.")

        End If
        Return lretorno

    End Function
    'Antes de abrir uma pasta exibir apenas sua pasta ou pasta de um cliente associado;
    Public Function verifica_usuario_produtor_pasta(ByVal wn_codigopasta As Integer, ByVal wn_codigoprodutor As Integer) As Boolean
        If stUsuario.TIPOUSUARIO <> enumTipoPerfil.Produtor Then 'Produtor.
            Return True
        End If
        'Para consultor, verificar se ele é responsável pelo cliente/pasta/proposta.
        'Verifica apenas se a flag 160 da tabela opções estiver definido como S.

        If confere_parametros_opcoes(160, True) = "N" Then 'Não verifica se Produtor/Consultor tem responsabilidade sobre Cliente.
            Return True
        End If

        'Caso contrário verificar se Produtor e Consultor tem responsabilidade sobre o Cliente

        Dim cmdProc As New OleDbCommand
        cmdProc.Connection = cn
        ' The join to seg_pasta makes a proposal count only when its folder row exists. The
        ' codprod filter decides ownership.
        cmdProc.CommandText = "select count(chaveproposta) from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta where seg_proposta.chavepasta=@pchavepasta and codprod=@pcodprod"
        cmdProc.Parameters.Add("pchavepasta", OleDbType.Integer)
        cmdProc.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdProc.Parameters("pchavepasta").Value = wn_codigopasta
        cmdProc.Parameters("pcodprod").Value = wn_codigoprodutor

        Dim lretorno As Boolean = False
        Dim wn_conta As Integer = 0
        Try
            abrir_cn()
            wn_conta = cmdProc.ExecuteScalar()
            cn.Close()

            If wn_conta <> 0 Then 'Usuário é responsável pelo Cliente
                lretorno = True
            End If
        Catch ex As Exception
            lretorno = False
        End Try
        If lretorno = False Then
            mensagem("Usuário/Produtor não possui propostas nesta pasta.")

        End If
        Return lretorno
    End Function
    'Antes de abrir uma proposta exibir apenas sua proposta ou proposta de um cliente associado;
    Public Function verifica_usuario_produtor_proposta(ByVal wn_codigoproposta As Integer, ByVal wn_codigoprodutor As Integer) As Boolean
        If stUsuario.TIPOUSUARIO <> enumTipoPerfil.Produtor Then 'Produtor.
            Return True
        End If
        'Para consultor, verificar se ele é responsável pelo cliente/pasta/proposta.
        'Verifica apenas se a flag 160 da tabela opções estiver definido como S.

        If confere_parametros_opcoes(160, True) = "N" Then 'Não verifica se Produtor/Consultor tem responsabilidade sobre Cliente.
            Return True
        End If

        'Caso contrário verificar se Produtor e Consultor tem responsabilidade sobre o Cliente

        Dim cmdProc As New OleDbCommand
        cmdProc.Connection = cn
        cmdProc.CommandText = "select count(chaveproposta) from seg_proposta where chaveproposta=@pchaveproposta and codprod=@pcodprod"
        cmdProc.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdProc.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdProc.Parameters("pchaveproposta").Value = wn_codigoproposta
        cmdProc.Parameters("pcodprod").Value = wn_codigoprodutor

        Dim lretorno As Boolean = False
        Dim wn_conta As Integer = 0
        Try
            abrir_cn()
            wn_conta = cmdProc.ExecuteScalar()
            cn.Close()

            If wn_conta <> 0 Then 'Usuário é responsável pelo Cliente
                lretorno = True
            End If
        Catch ex As Exception
            lretorno = False
        End Try
        If lretorno = False Then
            mensagem("Usuário/Produtor não é o responsável por esta proposta.")

        End If
        Return lretorno

    End Function
    ''' <summary>
    ''' Fills tbCEP with at most the address fields for a postal code. It uses the web service when
    ''' the ceponline parameter is "S" and the program is not in demo mode, and the local cnCEP
    ''' database otherwise or when anything in the online path throws. The caller's tbCEP must
    ''' already contain the columns written below. Always returns True, so the caller learns the
    ''' outcome from tbCEP's row count.
    ''' </summary>
    Public Function popular_tabela_cep(ByVal wc_cep As String, ByVal wn_origem As Integer, ByVal tbCEP As DataTable) As Boolean
        If (dsParametros.Tables("parametros").Rows(0).Item("ceponline") = "S") And (Not wl_demo) Then

            Try
                Dim wn_cep As Integer
                ' Characters 1-5 and 7-9 are joined, skipping position 6 (the separator), and
                ' converted to Integer. For example, "01310-100" becomes "01310100" and then
                ' 1310100. A non-numeric code throws here and sends control to the local lookup.
                wn_cep = Mid(wc_cep, 1, 5) & Mid(wc_cep, 7, 3)

                Dim dsCEP As New DataSet
                Dim ws As New webdne.Service
                dsCEP = ws.consulta_cep(9821, wn_origem, wn_cep)

                ' When the service returns no rows, tbCEP is emptied and the local database is not
                ' queried.
                If dsCEP.Tables(0).Rows.Count <> 0 Then
                    Dim drCEP As DataRow = dsCEP.Tables(0).Rows(0)
                    tbCEP.Rows.Clear()
                    ' An empty object array adds one row with default values, which the next lines
                    ' fill in. Each text value is cut to the column width, then uppercased.
                    tbCEP.Rows.Add(New Object() {})
                    tbCEP.Rows(0).Item("tiporua") = UCase(Mid(drCEP.Item("tipologradouro"), 1, 10))
                    tbCEP.Rows(0).Item("nomerua") = UCase(Mid(drCEP.Item("logradouro"), 1, 60))
                    tbCEP.Rows(0).Item("NOMEBAIRRO") = UCase(Mid(drCEP.Item("bairro"), 1, 40))
                    tbCEP.Rows(0).Item("NOMECIDADE") = UCase(Mid(drCEP.Item("cidade"), 1, 40))
                    tbCEP.Rows(0).Item("CODIGOUF") = drCEP.Item("estado")
                    drCEP = Nothing

                Else
                    tbCEP.Rows.Clear()
                End If
            Catch ex As Exception
                tbCEP.Rows.Clear()
                Dim dacep As New OleDbDataAdapter
                Dim cmdcep As New OleDbCommand
                cmdcep.Connection = cnCEP
                ' The local query joins street, city and neighbourhood tables. The 5-digit prefix
                ' is matched as text, and the 3-digit suffix is passed through Val, so a suffix
                ' such as "010" is sent as the number 10.
                cmdcep.CommandText = "select * from (ceprua inner join cepcidade on ceprua.CODIGOCIDADE=cepcidade.CODIGOCIDADE) inner join cepbairro on ceprua.CODIGOBAIRRO=cepbairro.CODIGOBAIRRO where CEPRUA=@pCEPRUA and CEPRUAC=@pCEPRUAC"
                cmdcep.Parameters.Add("pCEPRUA", OleDbType.VarChar)
                cmdcep.Parameters.Add("pCEPRUAC", OleDbType.VarChar)
                cmdcep.Parameters("pCEPRUA").Value = Mid(wc_cep, 1, 5)
                cmdcep.Parameters("pCEPRUAC").Value = Val(Mid(wc_cep, 7, 3))
                dacep = New OleDbDataAdapter(cmdcep)
                dacep.Fill(tbCEP)

            End Try

        Else
            ' Same local query as the fallback above, used when online lookup is off or the
            ' program is in demo mode.
            tbCEP.Rows.Clear()
            Dim dacep As New OleDbDataAdapter
            Dim cmdcep As New OleDbCommand
            cmdcep.Connection = cnCEP
            cmdcep.CommandText = "select * from (ceprua inner join cepcidade on ceprua.CODIGOCIDADE=cepcidade.CODIGOCIDADE) inner join cepbairro on ceprua.CODIGOBAIRRO=cepbairro.CODIGOBAIRRO where CEPRUA=@pCEPRUA and CEPRUAC=@pCEPRUAC"
            cmdcep.Parameters.Add("pCEPRUA", OleDbType.VarChar)
            cmdcep.Parameters.Add("pCEPRUAC", OleDbType.VarChar)
            cmdcep.Parameters("pCEPRUA").Value = Mid(wc_cep, 1, 5)
            cmdcep.Parameters("pCEPRUAC").Value = Val(Mid(wc_cep, 7, 3))
            dacep = New OleDbDataAdapter(cmdcep)
            dacep.Fill(tbCEP)
        End If
        Return True

    End Function
    ''' <summary>
    ''' Picks one address from a semicolon-separated list. For "a@x;b@y;c@z", part 1 gives "a@x",
    ''' part 2 gives "b@y" and part 3 gives "c@z". Part 3 returns everything after the second
    ''' semicolon, so with four addresses it returns "c@z;d@w". Any other part number, or a missing
    ''' part, gives "".
    ''' </summary>
    Public Function separa_email(ByVal wc_email As String, ByVal wn_parte As Integer) As String
        Dim retorno As String = ""
        Select Case wn_parte
            Case 1
                If verificar_texto_existe_string(wc_email, ";") Then
                    ' Passing False keeps leading spaces in the input, but
                    ' conteudo_linha_antestexto trims its result either way.
                    retorno = conteudo_linha_antestexto(wc_email, ";", False)
                Else
                    retorno = wc_email
                End If
            Case 2
                If verificar_texto_existe_string(wc_email, ";") Then
                    retorno = conteudo_linha_apostexto(wc_email, ";")
                    If verificar_texto_existe_string(retorno, ";") Then
                        retorno = conteudo_linha_antestexto(retorno, ";", False)
                    End If
                Else
                    retorno = ""
                End If
            Case 3
                If verificar_texto_existe_string(wc_email, ";") Then
                    retorno = conteudo_linha_apostexto(wc_email, ";")
                    If verificar_texto_existe_string(retorno, ";") Then
                        retorno = conteudo_linha_apostexto(retorno, ";")
                    Else
                        retorno = ""
                    End If
                Else
                    retorno = ""
                End If
        End Select
        Return retorno
    End Function
    ''' <summary>
    ''' InStr returns the 1-based position or 0, and the If treats any nonzero position as True.
    ''' Under Option Strict Off this is a late-bound conversion.
    ''' </summary>
    Public Function verificar_texto_existe_string(ByVal txtBox As String, ByVal wc_texto As String) As Boolean
        Try
            Dim wc_linha As String
            wc_linha = txtBox
            If InStr(wc_linha, wc_texto) Then
                Return True

            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns the trimmed text after the first occurrence of wc_texto. For "abc;def" and ";", the
    ''' match is at 4, the start becomes 5, and Mid(…, 5, 3) gives "def". When the marker is absent,
    ''' the start stays 0, Mid throws on a start below 1, and the catch returns "".
    ''' </summary>
    Public Function conteudo_linha_apostexto(ByVal txtBox As String, ByVal wc_texto As String) As String
        Try
            Dim wc_texto2, wc_linha As String
            wc_linha = txtBox
            wc_linha = Trim(wc_linha)
            Dim wn_tamanho, wn_comeco, i As Integer
            wn_tamanho = Len(wc_texto)
            wn_comeco = 0
            ' Matching runs over the trimmed line, so positions count from its first non-blank
            ' character.
            For i = 1 To wc_linha.Length
                wc_texto2 = Mid(wc_linha, i, wn_tamanho)
                If wc_texto2 = wc_texto Then
                    wn_comeco = i + wn_tamanho
                    Exit For
                End If
            Next
            wc_texto2 = Trim(Mid(wc_linha, wn_comeco, (Len(wc_linha) - wn_comeco) + 1))
            Return wc_texto2
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Like conteudo_linha_apostexto, but stops at whichever of two markers appears first, using
    ''' my_trim on the input and the markers. The search window is as wide as the first marker as
    ''' passed in, untrimmed, so the second marker is compared against a window of that same width.
    ''' </summary>
    Public Function conteudo_linha_apostexto_2(ByVal txtBox As String, ByVal wc_texto As String, ByVal wc_texto2 As String) As String
        Try
            Dim wc_linha, wc_texano1, wc_texano2, wc_busca As String
            wc_linha = my_trim(txtBox)
            wc_texano1 = my_trim(wc_texto)
            wc_texano2 = my_trim(wc_texto2)
            Dim wn_tamanho, wn_comeco, i As Integer
            wn_tamanho = Len(wc_texto)
            wn_comeco = 0
            For i = 1 To wc_linha.Length
                wc_busca = Mid(wc_linha, i, wn_tamanho)
                If wc_busca = wc_texano1 Or wc_busca = wc_texano2 Then
                    wn_comeco = i + wn_tamanho
                    Exit For
                End If
            Next
            wc_busca = my_trim(Mid(wc_linha, wn_comeco, (Len(wc_linha) - wn_comeco) + 1))
            Return wc_busca
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Strips spaces and Chr(1) characters from both ends, alternating until neither end has one.
    ''' For example, " " &amp; Chr(1) &amp; " ab " &amp; Chr(1) becomes "ab". Nothing and "" both
    ''' return "", because VB string comparison treats vbNullString as equal to "".
    ''' </summary>
    Public Function my_trim(ByVal wc_var As String) As String
        'Retira os espaços em branco do início e do fim do texto e também os caracteres chr(1)
        Dim wn_tamtexto As Integer
        If IsDBNull(wc_var) Then
            Return ""
        End If
        If wc_var = vbNullString Then
            Return ""
        End If

        wc_var = Trim(wc_var)

TRIM1:
        wc_var = Trim(wc_var)
        wn_tamtexto = Len(wc_var)
        If Mid(wc_var, 1, 1) = Chr(1) Then
            ' When the text is just Chr(1), the length is 1 and Mid(…, 2, 0) yields "", which ends
            ' the loop on the next pass.
            wc_var = Mid(wc_var, 2, wn_tamtexto - 1)
            GoTo TRIM1
        End If
TRIM2:
        wc_var = Trim(wc_var)
        wn_tamtexto = Len(wc_var)
        ' The length check keeps Mid from being called with a length of -1 once the text has been
        ' emptied.
        If wn_tamtexto > 0 AndAlso Mid(wc_var, wn_tamtexto, 1) = Chr(1) Then
            wc_var = Mid(wc_var, 1, wn_tamtexto - 1)
            GoTo TRIM2
        End If

        Return wc_var
    End Function

    ''' <summary>
    ''' Returns the trimmed text before the first occurrence of wc_texto. For "abc;def" and ";", the
    ''' match is at 4, so Mid(…, 1, 3) gives "abc". When the marker is absent, or the input is
    ''' empty, the start stays 0, Mid gets length -1 and throws, and the catch returns "". Input
    ''' Nothing also ends in the catch, through .Length.
    ''' </summary>
    Public Function conteudo_linha_antestexto(ByVal txtBox As String, ByVal wc_texto As String, ByVal wl_trim As Boolean) As String
        Try
            Dim wc_texto2, wc_linha As String
            wc_linha = txtBox
            If wl_trim = True Then
                wc_linha = Trim(wc_linha)
            End If
            Dim wn_tamanho, wn_comeco, i As Integer
            wn_tamanho = Len(wc_texto)
            wn_comeco = 0
            For i = 1 To wc_linha.Length
                wc_texto2 = Mid(wc_linha, i, wn_tamanho)
                If wc_texto2 = wc_texto Then
                    wn_comeco = i
                    Exit For
                End If
            Next
            wc_texto2 = Trim(Mid(wc_linha, 1, wn_comeco - 1))
            Return wc_texto2
        Catch ex As Exception
            Return ""
        End Try


    End Function
    ''' <summary>
    ''' Returns the user's stored digital-folder path from usuarios, trimmed. It falls back to "c:\"
    ''' when there is no row, the column is null or the query fails.
    ''' </summary>
    Public Function nome_pasta_digital() As String
        Dim retorno As String
        retorno = "c:\"

        Dim cmdProc As New OleDbCommand
        cmdProc.Connection = cn
        cmdProc.CommandText = "select pasta_digital from usuarios where codusuario=@pcodusuario"
        cmdProc.Parameters.Add("pcodusuario", OleDbType.Integer)
        cmdProc.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO

        Try
            ' Opens cn directly rather than through abrir_cn, so it expects cn to be closed on
            ' entry.
            cn.Open()
            Dim drFile As OleDbDataReader
            drFile = cmdProc.ExecuteReader
            If drFile.Read Then
                If Not IsDBNull(drFile.GetValue(0)) Then
                    retorno = drFile.GetString(0)
                    retorno = Trim(retorno)
                End If
            End If
            drFile.Close()
            cn.Close()
        Catch ex As Exception
            ' Closes cn only when the failure happened after it was opened, so the shared
            ' connection is not left open.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Try
        Return retorno
    End Function
    ''' <summary>
    ''' Builds a period suffix for report titles from two optional dates: start only gives " - a
    ''' partir de: &lt;start&gt;", both give " - de: &lt;start&gt; até: &lt;end&gt;", end only gives
    ''' " - até: &lt;end&gt;", and neither gives "". Format "d" uses the current culture's short
    ''' date.
    ''' </summary>
    Public Function data_relatorio(ByVal chkinicio As Boolean, ByVal wd_inicio As Date, ByVal chkfinal As Boolean, ByVal wd_final As Date) As String
        Dim wc_dataimp As String = ""
        If chkinicio Then
            If Not chkfinal Then
                wc_dataimp = wc_dataimp & " - a partir de: " & Format(wd_inicio, "d")
            Else
                wc_dataimp = wc_dataimp & " - de: " & Format(wd_inicio, "d") & " até: " & Format(wd_final, "d")
            End If
        Else
            If chkfinal Then
                If wc_dataimp = "" Then
                    wc_dataimp = wc_dataimp & " - até: " & Format(wd_final, "d")
                End If
            End If
        End If
        data_relatorio = wc_dataimp
    End Function
    ''' <summary>
    ''' Keeps at most one row checked in the unb_check column. The first checked row stays checked
    ''' and every later row is unchecked; if no row is checked, row 0 becomes checked. For example,
    ''' [False, True, True] becomes [False, True, False]. AcceptChanges then marks these edits as
    ''' unchanged, so they are not reported as pending changes.
    ''' </summary>
    Public Function corrige_padrao(ByVal tbTabela As DataTable) As Boolean
        Dim i As Integer
        Dim wl_excesso As Boolean = False
        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If wl_excesso Then
                    .Item("unb_check") = False
                End If
                If .Item("unb_check") = True Then
                    wl_excesso = True
                End If
            End With

        Next
        If Not wl_excesso Then
            If tbTabela.Rows.Count <> 0 Then
                tbTabela.Rows(0).Item("unb_check") = True
            End If
        End If
        tbTabela.AcceptChanges()
    End Function
    ''' <summary>
    ''' Linear search returning the wc_camporetorno value of the first row whose wc_campoprocura
    ''' equals wn_valor, or "" when none does. Comparison and conversion are late-bound, so a DBNull
    ''' in the matched return column is not turned into "".
    ''' </summary>
    Public Function find_dataset(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As String
        Dim i As Integer
        Dim wc_retorno As String = ""
        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wn_valor Then
                    wc_retorno = .Item(wc_camporetorno)
                    Exit For
                End If
            End With
        Next
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Same search keyed by a string. The result is converted to Integer, and -1 means no row
    ''' matched.
    ''' </summary>
    Public Function find_dataset_string(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wc_valor As String) As Integer
        Dim i As Integer
        Dim wn_retorno As Integer = -1
        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wc_valor Then
                    wn_retorno = .Item(wc_camporetorno)
                    Exit For
                End If
            End With
        Next
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Same search keyed by an integer. Returns -1 when no row matches, so a real value of -1
    ''' cannot be told apart from "not found".
    ''' </summary>
    Public Function find_dataset_int(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wc_camporetorno As String, ByVal wn_valor As Integer) As Integer
        Dim i As Integer
        Dim wn_retorno As Integer = -1
        For i = 0 To tbTabela.Rows.Count - 1
            With tbTabela.Rows(i)
                If .Item(wc_campoprocura) = wn_valor Then
                    wn_retorno = .Item(wc_camporetorno)
                    Exit For
                End If
            End With
        Next
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Maps the weekday to a three-letter Portuguese abbreviation. All seven DayOfWeek values are
    ''' covered, so the "XYZ" start value is always replaced for a valid Date.
    ''' </summary>
    Public Function sigla_semana(ByVal wd_data As Date) As String
        sigla_semana = "XYZ"
        Select Case wd_data.DayOfWeek
            Case DayOfWeek.Sunday
                sigla_semana = "dom"
            Case DayOfWeek.Monday
                sigla_semana = "seg"
            Case DayOfWeek.Tuesday
                sigla_semana = "ter"
            Case DayOfWeek.Wednesday
                sigla_semana = "qua"
            Case DayOfWeek.Thursday
                sigla_semana = "qui"
            Case DayOfWeek.Friday
                sigla_semana = "sex"
            Case DayOfWeek.Saturday
                sigla_semana = "sab"
        End Select
    End Function
    ''' <summary>
    ''' Looks up a proposal group's description on cn without opening or closing it, so cn must
    ''' already be open. Any exception returns "". When no group matches, ExecuteScalar returns
    ''' Nothing, so the result is Nothing rather than "".
    ''' </summary>
    Public Function descricao_grupo(ByVal wn_codigogrupo As Integer) As String
        Dim retorno As String = ""

        Dim cmdProc As New OleDbCommand
        cmdProc.Connection = cn
        cmdProc.CommandText = "select descricaogrupo from gruposproposta where codigogrupo=@pcodigogrupo"
        cmdProc.Parameters.Add("pcodigogrupo", OleDbType.Integer)
        cmdProc.Parameters("pcodigogrupo").Value = wn_codigogrupo

        Try
            retorno = cmdProc.ExecuteScalar()
            Return retorno
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the full path of the broker logo under wc_curdir\LogoCorretora. It returns "" when
    ''' option 110 is "N" or the nomelogo parameter is empty.
    ''' </summary>
    Public Function logo_relatorio() As String
        Dim retorno As String = ""
        If confere_parametros_opcoes(110, True) = "N" Then
            Return retorno
        End If
        If dsParametros.Tables("parametros").Rows(0).Item("nomelogo") <> "" Then
            Try
                retorno = wc_curdir & "\LogoCorretora\" & dsParametros.Tables("parametros").Rows(0).Item("nomelogo")
            Catch ex As Exception
                retorno = ""
            End Try
        End If
        Return retorno
    End Function
    ''' <summary>
    ''' Returns the highest installment number for the given proposal, invoice and extra-installment
    ''' flag, by sorting descending and taking the top row. No row gives Nothing, which converts to
    ''' 0. cn must already be open, and exceptions reach the caller.
    ''' </summary>
    Public Function parcela_plano(ByVal wn_chaveproposta As Integer, ByVal wn_chavefatura As Integer, ByVal wc_tipoparcela As String) As Integer
        Dim retorno As Integer = 0

        Dim cmdProc As New OleDbCommand
        cmdProc.Connection = cn
        cmdProc.CommandText = "select top 1 nparcela from com_parcelas where chaveproposta=@pchaveproposta and chavefatura=@pchavefatura and parcelaextra=@pparcelaextra order by nparcela desc"
        cmdProc.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdProc.Parameters.Add("pchavefatura", OleDbType.Integer)
        cmdProc.Parameters.Add("pparcelaextra", OleDbType.VarChar)
        cmdProc.Parameters("pchaveproposta").Value = wn_chaveproposta
        cmdProc.Parameters("pchavefatura").Value = wn_chavefatura
        cmdProc.Parameters("pparcelaextra").Value = wc_tipoparcela

        retorno = cmdProc.ExecuteScalar
        Return retorno
    End Function
    Public Function data_completa() As String
        Dim str_data As String
        ' Format "g" gives the current date and time as short date plus short time in the current
        ' culture.
        str_data = Format(Now, "g")
        Return str_data
    End Function
    ''' <summary>
    ''' True only for a value that is neither DBNull nor blank after trimming. For example, "  "
    ''' gives False and "x" gives True.
    ''' </summary>
    Public Function nao_nulo_vazio(ByVal wd_objeto As Object) As Boolean
        Dim wl_retorno As Boolean = False
        If Not IsDBNull(wd_objeto) Then
            If Trim(wd_objeto) <> "" Then
                wl_retorno = True
            End If
        End If
        Return wl_retorno
    End Function
    ''' <summary>
    ''' Converts DBNull to 0. Any other value goes through late-bound conversion to Integer, which
    ''' throws on non-numeric text.
    ''' </summary>
    Public Function nulo_zero(ByVal objVar As Object) As Integer
        If IsDBNull(objVar) Then
            Return 0
        Else
            Return objVar
        End If
    End Function
    ''' <summary>
    ''' True for DBNull or for a value that trims to "". Non-string values are converted to String
    ''' by late binding first.
    ''' </summary>
    Public Function if_nulo_ou_vazio(ByVal objVar As Object) As Boolean
        If IsDBNull(objVar) Then
            Return True
        End If
        If Trim(objVar) = "" Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' True for DBNull or for a value equal to 0 under late-bound comparison.
    ''' </summary>
    Public Function if_nulo_ou_zero(ByVal objVar As Object) As Boolean
        If IsDBNull(objVar) Then
            Return True
        End If
        If objVar = 0 Then
            Return True
        End If
        Return False
    End Function
    Public Function wn_linhadev(ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        ' The focused row handle follows the grid's display order, after sorting and filtering.
        ' GetDataSourceRowIndex turns it into the row's index in the underlying data source, which
        ' is what code indexing the bound table needs.
        Return griddev.GetDataSourceRowIndex(griddev.FocusedRowHandle)
    End Function
    ''' <summary>
    ''' Demo-mode limit on accounts-payable headers: True while cabpagar holds at most 40 rows. For
    ''' example, 40 gives True and 41 gives False. Query errors reach the caller.
    ''' </summary>
    Public Function contas_pagar_demo() As Boolean
        Dim cmdProc As New OleDbCommand
        Dim n_maxdemo, n_conta As Integer
        n_maxdemo = 40
        n_conta = 0
        cmdProc.Connection = cn
        cmdProc.CommandText = "select count(chavecpagar) as total from cabpagar"

        abrir_cn()
        n_conta = cmdProc.ExecuteScalar()
        cn.Close()
        If n_conta > n_maxdemo Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Formats a value with exactly two decimals and wc_sinal as the decimal separator, for SQL
    ''' text. For -1234.5 with ".", the cents total is 123450, the integer part is "-1234" and the
    ''' cents are "50", giving "-1234.50". For 0.05 the cents "5" are padded to "05", giving "0.05".
    ''' </summary>
    Public Function valor_sql(ByVal wn_valor As Single, ByVal wc_sinal As String) As String
        'Monta valor formatando como ponto o decimal para enviar ao SQL
        Dim wc_preco1 As String
        Dim wn_centavos As Single
        Dim wc_preco2 As String
        Dim wn_total As Long = CLng(Math.Abs(Math.Round(CDbl(wn_valor) * 100, 0)))
        ' Str puts a leading space before non-negative numbers, which Trim removes. The sign is
        ' added by hand because the total is an absolute value.
        wc_preco1 = Trim(Str(wn_total \ 100))
        ' A negative value that rounds to zero cents, such as -0.004, gets no minus sign and comes
        ' out as "0.00".
        If wn_valor < 0 And wn_total <> 0 Then wc_preco1 = "-" & wc_preco1
        wn_centavos = wn_total Mod 100
        wc_preco2 = Trim(Str(Fix(CDbl(wn_centavos))))
        If Len(wc_preco2) < 2 Then wc_preco2 = "0" & wc_preco2
        valor_sql = wc_preco1 & wc_sinal & wc_preco2
    End Function

End Module
