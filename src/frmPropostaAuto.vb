' Designer half of frmPropostaAuto, declaring the form's buttons, panel, picture box and binding
' sources as WithEvents fields, plus one private flag.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to this button's events; the field is
    ''' Nothing until assigned.
    ''' </summary>
    Friend WithEvents cmdNovaCobertura As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdNovaClausula As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNovoCampoCapa As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it.
    ''' </summary>
    Friend WithEvents PerfilBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents cmdNovoCampoItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SegitenscoberturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmdCima As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBaixo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdImportarProposta As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' With no initializer, it starts False for each new form instance.
    ''' </summary>
    Private wl_tabela_nova As Boolean

End Class
