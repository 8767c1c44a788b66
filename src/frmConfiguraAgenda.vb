''' <summary>
''' Lets the current user pick how the agenda is shown (a one-letter code) and whether it opens
''' automatically, working on the shared stUsuario record. Load copies the stored codes into the
''' radio buttons and checkbox. Confirm writes the choices back into stUsuario, then saves them to
''' the usuarios row for that user through the shared connection cn. If the save fails, the old
''' values are put back so memory matches the database. Cancel closes the form without saving.
''' </summary>
Public Class frmConfiguraAgenda

    Private Sub frmConfiguraAgenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        lblUsuario.Text = stUsuario.NOMEUSUARIO

        ' An unknown or empty code selects the first option, so confirming later saves "D".
        Select Case stUsuario.VISUALAGENDA

            Case "D"
                RadioButton1.Checked = True
            Case "S"
                RadioButton2.Checked = True
            Case "M"
                RadioButton3.Checked = True
            Case "T"
                RadioButton4.Checked = True
            Case "L"
                RadioButton5.Checked = True
            Case Else
                RadioButton1.Checked = True
        End Select

        ' Only an exact "S" checks the box; "N" or any other value leaves it unchecked.
        If stUsuario.AUTOAGENDA = "S" Then
            CheckEdit1.Checked = True
        Else
            CheckEdit1.Checked = False
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Kept so the catch block can undo the in-memory change if the update fails.
        Dim prevAutoAgenda As String = stUsuario.AUTOAGENDA
        Dim prevVisualAgenda As String = stUsuario.VISUALAGENDA

        If CheckEdit1.Checked = True Then
            stUsuario.AUTOAGENDA = "S"
        Else
            stUsuario.AUTOAGENDA = "N"
        End If

        ' The first true branch wins; if no button is checked, VISUALAGENDA keeps its old value.
        Select Case True

            Case RadioButton1.Checked = True
                stUsuario.VISUALAGENDA = "D"
            Case RadioButton2.Checked = True
                stUsuario.VISUALAGENDA = "S"
            Case RadioButton3.Checked = True
                stUsuario.VISUALAGENDA = "M"
            Case RadioButton4.Checked = True
                stUsuario.VISUALAGENDA = "T"
            Case RadioButton5.Checked = True
                stUsuario.VISUALAGENDA = "L"

        End Select

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update usuarios set visualagenda=@pvisualagenda,autoagenda=@pautoagenda where codusuario=@pcodusuario"

        ' OleDb binds parameters by position, so this order must match the placeholders in the
        ' SQL.
        cmd.Parameters.Add("pvisualagenda", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pautoagenda", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pcodusuario", OleDb.OleDbType.Integer)
        cmd.Parameters("pvisualagenda").Value = stUsuario.VISUALAGENDA
        cmd.Parameters("pautoagenda").Value = stUsuario.AUTOAGENDA
        cmd.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The form closes only after the update succeeds; on error it stays open.
            Me.Dispose()
        Catch ex As Exception
            stUsuario.AUTOAGENDA = prevAutoAgenda
            stUsuario.VISUALAGENDA = prevVisualAgenda
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' frmHelp is told which form asked for help through the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
