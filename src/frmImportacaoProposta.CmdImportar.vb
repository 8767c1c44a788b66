' Imports a previously loaded document into the system when the import button is clicked. It first
' checks that stImporta holds a loaded document and, for financial imports, that the document's
' insurer code matches the target one. It then picks exactly one loader routine from the values of
' susepseguradora, versao, local and tipoproposta in that shared structure. Every loader returns a
' Boolean. True closes the form through Dispose, while False shows a failure message and leaves
' the form open for another try.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All routing reads fields of stImporta and the form-level wc_nomearquivo, so these must be
    ''' filled by the earlier steps of the form before the button is used. Combinations that match
    ''' no branch end without importing anything and without any message.
    ''' </summary>
    Private Sub cmdImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportar.Click

        ' Any exception raised by the checks or by a loader is passed to erro_comum in the Catch
        ' block. In that case Dispose is never reached, so the form stays open.
        Try

            ' Every dotted name below refers to the shared stImporta structure, which the earlier
            ' loading steps fill and the loader routines presumably read.
            With stImporta

            ' IsDBNull is tested first so that my_trim is never handed a DBNull. A missing value
            ' and a blank value both show the same message and stop before any routing.
            If IsDBNull(.ramo) = True Then
                mensagem("Você deve carregar um documento para importação. Siga os passos acima.")
                Exit Sub
            End If

            ' This catches a ramo that exists but holds only what my_trim turns into an empty
            ' string, for example a value made only of spaces.
            If my_trim(.ramo) = "" Then
                mensagem("Você deve carregar um documento para importação. Siga os passos acima.")
                Exit Sub
            End If

            ' This call runs before the insurer comparison below, which reads codsegdestino and
            ' codseg from stImporta.
            verificar_codseg()

            ' Only financial imports (local "F") require the document's insurer code to match the
            ' destination code. Client ("C") and proposal ("P") imports go ahead whatever the two
            ' codes are.
            If .local = "F" Then
                If .codsegdestino <> .codseg Then
                    mensagem("O documento selecionado não pertence a Seguradora correta. Altere a Seguradora para fazer a migração.")
                    Exit Sub
                End If
            End If

            ' A non-empty wc_nomearquivo replaces the stored path. When it is empty,
            ' caminhoproposta keeps whatever value was set before this click.
            If wc_nomearquivo <> "" Then
                .caminhoproposta = wc_nomearquivo
            End If


            ' Each insurer block ends with Exit Sub, so at most one block runs and the order of
            ' the blocks does not change the result. A susepseguradora value that matches none of
            ' the blocks falls through to End With, and nothing is imported.
            If .susepseguradora = "05886" Then

                ' Only the exact value "WINDOWS" selects the desktop loaders. Any other versao,
                ' including a blank one, goes to the _web loaders. tipoproposta is not consulted
                ' for this insurer.
                If .versao = "WINDOWS" Then

                    Select Case .local

                        Case "C"
                            ' Every branch below follows the same pattern: a True result closes
                            ' the form through Dispose, and False shows the generic failure
                            ' message and keeps the form open.
                            If carregar_cliente_05886() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "P"
                            If carregar_proposta_05886() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "F"
                            If carregar_financeiro_05886() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                    End Select

                Else

                    ' The web branch routes on local only. An unlisted local value imports nothing
                    ' and shows no message, and the Exit Sub after the block then ends the
                    ' handler.
                    Select Case .local

                        Case "C"
                            If carregar_cliente_05886_web() Then Dispose() Else mensagem("Não foi possível importar documento.")

                        Case "P"
                            If carregar_proposta_05886_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                        Case "F"
                            If carregar_financeiro_05886_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                    End Select

                End If

                Exit Sub

            End If

            ' This insurer is routed by local first and then by tipoproposta, which must be
            ' exactly "NR" or "E". Any other tipoproposta imports nothing and shows no message.
            If .susepseguradora = "05312" Then

                Select Case .local
                    Case "C"
                        Select Case .tipoproposta

                            Case "NR"

                                ' The test here is for "WEB", so it is the reverse of the 05886
                                ' block: anything other than "WEB", including "WINDOWS" or blank,
                                ' uses the desktop loaders.
                                If .versao = "WEB" Then
                                    If carregar_cliente_05312_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                Else
                                    If carregar_cliente_05312() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                End If

                            ' The endorsement path has a single loader per local and does not look
                            ' at versao.
                            Case "E"

                                If carregar_cliente_05312_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                        End Select

                    ' The same NR/E split as for clients applies here, with the web or desktop
                    ' choice made only for "NR".
                    Case "P"
                        Select Case .tipoproposta

                            Case "NR"

                                If .versao = "WEB" Then
                                    If carregar_proposta_05312_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                Else
                                    If carregar_proposta_05312() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                End If

                            Case "E"

                                If carregar_proposta_05312_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                        End Select

                    ' Financial imports have already passed the insurer-code check near the top
                    ' before they reach this point.
                    Case "F"
                        Select Case .tipoproposta

                            Case "NR"

                                If .versao = "WEB" Then
                                    If carregar_financeiro_05312_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                Else
                                    If carregar_financeiro_05312() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                End If

                            Case "E"

                                If carregar_financeiro_05312_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                        End Select

                End Select

                Exit Sub

            End If



            ' In the desktop branch this insurer uses single-letter tipoproposta values "N", "R"
            ' and "E" instead of "NR"/"E". For example, versao "WINDOWS", local "P" and
            ' tipoproposta "R" call carregar_proposta_05355_endosso.
            If .susepseguradora = "05355" Then

                If .versao = "WINDOWS" Then

                    Select Case .local

                        Case "C"
                            Select Case .tipoproposta

                                Case "N"

                                    If carregar_cliente_05355() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Exit Sub

                                ' "R" and "E" both call the same _endosso loader, so only "N"
                                ' reaches the plain loader.
                                Case "R"

                                    If carregar_cliente_05355_endosso() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Exit Sub

                                Case "E"

                                    If carregar_cliente_05355_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Exit Sub
                            End Select

                        Case "P"
                            Select Case .tipoproposta

                                Case "N"

                                    If carregar_proposta_05355() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Exit Sub

                                Case "R"

                                    If carregar_proposta_05355_endosso() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Exit Sub

                                Case "E"

                                    If carregar_proposta_05355_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Exit Sub
                            End Select

                        Case "F"
                            Select Case .tipoproposta

                                ' Unlike the C and P cases, these branches have no Exit Sub of
                                ' their own. Control instead reaches the Exit Sub after the whole
                                ' block, with the same result.
                                Case "N"

                                    If carregar_financeiro_05355() Then Dispose() Else mensagem("Não foi possível importar documento.")

                                Case "R"

                                    If carregar_financeiro_05355_endosso() Then Dispose() Else mensagem("Não foi possível importar documento.")

                                Case "E"

                                    If carregar_financeiro_05355_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                            End Select

                    End Select

                Else

                    ' Any versao other than "WINDOWS" lands here, and tipoproposta is ignored, so
                    ' one web loader serves all proposal types for each local value.
                    Select Case .local

                        Case "C"

                            If carregar_cliente_05355_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                        Case "P"

                            If carregar_proposta_05355_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                        Case "F"

                            If carregar_financeiro_05355_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                    End Select

                End If

                Exit Sub

            End If


            ' This insurer has a single loader per local value and does not look at versao or
            ' tipoproposta.
            If .susepseguradora = "05665" Then

                    Select Case .local

                        Case "C"

                            If carregar_cliente_05665() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "P"

                            If carregar_proposta_05665() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "F"

                            If carregar_financeiro_05665() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                    End Select

                Exit Sub

            End If

            ' The routing has the same shape as the 05665 block: one loader per local value, with
            ' no version or proposal-type split.
            If .susepseguradora = "06572" Then

                    Select Case .local

                        Case "C"

                            If carregar_cliente_06572() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "P"

                            If carregar_proposta_06572() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "F"

                            If carregar_financeiro_06572() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                    End Select

                Exit Sub

            End If

            ' versao must be exactly "VELHA", "NOVA" or "2017". Any other value, including blank,
            ' falls out of the Select, and the Exit Sub after it ends the handler with nothing
            ' imported.
            If .susepseguradora = "05118" Then


                Select Case .versao

                    ' Only this older version has separate loaders for "NR" and "E". The newer
                    ' versions below send both values to one loader.
                    Case "VELHA"

                        Select Case .local
                            Case "C"

                                Select Case .tipoproposta

                                    Case "NR"
                                        If carregar_cliente_05118() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                        Exit Sub

                                    Case "E"

                                        If carregar_cliente_05118_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                            Case "P"

                                Select Case .tipoproposta

                                    Case "NR"
                                        If carregar_proposta_05118() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                        Exit Sub

                                    Case "E"

                                        If carregar_proposta_05118_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                            Case "F"


                                Select Case .tipoproposta

                                    Case "NR"

                                        If carregar_financeiro_05118() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Case "E"

                                        If carregar_financeiro_05118_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                        End Select

                    ' Both "NR" and "E" call the same _nova loader, so tipoproposta works only as
                    ' a filter here: values other than these two import nothing.
                    Case "NOVA"
                        Select Case .local
                            Case "C"

                                Select Case .tipoproposta

                                    Case "NR"
                                        If carregar_cliente_05118_nova() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                        Exit Sub

                                    Case "E"

                                        If carregar_cliente_05118_nova() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                            Case "P"

                                Select Case .tipoproposta

                                    Case "NR"
                                        If carregar_proposta_05118_nova() Then Dispose() Else mensagem("Não foi possível importar documento.")
                                        Exit Sub

                                    Case "E"

                                        If carregar_proposta_05118_nova() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                            Case "F"


                                Select Case .tipoproposta

                                    Case "NR"

                                        If carregar_financeiro_05118_nova() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Case "E"

                                        If carregar_financeiro_05118_nova() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                        End Select

                    ' As with "NOVA", each local value has one _2017 loader that serves both "NR"
                    ' and "E".
                    Case "2017"
                        Select Case .local
                            Case "C"

                                Select Case .tipoproposta

                                    Case "NR"
                                        If carregar_cliente_05118_2017() Then Dispose() Else mensagem("Não foi possível importar documento.")

                                    Case "E"

                                        If carregar_cliente_05118_2017() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                            Case "P"

                                Select Case .tipoproposta

                                    Case "NR"
                                        If carregar_proposta_05118_2017() Then Dispose() Else mensagem("Não foi possível importar documento.")

                                    Case "E"

                                        If carregar_proposta_05118_2017() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                            Case "F"


                                Select Case .tipoproposta

                                    Case "NR"

                                        If carregar_financeiro_05118_2017() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                    Case "E"

                                        If carregar_financeiro_05118_2017() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                End Select


                        End Select

                End Select


                Exit Sub

            End If


            ' There is no version or proposal-type split for this insurer, so one loader runs per
            ' local value.
            If .susepseguradora = "05185" Then

                Select Case .local
                    Case "C"
                        If carregar_cliente_05185() Then Dispose() Else mensagem("Não foi possível importar documento.")
                        Exit Sub

                    Case "P"
                        If carregar_proposta_05185() Then Dispose() Else mensagem("Não foi possível importar documento.")
                        Exit Sub

                    Case "F"

                        If carregar_financeiro_05185() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                End Select
                Exit Sub

            End If

            ' Only the exact value "WEB" selects the web loaders, which ignore tipoproposta. In
            ' the desktop branch, only financial imports are split by tipoproposta.
            If .susepseguradora = "05321" Then

                If .versao = "WEB" Then
                    Select Case .local
                        Case "C"
                            If carregar_cliente_05321_web() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "P"
                            If carregar_proposta_05321_web() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "F"

                            If carregar_financeiro_05321_web() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                    End Select

                Else
                    Select Case .local
                        Case "C"
                            If carregar_cliente_05321() Then Dispose() Else mensagem("Não foi possível importar documento.")


                        Case "P"
                            If carregar_proposta_05321() Then Dispose() Else mensagem("Não foi possível importar documento.")


                        ' Desktop financial imports need tipoproposta "NR" or "E". Any other value
                        ' leaves the form open with no message.
                        Case "F"

                            Select Case .tipoproposta

                                Case "NR"

                                    If carregar_financeiro_05321_novorenovacao() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                Case "E"

                                    If carregar_financeiro_05321_endosso() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                            End Select

                    End Select

                End If

                Exit Sub

            End If


            ' Only the exact value "2016" selects the _2016 loaders. Every other versao uses the
            ' _nova loaders, so an unexpected version string still triggers an import attempt.
            If .susepseguradora = "05177" Then

                If .versao = "2016" Then

                    Select Case .local
                        Case "C"
                            If carregar_cliente_05177_2016() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "P"
                            If carregar_proposta_05177_2016() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "F"
                            If carregar_financeiro_05177_2016() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub


                    End Select
                Else
                    Select Case .local
                        Case "C"
                            If carregar_cliente_05177_nova() Then Dispose() Else mensagem("Não foi possível importar documento.")


                        Case "P"
                            If carregar_proposta_05177_nova() Then Dispose() Else mensagem("Não foi possível importar documento.")


                        Case "F"

                            If carregar_financeiro_05177_nova() Then Dispose() Else mensagem("Não foi possível importar documento.")


                    End Select

                End If
                Exit Sub

            End If


            ' This is the last block and has no trailing Exit Sub. It does not need one, because
            ' control simply reaches End With and then the end of the handler.
            If .susepseguradora = "06190" Then
                If .versao = "2016" Then
                    Select Case .local
                        Case "C"
                            If carregar_cliente_06190_todas_2016() Then Dispose() Else mensagem("Não foi possível importar documento.")


                        Case "P"
                            If carregar_proposta_06190_todas_2016() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "F"
                            ' For financial imports, only "NR" has a 2016-specific loader.
                            Select Case .tipoproposta

                                Case "NR"
                                    If carregar_financeiro_06190_novorenovacao_2016() = True Then Dispose() Else mensagem("Não foi possível importar documento.")
                                Case "E"
                                    ' The endorsement case reuses carregar_financeiro_06190_todas,
                                    ' the same loader that the non-2016 branch below uses for "E".
                                    If carregar_financeiro_06190_todas() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                            End Select
                    End Select
                Else
                    ' Any versao other than "2016" uses the _todas loaders for clients and
                    ' proposals, whatever tipoproposta holds.
                    Select Case .local
                        Case "C"
                            If carregar_cliente_06190_todas() Then Dispose() Else mensagem("Não foi possível importar documento.")


                        Case "P"
                            If carregar_proposta_06190_todas() Then Dispose() Else mensagem("Não foi possível importar documento.")
                            Exit Sub

                        Case "F"
                            Select Case .tipoproposta

                                Case "NR"
                                    If carregar_financeiro_06190_novorenovacao() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                                Case "E"
                                    If carregar_financeiro_06190_todas() = True Then Dispose() Else mensagem("Não foi possível importar documento.")

                            End Select
                    End Select

                End If
            End If

            End With

        Catch ex As System.Exception
            ' Every exception is handled in the same way through erro_comum. The import is not
            ' retried and the form is not disposed, so the user can correct the input and click
            ' again.
            erro_comum()

        End Try


    End Sub
End Class
