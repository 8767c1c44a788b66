' Confirms and runs a database version update. On load it builds a number from wc_versaomdb to
' decide whether the libraries frame shows, and displays the target version from wc_versao. On
' confirm it runs serial registration or validation against the controle and parametros rows,
' copies sfdb.mdb to sfdb.bkp, checks entry with valida_entrada_sistema, and only then calls
' atualiza_versao. The outcome lands in wl_confirma and the form disposes itself either way.
Partial Public Class frmAtualizacao

    Private Sub frmAtualizacao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ll_num_versao As Integer

        ' Joins the first character with characters 3 and 4, so "3.15" gives "315", which is 315
        ' and below 316, so the frame shows.
        ll_num_versao = CInt(Val(Mid(Trim(wc_versaomdb), 1, 1) & Mid(Trim(wc_versaomdb), 3, 2)))

        If ll_num_versao < 316 Then
            fraBibliotecas.Visible = True
        Else
            fraBibliotecas.Visible = False
        End If

        cmdConfirma.Visible = True

        lblVersao.Text = "O Banco de Dados do RensaRa será atualizado para a Versão " & Trim(wc_versao) & "."

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Hidden at once so a second click cannot start the work again.
        cmdConfirma.Visible = False

        'validação do rensara
        With dsParametros.Tables("controle").Rows(0)

            If .Item("serialregistrada") = "N" Then

                If Not IsDBNull(dsParametros.Tables("parametros").Rows(0)("nome")) Then

                    If dsParametros.Tables("parametros").Rows(0)("nome") <> "" Then

                        If Not registra_serial_produto("ENTRADA") Then

                            Dim validade As Date = CDate(dsParametros.Tables("controle").Rows(0)("validade"))
                            ' The fallback routine is only tried when data_1_maiorigual_2 accepts
                            ' Today against the date five days before validade.
                            validade = validade.AddDays(-5)
                            If data_1_maiorigual_2(Today, validade) Then
                                registra2_serial_produto("ENTRADA")
                            End If

                        End If

                    End If

                End If

            End If

        End With

        'verifica o serial registrado do servidor nos clientes, caso algo atrapalhe na primeira validação
        With dsParametros.Tables("controle").Rows(0)

            If .Item("serialregistrada") = "S" Then
                If .Item("bloqueio") = "N" Then
                    If Not IsDBNull(dsParametros.Tables("parametros").Rows(0)("nome")) Then

                        If Not valida_rensara() Then

                            Dim validade As Date = CDate(dsParametros.Tables("controle").Rows(0)("validade"))
                            validade = validade.AddDays(-5)
                            If data_1_maiorigual_2(Today, validade) Then
                                valida2_rensara()
                            End If

                        End If

                    End If
                End If
            End If

        End With

        'copia o banco de dados atual para .bkp
        Try
            Dim f As New System.IO.FileInfo(wc_curdir & "\DB\sfdb.mdb")
            ' Overwrites any earlier backup; a failed copy is ignored and the update still goes
            ' ahead.
            f.CopyTo(wc_curdir & "\DB\sfdb.bkp", True)
        Catch ex As Exception

        End Try

        If valida_entrada_sistema() = False Then
            wl_confirma = False
            Me.Dispose()
            Exit Sub
        End If

        ' The form closes right after, so the caller learns the result only from wl_confirma.
        wl_confirma = atualiza_versao()
        Me.Dispose()

    End Sub

End Class
