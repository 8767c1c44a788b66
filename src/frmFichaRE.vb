' A Windows Forms dialog class that declares its DevExpress grids, group and panel controls, check
' boxes, radio buttons, a title text box, print and exit buttons, and two BindingSource fields
' next to the typed dataset DsetOutros. It also holds a plain DataSet, a Single total and an Int32
' key. The constructor only calls InitializeComponent, so every WithEvents control field stays
' Nothing until that call finishes.
Imports System.Data.SqlTypes
Imports System.Drawing
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFichaRE
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, meaning Dispose was called
        ' explicitly and not from the finalizer; the Nothing check covers forms whose container
        ' was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the form's own window resources
        ' are released in both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach through Handles clauses, and if one of these fields
    ''' is reassigned, those handlers move to the new object.
    ''' </summary>
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' GridControl1 displays its rows through GridView1, which carries the colimprimir and
    ''' coldescricao columns; GridControl2 is paired the same way with GridView2.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colimprimir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdNenhum As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTodos As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents chkPremios As System.Windows.Forms.CheckBox
    Friend WithEvents chkParcelas As System.Windows.Forms.CheckBox
    Friend WithEvents chkObsProposta As System.Windows.Forms.CheckBox
    Friend WithEvents chkComissoes As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtraProposta As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' RadioButtons with the same parent are mutually exclusive, so a container holding these three
    ''' options allows only one of them to be checked at a time.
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
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These BindingSource fields sit between controls and data, next to DsetOutros, a typed
    ''' dataset of type CydeVel.dsetOutros.
    ''' </summary>
    Friend WithEvents ImpressaopropostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetOutros As CydeVel.dsetOutros
    Friend WithEvents ImpressaopropostafaturaBindingSource As System.Windows.Forms.BindingSource

#Region "Definição Variáveis"

    ''' <summary>
    ''' Each form instance gets its own empty untyped DataSet here, separate from DsetOutros.
    ''' </summary>
    Dim ds As New Data.DataSet

    ''' <summary>
    ''' Single has about seven significant digits, so totals built up in it can drift from exact
    ''' decimal amounts.
    ''' </summary>
    Dim wn_comissaototal As Single
    ''' <summary>
    ''' The field starts as "seg_itensre" but is not ReadOnly, so it can be changed while the form
    ''' is running.
    ''' </summary>
    Dim wc_tabelaitens As String = "seg_itensre"
    ''' <summary>
    ''' The key stays 0 until code assigns it, since Int32 fields default to 0.
    ''' </summary>
    Dim wn_chavefatura As Int32

#End Region

    ''' <summary>
    ''' Controls exist only after InitializeComponent returns, so any setup code added here has to
    ''' come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
