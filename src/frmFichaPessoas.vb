' Declares a Windows Forms dialog class holding check boxes, radio buttons, DevExpress buttons,
' group and panel containers, and two DevExpress grids, each paired with a BindingSource, plus a
' typed dataset instance. Every control field is declared WithEvents, so any method of the class
' can attach to its events with a Handles clause. Three private fields hold working state shared
' across the class: a DataSet, a string preset to "seg_itenspessoas", and an integer key. The
' constructor's only step is InitializeComponent, and disposal releases the components container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFichaPessoas
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses, and reassigning the field rebinds
    ''' them to the new control automatically.
    ''' </summary>
    Friend WithEvents chkCoberturas As System.Windows.Forms.CheckBox
    Friend WithEvents chkClausulas As System.Windows.Forms.CheckBox
    Friend WithEvents chkDependentes As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlteracoes As System.Windows.Forms.CheckBox
    Friend WithEvents chkBeneficiarios As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtraItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkObsItem As System.Windows.Forms.CheckBox
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNenhum As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkSinistro As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkParcelas As System.Windows.Forms.CheckBox
    Friend WithEvents chkObsProposta As System.Windows.Forms.CheckBox
    Friend WithEvents chkComissoes As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtraProposta As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' These option buttons are declared as separate fields with no shared value, so which one is
    ''' checked must be read from each button.
    ''' </summary>
    Friend WithEvents optInternetNao As System.Windows.Forms.RadioButton
    Friend WithEvents optInternetPadrao As System.Windows.Forms.RadioButton
    Friend WithEvents optInternetTodos As System.Windows.Forms.RadioButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optEnderecoNao As System.Windows.Forms.RadioButton
    Friend WithEvents optEnderecoPadrao As System.Windows.Forms.RadioButton
    Friend WithEvents optEnderecoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents chkTelefones As System.Windows.Forms.CheckBox
    Friend WithEvents chkClientePJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkClientePF As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtTitulo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents optAssinaRepresentante As System.Windows.Forms.RadioButton
    Friend WithEvents chkAssina As System.Windows.Forms.CheckBox
    Friend WithEvents optAssinaSegurado As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkSalvar As System.Windows.Forms.CheckBox
    Friend WithEvents chkCor As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Each grid has its own view and column fields, so a column field refers to one view's column
    ''' and not the other's.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colimprimir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImpressaopropostaBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This is a typed dataset instance kept separate from the plain ds field declared below.
    ''' </summary>
    Friend WithEvents DsetOutros As CydeVel.dsetOutros
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ImpressaopropostafaturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' The New initializer runs when the object is constructed, before InitializeComponent, so ds
    ''' is never Nothing unless it is reassigned.
    ''' </summary>
    Private ds As New DataSet 'Dataset de geração do relatório
    ''' <summary>
    ''' The field is private, so only this class can replace the preset value.
    ''' </summary>
    Private wc_tabelaitens As String = "seg_itenspessoas"
    ''' <summary>
    ''' Int32 has no initializer here, so it reads 0 until code assigns a key.
    ''' </summary>
    Private wn_chavefatura As Int32 'chave do registro do cabeçalho

    ''' <summary>
    ''' InitializeComponent must run first so the controls are set up before the form is shown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components.Dispose is skipped when the container is Nothing,
        ' and nothing is released when disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, whether disposing is True or False and whether
        ' components exists, so the form's own cleanup always happens.
        MyBase.Dispose(disposing)
    End Sub

End Class
