''' <summary>
''' Encodes text into digits with a per-character cipher, checks a user's password against the
''' usuarios row and loads stUsuario from it, and attaches a single Application.Idle handler that
''' re-enables disabled forms. stUsuario is written only after the stored password matches, and
''' reabilita_formularios registers formularios_ociosos once so the handler then runs on every idle
''' pass.
''' </summary>
Module Funcoes

    'Cifra de conferência: cada caractere vira três algarismos, conforme o código e a posição.
    Public Function criptSenha(ByVal wc_texto As String) As String
        Dim wc_cripto As String = ""
        Dim wn_pos As Integer
        For wn_pos = 1 To Len(wc_texto)
            ' Example: AscW("A") is 65, so at position 1 it gives (65*7 + 1*31) Mod 1000 = 486;
            ' the position term makes a repeated letter give different digits at different places.
            wc_cripto &= strzeron((AscW(Mid(wc_texto, wn_pos, 1)) * 7 + wn_pos * 31) Mod 1000, 3)
        Next
        Return wc_cripto
    End Function

    'Confere a senha (gravada por Criptografa_Senha) e monta stUsuario.
    Public Function valida_usuario(ByVal wn_codusuario As Integer, ByVal wc_senha As String) As Boolean
        Dim cm As New OleDb.OleDbCommand
        Dim dt As New DataTable
        cm.Connection = cn
        cm.CommandText = "select * from usuarios where codusuario=@pcodusuario"
        cm.Parameters.Add("pcodusuario", OleDb.OleDbType.Integer)
        cm.Parameters("pcodusuario").Value = wn_codusuario
        Dim da As New OleDb.OleDbDataAdapter(cm)
        da.Fill(dt)
        If dt.Rows.Count = 0 Then Return False
        With dt.Rows(0)
            ' An unknown user or a password that does not match returns False before any field of
            ' stUsuario is touched.
            If Trim(.Item("senhausuario").ToString) <> Criptografa_Senha(wc_senha, wn_codusuario) Then Return False
            stUsuario.CODUSUARIO = wn_codusuario
            stUsuario.NOMEUSUARIO = Trim(.Item("nomeusuario").ToString)
            stUsuario.TIPOUSUARIO = Val(.Item("tipousuario").ToString)
            stUsuario.CODPRODUTOR = Val(.Item("codprodutor").ToString)
            stUsuario.LETRAGRID = 7
            stUsuario.AUTOAGENDA = "N"
            stUsuario.VISUALAGENDA = "D"
            ' Each preference column is read only if the row has it; a letragrid under 7 and a
            ' blank autoagenda or visualagenda keep the defaults set just above.
            If dt.Columns.Contains("letragrid") AndAlso Val(.Item("letragrid").ToString) >= 7 Then stUsuario.LETRAGRID = Val(.Item("letragrid").ToString)
            If dt.Columns.Contains("autoagenda") AndAlso Trim(.Item("autoagenda").ToString) <> "" Then stUsuario.AUTOAGENDA = Trim(.Item("autoagenda").ToString)
            If dt.Columns.Contains("visualagenda") AndAlso Trim(.Item("visualagenda").ToString) <> "" Then stUsuario.VISUALAGENDA = Trim(.Item("visualagenda").ToString)
        End With
        Return True
    End Function

    Private wl_reabilita As Boolean

    'Sob o Mono, um diálogo modal fechado por Dispose deixa os outros formulários desabilitados:
    'quando o sistema fica ocioso, reabilita o diálogo modal do topo ou, sem diálogo, todos.
    Public Sub reabilita_formularios()
        ' The flag stops the handler from being attached twice; nothing in this module ever
        ' removes it.
        If wl_reabilita Then Exit Sub
        wl_reabilita = True
        AddHandler Application.Idle, AddressOf formularios_ociosos
    End Sub

    Private Sub formularios_ociosos(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frmTopo As Form = Nothing
        For Each frm As Form In Application.OpenForms
            ' The last visible modal form in OpenForms order is taken as the topmost one; when one
            ' exists, only that form is re-enabled.
            If frm.Modal AndAlso frm.Visible Then frmTopo = frm
        Next
        If frmTopo IsNot Nothing Then
            If Not frmTopo.Enabled Then frmTopo.Enabled = True
        Else
            For Each frm As Form In Application.OpenForms
                If Not frm.Enabled Then frm.Enabled = True
            Next
        End If
    End Sub

End Module
