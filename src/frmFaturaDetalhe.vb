<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFaturaDetalhe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created with the form, so code that reads ds never finds it Nothing. It starts with no
    ''' tables.
    ''' </summary>
    Public ds As New DataSet ' O DATASET NÃO VINHA SENDO INSTANCIADO, CAUSANDO UM PROBLEMA CHATO
    Dim wn_qtdprodutores As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because the WithEvents fields
    ''' stay Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws. Without
        ' it, the window handle and the base resources would not be released.
        Try
            ' When disposing is False the call comes from the finalizer, so other managed objects
            ' are left alone. components is Nothing when the designer created nothing that needs
            ' the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
