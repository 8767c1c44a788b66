' Partial Windows Form class that declares the form's controls, DevExpress grids and editors,
' typed datasets, table adapters and binding sources as fields, and owns their disposal. The
' constructor calls InitializeComponent before anything else, so the WithEvents fields stay
' Nothing until that call has run. Dispose releases the component container and then the base
' form. Two extra fields, a public DataSet and a private integer, carry state that is shared
' across the rest of the partial class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSeguradorasComissao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any code that touches a control field has to come after this call, because the fields are
    ''' Nothing until InitializeComponent assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose(False) is the finalizer path, and in that case managed components are not
        ' touched. The components container can be Nothing when the designer placed no components
        ' in it, so the null check guards that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whatever the value of disposing is, so the Form's own cleanup is
        ' never skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses in the other part of this partial
    ''' class attach to their events. Assigning a new object to a field moves those handlers to the
    ''' new instance.
    ''' </summary>
    Friend WithEvents lblSeguradora As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents optDescontoDiferenciado As System.Windows.Forms.RadioButton
    Friend WithEvents optDescontoSimples As System.Windows.Forms.RadioButton
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The check boxes and radio buttons expose only their state here. Any meaning given to that
    ''' state is decided by code that reads it.
    ''' </summary>
    Friend WithEvents chkCustoPrimeira As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' cmdCancela, cmdConfirma and cmdExcluir are DevExpress SimpleButtons rather than standard
    ''' WinForms buttons, so their appearance follows DevExpress skinning.
    ''' </summary>
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ConfiguracaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadAux As CydeVel.dsCadAux
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colramo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpcomissao As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' RepositoryItem editors are DevExpress in-place editors that grid columns reference. One
    ''' repository item can serve several columns, so changing it affects every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpagaca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltiporateio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcodprod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' Each TableAdapter field is typed to a table of dsCadAux, dsetCadastro or dsetApoio, and the
    ''' BindingSource fields are what controls bind to. How each adapter and source is linked is set
    ''' up in InitializeComponent.
    ''' </summary>
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiorateioTableAdapter As CydeVel.dsCadAuxTableAdapters.apoiorateioTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsCadAuxTableAdapters.produtoresTableAdapter
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiofluxocaTableAdapter As CydeVel.dsCadAuxTableAdapters.apoiofluxocaTableAdapter
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SeguradorasfluxoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colqtdp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipofluxo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpliquida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpagaadicional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsimples As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The twelve numbered columns colpor01 through colpor12 each need their own field. Adding or
    ''' removing one means changing this list and the designer setup together.
    ''' </summary>
    Friend WithEvents colpor01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeguradorasfluxoTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasfluxoTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoiocomissaotipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaotipoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaotipoTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ApoiocomissaoadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaoadTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaoadTableAdapter
    Friend WithEvents ApoiocomissaodivideBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaodivideTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaodivideTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ApoiocomissaoqtdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaoqtdTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaoqtdTableAdapter
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' chkEsgotamentoDiferente is a standard WinForms CheckBox placed next to DevExpress panel and
    ''' group controls.
    ''' </summary>
    Friend WithEvents chkEsgotamentoDiferente As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' The field initializer creates an empty DataSet with no tables when the form is constructed.
    ''' Because it is Public, other code can read it or replace it entirely.
    ''' </summary>
    Public ds As New System.Data.DataSet
    ''' <summary>
    ''' Dim at class level makes this field Private, and it holds 0 until some code assigns it.
    ''' </summary>
    Dim wn_codseg As Integer
End Class
