Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ' NOVA and 2017 layouts carry the same proponent block ("Tipo pessoa:", "PROPONENTE", "Nome:", "CPF:"), as their header readers show.
    Public Function carregar_cliente_05118_nova() As Boolean
        Return carregar_cliente_05118_2017()
    End Function

    ' The old layout reads the fields its text shares with the newer label layout; the vehicle description comes from the header reader.
    Public Function carregar_proposta_05118() As Boolean
        Return carregar_proposta_05118_nova()
    End Function

    Public Function carregar_proposta_05118_endosso() As Boolean
        Return carregar_proposta_05118_nova()
    End Function

    Public Function carregar_financeiro_05118() As Boolean
        Return carregar_financeiro_05118_nova()
    End Function

    Public Function carregar_financeiro_05118_endosso() As Boolean
        If Not carregar_financeiro_05118_nova() Then Return False
        ajusta_financeiro_endosso(premio_negativo("Valor Líquido:"))
        Return True
    End Function

    ' The web layout has the client labels of the desktop one; the document number and its nature come from "CPF/CNPJ:" and "Natureza Doc.:".
    Public Function carregar_cliente_05312_web() As Boolean
        If Not carregar_cliente_05312() Then Return False
        Try
            With dsImportaMemoria.cliente.Rows(0)
                If my_trim(stImporta.cpfcnpj) <> "" Then .Item(IIf(stImporta.pessoa = "F", "cpf", "cnpj")) = my_trim(stImporta.cpfcnpj)
                Dim Linha As Integer = verifica_linha_texto(TextBox1, "Natureza Doc.:")
                If Linha <> 0 And stImporta.pessoa = "F" Then
                    Select Case UCase(my_trim(conteudo_linha_apostexto(TextBox1.Lines(Linha), "Natureza Doc.:")))
                        Case "CLASSE", "DOC.CLASSE", "DOC CLASSE", "DOCUMENTO D" : .Item("tipodoc") = 3
                        Case "RNE", "R.N.E." : .Item("tipodoc") = 2
                        Case Else : .Item("tipodoc") = 1
                    End Select
                End If
            End With
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' Desktop and web layouts share the premium and payment labels ("LÍQUIDO (AUTO+RCF+APP):", "Quant. Parcelas:", "FORMAS DE COBRANÇA").
    Public Function carregar_financeiro_05312() As Boolean
        Return carregar_financeiro_05312_web()
    End Function

    Public Function carregar_financeiro_05312_endosso() As Boolean
        If Not carregar_financeiro_05312_web() Then Return False
        ajusta_financeiro_endosso(premio_negativo("(AUTO+RCF+APP):"))
        Return True
    End Function

    ' True when the value after the label starts with a minus sign (a premium to be returned).
    Private Function premio_negativo(ByVal wc_rotulo As String) As Boolean
        Dim Linha As Integer = verifica_linha_texto(TextBox1, wc_rotulo)
        If Linha = 0 Then Return False
        Dim wc_valor As String = my_trim(conteudo_linha_apostexto(my_trim(conteudo_linha(TextBox1, Linha)), wc_rotulo))
        If InStr(wc_valor, "R$") > 0 Then wc_valor = my_trim(conteudo_linha_apostexto(wc_valor, "R$"))
        Return Mid(wc_valor, 1, 1) = "-"
    End Function

    ' A returned premium is a restitution (movement 2), carried with positive values as in the other endorsement loaders.
    Private Sub ajusta_financeiro_endosso(ByVal wl_restituicao As Boolean)
        If Not wl_restituicao Then Return
        dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
        For Each dr As DataRow In dsImportaMemoria.parcelas.Rows
            If Not IsDBNull(dr.Item("valor")) Then dr.Item("valor") = Math.Abs(CDbl(dr.Item("valor")))
        Next
        With dsImportaMemoria.premios.Rows(0)
            If Not IsDBNull(.Item("premioliquido")) Then .Item("premioliquido") = Math.Abs(CDbl(.Item("premioliquido")))
        End With
    End Sub

End Class
