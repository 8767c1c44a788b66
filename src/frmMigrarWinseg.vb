' Declares the designer-managed part of a WinForms form: three DataGridViews with their columns,
' one of them a check-box column, plus a picture box, labels, panels, a check box, three
' DevExpress buttons, a public DataSet and a few per-form state fields. The constructor builds the
' controls, and Dispose releases the designer's component container before the base form is torn
' down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMigrarWinseg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and wires the WithEvents controls below, so any code that
    ''' touches them relies on this call having run first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is true; on the finalizer path, with
            ' disposing false, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dbgProdutores As System.Windows.Forms.DataGridView
    Friend WithEvents PRODS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WINSEG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RENSARA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOVA As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CODSEGW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODSEGS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dbgSeguradoras As System.Windows.Forms.DataGridView
    Friend WithEvents CODSEGSS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODSEGWW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkVerificado As System.Windows.Forms.CheckBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMigrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdWinSeg As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Created with the form and not added to components, so Dispose here does not release it.
    ''' </summary>
    Public dsWinSeg As New System.Data.DataSet

    Dim wc_pasta As String
    Dim wn_qtdmigracao As Integer
    Dim wc_endparte1, wc_endparte2 As String
    Dim wn_versaoseg As Integer
End Class
