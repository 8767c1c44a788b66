' Shared helpers for forms: locating a value's position in a DataSet table, ComboBox or ListBox,
' checking row existence through the module's cn connection, shifting dates by a day count, a
' month or a year, and turning text, dates and amounts into strings. The date helpers rebuild
' dates from day/month/year text slices, taking characters 1-2, 4-5 and 7-10. Both lookup queries
' bind the searched value as an integer parameter but splice the table and column names into the
' SQL text.
Imports System.Data.OleDb

Module Rotinas

    ''' <summary>
    ''' Returns the index of the first row whose wc_campo equals wn_codigo, searching the first
    ''' table when wc_tabela is empty. A miss also returns 0, so it cannot be told apart from a
    ''' match on row 0.
    ''' </summary>
    Function posiciona_combo_dataset(ByVal dsAuxTable As DataSet, ByVal wc_tabela As String, ByVal wc_campo As String, ByVal wn_codigo As Integer) As Integer

        Dim wi As Integer

        If wc_tabela = "" Then
            For wi = 0 To dsAuxTable.Tables(0).Rows.Count - 1
                If wn_codigo = dsAuxTable.Tables(0).Rows(wi).Item(wc_campo) Then
                    Return wi
                End If
            Next
        Else
            For wi = 0 To dsAuxTable.Tables(wc_tabela).Rows.Count - 1
                If wn_codigo = dsAuxTable.Tables(wc_tabela).Rows(wi).Item(wc_campo) Then
                    Return wi
                End If
            Next
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Always opens cn through abrir_cn and closes it again; True when the select finds at least
    ''' one row.
    ''' </summary>
    Public Function verifica_utilizacao(ByVal wc_nometabela As String, ByVal wc_nomecampo As String, ByVal pVar As Integer) As Boolean

        Dim cmdExiste As New OleDbCommand
        Dim drExiste As OleDbDataReader
        cmdExiste.Connection = cn
        cmdExiste.CommandText = "select top 1 " & wc_nomecampo & " from " & wc_nometabela & " where " & wc_nomecampo & "=@pVar"
        cmdExiste.Parameters.Add("pVar", OleDbType.Integer)
        cmdExiste.Parameters("pVar").Value = pVar
        abrir_cn()
        drExiste = cmdExiste.ExecuteReader
        If drExiste.Read Then
            cn.Close()
            Return True
        End If
        cn.Close()
        Return False

    End Function

    ''' <summary>
    ''' With wl_abrir False the caller must already have cn open, and it stays open afterwards.
    ''' </summary>
    Public Function verifica_existe(ByVal wc_nometabela As String, ByVal wc_nomecampo As String, ByVal pVar As Integer, ByVal wl_abrir As Boolean) As Boolean

        Dim cmdExiste As New OleDbCommand
        Dim drExiste As OleDbDataReader
        cmdExiste.Connection = cn
        cmdExiste.CommandText = "select top 1 " & wc_nomecampo & " from " & wc_nometabela & " where " & wc_nomecampo & "=@pVar"
        cmdExiste.Parameters.Add("pVar", OleDbType.Integer)
        cmdExiste.Parameters("pVar").Value = pVar
        If wl_abrir Then
            abrir_cn()
        End If
        drExiste = cmdExiste.ExecuteReader
        If drExiste.Read Then
            verifica_existe = True
        Else
            verifica_existe = False

        End If
        ' The reader is closed in both branches so that a connection left open can run another
        ' command.
        drExiste.Close()
        If wl_abrir Then
            cn.Close()
        End If
        Exit Function

    End Function

    ''' <summary>
    ''' Type 1 gives Arial 8 regular; any other value gives Arial 9 bold.
    ''' </summary>
    Function estilo_grid(ByVal wn_tipo As Byte) As DataGridViewCellStyle

        Dim xDataGridViewCellStyle As New DataGridViewCellStyle

        Dim xFonte As Font
        If wn_tipo = 1 Then
            xFonte = New Font("Arial", 8, FontStyle.Regular)
        Else
            xFonte = New Font("Arial", 9, FontStyle.Bold)
        End If


        xDataGridViewCellStyle.Font = xFonte

        Return xDataGridViewCellStyle

    End Function

    ''' <summary>
    ''' Adds a fixed 30 days, so 31/01 gives 02/03 (or 01/03 in a leap year), unlike maisummes,
    ''' which keeps the day of the month.
    ''' </summary>
    Function mais30dias(ByVal wd_data As Date) As Date
        Dim wd_retorno As Date
        wd_retorno = DateAdd(DateInterval.Day, 30, wd_data)
        Return wd_retorno
    End Function

    ''' <summary>
    ''' Keeps the day of the month where the target month allows it: 15/12/2023 gives 15/01/2024,
    ''' and 31/01/2023 gives 28/02/2023.
    ''' </summary>
    Function maisummes(ByVal wd_data As Date) As Date
        Dim wc_dataformatada As String
        Dim wc_dianovo As String
        wc_dataformatada = formatdate(wd_data)

        Dim wn_ano, wn_mes As Integer
        Dim wc_ano, wc_mes, wc_dia As String
        wn_ano = Mid(wc_dataformatada, 7, 4)
        wn_mes = Mid(wc_dataformatada, 4, 2)
        If wn_mes = 12 Then
            wn_mes = 1
            wn_ano = wn_ano + 1
        Else
            wn_mes = wn_mes + 1
        End If
        wc_dia = Mid(wc_dataformatada, 1, 2)
        wc_ano = Trim(Str(wn_ano))
        wc_ano = strzero(wc_ano, 4)
        wc_mes = Trim(Str(wn_mes))
        wc_mes = strzero(wc_mes, 2)
        ' Day 29-31 landing in February falls back to 29/02 when that date is valid for the year,
        ' otherwise to 28/02.
        If (wc_dia = "29" Or wc_dia = "30" Or wc_dia = "31") And wc_mes = "02" Then
            If IsDate("29/02/" & wc_ano) Then
                wc_dianovo = "29/02/" & wc_ano
            Else
                wc_dianovo = "28/02/" & wc_ano
            End If
        Else
            wc_dianovo = wc_dia & "/" & wc_mes & "/" & wc_ano
            ' Only day 31 can overflow outside February, so 31/03 becomes 30/04.
            If (wc_dia = "31") AndAlso (Not IsDate(wc_dianovo)) Then
                wc_dianovo = "30/" & wc_mes & "/" & wc_ano
            End If
        End If
        Return CDate(wc_dianovo)

    End Function

    ''' <summary>
    ''' Moves to the same day next year; 29/02/2024 gives 28/02/2025 because 29/02/2025 fails
    ''' IsDate.
    ''' </summary>
    Function maisumano(ByVal wd_data As Date) As Date
        Dim wn_ano As Integer
        Dim wc_ano As String
        wn_ano = Mid(Format(wd_data, "dd/MM/yyyy"), 7, 4)
        wn_ano = wn_ano + 1
        wc_ano = Trim(Str(wn_ano))
        wc_ano = strzeron(wc_ano, 4)

        If (Microsoft.VisualBasic.Day(wd_data) = 29 Or
            Microsoft.VisualBasic.Day(wd_data) = 30 Or
            Microsoft.VisualBasic.Day(wd_data) = 31) And
            Microsoft.VisualBasic.Month(wd_data) = 2 Then
            If IsDate("29/02/" & wc_ano) Then
                maisumano = CDate("29/02/" & wc_ano)
            Else
                maisumano = CDate("28/02/" & wc_ano)
            End If
        Else
            ' The first six characters carry "dd/MM/", to which the new year is appended.
            maisumano = CDate(Mid(Format(wd_data, "dd/MM/yyyy"), 1, 6) & wc_ano)
        End If

    End Function


    ''' <summary>
    ''' Reads text with "." as the thousands mark and "," as the decimal mark, so "1.234,5" yields
    ''' "1234.5" or "1234,5" depending on the culture CStr formats with.
    ''' </summary>
    Function valor(ByVal wc_var As String) As String

        If wc_var = "" Then
            Return "0"
        End If
        wc_var = Trim(wc_var)
        Dim wc_decimal As String
        Dim wc_inteiro As String
        Dim wc_teste As String = ""
        Dim wn_contador As Integer = 1
        Dim wl_negativo As Boolean
        Dim wn_tamint As Byte
        Dim wn_tamdecimal As Byte
        Dim wn_tambruto As Byte
        Dim wn_div As Double
        Dim wn_pos As Byte
        Dim wn_casa As Byte

        For wn_pos = wn_contador To Len(wc_var)
            If (Mid(wc_var, wn_pos, 1) <> ".") Then
                wc_teste = wc_teste & Mid(wc_var, wn_pos, 1)
            End If
        Next wn_pos
        wc_var = wc_teste
        If (Mid(wc_var, 1, 1) = "-") Then
            wl_negativo = True
        Else
            wl_negativo = False
        End If
        wn_pos = InStr(wc_var, ",")
        If (wn_pos = 0) Then
            ' Without a comma the text is returned with its dots removed, as in "1.234" giving
            ' "1234".
            Return (Trim(wc_var))
        End If

        wc_inteiro = Mid(wc_var, 1, wn_pos - 1)
        wn_tambruto = Len(wc_var)
        wn_tamint = Len(wc_inteiro)
        wn_tamdecimal = wn_tambruto - wn_tamint - 1
        If (wn_tamdecimal = 0) Then
            Return (Trim(wc_inteiro))
        End If
        wc_decimal = Mid(wc_var, wn_pos + 1, wn_tamdecimal)
        wn_div = 1.0
        For wn_casa = 1 To wn_tamdecimal
            wn_div = wn_div * 10.0
        Next wn_casa
        If wl_negativo Then
            ' Val of "-1" is already negative, so the fraction is negated too: "-1,5" gives -1 +
            ' (5/10)·-1 = -1.5.
            Return CStr(Val(wc_inteiro) + (Val(wc_decimal) / wn_div) * -1)
        Else
            Return CStr(Val(wc_inteiro) + (Val(wc_decimal) / wn_div))
        End If

    End Function

    ''' <summary>
    ''' Always returns True after showing the message.
    ''' </summary>
    Function mensagem(ByVal wc_mensagem As String)

        MsgBox(wc_mensagem, MsgBoxStyle.Exclamation, "Atenção!")
        Return True

    End Function

    Function mensagem_erro(ByVal wc_mensagem As String, ByVal wn_numeroerro As Integer)

        MsgBox("Não foi possível executar a operação. O erro gerado foi: " & vbCr & vbCr & wc_mensagem, MsgBoxStyle.Critical, "Atenção!")
        Return True

    End Function

    ''' <summary>
    ''' An empty value selects the first item, so the combo needs at least one item.
    ''' </summary>
    Function posiciona_combos(ByVal auxc1 As System.Windows.Forms.ComboBox, ByVal auxvalor As Object) As Object

        Dim wi As Integer
        Dim al_temvalor As Boolean

        If auxvalor.ToString = "" Then
            auxc1.SelectedIndex = 0
            Return True
        End If

        al_temvalor = False

        For wi = 0 To auxc1.Items.Count - 1
            ' Each item is selected in turn to read its Text, so selection events fire while the
            ' loop searches.
            auxc1.SelectedIndex = wi
            If auxc1.Text = auxvalor.ToString Then
                al_temvalor = True
                Exit For
            End If
        Next wi
        If Not al_temvalor Then
            ' If no item matches, the selection is cleared and the value is shown as free text.
            auxc1.SelectedIndex = -1
            auxc1.Text = auxvalor.ToString
        End If
        Return True

    End Function

    ''' <summary>
    ''' Builds a year, month, day string from the slices, e.g. 05/03/2024 becomes "20240305".
    ''' </summary>
    Function dtos_data(ByVal wd_data As Date) As String

        Dim wa_data = formatdate(wd_data)

        Return Mid(wa_data, 7, 4) & Mid(wa_data, 4, 2) & Mid(wa_data, 1, 2)

    End Function

    Function dtos_valor(ByVal wn_valor As Double) As String

        ' Cents are subtracted from 99999999 so that larger amounts give smaller keys: 12.34 gives
        ' 1234, then 99998765, passed to strzeron with width 10.
        wn_valor = Math.Truncate((wn_valor * 100))
        wn_valor = 99999999 - wn_valor
        Return strzeron(wn_valor, 10)

    End Function

    ''' <summary>
    ''' Returns the index of the first matching item, which is left selected; on a miss it returns 0
    ''' while the last item stays selected.
    ''' </summary>
    Function posiciona_list_combos(ByVal auxlist As System.Windows.Forms.ListBox, ByVal auxvalor As Object) As Integer

        Dim wi As Integer

        For wi = 0 To auxlist.Items.Count - 1
            auxlist.SelectedIndex = wi
            If auxlist.Text = auxvalor.ToString Then
                Return wi
            End If
        Next wi

        Return 0

    End Function

End Module
