' Prepares the detailed-production filter form when it opens. The load handler sizes and centers
' the form, creates working tables in the shared dataset and fills the combos. It then sets the
' starting filters: both date limits on but empty, branch and insurer filters off with their
' combos disabled, and the result table emptied. carrega_combos opens the shared connection, fills
' each lookup through table adapters bound to it, and closes it.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

Partial Public Class frmProducaoDetalhada
    Inherits System.Windows.Forms.Form

    Private Sub frmProducaoDetalhada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is sized before CenterToParent so that the centering uses the final dimensions.
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()

        '========== CRIAR TABELAS AVULSAS DE MANIPULAÇAO FINANCEIRA
        'parametros
        criar_tabela("parametros", ds)
        criar_tabela("autore", ds)
        criar_tabela("pessoas", ds)
        criar_tabela("refatura", ds)
        criar_tabela("ajuste", ds)
        criar_tabela("ajusteorigem", ds)
        criar_tabela("comissaototal", ds)

        '======== Montar no controlador as combos
        carrega_combos()

        cmbData.SelectedIndex = 0
        cmbEmissao.SelectedIndex = 0
        '=== PERIODOS 
        chkInicio.Checked = True
        chkFinal.Checked = True
        chkRamo.Checked = False
        chkSeguradora.Checked = False
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        dteInicio.Enabled = True
        dteFinal.Enabled = True
        cmbRamo.Enabled = False
        cmbSeguradora.Enabled = False
        ' Clears rows left from an earlier query so the results start empty.
        DsDevFinanceiro.pDetalhada.Rows.Clear()
        chkDataPessoas.Checked = True
        chkPrimeiraParcela.Checked = False
        chkComissaoTotal.Checked = True

    End Sub


    Public Function carrega_combos()
        ' Every table adapter below is given cn, so the connection is opened once here and closed
        ' only after the last fill.
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)

        'carrega ramos
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        cmbRamo.ItemIndex = 0

        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        cmbSeguradora.ItemIndex = 0

        Me.ProdutoresTableAdapter.Connection = cn
        'encontrando o codigo referente ao produtor deste usuário
        'stUsuario.TIPOUSUARIO IGUAL A PRODUCAO DE PRODUTOR
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            Me.ProdutoresTableAdapter.Fill_codprod(Me.DsetCadastro.produtores, stUsuario.CODPRODUTOR)
            chkProdutor.Checked = True
            chkProdutor.Enabled = False
            cmbProdutor.Enabled = True
        Else
            Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro.produtores)
            chkProdutor.Checked = False
            chkProdutor.Enabled = True
            cmbProdutor.Enabled = False
        End If
        cmbProdutor.ItemIndex = 0
        cn.Close()

        ' The function has no declared return type and returns True whenever it finishes.
        Return True
    End Function

End Class
