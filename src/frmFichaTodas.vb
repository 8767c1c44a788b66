' Declares a Windows Forms dialog's controls and the per-instance state it works with, mixing
' DevExpress editors and grids with standard WinForms check boxes, radio buttons and a
' DataGridView. The controls are a print button, an exit button, two grids of two columns each,
' option groups, a title text box, signature options and a six-column text grid. Because the
' fields are WithEvents, Handles clauses in the class can attach handlers to them. The constructor
' must build the controls before anything touches these fields, and Dispose releases the component
' container before the base form tears down its window.
Imports DevExpress.XtraCharts
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts.Wizard

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not from the
            ' finalizer; components stays Nothing when no designer component needed a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form releases its window handle and child controls, so this must run last
            ' on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field starts as Nothing and is assigned when the constructor builds the
    ''' controls.
    ''' </summary>
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DsetOutros As CydeVel.dsetOutros
    Friend WithEvents ImpressaopropostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpressaopropostafaturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colimprimir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkSinistro As System.Windows.Forms.CheckBox
    Friend WithEvents chkCoberturas As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtraItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkClausulas As System.Windows.Forms.CheckBox
    Friend WithEvents chkObsItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkDependentes As System.Windows.Forms.CheckBox
    Friend WithEvents chkBeneficiarios As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlteracoes As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkParcelas As System.Windows.Forms.CheckBox
    Friend WithEvents chkObsProposta As System.Windows.Forms.CheckBox
    Friend WithEvents chkComissoes As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtraProposta As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' If these three buttons share one parent container, WinForms lets only one of them be checked
    ''' at a time; the same holds for the three optEndereco buttons.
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
    Friend WithEvents chkCor As System.Windows.Forms.CheckBox
    Friend WithEvents chkPremios As System.Windows.Forms.CheckBox
    Friend WithEvents chkCondutores As System.Windows.Forms.CheckBox
    Friend WithEvents chkAcessorios As System.Windows.Forms.CheckBox
    Friend WithEvents chkPerfil As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' dbg is a plain WinForms DataGridView, unlike the DevExpress grids above, and all six of its
    ''' columns are text columns.
    ''' </summary>
    Friend WithEvents dbg As DataGridView
    Friend WithEvents PERGUNTA As DataGridViewTextBoxColumn
    Friend WithEvents RESPOSTA As DataGridViewTextBoxColumn
    Friend WithEvents ORDEM As DataGridViewTextBoxColumn
    Friend WithEvents CHAVEPERGUNTA As DataGridViewTextBoxColumn
    Friend WithEvents CHAVEITEM As DataGridViewTextBoxColumn
    Friend WithEvents ORDENAR As DataGridViewTextBoxColumn
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' A new, empty DataSet is created with each form instance and is shared by any method of the
    ''' class that fills or reads it.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' wc_tabelaitens is Nothing until some code assigns it, so reads before that must allow for
    ''' Nothing.
    ''' </summary>
    Dim wc_tabelaitens As String
    ''' <summary>
    ''' wn_chavefatura is reset to 0 for every new form instance.
    ''' </summary>
    Dim wn_chavefatura As Integer = 0
    ''' <summary>
    ''' Single keeps about seven significant digits, so a total accumulated here can lose cents on
    ''' large values; it starts at 0.
    ''' </summary>
    Dim wn_comissaototal As Single

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the control fields, or they would
    ''' still be Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
