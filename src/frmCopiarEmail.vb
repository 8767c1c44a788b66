''' <summary>
''' Builds a list of e-mail addresses from whichever mailing form is named in the shared variable
''' wc_nomeform, which must be set before this form loads. Two versions of the list are kept: each
''' address followed by ";" and a newline, and each address on a bare line. Two text boxes hold
''' them, with only one visible at a time, and the chkPonto checkbox switches between them. The copy
''' button puts the visible box's selected text on the clipboard and then disposes the form.
''' </summary>
Public Class frmCopiarEmail

    Private Sub frmCopiarEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtLista.Clear()
        txtListaSemPonto.Clear()
        chkPonto.Checked = False
        txtLista.Visible = True
        txtListaSemPonto.Visible = False

        Dim lista As String = ""
        Dim listaSemPonto As String = ""
        Dim i As Integer

        Select Case wc_nomeform
            Case "frmMalaPadrao"
                With frmMalaPadrao
                    ' Each grid row adds a line, including rows with no address, whereas the
                    ' dataset branches below skip nulls and blanks.
                    For i = 0 To .dbgEnvio.Rows.Count - 1
                        lista = lista & Trim(.dbgEnvio.Item("email", i).Value) & ";" & vbNewLine
                        listaSemPonto = listaSemPonto & Trim(.dbgEnvio.Item("email", i).Value) & vbNewLine
                    Next
                End With
            Case "frmMalaPersonalizada"
                With frmMalaPersonalizada
                    For i = 0 To .dbgEnvio.Rows.Count - 1
                        lista = lista & Trim(.dbgEnvio.Item("email", i).Value) & ";" & vbNewLine
                        listaSemPonto = listaSemPonto & Trim(.dbgEnvio.Item("email", i).Value) & vbNewLine
                    Next
                End With
            Case "frmMalaCNH"
                With frmMalaCNH
                    For i = 0 To .DsCarta.cnh.Rows.Count - 1
                        ' The DBNull test must come first because converting DBNull to a string
                        ' for Trim raises an error. The blank test then keeps out lines holding
                        ' only ";".
                        If IsDBNull(.DsCarta.cnh.Rows(i).Item("email")) = False Then
                            If Trim(.DsCarta.cnh.Rows(i).Item("email")) <> "" Then
                                lista = lista & Trim(.DsCarta.cnh.Rows(i).Item("email")) & ";" & vbNewLine
                                listaSemPonto = listaSemPonto & Trim(.DsCarta.cnh.Rows(i).Item("email")) & vbNewLine
                            End If
                        End If
                    Next
                End With
            Case "frmMalaAniversario"
                With frmMalaAniversario
                    For i = 0 To .DsCarta.cnh.Rows.Count - 1
                        If IsDBNull(.DsCarta.cnh.Rows(i).Item("email")) = False Then
                            If Trim(.DsCarta.cnh.Rows(i).Item("email")) <> "" Then
                                lista = lista & Trim(.DsCarta.cnh.Rows(i).Item("email")) & ";" & vbNewLine
                                listaSemPonto = listaSemPonto & Trim(.DsCarta.cnh.Rows(i).Item("email")) & vbNewLine
                            End If
                        End If
                    Next
                End With
            Case "frmMalaEmissao"
                With frmMalaEmissao
                    For i = 0 To .DsCarta.emissaoapolice.Rows.Count - 1
                        If IsDBNull(.DsCarta.emissaoapolice.Rows(i).Item("email")) = False Then
                            If Trim(.DsCarta.emissaoapolice.Rows(i).Item("email")) <> "" Then
                                lista = lista & Trim(.DsCarta.emissaoapolice.Rows(i).Item("email")) & ";" & vbNewLine
                                listaSemPonto = listaSemPonto & Trim(.DsCarta.emissaoapolice.Rows(i).Item("email")) & vbNewLine
                            End If
                        End If
                    Next
                End With
        End Select

        ' Only txtLista is selected here because it is the box shown after load. The other box
        ' gets its full selection when the checkbox switches to it.
        txtLista.Text = lista
        txtListaSemPonto.Text = listaSemPonto
        txtLista.SelectionStart = 0
        txtLista.SelectionLength = Len(txtLista.Text)
    End Sub

    Private Sub cmdCopiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCopiar.Click
        ' Only SelectedText is copied. The load and checkbox handlers select the whole text, but
        ' if the user changes the selection, only that part reaches the clipboard.
        If chkPonto.Checked = True Then
            Clipboard.SetDataObject(txtListaSemPonto.SelectedText)
        Else
            Clipboard.SetDataObject(txtLista.SelectedText)
        End If
        mensagem("Lista copiada.")
        Me.Dispose()
    End Sub

    Private Sub cmdFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFechar.Click
        Me.Dispose()
    End Sub

    Private Sub chkPonto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPonto.CheckedChanged
        ' Swapping the boxes also reselects all of the newly visible text and gives it focus, so
        ' that the copy button takes the full list.
        If chkPonto.Checked = True Then
            txtLista.Visible = False
            txtListaSemPonto.Visible = True
            txtListaSemPonto.SelectionStart = 0
            txtListaSemPonto.SelectionLength = Len(txtListaSemPonto.Text)
            txtListaSemPonto.Focus()
        Else
            txtLista.Visible = True
            txtListaSemPonto.Visible = False
            txtLista.SelectionStart = 0
            txtLista.SelectionLength = Len(txtLista.Text)
            txtLista.Focus()
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads wc_formhelp to learn which form called it, so it is set before Show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
