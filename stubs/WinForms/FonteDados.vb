' Stand-in for System.Windows.Forms.BindingSource's EndEdit and related lists, written from the program's use: under Mono ending an edit leaves the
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

        ' Under Mono a BindingSource whose DataSource is another BindingSource lists that one's rows and leaves its DataMember (a
        ' relation) out; the framework lists the rows related to the other one's current row, and follows it.
        Private _fonte As Object, _membro As String = "", _linha As System.Data.DataRow

        Public Shadows Property DataSource As Object
            Get
                Return _fonte
            End Get
            Set(ByVal value As Object)
                Dim antes = TryCast(_fonte, System.Windows.Forms.BindingSource), pai = TryCast(value, System.Windows.Forms.BindingSource)
                If antes IsNot Nothing Then RemoveHandler antes.ListChanged, AddressOf Relacionar
                If antes IsNot Nothing Then RemoveHandler antes.CurrentChanged, AddressOf Relacionar
                _fonte = value
                If pai IsNot Nothing Then AddHandler pai.ListChanged, AddressOf Relacionar
                If pai IsNot Nothing Then AddHandler pai.CurrentChanged, AddressOf Relacionar
                _linha = Nothing
                Relacionar(Nothing, Nothing)
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return _membro
            End Get
            Set(ByVal value As String)
                _membro = If(value, "")
                _linha = Nothing
                Relacionar(Nothing, Nothing)
            End Set
        End Property

        Private Sub Relacionar(ByVal sender As Object, ByVal e As EventArgs)
            Dim pai = TryCast(_fonte, System.Windows.Forms.BindingSource)
            If pai Is Nothing OrElse _membro = "" Then
                If MyBase.DataSource IsNot _fonte Then MyBase.DataSource = _fonte
                If MyBase.DataMember <> _membro Then MyBase.DataMember = _membro
                Return
            End If
            Dim linha = TryCast(pai.Current, System.Data.DataRowView), vista = TryCast(pai.List, System.Data.DataView)
            ' A change of the current row itself (its key too) lists its related rows again, as the framework does.
            Dim mudou = TryCast(e, System.ComponentModel.ListChangedEventArgs)
            If MyBase.DataSource IsNot Nothing AndAlso _linha Is If(linha Is Nothing, Nothing, linha.Row) AndAlso (mudou Is Nothing OrElse mudou.ListChangedType <> System.ComponentModel.ListChangedType.ItemChanged OrElse mudou.NewIndex <> pai.Position) Then Return
            _linha = If(linha Is Nothing, Nothing, linha.Row)
            If MyBase.DataMember <> "" Then MyBase.DataMember = ""
            If linha IsNot Nothing Then
                MyBase.DataSource = linha.CreateChildView(_membro)
            ElseIf vista IsNot Nothing AndAlso vista.Table IsNot Nothing AndAlso vista.Table.ChildRelations.Contains(_membro) Then
                MyBase.DataSource = New System.Data.DataView(vista.Table.ChildRelations(_membro).ChildTable, "1 = 0", "", System.Data.DataViewRowState.CurrentRows)
            Else
                MyBase.DataSource = Nothing
            End If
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
