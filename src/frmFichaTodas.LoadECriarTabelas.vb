' Shows how many renewal records the form covers and loads the tables it needs into its dataset.
' On load, the label reads the row count of the renovacoes table in the frmRenovacoes default
' instance. The count reflects whatever rows that table holds when this form loads. criar_tabelas
' asks Rotinas.criar_tabela to fill Me.ds with each named table in turn. marcarcheck turns a text
' flag into a Boolean.
Imports DevExpress.XtraReports.UI

Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

    Private Sub frmFichaTodas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The count is read once, so rows added to or removed from that table later leave the
        ' label unchanged.
        Dim wn_qtd As Integer = frmRenovacoes.DsDevSeguros.renovacoes.Rows.Count
        ' Singular wording is used only for exactly one row; zero rows gives "Total: 0 fichas".
        If wn_qtd = 1 Then
            Me.LabelControl2.Text = "Total: 1 ficha"
        Else
            Me.LabelControl2.Text = "Total: " & wn_qtd & " fichas"
        End If

    End Sub

    ''' <summary>
    ''' With no As clause this returns Object, and the True it returns carries no result from the
    ''' calls below.
    ''' </summary>
    Public Function criar_tabelas()

        ' Calls run in the listed order, each passing a table name and the form's dataset, so if
        ' one throws, the tables after it are not created.
        Call Rotinas.criar_tabela("seg_proposta", Me.ds)
        Call Rotinas.criar_tabela("seg_pasta", Me.ds)
        Call Rotinas.criar_tabela("clientes", Me.ds)
        Call Rotinas.criar_tabela("seguradoras", Me.ds)
        Call Rotinas.criar_tabela("produtores", Me.ds)
        Call Rotinas.criar_tabela("apoiotipoproposta", Me.ds)
        Call Rotinas.criar_tabela("apoiotipoendosso", Me.ds)
        Call Rotinas.criar_tabela("ramos", Me.ds)
        Call Rotinas.criar_tabela("apoiotipodocumento", Me.ds)
        Call Rotinas.criar_tabela("apoioecivil", Me.ds)
        Call Rotinas.criar_tabela("enderecos", Me.ds)
        Call Rotinas.criar_tabela("fones", Me.ds)
        Call Rotinas.criar_tabela("internet", Me.ds)
        Call Rotinas.criar_tabela("parcelas", Me.ds)
        Call Rotinas.criar_tabela("apoioformapag", Me.ds)
        Call Rotinas.criar_tabela("apoiobanco", Me.ds)
        Call Rotinas.criar_tabela("camposcapa", Me.ds)
        Call Rotinas.criar_tabela("campositem", Me.ds)
        Call Rotinas.criar_tabela("combustivel", Me.ds)
        Call Rotinas.criar_tabela("parametros", Me.ds)
        Call Rotinas.criar_tabela("itens", Me.ds)
        Call Rotinas.criar_tabela("coberturas", Me.ds)
        Call Rotinas.criar_tabela("clausulas", Me.ds)
        Call Rotinas.criar_tabela("condutores", Me.ds)
        Call Rotinas.criar_tabela("apoiorelacao", Me.ds)
        Call Rotinas.criar_tabela("perfil", Me.ds)
        Call Rotinas.criar_tabela("perfilmontado", Me.ds)
        Call Rotinas.criar_tabela("respostas", Me.ds)
        Call Rotinas.criar_tabela("perfilordem", Me.ds)
        Call Rotinas.criar_tabela("acessorios", Me.ds)
        Call Rotinas.criar_tabela("campositem", Me.ds)
        Call Rotinas.criar_tabela("padroesimpressao", Me.ds)
        Call Rotinas.criar_tabela("gruposproposta", Me.ds)
        Call Rotinas.criar_tabela("itens_sinistro", Me.ds)
        Call Rotinas.criar_tabela("apoioprofissao", Me.ds)
        Call Rotinas.criar_tabela("apoiorenda", Me.ds)
        Call Rotinas.criar_tabela("apoiobandeiracartao", Me.ds)
        Call Rotinas.criar_tabela("faturas", Me.ds)
        Call Rotinas.criar_tabela("comissoes", Me.ds)
        Call Rotinas.criar_tabela("dependentes", Me.ds)
        Call Rotinas.criar_tabela("alteracoes", Me.ds)
        Call Rotinas.criar_tabela("beneficiarios", Me.ds)

        Return True

    End Function

    Public Function marcarcheck(ByVal wc_valor As String) As Boolean

        ' Any value other than "S", including an empty string or Nothing, gives False.
        If wc_valor = "S" Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
