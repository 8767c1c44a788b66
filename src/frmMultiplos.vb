' Declares the fields and controls of a Windows Forms form: a public DataSet, a Boolean that
' starts True, a Single total, DevExpress editors and buttons, and three sets of DataGridView
' columns. The constructor calls InitializeComponent before anything else runs, and Dispose
' releases the components container before the base form is disposed.
Imports System.Windows.Forms
Imports System.Windows.Forms.Form
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMultiplos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public and created together with the form, so it is not Nothing unless other code assigns
    ''' it.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Starts as True for each new instance of the form; nothing in this code changes it.
    ''' </summary>
    Dim wl_primeira As Boolean = True
    ''' <summary>
    ''' Has no initializer, so it starts at 0.
    ''' </summary>
    Dim wn_tot As Single

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing, so the check avoids a NullReferenceException, and it is
        ' released only when disposing is True, meaning Dispose was called rather than a
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the value of disposing, so the base form always gets to release its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido por Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets procedures attach to these controls' events with Handles clauses, and Friend
    ''' makes the fields visible across the assembly.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkCompensado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtePagto As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdDesmarcar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMarcar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The columns ending in 3 make up one of three sets; a second set starts at MARCAR and a third
    ''' at DESMARCAR.
    ''' </summary>
    Friend WithEvents conta3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fornecedor3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parcela3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vencimento3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valor3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valorpago3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chaveconta3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AUTOMATICO3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVECPAGAR3 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box column, so each row shows a tick box.
    ''' </summary>
    Friend WithEvents MARCAR As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CHAVECPAGAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOJA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORNECEDOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMISSAO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PARCELA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VENCIMENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVECONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AUTOMATICO1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Also a check box column, at the head of the set whose columns mostly end in 2.
    ''' </summary>
    Friend WithEvents DESMARCAR As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents conta2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fornecedor2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parcela2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vencimento2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valor2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALORPAGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVECONTA2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Image column, so its cells display a picture instead of text.
    ''' </summary>
    Friend WithEvents CALCULAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents AUTOMATICO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVECPAGAR2 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
