' Defines a Windows Forms window, split across partial class files, that declares its controls as
' fields. These are plain grid text columns, DevExpress tabs, buttons, a grid with its view and
' columns, a memo editor, and a group of three radio buttons. The form also holds a private
' DataSet and a set of string and integer fields that start unassigned. The constructor must build
' the controls through InitializeComponent before any of these control fields is used. On
' disposal, the component container is released first and the base form always last.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMalaPadraoI
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form disposal run even if releasing the component container
        ' throws, so the window's own resources are never skipped.
        Try
            ' When disposing is False the call comes from finalization, so other managed objects
            ' are left alone; components can also be Nothing if no component was ever added to the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class tears down the form itself, so this call must stay last and outside
            ' the conditional.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to each
    ''' control's events, and Friend exposes the controls to the rest of the assembly.
    ''' </summary>
    Friend WithEvents CIDADEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTADOF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CEPF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PARCELAF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALORF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORMAF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkEmailCadastrado As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The tab control and its two pages are separate fields, so code can switch pages by reference
    ''' rather than by index.
    ''' </summary>
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluirTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEtiqueta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEnvelope As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CLIENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENDERECO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEGURADORA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIVERSO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODUTORASSINA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAILPRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FONEPRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ASSINATURAPRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODCLIENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADE2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BAIRRO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CIDADE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTADO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CEP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PARCELA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATACARTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RelatoriolicenciamentoBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed DataSet instance from the application's own namespace, declared next to the
    ''' BindingSource and DevExpress grid above it.
    ''' </summary>
    Friend WithEvents DsCarta As CydeVel.dsCarta
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendereco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbairro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdRelatorioLicenciamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are standard RadioButtons, so only one of those sharing a parent container can be
    ''' checked at a time.
    ''' </summary>
    Friend WithEvents optJuridica As System.Windows.Forms.RadioButton
    Friend WithEvents optFisica As System.Windows.Forms.RadioButton
    Friend WithEvents optAmbas As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Created once per form instance and empty until code fills it, so any tables it holds live as
    ''' long as the form.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' These strings have no initializer, so each stays Nothing until code assigns it.
    ''' </summary>
    Dim wc_borda As String
    Dim wc_letracliente As String
    Dim wc_letracarta As String
    Dim wc_fundocliente As String
    Dim wc_fundocarta As String
    Dim wc_fonte As String
    Dim wc_titulo As String
    Dim wc_data As String
    ''' <summary>
    ''' An Integer field, so it reads as 0 until assigned.
    ''' </summary>
    Dim wn_fontetitulo As Integer
    Dim wc_logoCorretora As String
    Dim wc_Assinatura As String
    Dim wc_AssinaturaCorretora As String
    Dim wc_AssinaturaCorretoraEscrito As String
    Dim wc_remetente As String
    Dim wc_RemetenteCorretora As String
    Dim wc_carta As String
    Dim wc_alinha As String
    Dim wc_produtorcorretora As String

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field above is Nothing
    ''' until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
