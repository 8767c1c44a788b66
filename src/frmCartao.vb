''' <summary>
''' Edits one card entry of the client open in frmFichaCliente, writing straight into that form's
''' cartoescliente table. On load the card brand list is filled first, then the fields come from
''' defaults (operation "I", insert) or from the row focused in GridView7. Confirm validates, writes
''' the fields to a new or existing row and sets wl_confirmanivel2 True, while cancel sets it False;
''' both close the form by disposing it.
''' </summary>
Public Class frmCartao

    Private Sub frmCartao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: carrega_conta reads Rows(0) of the brand table, which is empty until
        ' carrega_combos fills it.
        carrega_combos()
        carrega_conta()
    End Sub

    Function carrega_combos()
        ApoiobandeiracartaoTableAdapter.Connection = cn
        Me.ApoiobandeiracartaoTableAdapter.Fill(Me.DsetApoio.apoiobandeiracartao)
        Return True
    End Function

    Function carrega_conta()
        If wc_auxoperacao = "I" Then
            ' New cards default to the first brand loaded; with no brand rows this index throws.
            cmbBandeira01.EditValue = DsetApoio.apoiobandeiracartao.Rows(0).Item("codigo")
            txtCartao01.Text = ""
            txtValidade01.Text = ""
            txtObs01.Text = ""
        Else
            With frmFichaCliente.dSetCliente.cartoescliente.Rows(wn_linhadev(frmFichaCliente.GridView7))
                cmbBandeira01.EditValue = .Item("codbandeira")
                txtCartao01.Text = .Item("ncartao")
                txtValidade01.Text = .Item("validade")
                txtObs01.Text = .Item("obs")
            End With
        End If
        Return True
    End Function

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If consiste_campos() = False Then
            Exit Sub
        End If
        '-> grava as informações digitadas nas variaveis do grid
        Dim linhadoGrid As Integer = 0
        If wc_auxoperacao = "I" Then
            frmFichaCliente.dSetCliente.cartoescliente.Rows.Add()
            ' Rows.Add appends, so the new row is the last index; for example, 3 existing rows
            ' give index 3.
            linhadoGrid = frmFichaCliente.dSetCliente.cartoescliente.Rows.Count - 1
        Else
            '-> pega a linha focada no grid
            linhadoGrid = wn_linhadev(frmFichaCliente.GridView7)
        End If
        With frmFichaCliente.dSetCliente.cartoescliente.Rows(linhadoGrid)
            .Item("codbandeira") = cmbBandeira01.EditValue
            .Item("ncartao") = txtCartao01.Text
            .Item("validade") = txtValidade01.Text
            .Item("obs") = txtObs01.Text
            ' codigo and descricao copy the chosen brand's code and display text next to
            ' codbandeira.
            .Item("codigo") = cmbBandeira01.EditValue
            .Item("descricao") = cmbBandeira01.Text
        End With
        wl_confirmanivel2 = True
        Me.Dispose()
    End Sub
    Public Function consiste_campos() As Boolean
        ' Only the card number is required, and because of Trim a field holding only spaces counts
        ' as empty.
        If Trim(txtCartao01.Text) = "" Then
            mensagem("Número do cartão deve ser preenchido.")
            txtCartao01.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirmanivel2 = False
        Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
