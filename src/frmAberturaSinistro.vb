' Designer-generated part of a Windows Forms window built from DevExpress controls: an address
' grid with include, change and delete buttons, a workshop lookup, and a vertical grid whose
' editor rows hold name, address, contact, phone, postcode, notes and email fields. Typed datasets
' feed those controls through binding sources, with table adapters declared next to them. The
' constructor must build the controls before anything else touches them, and Dispose releases the
' designer's component container before the base form. A public DataSet and flag, plus two private
' strings, are form-level state open to the form's other code.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields declared WithEvents with no initializer start as Nothing, so InitializeComponent has
    ''' to run first here, before any event handler or other code uses a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base form is always disposed, even when releasing the container
        ' throws.
        Try
            ' Disposing is True only on an explicit Dispose call, so container components are
            ' released only then; the null check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passes the same flag on so the base form releases its own handles and child
            ' controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTIPOENDERECO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdEndCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterarEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluirEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluirEndereco As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Declaring data objects WithEvents lets the form's other code attach handlers with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoiorelacaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiorelacaoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
    Friend WithEvents ApoioecivilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoioecivilTableAdapter As CydeVel.dsetApoioTableAdapters.apoioecivilTableAdapter
    Friend WithEvents EnderecosclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCliente As CydeVel.dsetCliente
    Friend WithEvents EnderecosclienteTableAdapter As CydeVel.dsetClienteTableAdapters.enderecosclienteTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ApoioenderecoTableAdapter As CydeVel.dsetApoioTableAdapters.apoioenderecoTableAdapter
    ''' <summary>
    ''' The workshop lookup is declared next to two binding sources and their table adapters.
    ''' </summary>
    Friend WithEvents cmbOficinas As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents OficinassinistroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Oficinas_sinistroTableAdapter As CydeVel.dsSinistroTableAdapters.oficinas_sinistroTableAdapter
    Friend WithEvents Oficinas1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Oficinas1TableAdapter As CydeVel.dsSinistroTableAdapters.oficinas1TableAdapter
    ''' <summary>
    ''' Each EditorRow below is one labelled line of the vertical grid.
    ''' </summary>
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents Nome As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowtipologradouro As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowlogradouro As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rownumero As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcomplemento As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowbairro As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcidade As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowestado As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcontato As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowfones As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcep As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowobs As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowemail As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl42 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtContatoOficina As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl41 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' Created by its initializer when the form is constructed, so it is never Nothing unless other
    ''' code replaces it, which Public allows.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Defaults to False until code sets it.
    ''' </summary>
    Public wl_primeira As Boolean
    ''' <summary>
    ''' Both private strings start as Nothing, not empty.
    ''' </summary>
    Private wc_auxoperacaox As String
    Private wc_fones As String
End Class
