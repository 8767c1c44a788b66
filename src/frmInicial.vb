' Main form of the application, declared as a partial class so its control fields and handlers sit
' beside designer-generated layout code. The fields hold the tab pages, grid, list views, buttons
' and data components the form shows. Each time the form is activated, it refreshes the user label
' from stUsuario and returns focus to the client text box. When it closes, it also closes the
' login form.
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraPrinting
Imports System.Security.Cryptography
Partial Public Class frmInicial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method with a matching Handles clause receive events from these controls
    ''' without manual AddHandler calls.
    ''' </summary>
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl3 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage11 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl4 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage12 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage13 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage14 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tcmdSiteRensaRa As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblLicenca As System.Windows.Forms.Label
    Friend WithEvents lblClique As System.Windows.Forms.Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Typed dataset, binding source and table adapter for the clients table; a table adapter fills
    ''' a dataset table, which a binding source can expose to bound controls such as the grid.
    ''' </summary>
    Friend WithEvents DsDevClientes As CydeVel.dsDevClientes
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientesTableAdapter As CydeVel.dsDevClientesTableAdapters.clientesTableAdapter
    ''' <summary>
    ''' Grid columns for the client fields; they display data only once they are added to a grid
    ''' view and bound to field names.
    ''' </summary>
    Friend WithEvents colcocli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpessoa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdLetraMenos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdLetraMais As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents strLocal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents XtraTabPage15 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lstAgenda As System.Windows.Forms.ListView
    Friend WithEvents cmdAgenda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlLicenca As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCliente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdAgendaTelefone As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lstImportacao As System.Windows.Forms.ListView
    Friend WithEvents XtraTabPage16 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lstNFE As System.Windows.Forms.ListView

    ''' <summary>
    ''' Activated fires on every return to this form, not only the first, so the label and focus are
    ''' reset each time the user switches back.
    ''' </summary>
    Private Sub frmInicial_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' strUsuario and stUsuario are declared outside this code; the label text is rebuilt from
        ' the current NOMEUSUARIO value on every activation.
        strUsuario.Text = "Usuário: " & stUsuario.NOMEUSUARIO
        ' Focus succeeds only on a visible control, so calling it here rather than in Load puts
        ' the cursor in the client box on each activation.
        txtCliente.Focus()

    End Sub
    Private Sub frmInicial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The My.Forms default-instance accessor creates a new frmLogin if none is alive, so this
        ' call always has a form to close.
        My.Forms.frmLogin.Close()
    End Sub


End Class
