' Partial WinForms form whose other part is generated by the designer: it declares the DevExpress
' labels, groups, panels and buttons, a file dialog, and data-binding components, plus
' per-instance fields for the proposal import. The constructor builds the controls, and Dispose
' releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents lblRamo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDescricao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSegurado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSeguradora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdImportar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCarregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cepRUABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCEP As CydeVel.dsetCEP
    Friend WithEvents CepRUATableAdapter As CydeVel.dsetCEPTableAdapters.cepRUATableAdapter
    Friend WithEvents cmdBucarProposta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' These strings start as empty text rather than Nothing, so string operations on them before
    ''' assignment do not hit a null value.
    ''' </summary>
    Dim wc_banco As String = ""
    Dim wc_agencia As String = ""
    Dim wc_conta As String = ""
    Dim wc_pessoa As String = ""
    Dim wc_cpfcnpj As String = ""
    ''' <summary>
    ''' Unlike the fields above, this has no initializer and stays Nothing until assigned.
    ''' </summary>
    Dim wc_nomearquivo As String
    ''' <summary>
    ''' A new dsetImporta is created with each form instance, so forms do not share it.
    ''' </summary>
    Dim dsAuxAllianz As New dsetImporta
    ''' <summary>
    ''' Defaults to False until set.
    ''' </summary>
    Dim wl_tokionovocomformatoendosso As Boolean

    ''' <summary>
    ''' InitializeComponent must run first, or every control field is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base Dispose runs even if disposing the components throws.
        Try
            ' The container is released only on an explicit dispose, and only if one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
