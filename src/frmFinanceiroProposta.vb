' Declares part of a Windows Forms form: DevExpress editors, buttons, panels and check boxes, two
' BindingSource fields each listed beside a table adapter from the typed dataset, and form-level
' flags and settings. WithEvents on these fields lets event handlers attach to the controls
' through Handles clauses.
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A repository item is an in-place editor definition that grid or tree columns reference, not
    ''' a standalone control placed on the form.
    ''' </summary>
    Friend WithEvents RepositoryItemCalcEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents cmdFluxoLivre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents SegFluxoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeguradorasfluxoTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasfluxoTableAdapter
    Friend WithEvents SegRamosFluxoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeguradorasramosfluxoTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasramosfluxoTableAdapter
    Friend WithEvents cmdImportarProposta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkComissaoSobreAdicional As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdRecalculo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkRecalculo As DevExpress.XtraEditors.CheckEdit

#Region "Variaveis"
    ''' <summary>
    ''' Dim at class level makes these fields Private to the form, and the Boolean ones start as
    ''' False until code assigns them.
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' This setting is a String rather than a Boolean, so it starts as Nothing and any test must
    ''' compare it against a text value.
    ''' </summary>
    Dim wc_permitirrateio As String      'Permite rateio para a seguradora
    Dim wc_permitirtrocapercentual As String 'permite troca de valor de comissão na proposta
    Dim wl_bloqueiofinanceiro As Boolean
    Dim wl_comissaocancelamento As Boolean

    Dim wl_acertaiof As Boolean
#End Region

End Class
