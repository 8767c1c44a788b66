' Declares the state and the designer-managed controls of a Windows Forms form. When the form is
' built, it creates a DataSet, a MailMessage and an SmtpClient, plus a set of string settings for
' the letter layout and signatures. The constructor then builds the controls through
' InitializeComponent: DevExpress tabs and buttons, DataGridView text columns and radio buttons.
' Dispose releases the designer's component container before the base form.
Imports System.io
Imports System.Data.OleDb
Imports System.Net.Mail
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMalaPadrao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One DataSet per form instance, created with the form and kept for the form's whole lifetime.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' These string settings start as Nothing until code assigns them, while wn_fontetitulo, the
    ''' only Integer among them, starts at zero.
    ''' </summary>
    Dim wc_borda As String
    Dim wc_letracliente As String
    Dim wc_letracarta As String
    Dim wc_fundocliente As String
    Dim wc_fundocarta As String
    Dim wc_fonte As String
    Dim wc_titulo As String
    Dim wc_data As String
    Dim wn_fontetitulo As Integer
    Dim wc_logoCorretora As String
    Dim wc_Assinatura As String
    Dim wc_AssinaturaCorretora As String
    Dim wc_NomeAssinatura As String
    Dim wc_NomeAssinaturaCorretora As String
    Dim wc_remetente As String
    Dim wc_RemetenteCorretora As String
    Dim wc_carta As String
    Dim wc_alinha As String

    ''' <summary>
    ''' Field initializers run before the constructor body, so one MailMessage and one SmtpClient
    ''' already exist when InitializeComponent starts, and each form instance keeps its own pair.
    ''' </summary>
    Dim mail As New MailMessage()
    Dim smtp As New SmtpClient()

    ''' <summary>
    ''' InitializeComponent creates and lays out the WithEvents controls declared below, so they are
    ''' Nothing until this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even when disposing the component
        ' container throws.
        Try
            ' The container is only touched on an explicit Dispose, not on the finalizer path, and
            ' is skipped when it was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these columns' and controls' events, and reassigning
    ''' a field moves those bindings to the new object.
    ''' </summary>
    Friend WithEvents FONEPRODUTORF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ASSINATURAPRODUTORF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODCLIENTEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADEF2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Holds the form's two tab pages, each of which hosts its own buttons.
    ''' </summary>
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
    Friend WithEvents CLIENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATACARTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PARCELA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAIL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEGURADORA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIVERSO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODUTORASSINA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAILPRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FONEPRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ASSINATURAPRODUTOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODCLIENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADE2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The three radio buttons share this group box, so with default auto-check behaviour checking
    ''' one unchecks the other two.
    ''' </summary>
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optJuridica As System.Windows.Forms.RadioButton
    Friend WithEvents optFisica As System.Windows.Forms.RadioButton
    Friend WithEvents optAmbas As System.Windows.Forms.RadioButton
End Class
