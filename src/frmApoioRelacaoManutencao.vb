' Lets the user add or edit one row of the apoiorelacao table: a description plus a person type of
' F, J or A. Load fills the fields from the current grid line of frmApoioRelacao unless the shared
' flag wc_auxoperacao is "I". In edit mode it also checks relacaocliente to decide whether the
' type options stay changeable. Confirm writes the row inside a transaction, giving new rows the
' next ordem. It sets the shared wl_confirma to True before closing.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Rectangle

Public Class frmApoioRelacaoManutencao

    ''' <summary>
    ''' Table name set in Load and joined into both the insert/update text and the ordem query, so
    ''' Load must run before Confirm.
    ''' </summary>
    Dim wc_tabela As String = ""
    ''' <summary>
    ''' Key of the row being edited, used for the relacaocliente lookup and the update's where
    ''' clause; it stays 0 when inserting.
    ''' </summary>
    Dim wn_codigo As Integer = 0
    Dim wc_descricao As String = ""

    Private Sub frmApoioRelacaoManutencao_Activated( _
      ByVal sender As Object, _
      ByVal e As System.EventArgs _
    ) Handles MyBase.Activated
        ' Runs on every activation, so focus returns to the description with nothing selected.
        txtDescricao.Focus()
        txtDescricao.SelectionLength = 0
    End Sub

    Private Sub frmApoioRelacaoManutencao_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
    ) Handles MyBase.Load

        ' The row is read from the grid's current line when altering.
        Dim lrow_apoio As DataRow

        wc_tabela = "apoiorelacao"
        ' For edits the row is taken by index from the parent form's dataset, so that dataset must
        ' be filled and its grid positioned on the chosen line.
        If wc_auxoperacao <> "I" Then
        'Parent é frmApoio
        lrow_apoio = frmApoioRelacao.DsetApoio.apoiorelacao.Rows( _
                            Rotinas.wn_linhadev(frmApoioRelacao.GridView1) _
                        )

        wn_codigo = lrow_apoio("codigo")
        wc_descricao = Trim(lrow_apoio("descricao"))
        End If

        optPF.Enabled = True
        optPJ.Enabled = True
        'Não bloqueia a inclusão/alteração pois não vou poder alterar o closed
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
            optPF.Checked = True
        Else
            txtDescricao.Text = wc_descricao
            ' Maps the stored code to an option button; any value other than F, J or A leaves the
            ' buttons as they were.
            Select Case lrow_apoio("pessoa")
                Case "F"
                    optPF.Checked = True
                Case "J"
                    optPJ.Checked = True
                Case "A"
                    optAmbas.Checked = True
            End Select
            'pesquisa em algum servico a esta relação
            Dim ValidacaoCmd As New OleDbCommand
            ValidacaoCmd.Connection = cn
            ' Looks for at least one relacaocliente row that uses this relation's code.
            ValidacaoCmd.CommandText = _
                    "select top 1 chave " & _
                    "from relacaocliente " & _
                    "where codtiporelacionamento=@pcodtiporelacionamento"
            ValidacaoCmd.Parameters.Add( _
                "pcodtiporelacionamento", OleDbType.Integer)
            ValidacaoCmd.Parameters("pcodtiporelacionamento").Value = wn_codigo
            Dim ValidacaoDr As OleDbDataReader

            Try
                abrir_cn()
                ValidacaoDr = ValidacaoCmd.ExecuteReader()

                ' When the relation is in use, optPF and optPJ stay enabled only if already
                ' checked. For example, with PF checked, optPJ is disabled.
                If ValidacaoDr.Read() Then
                    'Sem condição de alterar
                    optPF.Enabled = optPF.Checked
                    optPJ.Enabled = optPJ.Checked
                End If

                ValidacaoDr.Close()
                cn.Close()


            Catch ex As Exception
                ' A failed lookup locks the options the same way a found row does.
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
                'Sem condição de alterar
                optPF.Enabled = optPF.Checked
                optPJ.Enabled = optPJ.Checked
            End Try

        End If

        lrow_apoio = Nothing
    End Sub

    Private Sub cmdConfirma_Click( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs _
    ) Handles cmdConfirma.Click

        ' A blank or spaces-only description stops here, before any database work.
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Descrição deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim cmd As New OleDbCommand
        Dim cmdUltimaOrdem As OleDbCommand
        Dim drmaxordem As OleDbDataReader
        Dim trans As OleDbTransaction
        Dim wn_ordem As Integer

        'grava dados digitados na tabela
        cmd.Connection = cn

        If wc_auxoperacao = "I" Then
            ' New rows always get excluir 'S'; ordem is left for the transaction to fill in.
            cmd.CommandText = _
                    "insert into " & _
                    wc_tabela & _
                    " (descricao,ordem,pessoa,excluir)" & _
                    " values (@pdescricao,@pordem,@ppessoa,'S')"

            cmd.Parameters.Add("pdescricao", OleDbType.VarChar)
            cmd.Parameters.Add("pordem", OleDbType.Integer)
            cmd.Parameters.Add("ppessoa", OleDbType.VarChar)
            cmd.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
            ' Select Case True takes the first checked option as the person code.
            Select Case True
                Case optPF.Checked
                    cmd.Parameters("ppessoa").Value = "F"
                Case optPJ.Checked
                    cmd.Parameters("ppessoa").Value = "J"
                Case optAmbas.Checked
                    cmd.Parameters("ppessoa").Value = "A"
            End Select

        Else
            cmd.CommandText = _
                    "update " & _
                    wc_tabela & _
                    " set descricao=@pdescricao,pessoa=@ppessoa" & _
                    " where codigo=@pcodigo"
            cmd.Parameters.Add("pdescricao", OleDbType.VarChar)
            cmd.Parameters.Add("ppessoa", OleDbType.VarChar)
            cmd.Parameters.Add("pcodigo", OleDbType.Integer)
            cmd.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
            Select Case True
                Case optPF.Checked
                    cmd.Parameters("ppessoa").Value = "F"
                Case optPJ.Checked
                    cmd.Parameters("ppessoa").Value = "J"
                Case optAmbas.Checked
                    cmd.Parameters("ppessoa").Value = "A"
            End Select
            cmd.Parameters("pcodigo").Value = wn_codigo
        End If

        cmdUltimaOrdem = New OleDbCommand
        ' Runs in the same transaction as the write so the next ordem is read just before the
        ' insert.
        cmdUltimaOrdem.CommandText = _
            "select top 1 ordem from " & wc_tabela & _
            " order by ordem desc"
        cmdUltimaOrdem.Connection = cn

        ' If the connection cannot open, the error is reported and no transaction is started.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        trans = cn.BeginTransaction()

        cmd.Transaction = trans
        cmdUltimaOrdem.Transaction = trans

        Try
            If wc_auxoperacao = "I" Then
                drmaxordem = cmdUltimaOrdem.ExecuteReader()
                ' Worked example: if the highest ordem is 7 the new row gets 8; an empty table
                ' gives 1.
                If drmaxordem.Read = False Then
                    wn_ordem = 1
                Else
                    wn_ordem = drmaxordem.GetInt32(0) + 1
                End If
                drmaxordem.Close()
                cmd.Parameters("pordem").Value = wn_ordem
            End If

            cmd.ExecuteNonQuery()
            trans.Commit()

            cn.Close()
            ' wl_confirma is set only after a successful commit, then the form is disposed.
            wl_confirma = True
            Dispose()

        Catch ex As Exception
            ' Any failure in the ordem read, the write or the commit is reported here, and the
            ' form stays open with wl_confirma unchanged.
            erro_comum()
        End Try

    End Sub

    Private Sub cmdCancela_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs _
        ) Handles cmdCancela.Click

        ' Cancel closes the form without touching wl_confirma or the database.
        Dispose()

    End Sub

    Private Sub pctHelp_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
    ) Handles pctHelp.Click

        ' Passes this form's name through wc_formhelp so frmHelp knows which form asked for help.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub

End Class
