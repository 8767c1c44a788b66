' Declares, as one part of a partial Windows Forms form, the DevExpress editors, group and panel
' containers, picture boxes and ADO.NET data components the form uses, plus one private flag. Each
' control and data field is Friend WithEvents. Code elsewhere in the assembly can therefore reach
' them, and any Handles clause on this class attaches to whatever instance the field holds at the
' time.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPropostaRE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A BindingSource carries rows between a data source and the editors bound to it, and those
    ''' editors follow the source's Current position.
    ''' </summary>
    Friend WithEvents SegitenscoberturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraDescricao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents fraEndereco As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEstado As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCidade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBairro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtLogradouro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipoLogradouro As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl20 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' These picture boxes are WithEvents fields, so their click and mouse events can be handled
    ''' through Handles clauses, just like the button's.
    ''' </summary>
    Friend WithEvents cmdBuscaCEP As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCompletarCEP As System.Windows.Forms.PictureBox
    Friend WithEvents txtCEP As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A typed dataset whose tables the dsetRE table adapters below fill from, and write back to,
    ''' the database.
    ''' </summary>
    Friend WithEvents DsetRE As CydeVel.dsetRE
    Friend WithEvents SegitensreBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' TableAdapters move rows through their Fill and Update methods. Their namespaces tie them to
    ''' separate typed datasets: dsetRE, dsetApoio, dsetPropostas and dsetCEP. Only DsetRE and
    ''' DsetCEP have instances declared here.
    ''' </summary>
    Friend WithEvents Seg_itensreTableAdapter As CydeVel.dsetRETableAdapters.seg_itensreTableAdapter
    Friend WithEvents ApoioestadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoioestadoTableAdapter As CydeVel.dsetApoioTableAdapters.apoioestadoTableAdapter
    Friend WithEvents tipologradouroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiotipologradouroTableAdapter As CydeVel.dsetApoioTableAdapters.apoiotipologradouroTableAdapter
    Friend WithEvents SegitensresegitenscoberturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SegitensresegitensclausulaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Seg_itenscoberturaTableAdapter As CydeVel.dsetRETableAdapters.seg_itenscoberturaTableAdapter
    Friend WithEvents Seg_itensclausulaTableAdapter As CydeVel.dsetRETableAdapters.seg_itensclausulaTableAdapter
    Friend WithEvents cmdEndCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CamposseguroitemRETableAdapter As CydeVel.dsetPropostasTableAdapters.camposseguroitemRETableAdapter
    Friend WithEvents cepRUABindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' DsetCEP is a second typed dataset, held apart from DsetRE, and its cepRUA adapter works
    ''' against it.
    ''' </summary>
    Friend WithEvents DsetCEP As CydeVel.dsetCEP
    Friend WithEvents CepRUATableAdapter As CydeVel.dsetCEPTableAdapters.cepRUATableAdapter
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This flag is Private, so only this class reads or sets it, and it starts as False until code
    ''' assigns it.
    ''' </summary>
    Private wl_tabela_nova As Boolean

End Class
