' Stand-in for System.Windows.Forms.DataGridView, written from the program's use: the program's grids find their columns by name as on Windows (stubs/WinForms).
Namespace Global.System.Windows.Forms
    Public Class DataGridView
        Inherits Global.WinFormsStandIn.GradeDados
    End Class
End Namespace
