' Adds an answer to the question currently selected in the frmPerguntasRespostas grid. Loading
' copies that row's question text and key. Confirming checks that the answer is not empty and asks
' for confirmation. It then inserts the answer under that key through the shared connection and
' sets the shared confirmation flag before closing the form.
Imports System.Data.OleDb

Public Class frmIncluirResposta

    ''' <summary>
    ''' Key of the selected question, filled on load and used as the question key of the inserted
    ''' answer.
    ''' </summary>
    Dim wn_chavepergunta As Integer

    Private Sub frmIncluirResposta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmPerguntasRespostas
            ' wn_linhadev gives the grid's selected row index, which is used to read the matching
            ' perfil_pergunta row.
            Me.lblPergunta.Text = .DsPerfil.perfil_pergunta.Rows( _
              wn_linhadev(.GridView1))("pergunta")
            Me.wn_chavepergunta = .DsPerfil.perfil_pergunta.Rows( _
               wn_linhadev(.GridView1))("chavepergunta")
        End With
    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If txtResposta.Text = "" Then
            mensagem("Informe a resposta a ser incluída.")
            Me.txtResposta.Focus()
            Exit Sub
        End If
        Dim wr_resp As Microsoft.VisualBasic.MsgBoxResult
        wr_resp = MsgBox("Confirma a inclusão da resposta ?", _
        MsgBoxStyle.YesNo, "Incluir Resposta")
        If wr_resp = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim cmd As New OleDbCommand
        cmd.Connection = VariaveisPublicas.cn
        cmd.CommandText = _
        "insert into perfil_resposta " & _
        "(chavepergunta,resposta) values " & _
        "(@pchavepergunta,@presposta)"
        ' OleDb binds parameters by position, so they are added in the same order as the
        ' placeholders.
        cmd.Parameters.Add("pchavepergunta", _
           OleDbType.Integer)
        cmd.Parameters.Add("presposta", _
           OleDbType.VarChar)
        cmd.Parameters("pchavepergunta").Value = _
           wn_chavepergunta
        cmd.Parameters("presposta").Value = _
           txtResposta.Text
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            VariaveisPublicas.cn.Close()
            ' Set only after the insert succeeds; cancelling or a failed insert leaves it
            ' unchanged.
            VariaveisPublicas.wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try

    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The trimmed form name is passed to frmHelp through the shared wc_formhelp variable.
        VariaveisPublicas.wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
