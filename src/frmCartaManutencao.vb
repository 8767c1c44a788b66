''' <summary>
''' Edits or creates one record in the "cartas" table, choosing the mode from the shared
''' wc_auxoperacao flag ("I" inserts; any other value edits). Load fills the type, alignment and
''' size combos and, when editing, copies the fields from the row selected in frmCarta's grid.
''' Confirm checks the title and body, builds a parameterized insert or update, runs it and sets
''' wl_confirma before closing. KeyPress handlers pass focus along the fields in order.
''' </summary>
Public Class frmCartaManutencao

    ''' <summary>
    ''' Holds the "apoiotipocarta" rows. cmbTipo.SelectedIndex is used directly as a row index here,
    ''' so the combo order must match the row order.
    ''' </summary>
    Dim dsTipo As New DataSet

    Private Sub frmCartaManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Focuses the title each time the form is activated. Setting SelectionLength to 0 stops
        ' the loaded title from being selected and overwritten by typing.
        Me.txtTitulo.Focus()
        Me.txtTitulo.SelectionLength = 0
    End Sub

    Private Sub frmCartaManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' This table must exist before carrega_combos loads rows into dsTipo.
        criar_tabela("apoiotipocarta", dsTipo)

        carrega_combos()

        'cmbAlinha
        Me.cmbAlinha.Items.Clear()
        ' Alignment is saved as the item's first letter (D, E, C, J). Each letter is different,
        ' which the edit-mode loop below relies on.
        cmbAlinha.Items.Add("Direita")
        cmbAlinha.Items.Add("Esquerda")
        cmbAlinha.Items.Add("Centralizado")
        cmbAlinha.Items.Add("Justificado")
        cmbAlinha.SelectedIndex = 0

        'cmbLetra
        cmbLetra.Items.Clear()
        ' The chosen text is saved through Val, so "10" becomes 10.
        cmbLetra.Items.Add("7")
        cmbLetra.Items.Add("8")
        cmbLetra.Items.Add("9")
        cmbLetra.Items.Add("10")
        cmbLetra.Items.Add("11")
        cmbLetra.Items.Add("12")
        cmbLetra.SelectedIndex = 0

        If Not wc_auxoperacao = "I" Then
            With frmCarta
                ' The grid's current row index is used as the row index in dsCarta, so both must
                ' be in the same order.
                txtTitulo.Text = Trim(.dsCarta.Tables("carta").Rows(.dbgCarta.CurrentRow.Index).Item("titulo"))
                txtCarta.Text = Trim(.dsCarta.Tables("carta").Rows(.dbgCarta.CurrentRow.Index).Item("descricao").ToString())
                cmbTipo.SelectedIndex = posiciona_combo_dataset(dsTipo, "apoiotipocarta", "tipocarta", .dsCarta.Tables("carta").Rows(.dbgCarta.CurrentRow.Index).Item("tipocarta"))
                posiciona_combos(cmbLetra, .dsCarta.Tables("carta").Rows(.dbgCarta.CurrentRow.Index).Item("letra"))
                ' Tries each alignment until its first letter matches the stored value. For a
                ' stored "C", indexes 0 and 1 fail, index 2 matches, and the loop exits. If
                ' nothing matches, "Justificado" stays selected.
                For wvz As Integer = 0 To 3
                    cmbAlinha.SelectedIndex = wvz
                    If Mid(cmbAlinha.Text, 1, 1) = .dsCarta.Tables("carta").Rows(.dbgCarta.CurrentRow.Index).Item("alinhamento") Then
                        Exit For
                    End If
                Next
            End With
            ' The type cannot be changed while editing, but the update still writes the combo's
            ' current type.
            Me.cmbTipo.Enabled = False
        Else
            txtTitulo.Text = ""
            txtCarta.Text = ""
            Me.cmbTipo.Enabled = True
        End If
    End Sub

    Function carrega_combos()

        ' Loads dsTipo while the connection is open, then fills cmbTipo from that same dataset, so
        ' combo positions follow dsTipo rows. The result is always True.
        abrir_cn()
        carrega_tabela("apoiotipocarta", "apoiotipocarta", "descrtipocarta", dsTipo)
        cn.Close()

        preenche_combo(cmbTipo, "apoiotipocarta", "descrtipocarta", dsTipo)

        carrega_combos = True

    End Function

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Validation runs before any database work and sends focus to the empty field.
        If txtTitulo.Text = "" Then
            mensagem("Título da carta deve ser informado.")
            txtTitulo.Focus()
            Exit Sub
        End If

        If txtCarta.Text = "" Then
            mensagem("Descrição da carta deve ser informada.")
            txtCarta.Focus()
            Exit Sub
        End If

        Dim oCmd As New OleDb.OleDbCommand
        oCmd.Connection = cn

        If wc_auxoperacao = "I" Then
            ' OleDb binds parameters by position, so the Add calls must follow the order of the
            ' placeholders in the SQL.
            oCmd.CommandText = "insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) values (@ptipocarta,@ptitulo,@pdescricao,@palinhamento,@pletra)"
            oCmd.Parameters.Add("ptipocarta", OleDb.OleDbType.Integer)
            oCmd.Parameters.Add("ptitulo", OleDb.OleDbType.VarChar)
            oCmd.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            oCmd.Parameters.Add("palinhamento", OleDb.OleDbType.VarChar)
            oCmd.Parameters.Add("pletra", OleDb.OleDbType.Integer)
            oCmd.Parameters("ptipocarta").Value = dsTipo.Tables("apoiotipocarta").Rows(cmbTipo.SelectedIndex).Item("tipocarta")
            oCmd.Parameters("ptitulo").Value = txtTitulo.Text
            oCmd.Parameters("pdescricao").Value = txtCarta.Text
            oCmd.Parameters("palinhamento").Value = Mid(cmbAlinha.Text, 1, 1)
            oCmd.Parameters("pletra").Value = Val(cmbLetra.Text)
        Else
            oCmd.CommandText = "update cartas set tipocarta=@ptipocarta,titulo=@ptitulo,descricao=@pdescricao,alinhamento=@palinhamento,letra=@pletra where codcarta=@pcodcarta"
            oCmd.Parameters.Add("ptipocarta", OleDb.OleDbType.Integer)
            oCmd.Parameters.Add("ptitulo", OleDb.OleDbType.VarChar)
            oCmd.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            oCmd.Parameters.Add("palinhamento", OleDb.OleDbType.VarChar)
            oCmd.Parameters.Add("pletra", OleDb.OleDbType.Integer)
            ' Added last because @pcodcarta comes last in the statement, after the SET values.
            oCmd.Parameters.Add("pcodcarta", OleDb.OleDbType.Integer)
            oCmd.Parameters("ptipocarta").Value = dsTipo.Tables("apoiotipocarta").Rows(cmbTipo.SelectedIndex).Item("tipocarta")
            oCmd.Parameters("ptitulo").Value = txtTitulo.Text
            oCmd.Parameters("pdescricao").Value = txtCarta.Text
            oCmd.Parameters("palinhamento").Value = Mid(cmbAlinha.Text, 1, 1)
            oCmd.Parameters("pletra").Value = Val(cmbLetra.Text)
            ' The key of the row being edited comes from the record selected in frmCarta.
            oCmd.Parameters("pcodcarta").Value = frmCarta.dsCarta.Tables("carta").Rows(frmCarta.dbgCarta.CurrentRow.Index).Item("codcarta")
        End If


        Try
            abrir_cn()
            oCmd.ExecuteNonQuery()
            cn.Close()
            ' wl_confirma is set only after the command succeeds. On an error, erro_comum runs and
            ' the form stays open.
            wl_confirma = True
            Close()
        Catch myerror As Exception
            erro_comum()
        End Try

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes without setting wl_confirma.
        Me.Close()
    End Sub

    Private Sub txtTitulo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTitulo.KeyPress
        ' Enter moves focus from the title to the type, then to alignment, size, and finally the
        ' body.
        muda_enter(e, cmbTipo)
    End Sub

    Private Sub cmbTipo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbTipo.KeyPress
        muda_enter(e, cmbAlinha)
    End Sub

    Private Sub cmbAlinha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbAlinha.KeyPress
        muda_enter(e, cmbLetra)
    End Sub

    Private Sub cmbLetra_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbLetra.KeyPress
        muda_enter(e, txtCarta)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name through the shared wc_formhelp before the help form is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
