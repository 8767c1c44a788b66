' Windows Forms window whose constructor builds its controls through InitializeComponent, and
' whose Dispose override releases the component container before the base form cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBaixaComissoes
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkCliente As System.Windows.Forms.CheckBox

    Public ds As New DataSet
    Public wn_indicegrid As Integer

    Public wn_tipoproposta As Integer
    Public wc_nomecliente As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container-owned components exist, and the container is
        ' released only on explicit disposal, not when disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
