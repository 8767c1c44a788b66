Imports System.Data.OleDb
Imports System.Data.Odbc
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a field WithEvents lets handlers elsewhere in this partial class attach to it with
    ''' a Handles clause; assigning a new object to such a field detaches those handlers from the
    ''' old object and attaches them to the new one, so replacing a control at run time keeps its
    ''' event wiring.
    ''' </summary>
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl8 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView8 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A repository item is an in-place editor that a DevExpress grid column uses to show and edit
    ''' its cells; one item can serve several columns, so changing its properties changes every
    ''' column that points to it.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemCalcEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdExcluiAlteracao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlteraAlteracao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluirAlteracao As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it and tracks one
    ''' current row; all controls bound to the same BindingSource share that position, so moving it
    ''' in one control moves it in the others.
    ''' </summary>
    Friend WithEvents SegitenspessoassegmovimentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents coldatamovimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricaomovimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' A typed-dataset TableAdapter moves rows between the database and its matching DataTable in
    ''' the dsetPessoas dataset; the grid sees new data only after that table is refilled, since the
    ''' grid reads the table through its BindingSource rather than from the database.
    ''' </summary>
    Friend WithEvents Seg_movimentoTableAdapter As CydeVel.dsetPessoasTableAdapters.seg_movimentoTableAdapter
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl9 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SegitenspessoassegbeneficiariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView9 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colbeneficiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnascimento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrelacao1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpercentual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colordem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCimaBenef As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBaixoBenef As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluirBenef As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterarBenef As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluirBenef As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' As with the other adapter, the table it loads reaches GridControl9 only through the
    ''' BindingSource that wraps it.
    ''' </summary>
    Friend WithEvents Seg_beneficiariosTableAdapter As CydeVel.dsetPessoasTableAdapters.seg_beneficiariosTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemMemoEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemCalcEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' cmbSexo shows text only for keys found in ApoiosexotitularBindingSource, and the same holds
    ''' for cmbStatus with ApoiostatustitularBindingSource.
    ''' </summary>
    Friend WithEvents cmbSexo As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' Clearing or refiltering this BindingSource can leave cmbSexo holding a value it can no
    ''' longer show as text.
    ''' </summary>
    Friend WithEvents ApoiosexotitularBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmbStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ApoiostatustitularBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' A Dim at class level is Private. This Boolean starts as False for every new form instance
    ''' and stays False until code sets it.
    ''' </summary>
    Dim wl_tabela_nova As Boolean

End Class
