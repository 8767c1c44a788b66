''' <summary>
''' Dialog that adds or edits the description of one accessory group, in the mode set by the shared
''' flag wc_auxoperacao: "I" inserts, and any other value edits the row selected in the
''' frmGrupoAcessorios grid. Load fills the text box, and confirm writes to apoiogrupoacessorio
''' inside a transaction. wl_confirma is set to True only after a successful commit, and the form
''' then disposes itself.
''' </summary>
Public Class frmGrupoAcessoriosManutencao

    Private Sub frmGrupoAcessoriosManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmGrupoAcessorios
            If wc_auxoperacao = "I" Then
                txtDescricao.Text = ""
            Else
                ' The row is found through wn_linhadev on the parent grid, so the parent form must
                ' still hold the same selection.
                txtDescricao.Text = .DsetApoio.apoiogrupoacessorio.Rows(wn_linhadev(.GridView1))("descr")
            End If
        End With
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        If Trim(txtDescricao.Text) = "" Then
            mensagem("Informe a descrição do grupo.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim mDatareader As OleDb.OleDbDataReader
        Dim mComandoCodigo As OleDb.OleDbCommand
        Dim wn_cod As Integer = 0
        Dim wcmd As OleDb.OleDbCommand
        Dim wtran As OleDb.OleDbTransaction

        wcmd = New OleDb.OleDbCommand
        wcmd.Connection = cn

        mComandoCodigo = New OleDb.OleDbCommand
        mComandoCodigo.Connection = cn

        '*************************
        '* Monta instrucao SQL   *
        '*************************

        If wc_auxoperacao = "I" Then
            wcmd.CommandText = "insert into apoiogrupoacessorio (codgrupoacessorio,descr) values (@pcodgrupoacessorio,@pdescr)"
            wcmd.Parameters.Add("pcodgrupoacessorio", OleDb.OleDbType.Integer)
            wcmd.Parameters.Add("pdescr", OleDb.OleDbType.VarChar)

            wcmd.Parameters("pdescr").Value = Trim(txtDescricao.Text)

            ' The new code is computed as the highest existing code plus one, read inside the same
            ' transaction as the insert.
            mComandoCodigo.CommandText = "select top 1 codgrupoacessorio from apoiogrupoacessorio order by codgrupoacessorio desc"

        Else
            wcmd.CommandText = "update apoiogrupoacessorio set descr=@pdescr where codgrupoacessorio=@pcodgrupoacessorio"

            ' OleDb binds parameters by position, not by name, so they are added in the order
            ' their placeholders appear in the SQL; here the description comes first, unlike the
            ' insert.
            wcmd.Parameters.Add("pdescr", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pcodgrupoacessorio", OleDb.OleDbType.Integer)

            wcmd.Parameters("pdescr").Value = Trim(txtDescricao.Text)

            With frmGrupoAcessorios
                wcmd.Parameters("pcodgrupoacessorio").Value = .DsetApoio.apoiogrupoacessorio.Rows(wn_linhadev(.GridView1))("codgrupoacessorio")
            End With

        End If

        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' The transaction starts only after the connection opens, and both commands are enlisted
        ' in it.
        wtran = cn.BeginTransaction
        wcmd.Transaction = wtran
        mComandoCodigo.Transaction = wtran

        Try
            If wc_auxoperacao = "I" Then
                mDatareader = mComandoCodigo.ExecuteReader()
                If mDatareader.Read() Then
                    ' For example, if the highest code is 7, the new group gets 8; an empty table
                    ' reads no row and gets 1.
                    wn_cod = mDatareader.GetInt32(0) + 1
                Else
                    wn_cod = 1
                End If
                mDatareader.Close()
                wcmd.Parameters("pcodgrupoacessorio").Value = wn_cod
            End If
            wcmd.ExecuteNonQuery()

            wtran.Commit()

            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' On failure the work is rolled back and the form stays open, so the user can retry.
            wtran.Rollback()
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's trimmed name is stored in wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
