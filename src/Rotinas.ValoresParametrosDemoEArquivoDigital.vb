' Helpers for the Rotinas module. They turn number strings with dot thousands separators and a
' comma decimal into values, filter keystrokes, build report period captions, and check that
' required lookup tables have rows. They also read code/value parameter rows, toggle grid sorting,
' fill combos, strip accents, enforce demo row limits, delete stored files for a record, and
' validate a registration number. Several share the connection cn: abrir_cn opens it only when
' needed, and limites_demo, confere_parametros_opcoes and erro_comum close it afterwards. Option
' Strict Off is relied on throughout, since strings and numbers are converted implicitly.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraEditors.TextEdit

Partial Module Rotinas

    ''' <summary>
    ''' Parses a string such as "-1.234,56": every dot is dropped, giving "-1234,56". The text
    ''' before the first comma, "-1234", is the integer part and "56" is the fraction. It returns
    ''' Val("-1234") + 56/100*-1 = -1234.56, converted implicitly to its string form. Text with no
    ''' comma comes back only trimmed and without dots, so "1.000" gives "1000".
    ''' </summary>
    Public Function valorc(ByVal wc_var As String) As String

        Dim wl_negativo As Boolean
        Dim wc_inteiro, wc_decimal As String
        ' Byte counters limit usable input to 255 characters; longer text overflows wn_contapontos
        ' and wn_tambruto.
        Dim wn_pos, wn_tambruto, wn_tamint, wn_tamdecimal As Byte
        Dim wn_div As Double

        If wc_var = "" Then
            Return "0"
        End If

        wc_var = Trim(wc_var)

        Dim wc_teste As String = ""
        'excluir os pontos 
        Dim wn_contador As Integer = 1
        Dim wn_contapontos As Byte = Len(wc_var)
        For wn_pos = wn_contador To wn_contapontos
            If Mid(wc_var, wn_pos, 1) <> "." Then
                wc_teste = wc_teste & Mid(wc_var, wn_pos, 1)
            End If
        Next wn_pos
        wc_var = wc_teste 'substitui a variavel de retorno pelo valor sem pontos


        ' The sign is taken from the raw text because Val of an integer part like "-0" loses it;
        ' without this flag "-0,5" would come out as +0,5.
        If Mid(wc_var, 1, 1) = "-" Then
            wl_negativo = True
        Else
            wl_negativo = False
        End If

        wn_pos = InStr(wc_var, ",")

        If wn_pos = 0 Then
            'nao existe virgula
            Return (Trim(wc_var))
        End If
        '                    1,00            5,00
        wc_inteiro = Mid(wc_var, 1, wn_pos - 1)

        ' The fraction length is the total length minus the integer part and the comma: for
        ' "-1234,56" that is 8 - 5 - 1 = 2.
        wn_tambruto = Len(wc_var)
        wn_tamint = Len(wc_inteiro)
        wn_tamdecimal = (wn_tambruto - wn_tamint) - 1


        ' A trailing comma, as in "12,", leaves no fraction, so only the integer text is returned.
        If wn_tamdecimal = 0 Then
            Return (Trim(wc_inteiro))
        End If

        wc_decimal = Mid(wc_var, wn_pos + 1, wn_tamdecimal)

        ' wn_div becomes 10 raised to the number of fraction digits, e.g. 100 for two digits,
        ' which scales the fraction text into a decimal.
        wn_div = 1
        For wn_pos = 1 To wn_tamdecimal
            wn_div = wn_div * 10
        Next wn_pos

        'retorna negativo, pois a entrada de informacao do grid é toda string
        If wl_negativo Then
            ' Val(wc_inteiro) already carries a minus sign when present, so only the fraction is
            ' negated here to give both parts the same sign.
            Return Val(wc_inteiro) + Val(wc_decimal) / wn_div * -1
        Else
            Return Val(wc_inteiro) + Val(wc_decimal) / wn_div
        End If

    End Function
    ''' <summary>
    ''' Uses the same parsing as valorc but returns a Double; the early exits assign text, which is
    ''' converted to Double implicitly.
    ''' </summary>
    Public Function valorn(ByVal wc_var As String) As Double

        Dim wl_negativo As Boolean
        Dim wc_inteiro, wc_decimal As String
        Dim wn_pos, wn_tambruto, wn_tamint, wn_tamdecimal As Byte
        Dim wn_div As Double

        If wc_var = "" Then
            valorn = "0"
            Exit Function
        End If

        wc_var = Trim(wc_var)

        Dim wc_teste As String = ""
        'excluir os pontos 
        Dim wn_contador As Integer = 1
        Dim wn_contapontos As Byte = Len(wc_var)
        For wn_pos = wn_contador To wn_contapontos
            If Mid(wc_var, wn_pos, 1) <> "." Then
                wc_teste = wc_teste & Mid(wc_var, wn_pos, 1)
            End If
        Next wn_pos
        wc_var = wc_teste 'substitui a variavel de retorno pelo valor sem pontos


        If Mid(wc_var, 1, 1) = "-" Then
            wl_negativo = True
        Else
            wl_negativo = False
        End If

        wn_pos = InStr(wc_var, ",")

        If wn_pos = 0 Then
            'nao existe virgula
            valorn = (Trim(wc_var))
            Exit Function
        End If
        '                    1,00            5,00
        wc_inteiro = Mid(wc_var, 1, wn_pos - 1)

        wn_tambruto = Len(wc_var)
        wn_tamint = Len(wc_inteiro)
        wn_tamdecimal = (wn_tambruto - wn_tamint) - 1


        If wn_tamdecimal = 0 Then
            valorn = (Trim(wc_inteiro))
            Exit Function
        End If

        wc_decimal = Mid(wc_var, wn_pos + 1, wn_tamdecimal)

        wn_div = 1
        For wn_pos = 1 To wn_tamdecimal
            wn_div = wn_div * 10
        Next wn_pos

        'valorc retorna negativo, pois a entrada de informacao do grid é toda string
        If wl_negativo Then
            valorn = Val(wc_inteiro) + Val(wc_decimal) / wn_div * -1
        Else
            valorn = Val(wc_inteiro) + Val(wc_decimal) / wn_div
        End If

    End Function
    ''' <summary>
    ''' Returns True when the key should be refused. Only digits (Char.IsNumber) and backspace (code
    ''' 8) yield False.
    ''' </summary>
    Public Function so_numeros_dev(ByVal mye As System.Windows.Forms.KeyPressEventArgs, ByVal mytext As DevExpress.XtraEditors.TextEdit) As Boolean

        ' TESTA VARIAVEIS COM CONTROLES DEVEXPRESS
        If Not Char.IsNumber(mye.KeyChar) And Not Convert.ToInt32(mye.KeyChar) = 8 And Not Convert.ToInt32(mye.KeyChar) = 46 Then
            Return True
        Else
            ' The dot (code 46) passes the first test, but this branch refuses it anyway, so a
            ' decimal point is never accepted.
            If CStr(mye.KeyChar) = "." Then
                Return True
            End If
            Return False
        End If

    End Function
    ''' <summary>
    ''' The Enabled state of each date editor picks one of four captions: a full range, from the
    ''' first date, up to the second date, or an empty string when both are disabled.
    ''' </summary>
    Public Function periodo_relatorio(ByVal wdata1 As DevExpress.XtraEditors.DateEdit, ByVal wdata2 As DevExpress.XtraEditors.DateEdit) As String

        Dim wc_periodo As String = ""
        If wdata1.Enabled = True Then
            If wdata2.Enabled = True Then
                wc_periodo = " - Período de " & formatdate(wdata1.DateTime) & " a " & formatdate(wdata2.DateTime)
            Else
                wc_periodo = " - Período a partir de " & formatdate(wdata1.DateTime)
            End If
        Else
            If wdata2.Enabled = True Then
                wc_periodo = " - Período até " & formatdate(wdata2.DateTime)
            Else
                wc_periodo = ""
            End If
        End If

        Return wc_periodo

    End Function
    ''' <summary>
    ''' Returns True if any of the four tables is present in the DataSet but has no rows; tables
    ''' missing from the DataSet are not counted. The warning form is shown at most once per call,
    ''' after all checks.
    ''' </summary>
    Public Function falta_cadastro(ByVal ds As DataSet) As Boolean
        Dim wl = False
        If ds.Tables.Contains("lojas") Then 'VERIFICA LOJA      
            If ds.Tables("lojas").Rows.Count = 0 Then
                wl = True
            End If
        End If
        If ds.Tables.Contains("grupos") Then 'VERIFICA GRUPO      
            If ds.Tables("grupos").Rows.Count = 0 Then
                wl = True
            End If
        End If

        If ds.Tables.Contains("fornecedores") Then 'VERIFICA FORNECEDOR     
            If ds.Tables("fornecedores").Rows.Count = 0 Then
                wl = True
            End If
        End If

        If ds.Tables.Contains("contacorrente") Then    'VERIFICA ct  
            If ds.Tables("contacorrente").Rows.Count = 0 Then
                wl = True
            End If
        End If
        If wl = True Then
            frmFaltaCadastro.ShowDialog()
        End If

        Return wl

    End Function
    ''' <summary>
    ''' Returns VALOR from the first row whose CODIGO equals wn_codigo. It returns "N" when nothing
    ''' matches or the table is empty. x follows the For Each position so Rows(x) is the same row as
    ''' wdr.
    ''' </summary>
    Public Function parametro_sim_nao(ByVal dstabela As DataTable, ByVal wn_codigo As Integer) As String

        Dim wc_retorno As String = "N"
        Dim wdr As DataRow
        Dim x As Integer = 0

        For Each wdr In dstabela.Rows
            If dstabela.Rows(x)("CODIGO") = wn_codigo Then
                wc_retorno = wdr("VALOR")
                Exit For
            End If
            x = x + 1
        Next

        Return wc_retorno

    End Function
    ''' <summary>
    ''' wn_varordem is ByRef and holds the toggle between clicks: 0 sorts ascending and sets it to
    ''' 1, and any other value sorts descending and resets it to 0. The caller must keep one such
    ''' variable alive between calls.
    ''' </summary>
    Public Function ordena_grid_data_valor(ByVal dbgOrdena As Windows.Forms.DataGridView, ByVal wc_colunaordena As String, ByRef wn_varordem As Byte)


        If wn_varordem = 0 Then
            dbgOrdena.Sort(dbgOrdena.Columns(wc_colunaordena), System.ComponentModel.ListSortDirection.Ascending)
            wn_varordem = 1
        Else
            dbgOrdena.Sort(dbgOrdena.Columns(wc_colunaordena), System.ComponentModel.ListSortDirection.Descending)
            wn_varordem = 0
        End If

        Return True

    End Function
    ''' <summary>
    ''' Replaces the combo items with the wc_campo value of every row in table wc_tbds, then selects
    ''' the first item.
    ''' </summary>
    Public Function preenche_combo_dev(ByVal cmbAux As DevExpress.XtraEditors.ComboBoxEdit, ByVal wc_tbds As String, ByVal wc_campo As String, ByVal dsAux As DataSet)

        cmbAux.Properties.Items.Clear()
        cmbAux.Text = ""

        Dim wdr As DataRow

        For Each wdr In dsAux.Tables(wc_tbds).Rows
            cmbAux.Properties.Items.Add(wdr(wc_campo))
        Next

        cmbAux.SelectedIndex = 0

        Return True

    End Function
    ''' <summary>
    ''' Opens the shared connection only when it is not already Open, so it can be called repeatedly
    ''' before a command.
    ''' </summary>
    Public Function abrir_cn()
        If cn.State <> ConnectionState.Open Then
            cn.Open()
        End If
        Return True
    End Function
    ''' <summary>
    ''' The input is upper-cased first, so the lowercase cases below never match; "ação" becomes
    ''' "ACAO". Letters not listed pass through unchanged.
    ''' </summary>
    Public Function acentos(ByVal wc_stringinicial As String) As String
        Dim wc_stringfinal As String = ""
        wc_stringinicial = UCase(wc_stringinicial)
        'PROGRAMA PARA RETIRAR OS ACENTOS
        Dim wc_letra As String
        Dim wn_pos As Byte
        ' The loop stops at the right-trimmed length, so trailing spaces are dropped while leading
        ' ones are kept; wn_pos is a Byte, which limits input to 255 characters.
        For wn_pos = 1 To Len(RTrim(wc_stringinicial))
            wc_letra = Mid(wc_stringinicial, wn_pos, 1)
            Select Case wc_letra
                Case "Á"
                    wc_letra = "A"
                Case "À"
                    wc_letra = "A"
                Case "É"
                    wc_letra = "E"
                Case "Ê"
                    wc_letra = "E"
                Case "Í"
                    wc_letra = "I"
                Case "Ó"
                    wc_letra = "O"
                Case "Ú"
                    wc_letra = "U"
                Case "Ç"
                    wc_letra = "C"
                Case "Ã"
                    wc_letra = "A"
                Case "Õ"
                    wc_letra = "O"
                Case "á"
                    wc_letra = "a"
                Case "à"
                    wc_letra = "a"
                Case "é"
                    wc_letra = "e"
                Case "í"
                    wc_letra = "i"
                Case "ó"
                    wc_letra = "o"
                Case "ú"
                    wc_letra = "u"
                Case "ç"
                    wc_letra = "c"
                Case "ã"
                    wc_letra = "a"
                Case "õ"
                    wc_letra = "o"
            End Select
            wc_stringfinal = wc_stringfinal & wc_letra
        Next wn_pos

        Return wc_stringfinal
    End Function
    ''' <summary>
    ''' Counts wc_campo in wc_tabela, with both names inserted directly into the SQL text. It
    ''' returns False after showing wc_mensagemdemo only when the count exceeds wn_qtdmaxima. For
    ''' example, with a maximum of 50, 50 rows pass and 51 do not.
    ''' </summary>
    Public Function limites_demo(ByVal wc_tabela As String, ByVal wc_campo As String, ByVal wn_qtdmaxima As Integer, ByVal wc_mensagemdemo As String) As Boolean
        Dim cm As New OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim wn_qtlinhas As Integer = 0

        cm.Connection = cn
        cm.CommandText = "select count(" & wc_campo & ") as total from " & wc_tabela
        abrir_cn()
        dr = cm.ExecuteReader()
        If dr.Read() Then
            wn_qtlinhas = dr.GetInt32(0)
        End If
        dr.Close()
        ' The connection is closed after the count even if it was open before the call.
        cn.Close()

        If wn_qtlinhas > wn_qtdmaxima Then
            mensagem(wc_mensagemdemo)
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Runs on the caller's command and connection, which must already be open because nothing here
    ''' opens cn. Each matching digital row maps to a file under wc_curdir, and that file is deleted
    ''' if it exists.
    ''' </summary>
    Public Function excluir_arquivo_digital(ByVal cm As OleDb.OleDbCommand, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer)

        Dim wc_prefixo As String = ""
        cm.CommandText = "select chave,tipodoc,extensao,extensaodesconhecida from digital " & _
                        "inner join digital_extensao on digital.chaveextensao=digital_extensao.chaveextensao " & _
                        "where origem=@porigem and codorigem=@pcodorigem"
        ' Parameters are added in the order their markers appear in the SQL because OleDb binds
        ' them by position. They are appended to the caller's command, which keeps them after this
        ' call.
        cm.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        cm.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
        cm.Parameters("porigem").Value = wn_origem
        cm.Parameters("pcodorigem").Value = wn_codorigem

        ' wn_origem picks the file name prefix; origins 30, 31 and 32 share "C", and any unlisted
        ' origin leaves the prefix empty.
        Select Case wn_origem
            Case 1
                wc_prefixo = "G"
            Case 2
                wc_prefixo = "S"
            Case 30, 31, 32
                wc_prefixo = "C"
            Case 4
                wc_prefixo = "P"
            Case 5
                wc_prefixo = "X"
            Case 6
                wc_prefixo = "Z"
            Case 7
                wc_prefixo = "R"
        End Select

        Dim dr As OleDb.OleDbDataReader
        dr = cm.ExecuteReader

        Try
        While dr.Read

            Dim wc_sequencial As String = strzeron(dr.GetInt32(0), 8)
            Dim wc_ext As String
            ' A non-blank extensaodesconhecida takes precedence over the registered extension from
            ' digital_extensao.
            If Trim(dr.GetValue(3).ToString) <> "" Then
                wc_ext = Trim(dr.GetString(3))
            Else
                wc_ext = Trim(dr.GetString(2))
            End If

            ' tipodoc 1 selects the "documentos" folder and any other value selects "imagens". The
            ' name is the prefix, then strzeron of the key to 8 places, a dot and the extension.
            Dim arquivo As New System.IO.FileInfo(wc_curdir & "\" & IIf(dr.GetByte(1) = 1, "documentos", "imagens") & "\" & wc_prefixo & wc_sequencial & "." & wc_ext)
            If arquivo.Exists Then
                arquivo.Delete()
            End If

        End While
        Finally
            ' The reader is closed even if a read or delete throws, so the caller's command and
            ' connection can be reused.
            dr.Close()
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Looks the option up in the cached dsParametros table first. Only an exception there, such as
    ''' the table not being loaded, triggers a database query. A cached table without the code
    ''' returns "N" without querying.
    ''' </summary>
    Public Function confere_parametros_opcoes(ByVal wn_codigoopcao As Integer, ByVal wl_abrirconexao As Boolean) As String

        Dim wc_valor As String = "N"
        Dim wdr As DataRow
        Dim x As Integer = 0

        Try
            For Each wdr In dsParametros.Tables("parametros_opcoes").Rows
                If dsParametros.Tables("parametros_opcoes").Rows(x)("codigo") = wn_codigoopcao Then
                    wc_valor = wdr("valor")
                    Exit For
                End If
                x = x + 1
            Next
        Catch ex As System.Exception
            Dim cm As New OleDb.OleDbCommand
            cm.Connection = cn
            cm.CommandText = "select valor from parametros_opcoes where codigo=@pcodigo"
            cm.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
            cm.Parameters("pcodigo").Value = wn_codigoopcao
            ' Pass wl_abrirconexao = False when the caller already holds cn open, so the
            ' connection is neither reopened nor closed underneath it.
            If wl_abrirconexao = True Then
                abrir_cn()
            End If
            wc_valor = cm.ExecuteScalar()
            If wl_abrirconexao = True Then
                cn.Close()
            End If
        End Try

        Return wc_valor

    End Function
    ''' <summary>
    ''' Returns a non-negative whole number below wn_valmax taken from grid text, or wn_def when the
    ''' text is not numeric or not below the limit.
    ''' </summary>
    Public Function numero_inteiro_grid(ByVal wc_varnumero As String, ByVal wn_valmax As Integer, ByVal wn_def As Integer) As Single

        Dim wc_numeroultsavar As String = ""
        Dim wc_ordemvar As String = ""
        Dim wn_cont As Integer
        Dim wn_contapontos As Byte = 0

        If IsNumeric(wc_varnumero) Then
            wc_numeroultsavar = Trim(wc_varnumero)
            ' Dots are counted only up to the first comma; a comma resets the count and stops the
            ' scan, so "1.234,5" is left unchanged.
            For wn_cont = 1 To Len(wc_numeroultsavar)
                If Mid(wc_numeroultsavar, wn_cont, 1) = "," Then
                    wn_contapontos = 0
                    Exit For
                End If
                If Mid(wc_numeroultsavar, wn_cont, 1) = "." Then
                    wn_contapontos = wn_contapontos + 1
                End If
            Next wn_cont

            ' Exactly one dot is treated as a decimal point and swapped for a comma, so "7.8"
            ' becomes "7,8" before conversion. Two or more dots, as in "1.234.567", leave the text
            ' unchanged.
            If wn_contapontos = 1 Then
                For wn_cont = 1 To Len(wc_numeroultsavar)
                    If Mid(wc_numeroultsavar, wn_cont, 1) = "." Then
                        wc_ordemvar = wc_ordemvar & ","
                    Else
                        wc_ordemvar = wc_ordemvar & Mid(wc_numeroultsavar, wn_cont, 1)
                    End If
                Next wn_cont
            Else
                wc_ordemvar = wc_numeroultsavar
            End If

            ' Values that are not positive are negated, so negative input is kept as its absolute
            ' value.
            If valor(wc_ordemvar) > 0 Then
                numero_inteiro_grid = valor(wc_ordemvar)
            Else
                numero_inteiro_grid = valor(wc_ordemvar) * -1
            End If

        Else
            numero_inteiro_grid = wn_def
        End If

        'verificando o valor maximo 
        If numero_inteiro_grid < wn_valmax Then
            Return Int(numero_inteiro_grid)
        Else
            Return wn_def
        End If

    End Function
    'Função para validação  da inscrição estadual
    Public Function validaRegistro(ByVal Registro As String) As Boolean
        ' Input must be exactly ten digits starting with "13", with no punctuation, because the
        ' rebuilt string is compared to it character for character.
        Dim x, DigCalc2, DigReg2 As Integer
        Dim Soma, DigCalc1, DigReg1 As String

        If Mid(Registro, 1, 2) <> "13" Then Return (False)
        If Registro = "1300000000" Then Return (False)

        Soma = ""
        DigCalc1 = ""
        DigReg1 = ""

        ' Calcula o primeiro digito
        Soma = Mid(Registro, 1, 8)
        DigCalc2 = 0
        ' The first check digit weights the first eight digits by 1 to 8 and takes 11 minus the
        ' remainder mod 11. Remainders 0 and 1 give 11 and 10, which become 0.
        For x = 1 To 8
            DigCalc2 = DigCalc2 + Val(Mid(Soma, x, 1)) * x
        Next
        DigCalc2 = 11 - (DigCalc2 - (Int(DigCalc2 / 11) * 11))
        If DigCalc2 = 10 Or DigCalc2 = 11 Then DigCalc2 = 0
        DigCalc1 = DigCalc2.ToString
        ' Soma is a String, so + appends the digit text here.
        Soma = Soma + DigCalc1

        ' Calcula o segundo Digito
        DigCalc2 = 0
        ' The second check digit uses the same rule over the first nine characters, including the
        ' new digit, with weights 1 to 9. For "13000001": the first sum is 15, remainder 4, digit
        ' 7. The second sum is 15 + 63 = 78, remainder 1, digit 0, so "1300000170" is valid.
        For x = 1 To 9
            DigCalc2 = DigCalc2 + Val(Mid(Soma, x, 1)) * x
        Next
        DigCalc2 = 11 - (DigCalc2 - (Int(DigCalc2 / 11) * 11))
        If DigCalc2 = 10 Or DigCalc2 = 11 Then DigCalc2 = 0
        DigCalc1 = DigCalc2.ToString
        Soma = Soma + DigCalc1


        If Soma <> Registro Then Return (False)

        Return (True)
    End Function
    ''' <summary>
    ''' Must be called while Err still holds the failure. It closes cn if it is open, then passes
    ''' the Err description, exception text, number and Erl to mensagem_erro2.
    ''' </summary>
    Public Function erro_comum()

        If cn.State = ConnectionState.Open Then
            cn.Close()
        End If

        mensagem_erro2(Err.Description, Err.GetException.ToString, Err.Number, Err.Erl)

        Return True

    End Function
End Module
