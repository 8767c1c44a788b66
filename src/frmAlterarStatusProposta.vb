' Lets the user set the status of the proposal keyed by wn_auxchaveproposta in seg_proposta. On
' load it reads the current row to prefill the contact date, the reason lookup and the notes. On
' confirmation it writes either status 4 with prospect data, or status 1 with those fields reset.
' When the cancel box is also ticked, premium and commission fields are zeroed and the rows for
' the same key in com_parcelas, com_rateio and seg_parcelas are deleted. All writes run in one
' transaction on the shared connection cn, and only a successful commit sets wl_confirma to True
' before the form disposes itself.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Data.OleDb

Public Class frmAlterarStatusProposta
    Dim dsMotivo As New DataSet

    ''' <summary>
    ''' Runs each time the form gains focus; putting the cursor in the notes box with nothing
    ''' selected keeps the loaded text from being replaced by the first key press.
    ''' </summary>
    Private Sub frmAlterarStatusProposta_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtObs.Focus()
        txtObs.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Order matters: carrega_combos sets a default reason first so the stored reason read below
    ''' can override it, and the option defaults are set before the record may switch optNao on.
    ''' </summary>
    Private Sub frmAlterarStatusProposta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        carrega_combos()

        ' Seleciona busca por status
        optSim.Checked = True
        optNaoRenovado.Checked = True
        fraCancela.Enabled = True

        Dim ocm As New OleDbCommand
        ' Columns are read below by ordinal (0 is dtfinalvig, 6 is automatica), so reordering this
        ' select list breaks the Get calls.
        ocm.CommandText = "select dtfinalvig,motivonaorenova,prospect,dataprospect,obsprospect,status,automatica from seg_proposta where chaveproposta=@pchaveproposta"
        ocm.Parameters.Add("pchaveproposta", OleDbType.Integer)
        ocm.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        ocm.Connection = cn

        abrir_cn()
        Dim ord As OleDbDataReader = ocm.ExecuteReader()

        If ord.Read Then

            ' Three cases decide the date. An Inativada proposal shows its stored dataprospect
            ' when prospect is "S"; otherwise the date is cleared and optNao is selected, which
            ' hides the date through optSim_CheckedChanged. A proposal with automatica "S" gets no
            ' date, and any other gets maisumano applied to dtfinalvig.
            If ord.GetByte(5) = enumStatusProposta.Inativada Then
                If ord.GetString(2) = "S" Then
                    dteData.DateTime = ord.GetDateTime(3)
                Else
                    dteData.EditValue = Nothing
                    optNao.Checked = True
                End If
            ElseIf ord.GetString(6) = "S" Then
                dteData.EditValue = Nothing
            Else
                dteData.DateTime = maisumano(ord.GetDateTime(0))
            End If

            ' A stored reason of 0 means none was recorded, so the first reason chosen by
            ' carrega_combos stays selected.
            If ord.GetInt32(1) <> 0 Then
                LookUpEdit1.EditValue = ord.GetInt32(1)
            End If

            txtObs.Text = ord.GetValue(4).ToString
        
        End If
        ' Closed right after reading because cmdConfirma_Click opens the connection again through
        ' abrir_cn.
        cn.Close()

        ' Cancelling the financial part always starts unticked and must be chosen again on every
        ' opening.
        chkCancela.Checked = False

    End Sub

    ''' <summary>
    ''' Loads the non-renewal reasons through the shared connection and preselects the first row's
    ''' codigo; Rows(0) requires the table to hold at least one row. Load ignores the True return
    ''' value.
    ''' </summary>
    Function carrega_combos() As Object
        ApoionaorenovaTableAdapter.Connection = cn

        ApoionaorenovaTableAdapter.Fill(DsetApoio.apoionaorenova)
        LookUpEdit1.EditValue = DsetApoio.apoionaorenova.Rows(0).Item("codigo")

        Return True
    End Function

    ''' <summary>
    ''' The contact date is needed only when the client is to be contacted, so the label and picker
    ''' follow optSim.
    ''' </summary>
    Private Sub optSim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSim.CheckedChanged
        lblData.Visible = optSim.Checked
        dteData.Visible = optSim.Checked
    End Sub

    ''' <summary>
    ''' Closing here leaves wl_confirma unchanged, so the caller sees no confirmation.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The reason frame and the cancel frame both apply only when the proposal is marked not
    ''' renewed.
    ''' </summary>
    Private Sub optNaoRenovado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNaoRenovado.CheckedChanged
        fraNaoRenovado.Enabled = optNaoRenovado.Checked
        fraCancela.Enabled = optNaoRenovado.Checked
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Validações
        If optNaoRenovado.Checked And optSim.Checked Then
            ' The date is checked only when a not-renewed proposal is also marked for contact; in
            ' every other case dteData is ignored or written as null.
            If Not myisdate(CStr(dteData.DateTime)) Then
                mensagem("Data para contato com o cliente inválida.")
                Exit Sub
            End If
        End If

        Dim ocm_status As New OleDbCommand
        ocm_status.Connection = cn

        If optNaoRenovado.Checked Then
            ' With cancel ticked, the update also zeroes premium and commission fields and sets
            ' tipomovimento to 3, and the three delete commands below run in the same transaction.
            If chkCancela.Checked Then ' Cancelar financeiro
                ocm_status.CommandText = "update seg_proposta set premioliquido=0,comissaotrab=0,impostoretido=0,qtdparccomissao=0,qtdparcseguro=0,tipomovimento=3,status=4,motivonaorenova=@pmotivonaorenova,prospect=@pprospect,dataprospect=@pdataprospect,obsprospect=@pobsprospect,dtparccomissao=@pdtparccomissao,statusprospect=1 where chaveproposta=@pchaveproposta"

                ocm_status.Parameters.Add("pmotivonaorenova", OleDbType.Integer)
                ocm_status.Parameters.Add("pprospect", OleDbType.VarChar)
                ocm_status.Parameters.Add("pdataprospect", OleDbType.Date)
                ocm_status.Parameters.Add("pobsprospect", OleDbType.VarChar)
                ocm_status.Parameters.Add("pdtparccomissao", OleDbType.Date)
                ocm_status.Parameters.Add("pchaveproposta", OleDbType.Integer)

                ocm_status.Parameters("pmotivonaorenova").Value = LookUpEdit1.EditValue
                ocm_status.Parameters("pprospect").Value = IIf(optSim.Checked, "S", "N")
                ocm_status.Parameters("pdataprospect").Value = IIf(optSim.Checked, dteData.DateTime, DBNull.Value)
                ocm_status.Parameters("pobsprospect").Value = txtObs.Text
                ocm_status.Parameters("pdtparccomissao").Value = DBNull.Value
                ocm_status.Parameters("pchaveproposta").Value = wn_auxchaveproposta

            Else
                ocm_status.CommandText = "update seg_proposta set status=4,motivonaorenova=@pmotivonaorenova,prospect=@pprospect,dataprospect=@pdataprospect,obsprospect=@pobsprospect,statusprospect=1 where chaveproposta=@pchaveproposta"

                ocm_status.Parameters.Add("pmotivonaorenova", OleDbType.Integer)
                ocm_status.Parameters.Add("pprospect", OleDbType.VarChar)
                ocm_status.Parameters.Add("pdataprospect", OleDbType.Date)
                ocm_status.Parameters.Add("pobsprospect", OleDbType.VarChar)
                ocm_status.Parameters.Add("pchaveproposta", OleDbType.Integer)

                ocm_status.Parameters("pmotivonaorenova").Value = LookUpEdit1.EditValue
                ocm_status.Parameters("pprospect").Value = IIf(optSim.Checked, "S", "N")
                ocm_status.Parameters("pdataprospect").Value = IIf(optSim.Checked, dteData.DateTime, DBNull.Value)
                ocm_status.Parameters("pobsprospect").Value = txtObs.Text
                ocm_status.Parameters("pchaveproposta").Value = wn_auxchaveproposta

            End If

            ' The parameter list is rebuilt in the order of the placeholders in whichever text was
            ' chosen. OleDbCommand binds parameters by position, so pdtparccomissao is added only
            ' for the cancel text, which contains it.
            ocm_status.Parameters.Clear()
            ocm_status.Parameters.Add("pmotivonaorenova", OleDbType.Integer)
            ocm_status.Parameters.Add("pprospect", OleDbType.VarChar)
            ocm_status.Parameters.Add("pdataprospect", OleDbType.Date)
            ocm_status.Parameters.Add("pobsprospect", OleDbType.VarChar)
            If chkCancela.Checked Then
                ocm_status.Parameters.Add("pdtparccomissao", OleDbType.Date)
            End If
            ocm_status.Parameters.Add("pchaveproposta", OleDbType.Integer)

            ocm_status.Parameters("pmotivonaorenova").Value = LookUpEdit1.EditValue
            ocm_status.Parameters("pprospect").Value = IIf(optSim.Checked, "S", "N")
            ' With optNao selected, prospect is written as "N" and dataprospect as null, whatever
            ' the picker holds.
            ocm_status.Parameters("pdataprospect").Value = IIf(optSim.Checked, dteData.DateTime, DBNull.Value)
            ocm_status.Parameters("pobsprospect").Value = txtObs.Text
            If chkCancela.Checked Then
                ocm_status.Parameters("pdtparccomissao").Value = DBNull.Value
            End If
            ocm_status.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        Else ' caso nao tenha marcado como MORTA 
            ' Marking the proposal renewed resets it to status 1, reason 0, prospect 'N', empty
            ' notes, statusprospect 0 and a null dataprospect.
            ocm_status.CommandText = "update seg_proposta set status=1,motivonaorenova=0,prospect='N',dataprospect=@pdataprospect,obsprospect='',statusprospect=0 where chaveproposta=@pchaveproposta"

            ocm_status.Parameters.Add("pdataprospect", OleDbType.Date)
            ocm_status.Parameters.Add("pchaveproposta", OleDbType.Integer)

            ocm_status.Parameters("pdataprospect").Value = DBNull.Value
            ocm_status.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        End If

        ' The three delete commands are always built but run only in the not-renewed-with-cancel
        ' case below.
        Dim ocm_comparcelas As New OleDbCommand  ' Parcelas do cliente
        ocm_comparcelas.Connection = cn
        ocm_comparcelas.CommandText = "delete from com_parcelas where chaveproposta=@pchaveproposta"
        ocm_comparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        ocm_comparcelas.Parameters("pchaveproposta").Value = wn_auxchaveproposta


        Dim ocm_comrateio As New OleDbCommand ' Rateio das comissões
        ocm_comrateio.Connection = cn
        ocm_comrateio.CommandText = "delete from com_rateio where chaveproposta=@pchaveproposta"
        ocm_comrateio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        ocm_comrateio.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        Dim ocm_segparcelas As New OleDbCommand ' Parcelas das seguradoras
        ocm_segparcelas.Connection = cn
        ocm_segparcelas.CommandText = "delete from seg_parcelas where chaveproposta=@pchaveproposta"
        ocm_segparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        ocm_segparcelas.Parameters("pchaveproposta").Value = wn_auxchaveproposta


        ' Asked after validation and command setup but before the connection opens, so answering
        ' No leaves the database untouched.
        If MsgBox("Confirma status da proposta ?", MsgBoxStyle.YesNo, "Status") = MsgBoxResult.No Then Exit Sub

        Try
            ' If opening fails, the error is reported and nothing is written.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' One transaction covers the status update and the deletes, so the proposal change and the
        ' removal of its parcel and rateio rows are kept together or not at all.
        Dim ora As OleDbTransaction = cn.BeginTransaction

        ocm_status.Transaction = ora
        ocm_comparcelas.Transaction = ora
        ocm_comrateio.Transaction = ora
        ocm_segparcelas.Transaction = ora

        Try

            ocm_status.ExecuteNonQuery()
            If optNaoRenovado.Checked Then
                If chkCancela.Checked Then
                    ocm_comparcelas.ExecuteNonQuery()
                    ocm_comrateio.ExecuteNonQuery()
                    ocm_segparcelas.ExecuteNonQuery()
                End If
            End If

            ' wl_confirma is set only after the commit succeeds, so the caller can tell a saved
            ' change from a cancelled one.
            ora.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()

        Catch ex As Exception
            ' Rollback undoes any statement already run, for example the status update when a
            ' later delete fails; the form stays open for another try.
            ora.Rollback()
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
