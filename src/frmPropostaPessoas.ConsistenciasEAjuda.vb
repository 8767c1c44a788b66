' Validates a proposal form before it is saved, and opens help for it. consiste_campos_proposta
' checks the dates and required fields on the form. It stops at the first problem, shows a message
' and returns False. consiste_novas_inclusoes opens the shared connection cn through abrir_cn. It
' then confirms that every coverage, clause and extra-field row still has its key in the database,
' and closes cn on each exit path. The help picture sets wc_formhelp and then shows frmHelp.
Imports DevExpress.XtraEditors
Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    Public Function consiste_campos_proposta() As Boolean
        If Not myisdate(dteInicio.DateTime) Then
            mensagem("Data de início de vigência inválida.")
            Return False
        End If
        ' With the automatic option checked, neither the final date nor its order against the
        ' start date is validated.
        If chkAutomatica.Checked = False Then
            If Not myisdate(dteFinal.DateTime) Then
                mensagem("Data de final de vigência inválida.")
                Return False
            End If
            ' The message treats a start date equal to the final date as an error too, not only a
            ' later one.
            If data_1_maiorigual_2(dteInicio.DateTime, dteFinal.DateTime) = True Then
                mensagem("Data de início de vigência não pode ser maior ou igual a data de final de vigência.")
                Return False
            End If
        End If
        ' These two checks keep the start date between wd_vigenciaminima and wd_vigenciamaxima.
        If data_1_maior_2(wd_vigenciaminima, dteInicio.DateTime) = True Then
            mensagem("Data de início de vigência menor que o mínimo permitido para esta proposta.")
            Return False
        End If
        If data_1_maior_2(dteInicio.DateTime, wd_vigenciamaxima) = True Then
            mensagem("Data de início de vigência maior que o máximo permitido para esta proposta.")
            Return False
        End If
        If Not myisdate(dteEmissao.DateTime) Then
            mensagem("Data de emissão da proposta inválida.")
            Return False
        End If
        ' Proposal types 5 and 6 need an endorsement type above zero, read from the first proposta
        ' row, so that table must hold at least one row here.
        If wn_auxtipoproposta = 5 Or wn_auxtipoproposta = 6 Then
            If DsetPropostas.proposta.Rows(0)("tipoendosso") <= 0 Then
                mensagem("Informe o tipo de endosso.")
                Return False
            End If
        End If

        ' The exclusion dates are required only while the exclusion frame is visible, and Nothing
        ' and DBNull both count as empty.
        If fraExclusao.Visible = True Then
            If dteExclusao.EditValue Is Nothing OrElse IsDBNull(dteExclusao.EditValue) = True Then
                mensagem("Informe a data de exclusão.")
                Return False
            End If
            If Me.DateEdit4.EditValue Is Nothing OrElse IsDBNull(Me.DateEdit4.EditValue) = True Then
                mensagem("Informe a data de final de vigência.")
                Return False
            End If
        End If

        Return True
    End Function

    Public Function consiste_novas_inclusoes() As Boolean
        ' consiste novas coberturas
        Call abrir_cn()
        Dim ACBT As DataRow
        Dim ACLA As DataRow
        Dim ACAP As DataRow
        Dim ASEG As DataRow
        Dim n As Integer
        For n = 0 To DsetPessoas.seg_itenscobertura.Rows.Count - 1 Step 1
            ACBT = DsetPessoas.seg_itenscobertura.Rows(n)
            ' The check stops at the first missing key, so later rows in this or the following
            ' tables are not looked at.
            If verifica_existe("coberturas", "chavecobertura", ACBT("chavecobertura"), False) = False Then
                cn.Close()
                mensagem("Cobertura " & ACBT("descr") & " foi excluída por outro usuário.")
                Return False
            End If
        Next
        ' consiste novas cláusulas
        For n = 0 To DsetPessoas.seg_itensclausula.Rows.Count - 1 Step 1
            ACLA = DsetPessoas.seg_itensclausula.Rows(n)
            If verifica_existe("clausulas", "chaveclausula", ACLA("chaveclausula"), False) = False Then
                cn.Close()
                mensagem("Cláusula " & ACLA("descr") & " foi excluída por outro usuário.")
                Return False
            End If
        Next
        ' consiste os campos extras da capa da proposta
        For n = 0 To DsetPropostas.campos_capa.Rows.Count - 1 Step 1
            ACAP = DsetPropostas.campos_capa.Rows(n)
            ' Extra fields match their codcampo value against the table's chavecampo column.
            If verifica_existe("apoiocampossegurocapa", "chavecampo", ACAP("codcampo"), False) = False Then
                cn.Close()
                mensagem("Existe campo extra da capa da proposta que foi excluído por outro usuário.")
                Return False
            End If
        Next
        ' consiste os campos extras do item da proposta
        For n = 0 To DsetPropostas.camposseguroitemPessoas.Rows.Count - 1 Step 1
            ASEG = DsetPropostas.camposseguroitemPessoas.Rows(n)
            If verifica_existe("apoiocamposseguroitem", "chavecampo", ASEG("codcampo"), False) = False Then
                cn.Close()
                mensagem("Existe campo extra do item da proposta que foi excluído por outro usuário.")
                Return False
            End If
        Next

        cn.Close()
        Return True
    End Function

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
