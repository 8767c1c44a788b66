' Stand-in for System.Windows.Forms.BindingSource's EndEdit, written from the program's use: under Mono ending an edit leaves the
' bound controls' values out of the row, and a field that code changes in the current row does not reach its control, where the
' framework the program was written for does both (a value that code sets in a bound control, or in the row, is the one saved).
Namespace WinFormsStandIn

    Public Class FonteDados
        Inherits System.Windows.Forms.BindingSource

        ' The row's value that each binding last showed in its control.
        Private ReadOnly _mostrado As New System.Collections.Generic.Dictionary(Of Binding, Object)

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
            AddHandler CurrencyManager.Bindings.CollectionChanged, AddressOf Ligada
        End Sub

        Private Sub Ligada(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            Dim b = TryCast(e.Element, Binding)
            If e.Action = System.ComponentModel.CollectionChangeAction.Add AndAlso b IsNot Nothing Then AddHandler b.Format, Sub(s, f) _mostrado(b) = f.Value
        End Sub

        Public Shadows Sub EndEdit()
            For Each b As Binding In CurrencyManager.Bindings
                If b.IsBinding Then b.WriteValue()
            Next
            MyBase.EndEdit()
        End Sub

        ' A field of the current row that changed since its control showed it is shown again (the others keep what the control holds).
        Protected Overrides Sub OnListChanged(ByVal e As System.ComponentModel.ListChangedEventArgs)
            MyBase.OnListChanged(e)
            If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemChanged OrElse e.NewIndex <> Position Then Return
            Dim campos = CurrencyManager.GetItemProperties()
            For Each b As Binding In CurrencyManager.Bindings
                Dim antes As Object = Nothing, campo = campos.Find(b.BindingMemberInfo.BindingField, True)
                If b.IsBinding AndAlso campo IsNot Nothing AndAlso Not (_mostrado.TryGetValue(b, antes) AndAlso Equals(antes, campo.GetValue(Current))) Then b.ReadValue()
            Next
        End Sub
    End Class

End Namespace
