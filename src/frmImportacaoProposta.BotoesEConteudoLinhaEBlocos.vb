' Lets the user pick a PDF and open it in the viewer the system associates with it, closes the
' form, opens help for it, and supplies text-parsing helpers for lines of text. The helpers trim
' their input with my_trim, then cut substrings, filter characters against an allowed set, or pick
' space-separated words by position. Several helpers build on conteudo_linha_apostexto and
' conteudo_linha_antestexto. Every helper that has a Try block returns an empty string (or 0) on
' any exception instead of throwing, so callers must read an empty result as "nothing found".
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub cmdBucarProposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBucarProposta.Click
        Try
            Dim wc_extensao As String

            ' The chosen path goes into the shared field wc_nomearquivo, which the second Try
            ' block uses after validation. Any exception while validating, such as Mid getting a
            ' start below 1 for a very short name, goes to erro_comum and stops the handler.
            OpenFileDialog1.InitialDirectory = nome_pasta_digital()
            OpenFileDialog1.Filter = "Documentos|*.PDF"
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.ShowDialog()

            If OpenFileDialog1.FileName = "" Then Exit Sub
            wc_nomearquivo = my_trim(OpenFileDialog1.FileName)

            ' Finds a three-character extension by checking for a dot four characters from the
            ' end, e.g. "C:\p\a.pdf" (length 10) has "." at 7, giving Mid(8,3) = "pdf". Otherwise
            ' it looks for a dot five from the end for a four-character extension.
            If Mid(wc_nomearquivo, Len(wc_nomearquivo) - 3, 1) = "." Then
                wc_extensao = (Mid(wc_nomearquivo, Len(wc_nomearquivo) - 2, 3))

            ElseIf Mid(wc_nomearquivo, Len(wc_nomearquivo) - 4, 1) = "." Then
                wc_extensao = (Mid(wc_nomearquivo, Len(wc_nomearquivo) - 3, 4))

            Else
                mensagem("Tipo de arquivo não reconhecido")
                Exit Sub
            End If

            ' The comparison ignores case, so both ".PDF" and ".pdf" pass, while a four-character
            ' extension always fails here.
            If UCase(wc_extensao) <> "PDF" Then
                mensagem("Tipo de arquivo não permitido.")
                Exit Sub
            End If

        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try


        Try

            ' Runs only when validation did not exit; the system's file association decides which
            ' program opens the file.
            Process.Start(wc_nomearquivo)

        Catch ex As Exception
            mensagem("Não foi possivel abrir o arquivo. Para abrir o arquivo você deve ter o Acrobat Reader instalado no computador.")
            Exit Try
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp must be set before Show so the help form knows which form asked for help.
        wc_formhelp = my_trim(Me.Name)
        frmHelp.Show()
    End Sub
    Public Function conteudo_linha_entretexto(ByVal wc_linha As String, ByVal wc_textoantes As String, ByVal wc_textodepois As String) As String
        Try

            wc_linha = my_trim(wc_linha)


            Dim wc_cadeia As String

            ' Takes what follows wc_textoantes, then what precedes wc_textodepois in that
            ' remainder, so the result is the text between the two markers.
            wc_cadeia = conteudo_linha_apostexto(wc_linha, wc_textoantes)
            wc_cadeia = conteudo_linha_antestexto(wc_cadeia, wc_textodepois, True)
            wc_cadeia = my_trim(wc_cadeia)

            Return (wc_cadeia)

        Catch ex As Exception
            Return ("")
        End Try


    End Function


    ''' <summary>
    ''' Returns the line from its first uppercase letter onward, e.g. "123 ABC" gives "ABC".
    ''' </summary>
    Public Function conteudo_linha_alfa(ByVal txtBox As String) As String
        Try
            Dim wc_cadeia As String
            Dim wn_inicio As Integer
            Dim i As Integer

            wc_cadeia = txtBox
            wc_cadeia = my_trim(wc_cadeia)

            ' If no letter is found (or the text is empty), wn_inicio stays 0, Mid throws for
            ' start 0, and the Catch returns "".
            wn_inicio = 0
            For i = 1 To wc_cadeia.Length
                If eh_alfa(Mid(wc_cadeia, i, 1)) = True Then
                    wn_inicio = i
                    Exit For
                End If
            Next

            conteudo_linha_alfa = my_trim(Mid(wc_cadeia, wn_inicio, Len(wc_cadeia) - wn_inicio + 1))

        Catch ex As Exception
            Return ("")
        End Try

    End Function

    Public Function eh_alfa(ByVal wc_char As String) As Boolean
        ' InStr is case-sensitive here, so lowercase and accented letters count as non-letters,
        ' and an empty wc_char makes InStr return 1, which counts as a letter.
        If InStr("ABCDEFGHIJKLMNOPQRSTUVXZWY", wc_char) <> 0 Then Return True
        Return False
    End Function


    ''' <summary>
    ''' Same scan as conteudo_linha_alfa but for the first digit: "Nº 4521-X" gives "4521-X", and
    ''' text with no digit gives "".
    ''' </summary>
    Public Function conteudo_linha_numero(ByVal txtBox As String) As String
        Try
            Dim wc_cadeia As String
            Dim wn_inicio As Integer
            Dim i As Integer

            wc_cadeia = txtBox
            wc_cadeia = my_trim(wc_cadeia)

            wn_inicio = 0
            For i = 1 To wc_cadeia.Length
                If eh_numero(Mid(wc_cadeia, i, 1)) = True Then
                    wn_inicio = i
                    Exit For
                End If
            Next

            conteudo_linha_numero = my_trim(Mid(wc_cadeia, wn_inicio, Len(wc_cadeia) - wn_inicio + 1))

        Catch ex As Exception
            Return ("")
        End Try

    End Function

    Public Function eh_numero(ByVal wc_char As String) As Boolean
        If InStr("1234567890", wc_char) <> 0 Then Return True
        Return False
    End Function


    ''' <summary>
    ''' Keeps only the characters of line wn_linha (zero-based index into TextBox.Lines) that appear
    ''' in wc_cadeia, in their original order. An index outside the lines throws and returns "".
    ''' </summary>
    Public Function conteudo_linha_caracteres_validos(ByVal txtBox As System.Windows.Forms.TextBox, ByVal wn_linha As Integer, ByVal wc_cadeia As String) As String

        Try
            Dim wc_cadeia_original, wc_retorno As String
            Dim i As Integer

            wc_cadeia_original = txtBox.Lines(wn_linha)
            wc_retorno = ""

            wc_cadeia_original = my_trim(wc_cadeia_original)

            ' e preciso ver qual caracter fica e qual vai fora
            For i = 1 To Len(wc_cadeia_original)
                ' Example: "R$ 1.234,56" with wc_cadeia "0123456789," yields "1234,56".
                If InStr(wc_cadeia, Mid(wc_cadeia_original, i, 1)) <> 0 Then wc_retorno += Mid(wc_cadeia_original, i, 1)
            Next

            Return (wc_retorno)

        Catch ex As Exception
            Return ("")
        End Try

    End Function


    ''' <summary>
    ''' String form of conteudo_linha_caracteres_validos: drops every character not in wc_cadeia
    ''' from the trimmed text.
    ''' </summary>
    Public Function conteudo_string_caracteres_validos(ByVal txtBox As String, ByVal wc_cadeia As String) As String

        Try
            Dim wc_cadeia_original, wc_retorno As String
            Dim i As Integer

            wc_cadeia_original = txtBox
            wc_retorno = ""

            wc_cadeia_original = my_trim(wc_cadeia_original)

            ' e preciso ver qual caracter fica e qual vai fora
            For i = 1 To Len(wc_cadeia_original)
                If InStr(wc_cadeia, Mid(wc_cadeia_original, i, 1)) <> 0 Then wc_retorno += Mid(wc_cadeia_original, i, 1)
            Next

            Return (wc_retorno)

        Catch ex As Exception
            Return ("")
        End Try

    End Function


    ''' <summary>
    ''' Returns the leading run of characters found in wc_cadeia, stopping at the first one that is
    ''' not, e.g. "123ABC" with digits gives "123".
    ''' </summary>
    Public Function conteudo_linha_enquanto_cadeia(ByVal txtBox As String, ByVal wc_cadeia As String) As String

        Try
            Dim wc_texto, wc_retorno As String
            Dim i As Integer

            wc_texto = txtBox
            wc_retorno = ""

            wc_texto = my_trim(wc_texto)

            ' e preciso ver qual caracter fica e qual vai fora
            For i = 1 To Len(wc_texto)
                If InStr(wc_cadeia, Mid(wc_texto, i, 1)) = 0 Then Exit For
                wc_retorno += Mid(wc_texto, i, 1)
            Next

            Return (wc_retorno)

        Catch ex As Exception
            Return ("")
        End Try

    End Function

    ''' <summary>
    ''' Walks from the right and stops at the first character not in wc_cadeia. Characters are
    ''' appended in the order read, so the trailing run comes back reversed: "AB123" with digits
    ''' gives "321".
    ''' </summary>
    Public Function conteudo_linha_enquanto_cadeia_inverso(ByVal txtBox As String, ByVal wc_cadeia As String) As String

        Try
            Dim wc_texto, wc_retorno As String
            Dim i As Integer

            wc_texto = txtBox
            wc_retorno = ""

            wc_texto = my_trim(wc_texto)

            ' e preciso ver qual caracter fica e qual vai fora
            For i = Len(wc_texto) To 1 Step -1
                If InStr(wc_cadeia, Mid(wc_texto, i, 1)) = 0 Then Exit For
                wc_retorno += Mid(wc_texto, i, 1)
            Next

            Return (wc_retorno)

        Catch ex As Exception
            Return ("")
        End Try

    End Function


    ''' <summary>
    ''' Returns the wn_bloco-th space-separated piece, handled for 1 to 10. A value below 1 returns
    ''' "", and a value above 10 acts as 10. Any exception also returns "", because wc_retorno is
    ''' only set after the last pass.
    ''' </summary>
    Public Function bloco_da_linha(ByVal wc_texto As String, ByVal wn_bloco As Integer) As String
        Dim wc_retorno, wc_resultado As String
        wc_retorno = "" : wc_resultado = ""
        wc_texto = my_trim(wc_texto)

        Try

            If wn_bloco >= 1 Then
                ' Each pass takes the piece before the first space, with a space appended so a
                ' final word still has one. It then keeps only what follows that piece, so the
                ' next pass starts on the following word.
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 2 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 3 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 4 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 5 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 6 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 7 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 8 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 9 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            If wn_bloco >= 10 Then
                wc_resultado = Me.conteudo_linha_antestexto(wc_texto + " ", " ", False)
                wc_texto = my_trim(Me.conteudo_linha_apostexto(wc_texto, wc_resultado))
            End If

            wc_retorno = my_trim(wc_resultado)

        Catch ex As Exception
        End Try
        Return (wc_retorno)
    End Function

    ''' <summary>
    ''' Returns everything before the last space, e.g. "RUA DAS FLORES" gives "RUA DAS". A single
    ''' word with no space gives "".
    ''' </summary>
    Public Function tirar_ultimo_bloco(ByVal wc_texto As String) As String
        Try
            Dim ii_len, i As Integer
            Dim wc_resultado As String
            wc_resultado = ""

            wc_texto = my_trim(wc_texto)

            ii_len = Len(wc_texto)

            For i = ii_len To 1 Step -1
                If Mid(wc_texto, i, 1) = " " Then
                    wc_resultado = Mid(wc_texto, 1, i - 1)
                    Exit For
                End If
            Next

            Return (wc_resultado)
        Catch ex As Exception
            Return ("")
        End Try

    End Function

    ''' <summary>
    ''' Returns everything after the last space, e.g. "RUA DAS FLORES" gives "FLORES". A text with
    ''' no space gives "", not the whole word. With no As clause the return type is Object.
    ''' </summary>
    Public Function ultimo_bloco(ByVal wc_texto As String)
        Try

            Dim ii_len, i As Integer
            Dim wc_resultado As String
            wc_resultado = ""

            wc_texto = my_trim(wc_texto)

            ii_len = Len(wc_texto)

            For i = ii_len To 1 Step -1
                If Mid(wc_texto, i, 1) = " " Then
                    wc_resultado = Mid(wc_texto, (i + 1), ii_len - i)
                    Exit For
                End If
            Next
            Return (wc_resultado)
        Catch ex As Exception
            Return ("")
        End Try
    End Function
    ''' <summary>
    ''' Returns the zero-based index of the second line that contains wc_texto, ignoring case. It
    ''' returns 0 when there are fewer than two matches; 0 cannot be a real second match, because a
    ''' first match must come before it.
    ''' </summary>
    Public Function verifica_linha_texto_segunda(ByVal txtBox As System.Windows.Forms.TextBox, ByVal wc_texto As String) As Integer
        Dim wc_conteudo As String
        Dim wn_retorno As Integer = 0
        Try

            Dim wn_count As Integer = 1


            For i = 0 To txtBox.Lines.Length - 1
                wc_conteudo = txtBox.Lines(i)

                ' An empty wc_texto makes InStr return 1 for every line, so any box with two or
                ' more lines returns 1.
                If InStr(UCase(wc_conteudo), UCase(wc_texto)) <> 0 Then
                    If wn_count = 1 Then
                        wn_count = 2
                    Else
                        wn_retorno = i
                        Exit For
                    End If
                End If
            Next

        Catch ex As Exception

        End Try

        Return (wn_retorno)
    End Function



End Class
