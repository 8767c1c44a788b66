' Shows in a grid the payment entries of one payable record, chosen by the shared key
' wn_auxchavedpagar. On load, the form prepares two tables in its dataset. It fills the payments
' joined to their payment-type description and loads the checking accounts. It then writes each
' payment as a grid row, looking up the debited account's name.
Imports System.Data.OleDb

Public Class frmDetalhePagamento

    Dim ds As New DataSet
    Private Sub frmDetalhePagamento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("pagpagar", ds)
        criar_tabela("contacorrente", ds)
        dbg.Rows.Clear()
        carrega_lancamento()
    End Sub
    Public Function carrega_lancamento()
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select pagpagar.*,tipopagamento.descrtipo as nomepagamento from pagpagar inner join tipopagamento " & _
        "on pagpagar.codtipopagamento=tipopagamento.chavetipopagto where chavedpagar=@pchavedpagar"
        cm.Parameters.Add("pchavedpagar", OleDbType.Integer)
        cm.Parameters("pchavedpagar").Value = wn_auxchavedpagar

        Dim da As New OleDbDataAdapter(cm)

        ' Emptying the table first keeps a refill from stacking old rows under new ones.
        ds.Tables("pagpagar").Clear()
        abrir_cn()
        da.Fill(ds.Tables("pagpagar"))
        carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, "select chave,nome from contacorrente")
        cn.Close()

        ' Grid row x lines up with table row x only because Load empties the grid first; an
        ' unmatched account key leaves CONTA blank.
        For x As Integer = 0 To ds.Tables("pagpagar").Rows.Count - 1
            Dim dr = ds.Tables("pagpagar").Rows(x)
            dbg.Rows.Add()
            dbg.Item("forma", x).Value = dr("nomepagamento")
            dbg.Item("valorpago", x).Value = Format(dr("valor"), "##0.00")
            dbg.Item("cheque", x).Value = dr("chequepagto")
            For y As Integer = 0 To ds.Tables("contacorrente").Rows.Count - 1
                If ds.Tables("contacorrente").Rows(y).Item("chave") = dr("contadebitada") Then
                    dbg.Item("CONTA", x).Value = ds.Tables("contacorrente").Rows(y).Item("nome")
                    Exit For
                End If
            Next
        Next
        ' The result is always True.
        Return True
    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
