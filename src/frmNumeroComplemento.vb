''' <summary>
''' Lets the user review and correct an imported address before it is kept. On load it fills three
''' lookup tables from the shared connection, adds the street-type descriptions to the combo, and
''' then copies the first imported customer and address rows into the fields in upper case. The
''' confirm button validates the fields and writes them back into that same address row before
''' closing. Cancel closes without touching the row.
''' </summary>
Public Class frmNumeroComplemento

    Private Sub frmNumeroComplemento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If any fill or default fails, the form is disposed and carrega_campos is skipped, so the
        ' fields are never read from the imported rows.
        If Not carrega_dataset() Then Dispose() : Exit Sub
        carrega_campos()
    End Sub
    Function carrega_dataset()
        Try
            Me.ApoiotipologradouroTableAdapter.Connection = cn
            Me.ApoiotipologradouroTableAdapter.Fill(Me.DsetApoio.apoiotipologradouro)

            Me.ApoioestadoTableAdapter.Connection = cn
            Me.ApoioestadoTableAdapter.Fill(Me.DsetApoio.apoioestado)

            Me.ApoioenderecoTableAdapter.Connection = cn
            Me.ApoioenderecoTableAdapter.Fill(Me.DsetApoio.apoioendereco)

            With Me.cmbTipoLogradouro
                .Properties.Items.Clear()
                Dim i As Integer
                For i = 0 To DsetApoio.apoiotipologradouro.Rows.Count - 1
                    .Properties.Items.Add(DsetApoio.apoiotipologradouro.Rows(i).Item("descricao"))
                Next
            End With
            ' These defaults come from the first row of each table; an empty table throws here,
            ' and the Catch turns that into a False result.
            cmbTipoEndereco.EditValue = DsetApoio.apoioendereco.Rows(0).Item("codigo")
            cmbEstado.EditValue = DsetApoio.apoioestado.Rows(0).Item("sigla")
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        Return True
    End Function
    Function carrega_campos()
        ' A person type of "F" selects address type 1 and any other value selects type 2,
        ' overriding the default set in carrega_dataset.
        If dsImportaMemoria.cliente.Rows(0).Item("pessoa") = "F" Then
            cmbTipoEndereco.EditValue = 1
        Else
            cmbTipoEndereco.EditValue = 2
        End If
        With dsImportaMemoria.endereco.Rows(0)
            txtCEP.Text = .Item("cep")
            cmbTipoLogradouro.Text = UCase(.Item("tipologradouro"))
            txtLogradouro.Text = UCase(.Item("logradouro"))
            txtNumero.Text = UCase(.Item("numero"))
            txtComplemento.Text = UCase(.Item("complemento"))
            txtBairro.Text = UCase(.Item("bairro"))
            txtCidade.Text = UCase(.Item("cidade"))
            cmbEstado.EditValue = UCase(.Item("estado"))
        End With
        Return True
    End Function
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If Not consiste_campos() Then Exit Sub
        With dsImportaMemoria.endereco.Rows(0)
            .Item("tipoendereco") = cmbTipoEndereco.EditValue
            .Item("cep") = txtCEP.Text
            .Item("tipologradouro") = cmbTipoLogradouro.Text
            .Item("logradouro") = txtLogradouro.Text
            .Item("numero") = txtNumero.Text
            .Item("complemento") = txtComplemento.Text
            .Item("bairro") = txtBairro.Text
            .Item("cidade") = txtCidade.Text
            .Item("estado") = cmbEstado.Text
            ' AcceptChanges leaves the row in the Unchanged state with the edited values as its
            ' current data.
            .AcceptChanges()
        End With
        ' wl_confirma is set only on this path, so closing through the cancel button leaves it as
        ' it was.
        wl_confirma = True
        Me.Dispose()
    End Sub
    Function consiste_campos()
        ' Checks run in order and stop at the first failure, showing a message and focusing that
        ' field; complemento and bairro are not checked.
        If Trim(txtCEP.Text) = "" Then
            mensagem("CEP deve ser preenchido.")
            txtCEP.Focus()
            Return False
        ElseIf Len(Trim(txtCEP.Text)) <> 9 Or InStr(txtCEP.Text, "_") > 0 Then
            mensagem("CEP incompleto.")
            txtCEP.Focus()
            Return False
        ElseIf Trim(txtLogradouro.Text) = "" Then
            mensagem("Logradouro deve ser preenchido.")
            txtLogradouro.Focus()
            Return False
        ElseIf Trim(txtNumero.Text) = "" Then
            mensagem("Número deve ser preenchido.")
            txtNumero.Focus()
            Return False
        ElseIf Trim(txtCidade.Text) = "" Then
            mensagem("Cidade deve ser preenchida.")
            txtCidade.Focus()
            Return False
        End If
        Return True
    End Function
End Class
