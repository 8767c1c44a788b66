''' <summary>
''' Form for creating or editing a single RPS, held as row 0 of DsNFE.nfe_rps and bound to the edit
''' controls. Load fills the service code, tomador and prestador tables and the month list. When
''' wc_auxoperacao is "I" it builds a new row prefilled from the first prestador; otherwise it loads
''' the row whose key is wn_auxvarint. While inserting, picking another prestador regenerates the
''' number and series through gera_numero_rps and gera_serie_rps. Confirm validates the row, then in
''' one transaction rejects a reused number/series, writes the RPS and raises the prestador's
''' ultimo_recibo, sharing cn, wn_auxvarint and wl_confirma with the rest of the program.
''' </summary>
Public Class frmRPSManutencao

    ''' <summary>
    ''' Stays True for the whole of Load, so LookUpEdit2 changes raised while data is still being
    ''' filled do not overwrite the number and series.
    ''' </summary>
    Private wl_primeira As Boolean

    Private Sub frmRPSManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wl_primeira = True
        ' carrega os codigos de servicos
        Me.Nfe_codigoservicoTableAdapter.Connection = cn
        Me.Nfe_codigoservicoTableAdapter.Fill(Me.DsNFE.nfe_codigoservico)

        ' carrega os tomadores
        Me.Nfe_tomadoresTableAdapter.Connection = cn
        Me.Nfe_tomadoresTableAdapter.Fill(Me.DsNFE.nfe_tomadores)

        ' carrega as corretoras/prestadoras
        Me.Nfe_prestadoresTableAdapter.Connection = cn
        Me.Nfe_prestadoresTableAdapter.Fill(Me.DsNFE.nfe_prestadores)

        carrega_meses()

        ' "I" means a new RPS; any other value loads the existing record by key.
        If wc_auxoperacao = "I" Then
            Me.DsNFE.nfe_rps.Rows.Clear()
            Me.DsNFE.nfe_rps.Rows.Add()
            With Me.DsNFE.nfe_rps.Rows(0)
                ' Defaults come from the first prestador and service rows, so both tables must
                ' have at least one row or Rows(0) throws.
                .Item("nrps") = gera_numero_rps(CInt(DsNFE.nfe_prestadores.Rows(0).Item("chave")))
                .Item("serie") = gera_serie_rps(CInt(DsNFE.nfe_prestadores.Rows(0).Item("chave")))
                .Item("dtemissao") = Today()
                .Item("mesref") = Today().Month
                .Item("anoref") = Today().Year
                .Item("cod_prestador") = DsNFE.nfe_prestadores.Rows(0).Item("chave")
                .Item("cod_Servico") = DsNFE.nfe_codigoservico.Rows(0).Item("codigo")
            End With
            ' Marks the generated row as unchanged; saving never goes through the table adapter,
            ' because cmdConfirma_Click reads the values straight from row 0 into its own
            ' commands.
            Me.DsNFE.nfe_rps.AcceptChanges()
            ' Number and series can be edited only on a new RPS and are locked when editing.
            Me.SpinEdit1.Enabled = True
            Me.TextEdit1.Enabled = True
        Else
            Me.Nfe_rpsTableAdapter.Connection = cn
            Me.Nfe_rpsTableAdapter.Fill_pchave(Me.DsNFE.nfe_rps, wn_auxvarint)
            Me.SpinEdit1.Enabled = False
            Me.TextEdit1.Enabled = False
        End If
        wl_primeira = False

    End Sub
    ''' <summary>
    ''' Returns the prestador's ultimo_recibo plus one, for example 41 gives 42. It returns 1 when
    ''' no row matches, the value is null, or an error is reported through erro_comum.
    ''' </summary>
    Public Function gera_numero_rps(ByVal wn_codprestador As Integer) As Integer
        gera_numero_rps = 1
        Try
            Dim cm_select As New OleDb.OleDbCommand

            cm_select.Connection = cn
            cm_select.CommandText = "select ultimo_recibo from nfe_prestadores where chave=@pchave"
            cm_select.Parameters.Add("pchave", OleDb.OleDbType.Integer)
            cm_select.Parameters("pchave").Value = wn_codprestador

            Dim dr_leitura As OleDb.OleDbDataReader
            ' The connection is opened here and left open for the caller.
            abrir_cn()
            dr_leitura = cm_select.ExecuteReader

            If dr_leitura.Read() Then
                If Not (IsDBNull(dr_leitura.GetValue(0))) Then
                    gera_numero_rps = dr_leitura.GetValue(0) + 1
                End If
            End If
            dr_leitura.Close()

        Catch ex As Exception
            erro_comum()
        End Try
    End Function
    ''' <summary>
    ''' Returns the prestador's serie by the same lookup, or an empty string when no row matches,
    ''' the value is null, or an error occurs.
    ''' </summary>
    Public Function gera_serie_rps(ByVal wn_codprestador As Integer) As String
        gera_serie_rps = ""
        Try
            Dim cm_select As New OleDb.OleDbCommand

            cm_select.Connection = cn
            cm_select.CommandText = "select serie from nfe_prestadores where chave=@pchave"
            cm_select.Parameters.Add("pchave", OleDb.OleDbType.Integer)
            cm_select.Parameters("pchave").Value = wn_codprestador

            Dim dr_leitura As OleDb.OleDbDataReader
            abrir_cn()
            dr_leitura = cm_select.ExecuteReader

            If dr_leitura.Read() Then
                If Not (IsDBNull(dr_leitura.GetValue(0))) Then
                    gera_serie_rps = dr_leitura.GetValue(0)
                End If
            End If
            dr_leitura.Close()

        Catch ex As Exception
            erro_comum()
        End Try
    End Function
    ''' <summary>
    ''' Rebuilds nfe_meses with codes 1 to 12 and the uppercase month names; the True result is not
    ''' used by any caller shown here.
    ''' </summary>
    Function carrega_meses()

        ' Clearing first keeps row index wn_seq - 1 aligned with month wn_seq.
        Me.DsNFE.nfe_meses.Rows.Clear()
        For wn_seq As Integer = 1 To 12
            Me.DsNFE.nfe_meses.Rows.Add()
            Me.DsNFE.nfe_meses.Rows(wn_seq - 1).Item("codigo") = wn_seq
            Me.DsNFE.nfe_meses.Rows(wn_seq - 1).Item("descricao") = UCase(mes_extenso(wn_seq))
        Next
        Return True

    End Function

    Private Sub LookUpEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpEdit2.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If
        If wc_auxoperacao = "I" Then
            With Me.DsNFE.nfe_rps.Rows(0)
                ' EditValue holds the chosen prestador key, so the number restarts from that
                ' prestador's last recibo.
                Me.SpinEdit1.Value = gera_numero_rps(Me.LookUpEdit2.EditValue)
                Me.TextEdit1.Text = gera_serie_rps(Me.LookUpEdit2.EditValue)
            End With
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dim b As MsgBoxResult

        b = MsgBox("Cancela a edição do RPS ? ", MsgBoxStyle.YesNo, "Cancelar")
        If b = MsgBoxResult.Yes Then
            ' Closes without writing anything and leaves wl_confirma unchanged.
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Pushes pending control edits into row 0 before consiste_campos and the parameters read
        ' it.
        Me.BindingSourceRPS.EndEdit()
        If Not consiste_campos() Then
            Exit Sub
        End If

        Dim cm_grava As New OleDb.OleDbCommand
        cm_grava.Connection = cn
        If wc_auxoperacao = "I" Then
            cm_grava.CommandText = "insert into nfe_rps (nrps,serie,dtemissao,mesref,anoref,valor,cod_prestador,cod_tomador,cod_servico) values (@pnrps,@pserie,@pdtemissao,@pmesref,@panoref,@pvalor,@pcod_prestador,@pcod_tomador,@pcod_servico)"
        Else
            cm_grava.CommandText = "update nfe_rps set nrps=@pnrps,serie=@pserie,dtemissao=@pdtemissao,mesref=@pmesref,anoref=@panoref,valor=@pvalor,cod_prestador=@pcod_prestador,cod_tomador=@pcod_tomador,cod_servico=@pcod_servico where chave=@pchave"
        End If

        ' Parameters are added in the same order as the placeholders in the SQL.
        cm_grava.Parameters.Add("pnrps", OleDb.OleDbType.Integer)
        cm_grava.Parameters.Add("pserie", OleDb.OleDbType.VarChar)
        cm_grava.Parameters.Add("pdtemissao", OleDb.OleDbType.Date)
        cm_grava.Parameters.Add("pmesref", OleDb.OleDbType.Integer)
        cm_grava.Parameters.Add("panoref", OleDb.OleDbType.Integer)
        cm_grava.Parameters.Add("pvalor", OleDb.OleDbType.Double)
        cm_grava.Parameters.Add("pcod_prestador", OleDb.OleDbType.Integer)
        cm_grava.Parameters.Add("pcod_tomador", OleDb.OleDbType.Integer)
        cm_grava.Parameters.Add("pcod_servico", OleDb.OleDbType.Integer)

        If wc_auxoperacao = "A" Then
            ' Added last to match the position of the WHERE key in the update statement.
            cm_grava.Parameters.Add("pchave", OleDb.OleDbType.Integer)
            cm_grava.Parameters("pchave").Value = wn_auxvarint
        End If

        With Me.DsNFE.nfe_rps.Rows(0)
            cm_grava.Parameters("pnrps").Value = .Item("nrps")
            cm_grava.Parameters("pserie").Value = .Item("serie")
            cm_grava.Parameters("pdtemissao").Value = .Item("dtemissao")
            cm_grava.Parameters("pmesref").Value = .Item("mesref")
            cm_grava.Parameters("panoref").Value = .Item("anoref")
            cm_grava.Parameters("pvalor").Value = .Item("valor")
            cm_grava.Parameters("pcod_prestador").Value = .Item("cod_prestador")
            cm_grava.Parameters("pcod_tomador").Value = .Item("cod_tomador")
            cm_grava.Parameters("pcod_servico").Value = .Item("cod_servico")
        End With

        Dim cm_update As New OleDb.OleDbCommand
        cm_update.Connection = cn
        ' Only ever raises the counter. With a stored 50, saving number 42 leaves 50, while saving
        ' 51 stores 51.
        cm_update.CommandText = "update nfe_prestadores set ultimo_recibo=@pultimo_recibo where chave=@pchave and ultimo_recibo<@pultimo_recibo"
        cm_update.Parameters.Add("pultimo_recibo", OleDb.OleDbType.Integer)
        cm_update.Parameters.Add("pchave", OleDb.OleDbType.Integer)
        cm_update.Parameters("pultimo_recibo").Value = Me.DsNFE.nfe_rps.Rows(0).Item("nrps")
        cm_update.Parameters("pchave").Value = Me.DsNFE.nfe_rps.Rows(0).Item("cod_prestador")

        Dim cm_select As New OleDb.OleDbCommand
        cm_select.Connection = cn
        ' Any other RPS with the same number and series blocks the save. When editing, the
        ' record's own key is excluded; when inserting, the key is compared against 0.
        cm_select.CommandText = "select chave from nfe_rps where nrps=@pnrps and serie=@pserie and chave<>@pchave"
        cm_select.Parameters.Add("pnrps", OleDb.OleDbType.Integer)
        cm_select.Parameters.Add("pserie", OleDb.OleDbType.VarChar)
        cm_select.Parameters.Add("pchave", OleDb.OleDbType.Integer)
        cm_select.Parameters("pnrps").Value = Me.DsNFE.nfe_rps.Rows(0).Item("nrps")
        cm_select.Parameters("pserie").Value = Me.DsNFE.nfe_rps.Rows(0).Item("serie")
        cm_select.Parameters("pchave").Value = IIf(wc_auxoperacao = "I", 0, wn_auxvarint)

        Dim dr_leitura As OleDb.OleDbDataReader

        Dim wl_reg As Boolean
        wl_reg = False

        Try
            ' If the connection cannot be opened, the save stops before any transaction exists.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim transacao As OleDb.OleDbTransaction

        ' The duplicate check, the write and the counter update run in one transaction, so they
        ' commit or roll back together.
        transacao = cn.BeginTransaction()

        cm_grava.Transaction = transacao
        cm_update.Transaction = transacao
        cm_select.Transaction = transacao

        Try

            dr_leitura = cm_select.ExecuteReader

            If dr_leitura.Read() Then
                wl_reg = True
            End If
            dr_leitura.Close()

            ' On a duplicate, the transaction is undone and the form stays open so the user can
            ' change the number or series.
            If wl_reg Then
                transacao.Rollback()
                cn.Close()
                mensagem("Número/Série de RPS já foi utilizado.")
                Exit Sub
            End If

            cm_grava.ExecuteNonQuery()
            cm_update.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            ' Set only after a successful commit, which lets the caller tell a save apart from a
            ' cancel.
            wl_confirma = True
            Me.Dispose()

        Catch ex As Exception
            ' Any failure while checking or writing undoes both the RPS write and the counter
            ' change.
            transacao.Rollback()
            erro_comum()
        End Try

    End Sub
    ''' <summary>
    ''' Requires a valor greater than zero and a selected tomador, moving focus to the first field
    ''' that fails; returning False keeps the form open.
    ''' </summary>
    Function consiste_campos() As Boolean
        With Me.DsNFE.nfe_rps.Rows(0)
            If IsDBNull(.Item("valor")) OrElse (.Item("valor") <= 0) Then
                mensagem("Informe o valor do RPS.")
                Me.CalcEdit1.Focus()
                Return False
            End If

            If Me.LookUpEdit3.ItemIndex < 0 Then
                mensagem("Selecione o Tomador/Seguradora.")
                Me.LookUpEdit3.Focus()
                Return False
            End If
        End With

        Return True

    End Function

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name passed through wc_formhelp tells frmHelp which help to show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
