Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports VB = Microsoft.VisualBasic

Imports DevExpress.XtraCharts

Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing


Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMalaPersonalizada
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents fields let methods with Handles clauses bind to these controls' events, and
    ''' assigning a different control to one of these fields moves those bindings to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents fraSexo As System.Windows.Forms.GroupBox
    Friend WithEvents chkSexo As System.Windows.Forms.CheckBox
    Friend WithEvents optMasculino As System.Windows.Forms.RadioButton
    Friend WithEvents optFeminino As System.Windows.Forms.RadioButton
    Friend WithEvents fraExtra As System.Windows.Forms.GroupBox
    Friend WithEvents lblIgual As System.Windows.Forms.Label
    Friend WithEvents cmbExtraResposta As System.Windows.Forms.ComboBox
    Friend WithEvents chkFinalExtra As System.Windows.Forms.CheckBox
    Friend WithEvents chkInicioExtra As System.Windows.Forms.CheckBox
    Friend WithEvents lblAteExtra As System.Windows.Forms.Label
    Friend WithEvents dteInicioExtra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDeExtra As System.Windows.Forms.Label
    Friend WithEvents dteFinalExtra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmbExtra As System.Windows.Forms.ComboBox
    Friend WithEvents chkExtra As System.Windows.Forms.CheckBox
    Friend WithEvents fraStatus As System.Windows.Forms.GroupBox
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents chkStatus As System.Windows.Forms.CheckBox
    Friend WithEvents chkRamoNao As System.Windows.Forms.CheckBox
    Friend WithEvents fraPFPJ As System.Windows.Forms.GroupBox
    Friend WithEvents chkPessoa As System.Windows.Forms.CheckBox
    Friend WithEvents optFisica As System.Windows.Forms.RadioButton
    Friend WithEvents optJuridica As System.Windows.Forms.RadioButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents pctHelp2 As System.Windows.Forms.PictureBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluirTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCopiarEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' One DataSet lives as long as the form, so every method of the class reads and fills the same
    ''' tables.
    ''' </summary>
    Dim ds As New DataSet
    Dim wc_borda As String
    Dim wc_letracliente, wc_letracarta As String
    Dim wc_fundocliente, wc_fundocarta As String
    Dim wc_fonte As String
    Dim wc_titulo, wc_data As String
    ''' <summary>
    ''' wn_fontetitulo is the only Integer among these settings; all the others are held as
    ''' String.
    ''' </summary>
    Dim wn_fontetitulo As Integer
    ''' <summary>
    ''' In a VB Dim with one trailing As clause, every name in the list gets that type, so all five
    ''' of these are String.
    ''' </summary>
    Dim wc_logoCorretora, wc_Assinatura, wc_AssinaturaCorretora, wc_remetente, wc_RemetenteCorretora As String
    ''' <summary>
    ''' This Dim also applies its single As String to both names, wc_carta and wc_alinha.
    ''' </summary>
    Dim wc_carta, wc_alinha As String

    ''' <summary>
    ''' The message and client are each created once per form instance and reused, so recipients,
    ''' attachments and client settings added in one use persist into the next unless they are
    ''' cleared.
    ''' </summary>
    Dim mail As New System.Net.Mail.MailMessage()
    Dim smtp As New System.Net.Mail.SmtpClient()

    ''' <summary>
    ''' InitializeComponent must run first so that the control fields above are assigned before any
    ''' other code in the form touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call, where disposing is True,
            ' and only when the container exists; on the finalizer path other managed objects must
            ' not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call always runs, releasing the window handle and the form's own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
