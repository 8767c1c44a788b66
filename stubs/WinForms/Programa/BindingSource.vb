' Stand-in for System.Windows.Forms.BindingSource, written from the program's use: ending an edit writes the bound controls' values into the row as on Windows (stubs/WinForms).
Namespace Global.System.Windows.Forms
    Public Class BindingSource
        Inherits Global.WinFormsStandIn.FonteDados

        Public Sub New(ByVal container As Global.System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
