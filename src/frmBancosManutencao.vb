''' <summary>
''' Form for adding or editing one bank record (codigo, descricao) in the apoiobanco table, with the
''' mode taken from the shared wc_auxoperacao value: "I" inserts, anything else edits the row
''' selected in frmBancos' grid. Load fills the fields for the chosen mode. Confirm validates,
''' checks for a duplicate code on insert, then writes through the shared connection cn. It sets
''' wl_confirma to True and closes only after a successful write.
''' </summary>
Public Class frmBancosManutencao
    Private Sub frmBancosManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If wc_auxoperacao = "I" Then
            SpinEdit1.EditValue = 0
            Me.txtBanco.Text = ""
            Me.SpinEdit1.Enabled = True
        Else
            ' The row index comes from Rotinas.wn_linhadev on frmBancos' grid. The code spinner is
            ' locked because it is the key used in the update's where clause.
            With frmBancos.DsetApoio.apoiobanco.Rows(Rotinas.wn_linhadev(frmBancos.GridView1))
                Me.SpinEdit1.EditValue = .Item("codigo")
                Me.txtBanco.Text = Trim(.Item("descricao"))
                Me.SpinEdit1.Enabled = False
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim Comando As New OleDb.OleDbCommand

        Comando.Connection = cn

        ' The zero check applies only to insert, since in edit mode the code is loaded and cannot
        ' be changed.
        If SpinEdit1.EditValue = 0 And wc_auxoperacao = "I" Then
            Rotinas.mensagem("Número do Banco inválido.")
            Exit Sub
        End If

        If txtBanco.Text = "" Then
            Rotinas.mensagem("Nome do Banco deve ser informado.")
            txtBanco.Focus()
            Exit Sub
        End If

        If wc_auxoperacao = "I" Then
            Dim auxComando As New OleDb.OleDbCommand
            Dim auxReader As OleDb.OleDbDataReader

            auxComando.Connection = cn
            auxComando.CommandText = "select codigo,descricao from apoiobanco where codigo=@pcodigo"
            auxComando.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
            auxComando.Parameters("pcodigo").Value = SpinEdit1.EditValue

            Try
                abrir_cn()
                auxReader = auxComando.ExecuteReader
                ' A returned row means the code is taken. The reader and connection are closed
                ' before leaving so the shared cn is not left open.
                If auxReader.Read Then
                    Rotinas.mensagem("Número do banco já foi utilizado para o banco " & Trim(auxReader.GetString(1)) & ".")
                    auxReader.Close()
                    cn.Close()
                    Exit Sub
                End If
                auxReader.Close()

                Comando.CommandText = "insert into apoiobanco (codigo,descricao) values (@pcodigo,@pdescricao)"

                ' OleDb binds parameters by position, so they are added in the order the
                ' placeholders appear in the SQL: pcodigo, then pdescricao.
                Comando.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
                Comando.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)

                Comando.Parameters("pcodigo").Value = SpinEdit1.EditValue
                Comando.Parameters("pdescricao").Value = Me.txtBanco.Text

                Comando.ExecuteNonQuery()
                cn.Close()

                wl_confirma = True
                Me.Close()

            Catch erro As Exception
                ' On failure erro_comum reports the error, and wl_confirma and the form stay as
                ' they were.
                erro_comum()
            End Try
        Else
            Comando.CommandText = "update apoiobanco set descricao=@pdescricao where codigo=@pcodigo"

            ' pdescricao is added first because it precedes pcodigo in the update text.
            Comando.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            Comando.Parameters("pdescricao").Value = Me.txtBanco.Text

            Comando.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
            Comando.Parameters("pcodigo").Value = SpinEdit1.EditValue

            Try
                abrir_cn()
                Comando.ExecuteNonQuery()
                cn.Close()

                wl_confirma = True
                Me.Close()

            Catch erro As Exception
                erro_comum()
            End Try
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Close()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form learns which screen asked for help through wc_formhelp, which must be set
        ' before Show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
