''' <summary>
''' Edits a description and a document type for a digital file, reading starting values from shared
''' variables and writing them back on confirmation. On load the lookup is filled for
''' wn_digitalorigem and a saved code is restored. In operation "I" the file in
''' stImporta.caminhoproposta is offered only if it exists on disk. Confirming sets wl_confirma and
''' returns that path in wc_digital_selecionado only when the option was offered and checked.
''' </summary>
Public Class frmDescricaoArquivoDigital


    Private Sub frmDescricaoArquivoDigital_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtDescricao.Text = wc_auxdescricaodigital

        carrega_combos()

        ' This runs after carrega_combos, so a saved nonzero code replaces the first-row default,
        ' while zero keeps that default.
        If wn_auxcodigodigital <> 0 Then
            Me.LookUpEdit1.EditValue = wn_auxcodigodigital
        End If

        CheckEdit1.Checked = False
        If wc_auxoperacao = "I" Then
            ' DBNull and Nothing both become "", so an empty path never reaches FileInfo.
            If IsDBNull(stImporta.caminhoproposta) Then
                stImporta.caminhoproposta = ""
            End If
            If stImporta.caminhoproposta = Nothing Then
                stImporta.caminhoproposta = ""
            End If
            If stImporta.caminhoproposta <> "" Then
                Dim objArquivo As New System.IO.FileInfo(stImporta.caminhoproposta)
                If objArquivo.Exists Then
                    GroupControl3.Enabled = True
                    CheckEdit1.Text = stImporta.caminhoproposta
                Else
                    GroupControl3.Enabled = False
                    CheckEdit1.Text = "Arquivo não selecionado."
                End If
            Else
                GroupControl3.Enabled = False
                CheckEdit1.Text = "Arquivo não selecionado."
            End If
        Else
            GroupControl3.Enabled = False
            CheckEdit1.Text = "Arquivo não selecionado."
        End If

      
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxdescricaodigital = txtDescricao.Text
        wn_auxcodigodigital = Me.LookUpEdit1.EditValue

        wl_confirma = True

        ' Cleared first, so a disabled or unchecked option returns an empty path.
        wc_digital_selecionado = ""
        If GroupControl3.Enabled Then
            If CheckEdit1.Checked = True Then
                wc_digital_selecionado = stImporta.caminhoproposta
            End If
        End If

        Me.Close()
    End Sub

    Function carrega_combos()
        ' Digital 
        Digital_docTableAdapter.Connection = cn
        Digital_docTableAdapter.Fill(DsDigital1.digital_doc, wn_digitalorigem)
        ' With no rows, the lookup keeps its previous value.
        If DsDigital1.digital_doc.Rows.Count > 0 Then
            LookUpEdit1.EditValue = DsDigital1.digital_doc.Rows(0).Item("codigo")
        End If
        Return True
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        ' Show is modeless, so this form stays usable while help is open.
        frmHelp.Show()
    End Sub
End Class
