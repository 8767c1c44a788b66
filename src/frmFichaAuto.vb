' Declares the state of a Windows Forms dialog: a standard DataGridView with six text columns,
' groups of check boxes and radio buttons, DevExpress buttons, panels, group boxes and a text
' edit, a DevExpress grid with its view and three columns, a BindingSource and a typed dataset.
' Every control sits in a Friend WithEvents field, so other parts of this partial class can attach
' handlers through Handles clauses and reach the controls directly. The constructor must run
' InitializeComponent before any of these fields is used. Dispose releases the component container
' first and then the base form.
Imports Microsoft.VisualBasic.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFichaAuto
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The six column fields that follow are declared as columns of this grid; because they are
    ''' WithEvents, handlers can be wired to them as well as to the grid itself.
    ''' </summary>
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents PERGUNTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RESPOSTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORDEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVEPERGUNTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVEITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORDENAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkClientePF As System.Windows.Forms.CheckBox
    Friend WithEvents chkClientePJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkTelefones As System.Windows.Forms.CheckBox
    Friend WithEvents optEnderecoNao As System.Windows.Forms.RadioButton
    Friend WithEvents optEnderecoTodos As System.Windows.Forms.RadioButton
    Friend WithEvents optEnderecoPadrao As System.Windows.Forms.RadioButton
    Friend WithEvents optInternetNao As System.Windows.Forms.RadioButton
    Friend WithEvents optInternetTodos As System.Windows.Forms.RadioButton
    Friend WithEvents optInternetPadrao As System.Windows.Forms.RadioButton
    Friend WithEvents chkParcelas As System.Windows.Forms.CheckBox
    Friend WithEvents chkPremios As System.Windows.Forms.CheckBox
    Friend WithEvents chkComissoes As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtraProposta As System.Windows.Forms.CheckBox
    Friend WithEvents chkObsProposta As System.Windows.Forms.CheckBox
    Friend WithEvents chkCoberturas As System.Windows.Forms.CheckBox
    Friend WithEvents chkClausulas As System.Windows.Forms.CheckBox
    Friend WithEvents chkCondutores As System.Windows.Forms.CheckBox
    Friend WithEvents chkPerfil As System.Windows.Forms.CheckBox
    Friend WithEvents chkAcessorios As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtraItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkObsItem As System.Windows.Forms.CheckBox
    Friend WithEvents chkCor As System.Windows.Forms.CheckBox
    Friend WithEvents chkSalvar As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkAssina As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This pair follows the same rule as the sets above: the two buttons must share a parent of
    ''' their own to act as one exclusive choice.
    ''' </summary>
    Friend WithEvents optAssinaRepresentante As System.Windows.Forms.RadioButton
    Friend WithEvents optAssinaSegurado As System.Windows.Forms.RadioButton
    Friend WithEvents cmdNenhum As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkSinistro As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtTitulo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ImpressaopropostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetOutros As CydeVel.dsetOutros
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colimprimir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplaca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' Created together with the form and starting with no tables; it is a separate object from the
    ''' typed DsetOutros field declared above.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' Cálculo de comissão para proposta
    ''' </summary>
    Dim wn_comissaototal As Single

    ''' <summary>
    ''' Tabela que armazena os itens do auto
    ''' </summary>
    Dim wc_tabelaitens As String = "seg_itensauto"

    ''' <summary>
    ''' InitializeComponent has to be the first call, because every WithEvents control field is
    ''' Nothing until it runs; any setup added here belongs after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not during finalization, so managed
        ' components are released only on that path; components can be Nothing when no component
        ' required a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last and runs on both paths, so the form's handle and child controls
        ' are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
