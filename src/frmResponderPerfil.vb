''' <summary>
''' Lets the user answer one profile question for the vehicle item focused in frmPropostaAuto,
''' working only on the tables of frmPropostaAuto.DsetAuto. Load copies that question's answer
''' options into this form's own resposta table and marks each one already stored in perfil for the
''' same item and question. Question type 3 takes a single answer: checking a cell clears the other
''' rows, and OK rejects more than one. OK replaces all perfil rows for the item and question with
''' one row per checked answer, sets wl_confirma and closes the form.
''' </summary>
Public Class frmResponderPerfil
    Dim wn_tipopergunta As Integer
    Dim wn_chaveitem As Integer
    Dim wn_chavepergunta As Integer

    Private Sub frmResponderPerfil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both rows come from the focused rows of frmPropostaAuto's grids, so that form must have
        ' a question and an item focused when this one opens.
        With frmPropostaAuto.DsetAuto.perguntas.Rows(wn_linhadev(frmPropostaAuto.GridView8))
            lblPergunta.Text = .Item("pergunta")
            wn_tipopergunta = .Item("tipopergunta")
            wn_chavepergunta = .Item("chavepergunta")
        End With
        wn_chaveitem = frmPropostaAuto.DsetAuto.seg_itensauto.Rows(wn_linhadev(frmPropostaAuto.GridView1)).Item("chaveitem")
        lblTipo.Text = IIf(wn_tipopergunta = 3, "ESCOLHA DE UMA RESPOSTA", "ESCOLHA DE VÁRIAS RESPOSTAS")

        DsetAuto.resposta.Clear()
        For Each Xdr As DataRow In frmPropostaAuto.DsetAuto.resposta.Select("chavepergunta=" & wn_chavepergunta)
            Dim wl_marcada As Boolean = frmPropostaAuto.DsetAuto.perfil.Select("chaveitem=" & wn_chaveitem & " and chavepergunta=" & wn_chavepergunta & " and chaveresposta=" & Xdr("chaveresposta")).Length > 0
            DsetAuto.resposta.Rows.Add(New Object() {Xdr("chaveresposta"), Xdr("chavepergunta"), Xdr("resposta"), wl_marcada})
        Next
        DsetAuto.resposta.AcceptChanges()
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Only acts when a type-3 question's cell is set to True. Unchecking, or any other
        ' question type, leaves the other rows as they are.
        If wn_tipopergunta <> 3 Or e.Value <> True Then Exit Sub
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        For i = 0 To DsetAuto.resposta.Rows.Count - 1
            If i <> wn_linha Then DsetAuto.resposta.Rows(i).Item("selecionar") = False
        Next
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim wa_escolhidas As DataRow() = DsetAuto.resposta.Select("selecionar=true")
        If wn_tipopergunta = 3 And wa_escolhidas.Length > 1 Then
            mensagem("Escolha somente uma resposta.")
            Exit Sub
        End If
        ' Deleting and then accepting removes the old answers outright, so with nothing checked
        ' the item is left with no answer to this question.
        For Each Xdr As DataRow In frmPropostaAuto.DsetAuto.perfil.Select("chaveitem=" & wn_chaveitem & " and chavepergunta=" & wn_chavepergunta)
            Xdr.Delete()
        Next
        For Each Xdr As DataRow In wa_escolhidas
            frmPropostaAuto.DsetAuto.perfil.Rows.Add(New Object() {wn_chaveitem, wn_chavepergunta, "", Xdr("chaveresposta")})
        Next
        frmPropostaAuto.DsetAuto.perfil.AcceptChanges()
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
