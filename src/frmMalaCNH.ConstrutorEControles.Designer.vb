<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMalaCNH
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

    Friend WithEvents chkAssinatura As System.Windows.Forms.CheckBox
    Friend WithEvents chkAtivos As System.Windows.Forms.CheckBox
    Friend WithEvents chkClientes As System.Windows.Forms.CheckBox
    Friend WithEvents chkCondutores As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeitura As System.Windows.Forms.CheckBox
    Friend WithEvents chkLogo As System.Windows.Forms.CheckBox
    Friend WithEvents chkMoldura As System.Windows.Forms.CheckBox
    Friend WithEvents chkProdutor As System.Windows.Forms.CheckBox
    Friend WithEvents chkRelacionamentos As System.Windows.Forms.CheckBox
    Friend WithEvents cmbCarta As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProdutor As System.Windows.Forms.ComboBox
    Friend WithEvents cmdCopiarEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimiGrid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimirRelatorio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNenhum As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CnhBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colcheck As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldestinatario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrelacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsCarta As CydeVel.dsCarta
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents fraBase As System.Windows.Forms.GroupBox
    Friend WithEvents fraMarca As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraPeriodo As System.Windows.Forms.GroupBox
    Friend WithEvents fraPessoa As System.Windows.Forms.GroupBox
    Friend WithEvents fraProdutor As System.Windows.Forms.GroupBox
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDes As System.Windows.Forms.Label
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents lblTit As System.Windows.Forms.Label
    Friend WithEvents optCorretora As System.Windows.Forms.RadioButton
    Friend WithEvents optProdutor As System.Windows.Forms.RadioButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents pnlColuna1 As System.Windows.Forms.Panel
    Friend WithEvents pnlColuna2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDes As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha1 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha3 As System.Windows.Forms.Panel
    Friend WithEvents pnlTit As System.Windows.Forms.Panel
    Friend WithEvents pnlTopo As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents txtCarta As System.Windows.Forms.TextBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
End Class
