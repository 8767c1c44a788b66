''' <summary>
''' Shows when the license expires, read from the "dtlicenca" column of the first row of the
''' "parametros" table in dsParametros. Repainting Panel1 refreshes the label on this form. The
''' update button runs valida_rensara, falls back to valida2_rensara if that fails, then reports the
''' stored date. It also restyles the license label and panel on frmInicial by how far the date is
''' from today. Two buttons open help pages in the default browser.
''' </summary>
Public Class frmLicenca

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' LER DADOS DO REGISTRO
        With dsParametros.Tables("parametros")
            With .Rows(0)
                ' IsDate is false for null or non-date values, so those show INDEFINIDO instead of
                ' failing in formatdate.
                If IsDate(.Item("dtlicenca")) Then
                    ' TEXTO AVISANDO DATA ATUAL PARA O CLIENTE
                    lblLicenca.Text = "Data para Término de sua Licença: " & formatdate(.Item("dtlicenca"))
                Else
                    lblLicenca.Text = "Data para Término de sua Licença: INDEFINIDO"
                End If
            End With
        End With

    End Sub

    Private Sub cmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFechar.Click
        ' Dispose closes the form and frees its controls, so it is created anew the next time it
        ' is shown.
        Me.Dispose()
    End Sub

    Private Sub cmdAtualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAtualizar.Click
        ' *** verificar licença
        With dsParametros.Tables("parametros")
            With .Rows(0)
                If valida_rensara() = False Then
                    ' The second check runs only when the first one fails.
                    If valida2_rensara() = False Then
                        mensagem("A data de vencimento de sua Licença RensaRa não pode ser atualizada.")
                    Else
                        ' Each branch reports from the same column, so the message depends only on
                        ' whether dtlicenca holds a date after the checks.
                        If IsDate(.Item("dtlicenca")) Then
                            mensagem("A data de vencimento de sua Licença RensaRa é: " & formatdate(.Item("dtlicenca")))
                        Else
                            mensagem("A data de vencimento de sua Licença RensaRa não pode ser atualizada.")
                        End If
                    End If
                Else
                    If IsDate(.Item("dtlicenca")) Then
                        mensagem("A data de vencimento de sua Licença RensaRa é: " & formatdate(.Item("dtlicenca")))
                    Else
                        mensagem("A data de vencimento de sua Licença RensaRa não pode ser atualizada.")
                    End If
                End If
                'TEXTO AVISANDO DATA ATUAL PARA O CLIENTE
                If IsDate(.Item("dtlicenca")) Then
                    lblLicenca.Text = "Data para Término de sua Licença: " & formatdate(.Item("dtlicenca"))
                Else
                    lblLicenca.Text = "Data para Término de sua Licença: INDEFINIDO"
                End If
                ' A null date shows the "CLIQUE AQUI" prompt on frmInicial with the neutral gray
                ' and blue colors.
                If IsDBNull(.Item("dtlicenca")) = False Then
                    frmInicial.lblLicenca.Text = "Vencimento da Licença: " & formatdate(.Item("dtlicenca"))
                    Dim i_dias As Integer
                    ' The difference is today minus the expiry date, so positive means already
                    ' expired. Expiry 20 days ago gives 20 (red); expiry in 5 days gives -5
                    ' (gold); expiry in 30 days gives -30 (gray).
                    i_dias = DateDiff(DateInterval.Day, CDate(.Item("dtlicenca")), Today)
                    If i_dias > 15 Then
                        frmInicial.pnlLicenca.BackColor = System.Drawing.Color.Red
                        frmInicial.lblLicenca.ForeColor = System.Drawing.Color.White
                    ElseIf i_dias >= -10 And i_dias <= 15 Then
                        frmInicial.pnlLicenca.BackColor = System.Drawing.Color.Gold
                        frmInicial.lblLicenca.ForeColor = System.Drawing.Color.Black
                    Else
                        frmInicial.pnlLicenca.BackColor = System.Drawing.Color.Gainsboro
                        frmInicial.lblLicenca.ForeColor = System.Drawing.Color.MediumBlue
                    End If
                Else
                    frmInicial.lblLicenca.Text = "Vencimento da Licença: CLIQUE AQUI"
                    frmInicial.pnlLicenca.BackColor = System.Drawing.Color.Gainsboro
                    frmInicial.lblLicenca.ForeColor = System.Drawing.Color.MediumBlue
                End If
            End With
        End With
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' If the browser cannot be started, the exception is caught and a message is shown
        ' instead.
        Try
            System.Diagnostics.Process.Start("http://www.softwarehouse.example")
        Catch ex As Exception
            mensagem("Não foi possível abrir seu navegador.")
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            System.Diagnostics.Process.Start("http://www.softwarehouse.example/help/0002.htm")
        Catch ex As Exception
            mensagem("Não foi possível abrir seu navegador.")
        End Try
    End Sub
End Class
