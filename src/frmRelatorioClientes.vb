' Declares the designer half of a Windows Forms form that holds typed datasets, table adapters and
' binding sources, a DevExpress grid with one view and two columns, and three radio buttons and a
' button inside a group control. The constructor only calls InitializeComponent, and Dispose frees
' the components container before the base form cleans up.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRelatorioClientes
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses attach to their events, and assigning
    ''' a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ApoiostatusclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiostatusclienteTableAdapter As CydeVel.dsetApoioTableAdapters.apoiostatusclienteTableAdapter
    Friend WithEvents DsetCliente As CydeVel.dsetCliente
    Friend WithEvents ApoiocamposclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocamposclienteTableAdapter As CydeVel.dsetClienteTableAdapters.apoiocamposclienteTableAdapter
    Friend WithEvents CamposrespostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Campos_respostaTableAdapter As CydeVel.dsetClienteTableAdapters.campos_respostaTableAdapter
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdFiltros As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optJuridica As System.Windows.Forms.RadioButton
    Friend WithEvents optFisica As System.Windows.Forms.RadioButton
    Friend WithEvents optAmbas As System.Windows.Forms.RadioButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ClientesrelatorioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDevClientes As CydeVel.dsDevClientes
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutor As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Each form instance gets its own empty DataSet here.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Starts as False, the Boolean default, until some code sets it.
    ''' </summary>
    Dim wl_primeira As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The check skips disposal when no components container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base Dispose runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
