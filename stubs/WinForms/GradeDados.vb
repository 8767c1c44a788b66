' Stand-in for System.Windows.Forms.DataGridView's lookups by column name, written from the program's use: under Mono they match the
' name's case exactly, where the framework the program was written for ignores it (the program writes dbg.Item("valor", i) for a column VALOR).
Namespace WinFormsStandIn

    Public Class GradeDados
        Inherits System.Windows.Forms.DataGridView

        Protected Overrides Function CreateColumnsInstance() As DataGridViewColumnCollection
            Return New ColunasGrade(Me)
        End Function

        Public Shadows ReadOnly Property Columns As ColunasGrade
            Get
                Return CType(MyBase.Columns, ColunasGrade)
            End Get
        End Property

        Default Public Overloads Property Item(ByVal columnName As String, ByVal rowIndex As Integer) As DataGridViewCell
            Get
                Return MyBase.Item(Columns(columnName).Index, rowIndex)
            End Get
            Set(ByVal value As DataGridViewCell)
                MyBase.Item(Columns(columnName).Index, rowIndex) = value
            End Set
        End Property
    End Class

    Public Class ColunasGrade
        Inherits DataGridViewColumnCollection

        Public Sub New(ByVal grade As System.Windows.Forms.DataGridView)
            MyBase.New(grade)
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal columnName As String) As DataGridViewColumn
            Get
                Return Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) String.Equals(c.Name, columnName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
