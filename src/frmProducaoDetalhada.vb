' Declares a Windows Forms window holding two checkboxes, four DevExpress grid columns and a
' public DataSet; the constructor builds the controls, and Dispose frees the component container
' before the base form cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProducaoDetalhada
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkPrimeiraParcela As System.Windows.Forms.CheckBox
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkComissaoTotal As System.Windows.Forms.CheckBox
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Starts as an empty DataSet; being public, outside code may fill or replace it.
    ''' </summary>
    Public ds As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped when called from a finalizer (disposing False) or when no components were
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base Form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
