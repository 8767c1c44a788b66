<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMalaPersonalizadaI
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents BEMF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkAssinatura As System.Windows.Forms.CheckBox
    Friend WithEvents chkCabecalho As System.Windows.Forms.CheckBox
    Friend WithEvents chkEndCadastrado As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtra As System.Windows.Forms.CheckBox
    Friend WithEvents chkFinalExtra As System.Windows.Forms.CheckBox
    Friend WithEvents chkInicioExtra As System.Windows.Forms.CheckBox
    Friend WithEvents chkMoldura As System.Windows.Forms.CheckBox
    Friend WithEvents chkProdutor As System.Windows.Forms.CheckBox
    Friend WithEvents chkRamo As System.Windows.Forms.CheckBox
    Friend WithEvents chkRamoNao As System.Windows.Forms.CheckBox
    Friend WithEvents chkSeguradora As System.Windows.Forms.CheckBox
    Friend WithEvents chkSexo As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatus As System.Windows.Forms.CheckBox
    Friend WithEvents CLIENTEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbBase As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCarta As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbExtra As System.Windows.Forms.ComboBox
    Friend WithEvents cmbExtraResposta As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProdutor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRamo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSeguradora As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents DATAF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dbgEnvio As System.Windows.Forms.DataGridView
    Friend WithEvents dbgFiltro As System.Windows.Forms.DataGridView
    Friend WithEvents DIVERSOF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dteFinalExtra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteInicioExtra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents EMAILPRODUTORF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENDERECOF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FONEPRODUTORF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fraBase As System.Windows.Forms.GroupBox
    Friend WithEvents fraExtra As System.Windows.Forms.GroupBox
    Friend WithEvents fraPessoa As System.Windows.Forms.GroupBox
    Friend WithEvents fraProdutor As System.Windows.Forms.GroupBox
    Friend WithEvents fraRamo As System.Windows.Forms.GroupBox
    Friend WithEvents fraSeguradora As System.Windows.Forms.GroupBox
    Friend WithEvents fraSexo As System.Windows.Forms.GroupBox
    Friend WithEvents fraStatus As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAteExtra As System.Windows.Forms.Label
    Friend WithEvents lblDeExtra As System.Windows.Forms.Label
    Friend WithEvents lblDes As System.Windows.Forms.Label
    Friend WithEvents lblIgual As System.Windows.Forms.Label
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents lblTit As System.Windows.Forms.Label
    Friend WithEvents optCorretora As System.Windows.Forms.RadioButton
    Friend WithEvents optFeminino As System.Windows.Forms.RadioButton
    Friend WithEvents optMasculino As System.Windows.Forms.RadioButton
    Friend WithEvents optProdutor As System.Windows.Forms.RadioButton
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents pnlColuna1 As System.Windows.Forms.Panel
    Friend WithEvents pnlColuna2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDes As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha1 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha3 As System.Windows.Forms.Panel
    Friend WithEvents pnlTit As System.Windows.Forms.Panel
    Friend WithEvents PRODUTORASSINAF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODUTORF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEGURADORAF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSF As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents txtCarta As System.Windows.Forms.TextBox
End Class
