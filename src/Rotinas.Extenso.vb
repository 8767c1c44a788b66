' Converts a month number into its Portuguese name, and a monetary amount into Brazilian
' Portuguese words in reais and centavos. Extenso splits the amount into a whole part and rounded
' cents, chooses the singular, plural or zero wording, and hands the whole part to getInteger and
' the cents to getDecimal. getInteger is recursive: it breaks a number into billions, millions,
' thousands and hundreds, and spells each group with the same function. Every non-empty piece ends
' with a space, so callers append unit words such as "Reais" or "Mil" directly. Any exception
' turns the result of that call into an empty string.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports TwainLib
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraNavBar
Imports System.Web
Imports System.Web.Mail
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler.Reporting

Partial Module Rotinas

    ''' <summary>
    ''' Maps 1 to 12 onto month names; any other value, such as 0 or 13, returns an empty string, so
    ''' callers must check for it.
    ''' </summary>
    Public Function mes_extenso(ByVal wn_mes As Integer) As String
        'recuperra a descrição do mês

        Select Case (wn_mes)
            Case 1
                Return "Janeiro"
            Case 2
                Return "Fevereiro"
            Case 3
                Return "Março"
            Case 4
                Return "Abril"
            Case 5
                Return "Maio"
            Case 6
                Return "Junho"
            Case 7
                Return "Julho"
            Case 8
                Return "Agosto"
            Case 9
                Return "Setembro"
            Case 10
                Return "Outubro"
            Case 11
                Return "Novembro"
            Case 12
                Return "Dezembro"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Gera o extenso de valores em reais
    '''  </summary>
    ''' <param name="number">Numero a ser gerado</param>
    ''' <returns>String com o texto</returns>
    Public Function Extenso(ByVal number As Decimal) As String
        Dim intCents As Integer
        Dim str As String
        Try
            'separa a parte inteira da parte de centavos
            intCents = Math.Round((number - Int(number)) * 100, MidpointRounding.ToEven)
            number = Int(number)
            ' Rounding can reach 100: 1.995 gives 99.5, which rounds to 100. Carrying it into the
            ' whole part yields "Dois Reais" and keeps the cents within the 1 to 99 that
            ' getDecimal spells.
            If intCents = 100 Then
                number = number + 1
                intCents = 0
            End If
            ' The pieces already end with a space, so unit words follow with no separator. For
            ' example, 21.50 gives "Vinte e Um Reais e Cinquenta Centavos", and a whole part of 0
            ' drops the reais clause.
            If intCents > 0 Then
                If number = 1 Then
                    str = "Um Real e " & getDecimal(intCents) & "Centavos"
                ElseIf number = 0 Then
                    str = getDecimal(intCents) & "Centavos"
                Else
                    str = getInteger(number) & "Reais e " & getDecimal(intCents) & "Centavos"
                End If
            Else
                If number = 1 Then
                    str = "Um Real"
                ElseIf number = 0 Then
                    ' This case is needed because getInteger(0) returns an empty string and would
                    ' leave only "Reais".
                    str = "Zero Reais"
                Else
                    ' A negative whole part comes back from getInteger with a leading "-", e.g. -5
                    ' gives "-Cinco Reais".
                    str = getInteger(number) & "Reais"
                End If
            End If
        Catch ex As Exception
            str = ""
        End Try
        Return str
    End Function
    ''' <summary>
    ''' Spells 1 to 99 for the cents. The Byte parameter means the argument must fit in 0 to 255. 0
    ''' and 100 to 255 give an empty string, and every other result ends with a space.
    ''' </summary>
    Public Function getDecimal(ByVal number As Byte) As String
        'gera a parte decimal do extenso
        Dim str As String
        Dim array1 As String()
        Dim array2 As String()
        Try

            Select Case number
                Case 0
                    str = ""
                Case 1 To 19
                    array1 = New String(18) {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", _
                    "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", _
                    "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    ' The index is shifted by one, so 1 reads element 0 and 19 reads element 18.
                    str = array1(number - 1) & " "
                Case 20 To 99
                    array2 = New String(7) {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", _
                                          "Noventa"}
                    ' The tens array starts at twenty, hence the index number\10-2. For 47 that
                    ' gives 2, "Quarenta", and the units are then spelled recursively, giving
                    ' "Quarenta e Sete ".
                    If (number Mod 10 = 0) Then
                        str = array2(number \ 10 - 2) & " "
                    Else
                        str = array2((number \ 10) - 2) & " e " & getDecimal(number Mod 10)
                    End If
                Case Else
                    str = ""
            End Select
        Catch ex As Exception
            str = ""
        End Try
        Return str
    End Function
    ''' <summary>
    ''' Floors the input, then spells it by range. Larger ranges split into a leading count and a
    ''' remainder, and call this function on both. The result is empty for zero and otherwise ends
    ''' with a space.
    ''' </summary>
    Public Function getInteger(ByVal number As Decimal) As String
        'gera a parte inteira do extenso
        Dim str As String
        Dim array1 As String()
        Dim array2 As String()
        Dim array3 As String()
        Dim resto As Decimal
        Try
            number = Int(number)
            Select Case number
                Case Is < 0
                    ' The sign comes first and the magnitude is then spelled by the same rules.
                    str = "-" & getInteger(-number)
                    Exit Select
                Case 0
                    ' Zero returns an empty string, so a zero remainder in a recursive call adds
                    ' nothing.
                    str = ""
                    Exit Select
                Case 1 To 19
                    array1 = New String(18) {"Um", "Dois", "Três", "Quatro", "Cinco", "Seis", "Sete", _
                                          "Oito", "Nove", "Dez", "Onze", "Doze", "Treze", _
                                          "Quatorze", "Quinze", "Dezesseis", "Dezessete", "Dezoito", "Dezenove"}
                    str = array1(CInt(number - 1)) & " "
                    Exit Select
                Case 20 To 99
                    array2 = New String(7) {"Vinte", "Trinta", "Quarenta", "Cinquenta", "Sessenta", "Setenta", "Oitenta", _
                                          "Noventa"}
                    If ((number Mod 10) = 0) Then
                        str = array2((CType(number, Int64)) \ 10 - 2) & " "
                    Else
                        str = array2((CType(number, Int64)) \ 10 - 2) & " e " & getInteger(number Mod 10)
                    End If
                    Exit Select
                ' Exactly 100 reads "Cem"; 101 to 199 use "Cento" instead.
                Case 100
                    str = "Cem "
                    Exit Select
                Case 101 To 999
                    array3 = New String(8) {"Cento", "Duzentos", "Trezentos", "Quatrocentos", "Quinhentos", "Seiscentos", _
                                          "Setecentos", "Oitocentos", "Novecentos"}
                    ' For 250, the index 250\100-1 = 1 gives "Duzentos", and the remainder 50 is
                    ' appended after " e ", giving "Duzentos e Cinquenta ".
                    If ((number Mod 100) = 0) Then
                        str = array3((CType(number, Int64)) \ 100 - 1) & " "
                    Else
                        str = array3((CType(number, Int64)) \ 100 - 1) & " e " & getInteger(number Mod 100)
                    End If
                    Exit Select
                Case 1000 To 1999
                    ' A remainder of up to 100 is joined with " e " and a larger one with a comma:
                    ' 1050 gives "Mil e Cinquenta ", and 1250 gives "Mil, Duzentos e Cinquenta ".
                    resto = (number Mod 1000)
                    If (resto = 0) Then
                        str = "Mil "
                    Else
                        If (resto <= 100) Then
                            str = "Mil e " & getInteger(number Mod 1000)
                        Else
                            str = "Mil, " & getInteger(number Mod 1000)
                        End If
                    End If
                ' The thousands count is spelled recursively: 25300 gives "Vinte e Cinco Mil,
                ' Trezentos ".
                Case 2000 To 999999
                    resto = (number Mod 1000)
                    If (resto = 0) Then
                        str = getInteger(number \ 1000) & "Mil "
                    Else
                        If (resto <= 100) Then
                            str = getInteger(number \ 1000) & "Mil e " & getInteger(number Mod 1000)
                        Else
                            str = getInteger(number \ 1000) & "Mil, " & getInteger(number Mod 1000)
                        End If
                    End If
                ' The leading count here is always 1, and getInteger(1) is "Um ", so every branch
                ' reads "Um Milhão".
                Case 1000000 To 1999999
                    resto = (number Mod 1000000)
                    If (resto = 0) Then
                        str = "Um Milhão "
                    Else
                        If (resto <= 100) Then
                            str = getInteger(number \ 1000000) & "Milhão e " & getInteger(number Mod 1000000)
                        Else
                            str = getInteger(number \ 1000000) & "Milhão, " & getInteger(number Mod 1000000)
                        End If
                    End If
                ' From two million up the plural "Milhões" is used, with the count spelled
                ' recursively, e.g. 3000000 gives "Três Milhões ".
                Case 2000000 To 999999999
                    resto = (number Mod 1000000)
                    If (resto = 0) Then
                        str = getInteger(number \ 1000000) & "Milhões "
                    Else
                        If (resto <= 100) Then
                            str = getInteger(number \ 1000000) & "Milhões e " & getInteger(number Mod 1000000)
                        Else
                            str = getInteger(number \ 1000000) & "Milhões, " & getInteger(number Mod 1000000)
                        End If
                    End If
                ' As with millions, the count here is always 1, so every branch starts with "Um
                ' Bilião".
                Case 1000000000 To 1999999999
                    resto = (number Mod 1000000000)
                    If (resto = 0) Then
                        str = "Um Bilião "
                    Else
                        If (resto <= 100) Then
                            str = getInteger(number \ 1000000000) & "Bilião e " & getInteger(number Mod 1000000000)
                        Else
                            str = getInteger(number \ 1000000000) & "Bilião, " & getInteger(number Mod 1000000000)
                        End If
                    End If
                ' This is reached only from two billion up, since negatives and smaller values
                ' match earlier cases. \ converts the Decimal to Long, so a value beyond Long's
                ' range throws and ends in the Catch.
                Case Else
                    resto = (number Mod 1000000000)
                    If (resto = 0) Then
                        str = getInteger(number \ 1000000000) & "Biliões "
                    Else
                        If (resto <= 100) Then
                            str = getInteger(number \ 1000000000) & "Biliões e " & getInteger(number Mod 1000000000)
                        Else
                            str = getInteger(number \ 1000000000) & "Biliões, " & getInteger(number Mod 1000000000)
                        End If
                    End If
            End Select
        Catch ex As Exception
            ' In a recursive call only this piece becomes empty, and the caller keeps
            ' concatenating the rest of its text.
            str = ""
        End Try
        Return str
    End Function

End Module
