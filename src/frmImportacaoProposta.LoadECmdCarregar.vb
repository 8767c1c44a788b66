' Loads an insurance proposal pasted from the clipboard into the form and hands it to the import
' routine that matches its text. On load, the in-memory dataset, the confirmation flag and the
' file name are reset, and text already held in stImporta is shown again when stImporta.ramo is
' filled. cmdCarregar_Click copies the clipboard text into stImporta.texto and TextBox1. It then
' tests marker strings in a fixed order and runs the first matching importar_auto_* routine
' followed by preencher_lbl, setting stImporta.tipoproposta and stImporta.versao along the way.
' Documents that match nothing, and unsupported endorsements, are answered with a message, and in
' most of those branches the previous text is put back.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the import state each time the form opens, so nothing from an earlier import carries
    ''' into this session except the text kept in stImporta.
    ''' </summary>
    Private Sub frmImportacaoProposta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wl_tokionovocomformatoendosso = False

        Try
            ' Clears the rows left in memory by a previous import before anything new can be
            ' loaded.
            dsImportaMemoria.Clear()

            stImporta.confirma = False

            ' The DBNull test comes first so that my_trim is only applied to a real value; an
            ' empty or blank ramo leaves TextBox1 and the labels untouched.
            If IsDBNull(stImporta.ramo) = False Then

                If my_trim(stImporta.ramo) <> "" Then
                    TextBox1.Text = stImporta.texto

                    preencher_lbl()

                End If
            End If

            ' Clearing the file name here means any later use of wc_nomearquivo starts from an
            ' empty value rather than one from an earlier session.
            wc_nomearquivo = ""

        Catch ex As Exception
            erro_comum()
        End Try

    End Sub

    Private Sub cmdCarregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCarregar.Click

        Dim wc_texto_de_antes, wc_texto1 As String

        Dim wi_linha As Integer

        Try

            ' Kept so a rejected document can be undone by putting the previous text back into
            ' stImporta.texto and the text box. An exception from an importer also gets that
            ' restore before erro_comum.
            wc_texto_de_antes = stImporta.texto

            ' If the clipboard holds no text, GetData returns Nothing; the marker tests below then
            ' run on an empty text box and normally end in the rejection branch.
            stImporta.texto = System.Windows.Forms.Clipboard.GetDataObject.GetData(DataFormats.Text)

            ' Every detection helper below reads TextBox1 rather than stImporta.texto, so the text
            ' box must be filled before the Select Case.
            TextBox1.Text = stImporta.texto

            ' Select Case True runs only the first Case whose test is True, so the order of the
            ' cases decides which importer wins when a text carries several markers. VB's And and
            ' Or do not short-circuit, so every helper call in a test is evaluated.
            Select Case True

                Case verificar_texto_existe(TextBox1, "PROPOSTA DE SEGURO DE AUTOMÓVEL", 0) And verificar_texto_existe(TextBox1, "61.198.164/0001-60", 1)
                    'porto seguro - kit
                    importar_auto_porto()
                    preencher_lbl()

                Case verificar_texto_existe(TextBox1, "PROPOSTA DE SEGURO DE AUTOMÓVEL", 0) And verifica_linha_texto(TextBox1, "61.198.164/0001-60") <> 0
                    'porto seguro - kit
                    importar_auto_porto()
                    preencher_lbl()

                ' This case catches documents that carry this marker but fail the two tests above.
                ' Unless the second phrase is also found, nothing is imported and no message is
                ' shown.
                Case verifica_linha_texto(TextBox1, "61.198.164/0001-60") <> 0

                    If verifica_linha_texto(TextBox1, "PROPOSTA DE SEGUROS E AUTOMOVEL") <> 0 Then
                        importar_auto_porto_web()
                        preencher_lbl()
                    End If


                Case verificar_texto_existe(TextBox1, "PROPOSTA DE SEGURO DE AUTO", 0) And verificar_texto_existe(TextBox1, "92.682.038/0001", 3)
                    'bradesco - kit
                    If verificar_texto_existe(TextBox1, "Usuário", 2) Then
                        ' The web and kit layouts share the same header markers; only the word
                        ' found at position 2 tells them apart. The version is stored before
                        ' preencher_lbl runs.
                        importar_auto_bradesco_web()
                        stImporta.versao = "WEB"
                    Else
                        importar_auto_bradesco()
                        stImporta.versao = "KIT"
                    End If

                    preencher_lbl()
                    stImporta.tipoproposta = "NR"

                ' An endorsement needs all three markers. Only the vehicle-substitution type is
                ' accepted; any other type shows the rejection message and returns at once.
                Case verificar_texto_existe(TextBox1, "PROPOSTA DE ENDOSSO", 0) And verifica_linha_texto(TextBox1, "92.682.038/0001") <> 0 And verifica_linha_texto(TextBox1, "VEÍCULO:") <> 0
                    'bradesco - endosso
                    If verifica_linha_texto(TextBox1, "101. SUBSTITUICAO DE VEICULOS") = 0 Then

                        mensagem("O documento escolhido não pode ser importado.")
                        Return

                    End If

                    importar_auto_bradesco_endosso()
                    preencher_lbl()
                    stImporta.tipoproposta = "E"


                Case verificar_texto_existe(TextBox1, "33.448.150/0001", 0) Or verificar_texto_existe(TextBox1, "33.448.150/0001", 1)
                    'azul
                    wi_linha = verifica_linha_texto(TextBox1, "Azul Seguro Auto")

                    If wi_linha = 0 Then
                        wi_linha = verifica_linha_texto(TextBox1, "Azul Veículo")

                        If wi_linha = 0 Then
                            stImporta.texto = wc_texto_de_antes
                            TextBox1.Text = stImporta.texto

                            mensagem("O documento escolhido não pode ser importado.")

                            Return
                        End If

                    End If

                    wc_texto1 = my_trim(conteudo_linha(TextBox1, wi_linha + 1))

                    If wc_texto1 = "VIGÊNCIA" Then
                        'kit novo porto
                        importar_auto_azul_kitporto()

                        preencher_lbl()
                        stImporta.tipoproposta = "N"

                    Else
                        'kit antigo azul
                        importar_auto_azul_kitazul()
                        ' This path leaves stImporta.tipoproposta as it was before the click,
                        ' unlike the branch above, which sets it to "N".
                        preencher_lbl()

                    End If

                Case verificar_texto_existe(TextBox1, "033.448.150/0001", 3) Or verificar_texto_existe(TextBox1, "033.448.150/0001", 4)
                    'azul
                    If verificar_texto_existe(TextBox1, "PROPOSTA DE SEGUROS E AUTOMOVEL", 0) Then

                        importar_auto_azul_web()
                        preencher_lbl()

                    End If

                Case verifica_linha_texto(TextBox1, "61.074.175/0001-38") <> 0
                    'Caramuru Auto - mapfre (é a porto mesmo)

                    'Quatro blocos de proposta: AutoMais Fácil, AutoMais, AutoMais Caminhão e AutoMais Táxi.
                    stImporta.tipoproposta = ""

                    ' tipoproposta was just cleared to "" and works as a found/accepted flag. Four
                    ' headers are tried in order and only the first one found is examined. A
                    ' header line without ENDOSSO yields "NR". An ENDOSSO header is accepted as
                    ' "E" only when the next trimmed line reads exactly Substituição de Veículo.
                    wi_linha = verifica_linha_texto(TextBox1, "Proposta de Seguro Automais") 'procura cabeçalho AutoMais Fácil
                    If wi_linha <> 0 Then
                        If verificar_texto_existe(TextBox1, "ENDOSSO", wi_linha) = False Then
                            stImporta.tipoproposta = "NR"
                        Else
                            wc_texto1 = my_trim(conteudo_linha(TextBox1, wi_linha + 1))
                            If wc_texto1 = "Substituição de Veículo" Then
                                stImporta.tipoproposta = "E"
                            End If
                        End If
                    Else
                        ' Under this header, only endorsements can set tipoproposta. The next line
                        ' may also merely contain the substitution phrase
                        ' (verificar_texto_existe_string), whereas the other three headers require
                        ' an exact match.
                        wi_linha = verifica_linha_texto(TextBox1, "PROPOSTA DE SEGURO AUTOMAIS")
                        If wi_linha <> 0 Then
                            If verificar_texto_existe(TextBox1, "ENDOSSO", wi_linha) Then
                                wc_texto1 = my_trim(conteudo_linha(TextBox1, wi_linha + 1))
                                If wc_texto1 = "Substituição de Veículo" Then
                                    stImporta.tipoproposta = "E"
                                ElseIf verificar_texto_existe_string(wc_texto1, "Substituição de Veículo") Then
                                    stImporta.tipoproposta = "E"
                                End If
                            End If
                        Else
                            wi_linha = verifica_linha_texto(TextBox1, "Proposta de Seguro AutoMais Caminhão") 'procura cabeçalho AutoMais Caminhão
                            If wi_linha <> 0 Then
                                If verificar_texto_existe(TextBox1, "ENDOSSO", wi_linha) = False Then
                                    stImporta.tipoproposta = "NR"
                                Else
                                    wc_texto1 = my_trim(conteudo_linha(TextBox1, wi_linha + 1))
                                    If wc_texto1 = "Substituição de Veículo" Then
                                        stImporta.tipoproposta = "E"
                                    End If
                                End If
                            Else
                                wi_linha = verifica_linha_texto(TextBox1, "Proposta de Seguro AutoMais Táxi") 'procura cabeçalho AutoMais Táxi
                                If wi_linha <> 0 Then
                                    If verificar_texto_existe(TextBox1, "ENDOSSO", wi_linha) = False Then
                                        stImporta.tipoproposta = "NR"
                                    Else
                                        wc_texto1 = my_trim(conteudo_linha(TextBox1, wi_linha + 1))
                                        If wc_texto1 = "Substituição de Veículo" Then
                                            stImporta.tipoproposta = "E"
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' An empty value here means no header was found, or the endorsement was not a
                    ' vehicle substitution. In both cases the import is skipped and the earlier
                    ' text is restored.
                    If stImporta.tipoproposta <> "" Then
                        importar_auto_mapfre()
                        preencher_lbl()
                    Else
                        stImporta.texto = wc_texto_de_antes
                        TextBox1.Text = stImporta.texto

                        mensagem("O documento escolhido não pode ser importado.")
                    End If
                    'fim caramuru

                Case verificar_texto_existe(TextBox1, "HDI SEGUROS S.A.", 0)
                    'HDI
                    importar_auto_hdi()
                    preencher_lbl()


                ' This longer title is tested before the shorter SulAmérica phrases below, so the
                ' web layout gets its own importer rather than falling into the more general
                ' cases.
                Case verificar_texto_existe(TextBox1, "Proposta SulAmérica Auto - Cotador Auto Web", 0)
                    'SULAMERICA web
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_2017()
                    preencher_lbl()

                Case verificar_texto_existe(TextBox1, "sulamérica auto", 0)
                    'SULAMERICA
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica()
                    preencher_lbl()

                Case verificar_texto_existe(TextBox1, "Proposta SulAmérica Auto", 0)
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_novo()
                    preencher_lbl()

                Case verifica_linha_texto(TextBox1, "Proposta SulAmérica Auto") <> 0
                    'SULAMERICA
                    stImporta.tipoproposta = "NR"
                    importar_auto_sulamerica_novo()
                    preencher_lbl()

                ' An endorsement is imported only when the text contains Substituição. Without it
                ' this case matches, but nothing is imported and no message is shown.
                Case verifica_linha_texto(TextBox1, "Pedido de Endosso SulAmérica Auto") <> 0
                    'SULAMERICA
                    If verifica_linha_texto(TextBox1, "Substituição") <> 0 Then
                        stImporta.tipoproposta = "E"
                        importar_auto_sulamerica_novo()
                        preencher_lbl()
                    End If

                ' This broad test is the last SulAmérica check. Endorsements reaching it are split
                ' by the phrase found at position 1 or 0, and everything else is rejected with the
                ' earlier text restored.
                Case verificar_texto_existe(TextBox1, "SulAmérica Auto", 0)
                    'SULAMERICA
                    If verificar_texto_existe(TextBox1, "Pedido de Endosso de Seguro", 1) Then

                        If verifica_linha_texto(TextBox1, "Substituição") <> 0 Then
                            stImporta.tipoproposta = "E"
                            importar_auto_sulamerica()
                            preencher_lbl()
                        Else
                            stImporta.texto = wc_texto_de_antes
                            TextBox1.Text = stImporta.texto

                            mensagem("O documento escolhido não pode ser importado.")

                        End If

                    ElseIf verificar_texto_existe(TextBox1, "Pedido de Endosso", 0) Then
                        stImporta.tipoproposta = "E"
                        importar_auto_sulamerica_novo()
                        preencher_lbl()
                    Else

                        stImporta.texto = wc_texto_de_antes
                        TextBox1.Text = stImporta.texto

                        mensagem("O documento escolhido não pode ser importado.")

                    End If

                ' Any one of the three phrases selects this importer. versao records which product
                ' phrase was seen, and tipoproposta records whether the document is a new proposal
                ' or a substitution endorsement.
                Case verifica_linha_texto(TextBox1, "Liberty Auto Perfil") <> 0 Or verifica_linha_texto(TextBox1, "Liberty Affinity Auto Perfil") <> 0 Or verifica_linha_texto(TextBox1, "independentemente da oferta de garantia ou cobertura") <> 0
                    If verifica_linha_texto(TextBox1, "Liberty Affinity Auto Perfil") <> 0 Then
                        stImporta.versao = "Affinity"
                    Else
                        stImporta.versao = "Normal"
                    End If
                    If verifica_linha_texto(TextBox1, "Proposta de Endosso") <> 0 Then
                        If verifica_linha_texto(TextBox1, "Substituição de Item") <> 0 Then
                            stImporta.tipoproposta = "E"
                        Else
                            stImporta.texto = wc_texto_de_antes
                            TextBox1.Text = stImporta.texto

                            mensagem("O documento escolhido não pode ser importado.")
                            Exit Sub

                        End If
                    Else
                        stImporta.tipoproposta = "NR"
                    End If
                    importar_auto_liberty()
                    preencher_lbl()

                ' This line of text is tested before the generic name check below, so the web
                ' layout is never sent to importar_auto_itau.
                Case verifica_linha_texto(TextBox1, "Itaú Seguro Auto é uma marca licenciada para uso da Porto Seguro") <> 0
                    'Itaú WEB.
                    importar_auto_itau_web()
                    stImporta.versao = "WEB"
                    preencher_lbl()

                Case verificar_texto_existe(TextBox1, "ITAU", 0) Or verificar_texto_existe(TextBox1, "ITAÚ", 0) Or verificar_texto_existe(TextBox1, "Itau", 0) Or verificar_texto_existe(TextBox1, "Itaú", 0) Or verificar_texto_existe(TextBox1, "ITAU", 1) Or verificar_texto_existe(TextBox1, "ITAÚ", 1) Or verificar_texto_existe(TextBox1, "Itau", 1) Or verificar_texto_existe(TextBox1, "Itaú", 1)


                    ' The spelling found decides versao, and versao then chooses whether the
                    ' endorsement phrase is searched with or without accents, to match how the
                    ' document was written.
                    If verificar_texto_existe(TextBox1, "ITAÚ", 0) Or verificar_texto_existe(TextBox1, "Itaú", 0) Or verificar_texto_existe(TextBox1, "ITAÚ", 1) Or verificar_texto_existe(TextBox1, "Itaú", 1) Then
                        stImporta.versao = "COMACENTO"
                    Else
                        stImporta.versao = "SEMACENTO"
                    End If


                    ' ENDOSSO
                    If verifica_linha_texto(TextBox1, IIf(stImporta.versao = "COMACENTO", "Substituição do veículo", "Substituicao do veiculo")) <> 0 Then
                        ' An endorsement wins over the receipt check. Otherwise the document is
                        ' accepted as "NR" only if Comprovante do Cliente appears at one of
                        ' positions 1 to 6; anything else is rejected.
                        stImporta.tipoproposta = "E"
                        'Proposta de endosso

                    ElseIf verificar_texto_existe(TextBox1, "Comprovante do Cliente", 1) _
                        Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 2) _
                        Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 3) _
                        Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 4) _
                        Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 5) _
                        Or verificar_texto_existe(TextBox1, "Comprovante do Cliente", 6) Then

                        stImporta.tipoproposta = "NR"

                    Else
                        stImporta.texto = wc_texto_de_antes
                        TextBox1.Text = stImporta.texto

                        mensagem("O documento escolhido não pode ser importado.")
                        Exit Sub

                    End If

                    importar_auto_itau()
                    preencher_lbl()

                Case verifica_linha_texto(TextBox1, "61.573.796/0001-66") <> 0
                    ' Allianz

                    If verificar_texto_existe(TextBox1, "Ayrton", 2) Then ' Allianz 2016: ATENCAO NESSE ALTERAR
                        ' se mudar aqui, alterar la em baixo
                        stImporta.tipoproposta = "N"

                        ' Starts as "N" and becomes "R" only when the text after the Tipo de
                        ' seguro: label begins with Renova. For example, Renovação gives "R",
                        ' while a missing label or any other value keeps "N".
                        wi_linha = verifica_linha_texto(TextBox1, "Tipo de seguro:")
                        If wi_linha <> 0 Then 'tem renovação
                            wc_texto1 = my_trim(conteudo_linha(TextBox1, wi_linha))
                            wc_texto1 = my_trim(conteudo_linha_apostexto(wc_texto1, "Tipo de seguro:"))
                            If Mid(wc_texto1, 1, 6) = "Renova" Then
                                stImporta.tipoproposta = "R"
                            End If
                        End If
                        stImporta.versao = "2016"
                        importar_auto_allianz_2016()
                        preencher_lbl()

                    Else
                        ' A document with the marker at 334 that has neither the position-2 word
                        ' nor this line imports nothing and shows no message.
                        If verifica_linha_texto(TextBox1, "Ramo: 31 - Autom") <> 0 Then 'até 2016: ATENCAO NESSE ALTERAR
                            ' se mudar aqui, alterar la em cima

                            stImporta.tipoproposta = "N"

                            wi_linha = verifica_linha_texto(TextBox1, "Tipo de seguro:")
                            If wi_linha <> 0 Then 'tem renovação
                                wc_texto1 = my_trim(conteudo_linha(TextBox1, wi_linha))
                                wc_texto1 = my_trim(conteudo_linha_apostexto(wc_texto1, "Tipo de seguro:"))
                                If Mid(wc_texto1, 1, 6) = "Renova" Then
                                    stImporta.tipoproposta = "R"
                                End If
                            End If
                            stImporta.versao = "NOVA"
                            importar_auto_allianz_nova()
                            preencher_lbl()
                        End If
                    End If

                ' A comma in a Case matches when any listed test is True. Here preencher_lbl runs
                ' before versao is assigned, so the label fill sees whatever versao held before
                ' this click.
                Case verificar_texto_existe(TextBox1, "33.164.021/0001-00", 1) = True, verificar_texto_existe(TextBox1, "33.164.021/0001-00", 2) = True
                    'TOKIO
                    stImporta.tipoproposta = "NR"
                    importar_auto_tokio()
                    preencher_lbl()
                    stImporta.versao = "VELHA"

                Case verificar_texto_existe(TextBox1, "Proposta Tokio Marine", 0) = True, verificar_texto_existe(TextBox1, "Proposta Seguro Tokio Marine", 0) = True
                    'TOKIO novo
                    stImporta.tipoproposta = "NR"
                    importar_auto_tokio()
                    preencher_lbl()
                    stImporta.versao = "VELHA"

                ' Only substitution-of-item endorsements are imported; other endorsements restore
                ' the earlier text, show the message and leave the routine.
                Case verificar_texto_existe(TextBox1, "Proposta Endosso Tokio Marine Auto", 1) = True
                    'TOKIO endosso

                    If verifica_linha_texto(TextBox1, "Substituição de Item") <> 0 Then
                        stImporta.tipoproposta = "E"
                        importar_auto_tokio()
                        preencher_lbl()
                        stImporta.versao = "VELHA"
                    Else

                        stImporta.texto = wc_texto_de_antes
                        TextBox1.Text = stImporta.texto

                        mensagem("O documento escolhido não pode ser importado.")
                        Exit Sub

                    End If

                ' Position 3 is only reached after positions 1 and 2 failed at 373, and it routes
                ' to a separate importer with its own version value.
                Case verificar_texto_existe(TextBox1, "33.164.021/0001-00", 3) = True
                    'TOKIO novo julho 2016
                    stImporta.tipoproposta = "NR"
                    importar_auto_tokio_Julho2016()
                    preencher_lbl()
                    stImporta.versao = "2016"

                Case Else
                    ' No case matched, so the clipboard text is discarded and the text box goes
                    ' back to what it showed before the click.
                    stImporta.texto = wc_texto_de_antes
                    TextBox1.Text = stImporta.texto

                    mensagem("O documento escolhido não pode ser importado.")

            End Select

        Catch ex As Exception
            ' An exception from any helper or importer also restores the earlier text before the
            ' common error handler runs. Data that the importer had already written before the
            ' failure is not reverted here.
            stImporta.texto = wc_texto_de_antes
            TextBox1.Text = stImporta.texto

            erro_comum()
        End Try

    End Sub

End Class
