' Edits one electronic address in the shared stInternet structure. Load fills the type lookup and,
' for an insert, resets the fields. OK validates, copies the controls back and sets confirma True.
' Cancel sets confirma False, and both buttons dispose the form.
Imports System.Data.OleDb

Public Class frmInternet

  Private Sub frmInternet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' The adapter is pointed at the shared connection cn before Fill runs.
    Me.ApoiointernetTableAdapter.Connection = cn
    Me.ApoiointernetTableAdapter.Fill(Me.DsetApoio.apoiointernet)

    If stInternet.operacao = "I" Then
      ' On insert the type defaults to the first loaded row, when the apoiointernet table has
      ' any rows.
      If Me.DsetApoio.apoiointernet.Rows.Count > 0 Then
        stInternet.codtipointernet = CInt(Me.DsetApoio.apoiointernet.Rows(0).Item("codigo"))
      End If
      stInternet.tipointernet = ""
      stInternet.internet = ""
      stInternet.obs = ""
    End If

    cmbTipoInternet.EditValue = stInternet.codtipointernet
    txtInternet.Text = stInternet.internet
    txtObs.Text = stInternet.obs


  End Sub

  Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
    If Not consiste_campos() Then
      Exit Sub
    End If

    ' Values are copied only after validation passes, so confirma becomes True only with a
    ' non-blank address.
    stInternet.codtipointernet = CInt(cmbTipoInternet.EditValue)
    stInternet.tipointernet = cmbTipoInternet.Text
    stInternet.internet = txtInternet.Text
    stInternet.obs = txtObs.Text
    stInternet.confirma = True
    Me.Dispose()
  End Sub
  ''' <summary>
  ''' Trims the address, so "   " counts as empty; it then shows a message, focuses the box and
  ''' returns False.
  ''' </summary>
  Function consiste_campos()
    If Trim(txtInternet.Text) = "" Then
      mensagem("Endereço eletrônico deve ser preenchido.")
      txtInternet.Focus()
      Return False
    End If
    Return True
  End Function
  Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
    ' Cancel leaves the other stInternet fields unchanged; only confirma marks them as not
    ' accepted.
    stInternet.confirma = False
    Me.Dispose()
  End Sub


  Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
    ' The trimmed form name is stored in wc_formhelp before frmHelp is shown.
    wc_formhelp = Trim(Me.Name)
    My.Forms.frmHelp.Show()
  End Sub
End Class
