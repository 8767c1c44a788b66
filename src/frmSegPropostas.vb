''' <summary>
''' Shows every insurance proposal of one folder (wn_auxchavepasta) in a grid and routes the
''' side-bar links to the dialogs that view, edit, renew, endorse, cancel, delete, print or file
''' them. Load calls monta_tela, which opens the shared connection cn, fills dsPropostas and the
''' branch record stRamo through carrega_dataset, then rebuilds the display table
''' DsDevSeguros.proposta in carrega_grid_completo, where colchetes_origem marks rows that share an
''' ORIGEM. Rows are ordered newest first, and the focused grid row handle is used as an index into
''' both dsPropostas and DsDevSeguros.proposta, so the two tables must keep the same order. Handlers
''' pass their inputs to other forms through global variables (wn_auxchaveproposta,
''' wn_auxtipoproposta, wn_statusproposta, the vigência bounds) and reload with monta_tela when the
''' dialog sets wl_confirma.
''' </summary>
Public Class frmSegPropostas
    ''' <summary>
    ''' Raw proposals of the current folder, one row per proposal, newest start date first; handlers
    ''' read keys, stored status, type and dates from here, while the grid shows the formatted copy
    ''' in DsDevSeguros.proposta.
    ''' </summary>
    Public dsPropostas As New DataSet
    ''' <summary>
    ''' Holds the "parametros" table, created at Load and filled at most once per form instance; the
    ''' nome of its first row heads the printed grid report.
    ''' </summary>
    Dim ds As New DataSet


    Private Sub frmSegPropostas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = New System.Drawing.Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        ' The title is the client name from the folder form's label; the same text later goes into
        ' stProposta.nomecliente and into pendency text.
        Me.Text = frmSegurosPastas.lblCliente.Text

        RepositoryItemImageComboBox1.LargeImages = ImageCollection1
        RepositoryItemImageComboBox2.LargeImages = ImageCollection2

        ' The grid's in-place combo editors reuse the items designed on the standalone
        ' ImageComboBoxEdit1 and ImageComboBoxEdit2 controls, five for the first and four for the
        ' second; those controls must hold at least that many items or Items(n) throws.
        RepositoryItemImageComboBox1.Items.Add(ImageComboBoxEdit1.Properties.Items(0))
        RepositoryItemImageComboBox1.Items.Add(ImageComboBoxEdit1.Properties.Items(1))
        RepositoryItemImageComboBox1.Items.Add(ImageComboBoxEdit1.Properties.Items(2))
        RepositoryItemImageComboBox1.Items.Add(ImageComboBoxEdit1.Properties.Items(3))
        RepositoryItemImageComboBox1.Items.Add(ImageComboBoxEdit1.Properties.Items(4))

        RepositoryItemImageComboBox2.Items.Add(ImageComboBoxEdit2.Properties.Items(0))
        RepositoryItemImageComboBox2.Items.Add(ImageComboBoxEdit2.Properties.Items(1))
        RepositoryItemImageComboBox2.Items.Add(ImageComboBoxEdit2.Properties.Items(2))
        RepositoryItemImageComboBox2.Items.Add(ImageComboBoxEdit2.Properties.Items(3))


        ' Emptied before loading so that a failed load shows no rows; carrega_grid_completo clears
        ' it again on every reload.
        DsDevSeguros.proposta.Rows.Clear()

        ' The parametros table must exist before carrega_dataset runs, because that method tests
        ' its row count.
        criar_tabela("parametros", ds)

        ' The branch type is known only after monta_tela has filled stRamo. Type "P" shows items
        ' 18, 10 and 25 and hides 20; "R" shows 20 and 18; any other type shows only 20 of these
        ' four.
        If monta_tela() Then
            If stRamo.tiporamo = "P" Then
                NavBarItem20.Visible = False
                NavBarItem18.Visible = True
                NavBarItem10.Visible = True
                NavBarItem25.Visible = True
            Else
                NavBarItem20.Visible = True
                If stRamo.tiporamo = "R" Then
                    NavBarItem18.Visible = True
                Else
                    NavBarItem18.Visible = False
                End If
                NavBarItem10.Visible = False
                NavBarItem25.Visible = False
            End If
        Else
            ' If loading fails the form closes itself from inside Load.
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Opens cn, loads the data and rebuilds the grid; cn is closed on both paths, so callers need
    ''' not close it. It returns False only when carrega_dataset fails, and every confirmed dialog
    ''' calls it again to refresh the screen.
    ''' </summary>
    Public Function monta_tela() As Boolean
        abrir_cn()

        If carrega_dataset() Then
            ' cn is already open here, so carrega_grid_completo neither opens nor closes it.
            carrega_grid_completo()
            cn.Close()
            Return True
        Else
            cn.Close()
            Return False
        End If

    End Function
    ''' <summary>
    ''' Reads every proposal of folder wn_auxchavepasta and the branch of that folder into the
    ''' global stRamo, then loads parametros if it is still empty. Needs cn open. Any exception is
    ''' swallowed and becomes False; this includes a folder with no matching branch row, because
    ''' Read then returns False and the Item access that follows throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim cmd As New OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader

        ' Sorting by start date and then by key, both descending, puts the newest proposal at
        ' index 0. Every "most recent" check (index 0) and the neighbour logic in
        ' verifica_vigencia depend on this order.
        cmd.CommandText = "select CHAVEPROPOSTA,EMITIDO,TIPOPROPOSTA,NPROPOSTA,NAPOLICE,NENDOSSO,DTINICIOVIG,DTFINALVIG,CMPENDOSSO,TIPOENDOSSO,ORIGEM,STATUS,AUTOMATICA,seguradoras.descricao as nome_seguradora,desccorretor,comissaotrab,seg_proposta.tipomovimento,seg_proposta.bloqueio from seg_proposta inner join seguradoras on seg_proposta.codseg=seguradoras.codseg where seg_proposta.chavepasta=@pchavepasta order by dtiniciovig desc,chaveproposta desc"
        ' OleDb binds parameters by position, not by name; each command here has a single
        ' parameter, so the name only serves to look it up again.
        cmd.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        cmd.Parameters("pchavepasta").Value = wn_auxchavepasta
        cmd.Connection = cn

        Dim cmdRamo As New OleDb.OleDbCommand
        cmdRamo.Connection = cn
        cmdRamo.CommandText = "select ramos.codramo,ramos.tiporamo,ramos.tiporamoitem,ramos.nomeramo from ramos inner join seg_pasta on ramos.codramo=seg_pasta.codramo where chavepasta=@pchavepasta"
        cmdRamo.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        cmdRamo.Parameters("pchavepasta").Value = wn_auxchavepasta

        Try
            ' Clear removes the old rows but keeps the table, so Tables(0) stays valid across
            ' reloads and Fill puts the fresh rows into it.
            dsPropostas.Clear()
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dsPropostas)
            ' Only the first row is read, and exactly four columns are copied into stRamo in
            ' select order.
            dr = cmdRamo.ExecuteReader
            dr.Read()
            stRamo.codramo = dr.Item(0)
            stRamo.tiporamo = dr.Item(1)
            stRamo.tiporamoitem = dr.Item(2)
            stRamo.nomeramo = dr.Item(3)
            dr.Close()

            ' Parameters are loaded only on the first successful call; later reloads reuse the
            ' rows already in ds.
            If ds.Tables("parametros").Rows.Count = 0 Then
                carrega_tabela("parametros", "parametros", "nome", ds)
            End If

            Return True
        Catch exc As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Rebuilds DsDevSeguros.proposta, the grid's source, from dsPropostas row by row, turning raw
    ''' codes into display values, and then runs colchetes_origem. Row n of both tables describes
    ''' the same proposal, because the target is cleared first and each Add appends at index
    ''' wn_cont.
    ''' </summary>
    Public Function carrega_grid_completo()
        Dim wn_cont As Integer
        Dim wr_linhadsaux As DataRow
        Dim wl_open As Boolean

        DsDevSeguros.proposta.Rows.Clear()

        wl_open = False
        ' cn is opened only when it is closed, and that fact is remembered, so a caller that
        ' already holds cn open (monta_tela) keeps it open while the per-row helper calls in the
        ' loop run with an open connection.
        If cn.State = ConnectionState.Closed Then
            abrir_cn()
            wl_open = True
        End If

        For wn_cont = 0 To dsPropostas.Tables(0).Rows.Count - 1

            wr_linhadsaux = dsPropostas.Tables(0).Rows(wn_cont)

            '---------------------------------------------------------
            ' Insere uma linha em branco no dataset.
            '---------------------------------------------------------

            DsDevSeguros.proposta.Rows.Add()

            '---------------------------------------------------------

            If wr_linhadsaux.Item("EMITIDO") = 1 Then
                ' The stored flags are numeric and only 1 becomes True, so 0 or any other value
                ' shows as unchecked; BLOQUEIO below follows the same rule.
                DsDevSeguros.proposta.Rows(wn_cont).Item("EMITIDO") = True
            Else
                DsDevSeguros.proposta.Rows(wn_cont).Item("EMITIDO") = False
            End If

            If wr_linhadsaux.Item("BLOQUEIO") = 1 Then
                DsDevSeguros.proposta.Rows(wn_cont).Item("BLOQUEIO") = True
            Else
                DsDevSeguros.proposta.Rows(wn_cont).Item("BLOQUEIO") = False
            End If

            ' formatdate turns the start date into display form. When AUTOMATICA is "S", the end
            ' date is replaced by the text "Renovação Automática", so DTFINALVIG in this table
            ' cannot be read back as a date; code that tests the end date reads dsPropostas
            ' instead.
            DsDevSeguros.proposta.Rows(wn_cont).Item("DTINICIOVIG") = formatdate(wr_linhadsaux.Item("DTINICIOVIG"))
            If wr_linhadsaux.Item("AUTOMATICA") = "S" Then
                DsDevSeguros.proposta.Rows(wn_cont).Item("DTFINALVIG") = "Renovação Automática"
            Else
                DsDevSeguros.proposta.Rows(wn_cont).Item("DTFINALVIG") = formatdate(wr_linhadsaux.Item("DTFINALVIG"))
            End If
            DsDevSeguros.proposta.Rows(wn_cont).Item("seguradora") = wr_linhadsaux.Item("nome_seguradora").ToString

            ' When cmpendosso has text, it goes on a second line under the type label from
            ' gerar_tipo_proposta; otherwise the label stands alone.
            If wr_linhadsaux.Item("cmpendosso").ToString <> "" Then
                DsDevSeguros.proposta.Rows(wn_cont).Item("TIPOPROPOSTA") = gerar_tipo_proposta(wr_linhadsaux.Item("TIPOPROPOSTA"), _
                wr_linhadsaux.Item("TIPOENDOSSO")) & vbCrLf & wr_linhadsaux.Item("cmpendosso").ToString
            Else
                DsDevSeguros.proposta.Rows(wn_cont).Item("TIPOPROPOSTA") = gerar_tipo_proposta(wr_linhadsaux.Item("TIPOPROPOSTA"), _
                wr_linhadsaux.Item("TIPOENDOSSO"))
            End If

            ' DESCRICAO is the name shown for the proposal; the pendency and digital-file handlers
            ' later reuse it as text.
            DsDevSeguros.proposta.Rows(wn_cont).Item("DESCRICAO") = gerar_nome_pastaproposta(stRamo.tiporamo, _
            wr_linhadsaux.Item("CHAVEPROPOSTA"), False, False)

            ' Stored TIPOPROPOSTA 3 adds a third line with the endorsement number; every other
            ' type shows only the proposal and policy numbers.
            If wr_linhadsaux.Item("TIPOPROPOSTA") = 3 Then
                DsDevSeguros.proposta.Rows(wn_cont).Item("DOCUMENTOS") = "PROPOSTA: " & wr_linhadsaux.Item("NPROPOSTA").ToString & _
                vbCrLf & "APOLICE: " & wr_linhadsaux.Item("NAPOLICE").ToString & vbCrLf & _
                "ENDOSSO: " & wr_linhadsaux.Item("NENDOSSO").ToString
            Else
                DsDevSeguros.proposta.Rows(wn_cont).Item("DOCUMENTOS") = "PROPOSTA: " & wr_linhadsaux.Item("NPROPOSTA").ToString & vbCrLf & _
                "APOLICE: " & wr_linhadsaux.Item("NAPOLICE").ToString
            End If
            ' The grid's STATUS is the stored status minus one, so a stored 1 is shown as 0.
            ' Handlers that test status read dsPropostas, not this column.
            DsDevSeguros.proposta.Rows(wn_cont).Item("STATUS") = wr_linhadsaux.Item("status") - 1
            DsDevSeguros.proposta.Rows(wn_cont).Item("DIGITAL") = 4
            DsDevSeguros.proposta.Rows(wn_cont).Item("ORIGEM") = wr_linhadsaux.Item("ORIGEM")

            ' SINISTROS holds the result of qtd_sinistro for the proposal key, one call per row.
            DsDevSeguros.proposta.Rows(wn_cont).Item("SINISTROS") = qtd_sinistro(wr_linhadsaux.Item("CHAVEPROPOSTA"))

        Next

        ' Closed only if it was opened above, which keeps the caller's connection state unchanged.
        If wl_open Then cn.Close()

        '---------------------------------------------------------------
        ' Monta colchetes interligados das linhas relacionadas.
        '---------------------------------------------------------------

        For wn_cont = 0 To DsDevSeguros.proposta.Rows.Count - 1
            ' Called once per row, so a group of k rows is recomputed k times; each pass writes
            ' the same values, so the result does not depend on the repetition.
            colchetes_origem(DsDevSeguros.proposta.Rows(wn_cont).Item("ORIGEM"))
        Next

        '----------------------------------------------------------------------
        Return True

    End Function
    ''' <summary>
    ''' Sets CODCHAVE for every row whose ORIGEM equals wn_origem: the first pass counts the group
    ''' and the second numbers its members in table order. A lone row gets 2; in a larger group the
    ''' first member gets 1, the last 0 and those between 3. Example: rows at indexes 0, 2 and 5
    ''' with ORIGEM 7 give a count of 3, so they get 1, 3 and 0. Because rows are newest first,
    ''' CODCHAVE 1 marks the newest row of a linked group.
    ''' </summary>
    Public Function colchetes_origem(ByVal wn_origem As Integer)
        Dim wn_qtdpareada As Integer
        Dim wn_qtdcontada As Integer = 0
        Dim wn_cont As Integer
        wn_qtdpareada = 0

        For wn_cont = 0 To DsDevSeguros.proposta.Rows.Count - 1
            If DsDevSeguros.proposta.Rows(wn_cont).Item("ORIGEM") = wn_origem Then
                wn_qtdpareada += 1
            End If
        Next

        ' wn_qtdcontada is this row's 1-based position within the group, so it equals
        ' wn_qtdpareada only on the group's last member.
        For wn_cont = 0 To DsDevSeguros.proposta.Rows.Count - 1
            If DsDevSeguros.proposta.Rows(wn_cont).Item("ORIGEM") = wn_origem Then
                wn_qtdcontada += 1
                If wn_qtdpareada = 1 Then
                    DsDevSeguros.proposta.Rows(wn_cont).Item("CODCHAVE") = 2
                Else
                    If wn_qtdcontada = 1 Then
                        DsDevSeguros.proposta.Rows(wn_cont).Item("CODCHAVE") = 1
                    Else
                        If wn_qtdpareada = wn_qtdcontada Then
                            DsDevSeguros.proposta.Rows(wn_cont).Item("CODCHAVE") = 0
                        Else
                            DsDevSeguros.proposta.Rows(wn_cont).Item("CODCHAVE") = 3
                        End If
                    End If
                End If
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Sets the global bounds wd_vigenciaminima and wd_vigenciamaxima that limit the start date in
    ''' the proposal form, according to the operation code the handlers pass: 2 for view or edit, 3
    ''' for an earlier proposal, 4 for renewal, 5 for endorsement, 6 for cancellation. Row n+1
    ''' starts no later than row n, because the table is newest first. On a message it returns
    ''' False; other codes leave the bounds untouched and return True.
    ''' </summary>
    Public Function verifica_vigencia(ByVal wn_tipoproposta As Byte) As Boolean
        Dim wd_data As Date
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Select Case wn_tipoproposta
            Case 2
                ' An existing proposal's start must stay between the starts of its neighbours, and
                ' a missing neighbour is replaced by the fixed lower or upper sentinel date.
                ' Example: with three rows and row 1 focused, the minimum is row 2's start and the
                ' maximum is row 0's start.
                Select Case GridView1.RowCount
                    Case 1
                        wd_vigenciaminima = "01/01/1900"
                        wd_vigenciamaxima = "31/12/2070"
                    Case 2
                        If wn_linhaaux = 0 Then
                            wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux + 1).Item("DTINICIOVIG")
                            wd_vigenciaminima = wd_data
                            wd_vigenciamaxima = "31/12/2070"
                        Else
                            wd_vigenciaminima = "01/01/1900"
                            wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux - 1).Item("DTINICIOVIG")
                            wd_vigenciamaxima = wd_data
                        End If
                    Case Else
                        Select Case wn_linhaaux
                            Case 0
                                wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux + 1).Item("DTINICIOVIG")
                                wd_vigenciaminima = wd_data
                                wd_vigenciamaxima = "31/12/2070"
                            ' Select Case tests the cases from top to bottom, so row 0 has already
                            ' matched Case 0; the last row has only a newer neighbour and gets the
                            ' lower sentinel as its minimum.
                            Case GridView1.RowCount - 1
                                wd_vigenciaminima = "01/01/1900"
                                wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux - 1).Item("DTINICIOVIG")
                                wd_vigenciamaxima = wd_data
                            Case Else
                                wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux + 1).Item("DTINICIOVIG")
                                wd_vigenciaminima = wd_data
                                wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux - 1).Item("DTINICIOVIG")
                                wd_vigenciamaxima = wd_data
                        End Select
                End Select
            Case 3
                ' An earlier proposal must start before the oldest existing one, so the maximum is
                ' the last row's start, and an empty folder gets the full sentinel range. If the
                ' oldest row already starts on the lower sentinel, nothing earlier fits.
                If dsPropostas.Tables(0).Rows.Count = 0 Then
                    wd_vigenciaminima = "01/01/1900"
                    wd_vigenciamaxima = "31/12/2070"
                Else
                    wd_data = DsDevSeguros.proposta.Rows(DsDevSeguros.proposta.Rows.Count - 1).Item("dtiniciovig")
                    If wd_data = "01/01/1900" Then
                        mensagem("Não existe data disponível para lançar uma proposta anteiror.")
                        Return False
                    End If
                    wd_vigenciaminima = "01/01/1900"
                    wd_vigenciamaxima = wd_data
                End If

            Case 4, 6
                ' Renewal and cancellation start from the focused row's own start date. On row 0
                ' the range is open upward, unless that row already starts on the upper sentinel.
                ' Off row 0 the range ends at the newer neighbour's start. The renewal and
                ' cancellation handlers refuse every row but 0 before calling here.
                If wn_linhaaux = 0 Then
                    wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux).Item("DTINICIOVIG")
                    If wd_data = "31/12/2070" Then
                        mensagem("Não existe data disponível para o lançamento.")
                        Return False
                    End If
                    wd_vigenciaminima = wd_data
                    wd_vigenciamaxima = "31/12/2070"
                Else
                    wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux).Item("DTINICIOVIG")
                    wd_vigenciaminima = wd_data
                    wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux - 1).Item("DTINICIOVIG")
                    wd_vigenciamaxima = wd_data
                End If
                ' A True from data_1_maior_2 on (minimum, maximum) stops the operation with the
                ' message that no date interval is available.
                If data_1_maior_2(wd_vigenciaminima, wd_vigenciamaxima) Then
                    mensagem("Não há intervalo de data disponível para fazer esta proposta. Acerte as datas e tente novamente.")
                    Return False
                End If
            Case 5
                ' Endorsement starts from the focused row's start date in the same way; its
                ' handler reaches this only for row 0.
                If wn_linhaaux = 0 Then
                    wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux).Item("DTINICIOVIG")
                    If wd_data = "31/12/2070" Then
                        mensagem("Não existe data disponível para o lançamento.")
                        Return False
                    End If
                    wd_vigenciaminima = wd_data
                    wd_vigenciamaxima = "31/12/2070"
                Else
                    wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux).Item("DTINICIOVIG")
                    wd_vigenciaminima = wd_data
                    wd_data = DsDevSeguros.proposta.Rows(wn_linhaaux - 1).Item("DTINICIOVIG")
                    wd_vigenciamaxima = wd_data
                    wd_vigenciamaxima = "31/12/2070"
                End If
                If data_1_maior_2(wd_vigenciaminima, wd_vigenciamaxima) Then
                    mensagem("Não há intervalo de data disponível para fazer esta proposta. Acerte as datas e tente novamente.")
                    Return False
                End If
        End Select
        Return True
    End Function
    ''' <summary>
    ''' Picks the status that the new or edited proposal will get, from the same operation codes. 2
    ''' keeps the focused row's stored status; 3 gives Cancelada; 4 and 5 give Ativa on row 0 and
    ''' Cancelada elsewhere; 6 gives Renovada_Endossada. The result is assigned through the function
    ''' name, so an unlisted code returns 0, the Byte default.
    ''' </summary>
    Public Function verifica_status(ByVal wn_tipoproposta As Byte) As Byte
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Select Case wn_tipoproposta
            Case 2
                ' Reads the raw stored status from dsPropostas, not the minus-one value in the
                ' grid table.
                verifica_status = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("status")
            Case 3
                verifica_status = enumStatusProposta.Cancelada
            Case 4
                If wn_linhaaux = 0 Then
                    verifica_status = enumStatusProposta.Ativa
                Else
                    verifica_status = enumStatusProposta.Cancelada
                End If
            Case 5
                If wn_linhaaux = 0 Then
                    verifica_status = enumStatusProposta.Ativa
                Else
                    verifica_status = enumStatusProposta.Cancelada
                End If
            Case 6
                verifica_status = enumStatusProposta.Renovada_Endossada
        End Select
    End Function
    ''' <summary>
    ''' Runs after the newest proposal has been deleted but before monta_tela, so dsPropostas still
    ''' holds the deleted row at the focused index and the next older one at index+1. For stored
    ''' TIPOPROPOSTA 3, the older row is activated when the deleted row was Ativa, or Inativada on
    ''' row 0. For TIPOPROPOSTA 4, every proposal with the same ORIGEM gets status 2 in the
    ''' database, and then, on row 0, the older row is activated. Any other type changes nothing.
    ''' </summary>
    Public Function acerto_status()
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wn_tipoproposta As Object = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("tipoproposta")
        Select Case wn_tipoproposta
            Case 3
                Select Case dsPropostas.Tables(0).Rows(wn_linhaaux).Item("status")
                    Case enumStatusProposta.Ativa
                        ' Index+1 exists because NavBarItem9 calls this only when CODCHAVE is 1,
                        ' which requires another row with the same ORIGEM further down the table.
                        ativar_proposta(dsPropostas.Tables(0).Rows(wn_linhaaux + 1).Item("chaveproposta"))
                    Case enumStatusProposta.Inativada
                        If wn_linhaaux = 0 Then ativar_proposta(dsPropostas.Tables(0).Rows(wn_linhaaux + 1).Item("chaveproposta"))
                End Select
            Case 4
                Dim cmd As New OleDb.OleDbCommand
                cmd.Connection = cn
                cmd.CommandText = "update seg_proposta set status=2 where origem=@porigem"
                cmd.Parameters.Add("porigem", OleDb.OleDbType.Integer)
                cmd.Parameters("porigem").Value = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("origem")
                ' The connection is opened and closed around this single statement; on failure
                ' erro_comum reports it and the method returns False before any activation.
                Try
                    abrir_cn()
                    cmd.ExecuteNonQuery()
                    cn.Close()
                Catch exc As Exception
                    erro_comum()
                    Return False
                End Try
                If wn_linhaaux = 0 Then ativar_proposta(dsPropostas.Tables(0).Rows(wn_linhaaux + 1).Item("chaveproposta"))
        End Select
        Return True
    End Function
    ''' <summary>
    ''' Sets status 1 for one proposal. The key it writes is read from the row below the focused one
    ''' in dsPropostas, which is the same key every caller passes as wn_chave. It opens and closes
    ''' cn itself and returns False after erro_comum on failure.
    ''' </summary>
    Public Function ativar_proposta(ByVal wn_chave As Integer)
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update seg_proposta set status=1 where chaveproposta=@pchaveproposta"
        cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmd.Parameters("pchaveproposta").Value = dsPropostas.Tables(0).Rows(wn_linhaaux + 1).Item("chaveproposta")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            Return True
        Catch exc As Exception
            erro_comum()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Dispose closes and releases the form from any of its three exit links; nothing is written
    ''' here, because each change was already saved by its own handler.
    ''' </summary>
    Private Sub cmdPSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdPSair.LinkClicked, NavBarItem24.LinkClicked, NavBarItem22.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdPAjuda_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdPAjuda.LinkClicked, NavBarItem23.LinkClicked, NavBarItem21.LinkClicked
        ' The help window picks its content from the global wc_formhelp, set to this form's name.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
    ''' <summary>
    ''' Opens the focused proposal in consult mode (wc_consultaproposta "S") in the form for the
    ''' folder's branch: "A", "R" or "P". The proposal form receives its inputs through globals set
    ''' here (key, operation code 2, status, date bounds), so verifica_vigencia(2) must run before
    ''' the dialog for the bounds to match the focused row.
    ''' </summary>
    Private Sub NavBarItem1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 15) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        verifica_vigencia(2)
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wn_auxpropostaorigem = 0
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        wl_confirma = False
        wn_auxtipoproposta = 2
        wn_statusproposta = verifica_status(2)
        wc_baixacomissaoproposta = "N"
        wc_consultaproposta = "S"
        stProposta.nomecliente = frmSegurosPastas.lblCliente.Text
        stProposta.nomeformulario = Me.Name
        Select Case stRamo.tiporamo
            Case "A"
                ' Disposing the default instance first makes the next reference create a new form,
                ' so nothing from a previous opening carries over.
                frmPropostaAuto.Dispose()
                frmPropostaAuto.ShowDialog()
            Case "R"
                frmPropostaRE.Dispose()
                frmPropostaRE.ShowDialog()
            Case "P"
                frmPropostaPessoas.Dispose()
                frmPropostaPessoas.ShowDialog()
        End Select
        ' The dialog sets wl_confirma when it saved something; only then is wl_confirmanivel2
        ' raised and the grid reloaded. Focus is restored by index, not by proposal key.
        If wl_confirma Then
            wl_confirmanivel2 = True
            monta_tela()
            GridView1.FocusedRowHandle = wn_linhaaux
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the consult link but in edit mode (wc_consultaproposta "N"), and refused for a
    ''' locked proposal through proposta_bloqueada.
    ''' </summary>
    Private Sub NavBarItem2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 20) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        If proposta_bloqueada(wn_linhaaux) Then Exit Sub
        verifica_vigencia(2)
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        wl_confirma = False
        wn_auxtipoproposta = 2
        wn_statusproposta = verifica_status(2)
        wc_baixacomissaoproposta = "N"
        wc_consultaproposta = "N"
        stProposta.nomecliente = frmSegurosPastas.lblCliente.Text
        stProposta.nomeformulario = Me.Name
        Select Case stRamo.tiporamo
            Case "A"
                frmPropostaAuto.Dispose()
                frmPropostaAuto.ShowDialog()
            Case "R"
                frmPropostaRE.Dispose()
                frmPropostaRE.ShowDialog()
            Case "P"
                frmPropostaPessoas.Dispose()
                frmPropostaPessoas.ShowDialog()
        End Select
        If wl_confirma Then
            wl_confirmanivel2 = True
            monta_tela()
            GridView1.FocusedRowHandle = wn_linhaaux
        End If
    End Sub
    ''' <summary>
    ''' Renewal is allowed only on the newest row and only when AUTOMATICA is not "S".
    ''' verifica_vigencia(4) sets the bounds and may refuse; then the branch form opens with
    ''' operation code 4 and, on row 0, status Ativa from verifica_status.
    ''' </summary>
    Private Sub NavBarItem3_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 30) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        If wn_linhaaux > 0 Then
            mensagem("Esta proposta não pode ser renovada, pois não é a mais recente desta apólice.")
            Exit Sub
        End If

        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("AUTOMATICA") = "S" Then
            mensagem("Esta proposta é de renovação automática. Não pode ser renovada manualmente.")
            Exit Sub
        End If

        If Not verifica_vigencia(4) Then Exit Sub
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wn_auxpropostaorigem = 0
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        wl_confirma = False
        wn_auxtipoproposta = 4
        wn_statusproposta = verifica_status(4)
        wc_baixacomissaoproposta = "N"
        stProposta.nomecliente = frmSegurosPastas.lblCliente.Text
        stProposta.nomeformulario = Me.Name
        wc_consultaproposta = "N"
        Select Case stRamo.tiporamo
            Case "A"
                frmPropostaAuto.Dispose()
                frmPropostaAuto.ShowDialog()
            Case "R"
                frmPropostaRE.Dispose()
                frmPropostaRE.ShowDialog()
            Case "P"
                frmPropostaPessoas.Dispose()
                frmPropostaPessoas.ShowDialog()
        End Select
        If wl_confirma Then
            wl_confirmanivel2 = True
            monta_tela()
            GridView1.FocusedRowHandle = wn_linhaaux
        End If
    End Sub
    ''' <summary>
    ''' Endorsement passes the focused row's ORIGEM on in wn_auxpropostaorigem. The producer check
    ''' runs here before the position test; stored TIPOPROPOSTA 4 and the Inativada and Cancelada
    ''' statuses are refused next.
    ''' </summary>
    Private Sub NavBarItem4_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem4.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 40) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wn_auxpropostaorigem = wr_linhadsaux.Item("ORIGEM")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub

        If wn_linhaaux > 0 Then
            mensagem("Esta proposta não pode ser endossada, pois não é a mais recente desta apólice.")
            Exit Sub
        End If

        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("TIPOPROPOSTA") = 4 Then
            mensagem("Propostas de cancelamento não podem ser endossadas.")
            Exit Sub
        End If

        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("STATUS") = enumStatusProposta.Inativada Then
            mensagem("Propostas não renovadas não podem ser endossadas.")
            Exit Sub
        End If

        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("STATUS") = enumStatusProposta.Cancelada Then
            mensagem("Propostas inativas não podem ser endossadas.")
            Exit Sub
        End If

        If Not verifica_vigencia(5) Then Exit Sub

        ' For a proposal without automatic renewal whose end date lies before today, the user must
        ' confirm, and a No ends here. The end date comes from dsPropostas, where it is still a
        ' date.
        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("AUTOMATICA") = "N" Then
            If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("DTFINALVIG") < Today Then
                If MsgBox("Esta proposta já esta vencida. Tem certeza que deseja endossar a mesma ?", MsgBoxStyle.YesNo, "Proposta Vencida") = MsgBoxResult.No Then Exit Sub
            End If
        End If

        wl_confirma = False
        wn_auxtipoproposta = 5
        wn_statusproposta = verifica_status(5)
        wc_baixacomissaoproposta = "N"
        wc_consultaproposta = "N"
        stProposta.nomecliente = frmSegurosPastas.lblCliente.Text
        stProposta.nomeformulario = Me.Name
        Select Case stRamo.tiporamo
            Case "A"
                frmPropostaAuto.Dispose()
                frmPropostaAuto.ShowDialog()
            Case "R"
                frmPropostaRE.Dispose()
                frmPropostaRE.ShowDialog()
            Case "P"
                frmPropostaPessoas.Dispose()
                frmPropostaPessoas.ShowDialog()
        End Select
        If wl_confirma Then
            wl_confirmanivel2 = True
            monta_tela()
            GridView1.FocusedRowHandle = wn_linhaaux
        End If
    End Sub
    ''' <summary>
    ''' Cancellation uses the same gating as endorsement (newest row, not stored TIPOPROPOSTA 4, not
    ''' Inativada or Cancelada), then opens the branch form with operation code 6 and status
    ''' Renovada_Endossada.
    ''' </summary>
    Private Sub NavBarItem5_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 50) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle

        If wn_linhaaux > 0 Then
            mensagem("Esta proposta não pode ser cancelada, pois não é a mais recente desta apólice.")
            Exit Sub
        End If

        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("TIPOPROPOSTA") = 4 Then
            mensagem("Propostas de cancelamento não podem ser canceladas novamente.")
            Exit Sub
        End If

        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("STATUS") = enumStatusProposta.Inativada Then
            mensagem("Propostas não renovadas não podem ser canceladas.")
            Exit Sub
        End If

        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("STATUS") = enumStatusProposta.Cancelada Then
            mensagem("Propostas inativas não podem ser canceladas.")
            Exit Sub
        End If

        If Not verifica_vigencia(6) Then Exit Sub
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wn_auxpropostaorigem = wr_linhadsaux.Item("ORIGEM")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        wl_confirma = False
        wn_auxtipoproposta = 6
        wn_statusproposta = verifica_status(6)
        wc_baixacomissaoproposta = "N"
        wc_consultaproposta = "N"
        stProposta.nomecliente = frmSegurosPastas.lblCliente.Text
        stProposta.nomeformulario = Me.Name
        Select Case stRamo.tiporamo
            Case "A"
                frmPropostaAuto.Dispose()
                frmPropostaAuto.ShowDialog()
            Case "R"
                frmPropostaRE.Dispose()
                frmPropostaRE.ShowDialog()
            Case "P"
                frmPropostaPessoas.Dispose()
                frmPropostaPessoas.ShowDialog()
        End Select
        If wl_confirma Then
            wl_confirmanivel2 = True
            monta_tela()
            GridView1.FocusedRowHandle = wn_linhaaux
        End If
    End Sub
    ''' <summary>
    ''' Records a proposal older than all existing ones. Key and origin are reset to 0, and
    ''' verifica_vigencia(3) limits the start to before the oldest row's start before
    ''' verifica_status(3) gives Cancelada.
    ''' </summary>
    Private Sub NavBarItem6_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 60) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        If dsPropostas.Tables(0).Rows.Count = 0 Then
            mensagem("Propostas anteriores só podem ser lançadas em pastas que já possuem alguma outra proposta. Para fazer uma nova proposta, feche esta tela e na tela anterior escolha a opção SEGURO NOVO.")
            Exit Sub
        End If
        wn_auxchaveproposta = 0
        wn_auxpropostaorigem = 0
        wl_confirma = False
        wn_auxtipoproposta = 3
        wc_baixacomissaoproposta = "N"
        If Not verifica_vigencia(3) Then Exit Sub
        wn_statusproposta = verifica_status(3)
        wc_consultaproposta = "N"
        stProposta.nomecliente = frmSegurosPastas.lblCliente.Text
        stProposta.nomeformulario = Me.Name
        Select Case stRamo.tiporamo
            Case "A"
                frmPropostaAuto.Dispose()
                frmPropostaAuto.ShowDialog()
            Case "R"
                frmPropostaRE.Dispose()
                frmPropostaRE.ShowDialog()
            Case "P"
                frmPropostaPessoas.Dispose()
                frmPropostaPessoas.ShowDialog()
        End Select
        If wl_confirma Then
            wl_confirmanivel2 = True
            monta_tela()
            GridView1.FocusedRowHandle = wn_linhaaux
        End If
    End Sub
    ''' <summary>
    ''' A status change is allowed only for Ativa, Cancelada or Inativada, only on the newest row,
    ''' and not when it is locked. The key goes to wn_auxchaveproposta before
    ''' frmAlterarStatusProposta opens.
    ''' </summary>
    Private Sub NavBarItem7_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem7.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 70) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        If proposta_bloqueada(wn_linhaaux) Then Exit Sub
        If dsPropostas.Tables(0).Rows(wn_linhaaux).Item("STATUS") <> enumStatusProposta.Ativa And _
        dsPropostas.Tables(0).Rows(wn_linhaaux).Item("STATUS") <> enumStatusProposta.Cancelada And _
        dsPropostas.Tables(0).Rows(wn_linhaaux).Item("STATUS") <> enumStatusProposta.Inativada Then
            mensagem("Só pode ser mudado o Status de propostas ATIVAS, INATIVAS ou NÃO RENOVADAS")
            Exit Sub
        End If
        If wn_linhaaux > 0 Then
            mensagem("Só pode ser mudado o Status da proposta mais recente.")
            Exit Sub
        End If
        wl_confirma = False
        wn_auxchaveproposta = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("chaveproposta")
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        frmAlterarStatusProposta.ShowDialog()
        If wl_confirma Then
            wl_confirmanivel2 = True
            monta_tela()
            GridView1.FocusedRowHandle = wn_linhaaux
        End If
    End Sub
    Private Sub NavBarItem8_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem8.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        wl_confirma = False
        ' The pendency text is the form title (the client name) with the row's DESCRICAO on a
        ' second line; a confirmed dialog refreshes only the pendencies, not this grid.
        wc_auxpendencia = Trim(Me.Text) & vbCrLf & Trim(DsDevSeguros.proposta.Rows(wn_linhadev(GridView1)).Item("DESCRICAO"))
        wn_auxchaveproposta = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("chaveproposta")
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        frmIncluirPendencia.ShowDialog()
        If wl_confirma Then atualizar_pendencias(True)
    End Sub
    ''' <summary>
    ''' Deletion is allowed only on the newest, unlocked row, needs the user's confirmation and is
    ''' done by the delete routine for the folder's branch; wl_confirma takes that routine's result.
    ''' </summary>
    Private Sub NavBarItem9_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem9.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 80) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        If proposta_bloqueada(wn_linhaaux) Then Exit Sub
        If wn_linhaaux > 0 Then
            mensagem("Esta proposta não pode ser excluida, pois não é a mais recente desta apólice.")
            Exit Sub
        End If
        wn_auxchaveproposta = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("chaveproposta")
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        If MsgBox("Pode excluir a proposta ?", MsgBoxStyle.YesNo, "Excluir Proposta") = MsgBoxResult.No Then Exit Sub
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        Select Case stRamo.tiporamo
            Case "A"
                wl_confirma = excluir_proposta_auto(wr_linhadsaux.Item("chaveproposta"))
            Case "R"
                wl_confirma = excluir_proposta_re(wr_linhadsaux.Item("chaveproposta"))
            Case "P"
                wl_confirma = excluir_proposta_pessoas(wr_linhadsaux.Item("chaveproposta"))
        End Select
        wr_linhadsaux = Nothing
        If wl_confirma Then
            ' CODCHAVE is read from the grid table before monta_tela rebuilds it; a value of 1
            ' means the deleted row headed a linked group, so acerto_status fixes the statuses of
            ' the rest while dsPropostas still holds the old rows.
            If DsDevSeguros.proposta.Rows(wn_linhaaux).Item("CODCHAVE") = 1 Then acerto_status()
            wl_confirmanivel2 = True
            monta_tela()
        End If
    End Sub
    ''' <summary>
    ''' The print form is chosen by branch; nothing changes, so no reload follows.
    ''' </summary>
    Private Sub NavBarItem13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem13.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 90) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        Select Case stRamo.tiporamo
            Case "A"
                frmImprimeItensAuto.ShowDialog()
            Case "R"
                frmImprimeItensRE.ShowDialog()
            Case "P"
                frmImpressaoPessoas.ShowDialog()
        End Select
    End Sub
    Private Sub NavBarItem14_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem14.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 95) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        ' The policy receipt form reads the proposal from wn_auxchaveproposta set above.
        frmReciboApolice.ShowDialog()
    End Sub
    Private Sub NavBarItem19_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem19.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        ' Here the access check runs after the producer check, the reverse of most handlers.
        If Not Libera_Acesso(1000, 96) Then Exit Sub
        frmReciboParcela.ShowDialog()
    End Sub
    Private Sub NavBarItem15_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem15.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 97) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        ' The record-card form is chosen by branch and, like printing, changes nothing in this
        ' grid.
        Select Case stRamo.tiporamo
            Case "A"
                frmFichaAuto.ShowDialog()
            Case "R"
                frmFichaRE.ShowDialog()
            Case "P"
                frmFichaPessoas.ShowDialog()
        End Select

    End Sub
    Private Sub NavBarItem18_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem18.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 100) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)

        ' For branches other than "P", tipomovimento is read fresh from the database rather than
        ' from the loaded copy, and any value other than 4 is refused with the message.
        If stRamo.tiporamo <> "P" Then
            Dim wn_tipomovimento As Integer = 0
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "select tipomovimento from seg_proposta where chaveproposta=@pchaveproposta"
            cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            cmd.Parameters("pchaveproposta").Value = wr_linhadsaux.Item("chaveproposta")
            abrir_cn()
            wn_tipomovimento = cmd.ExecuteScalar
            cn.Close()

            If Not wn_tipomovimento = 4 Then
                mensagem("Só poderá ser utilizado o lançamento de comissão por meio de faturas para propostas que estiverem com status NÃO INFORMADO na guia COMISSÕES da proposta.")
                Exit Sub
            End If
        End If


        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        frmFaturas.ShowDialog()
    End Sub
    Private Sub NavBarItem10_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem10.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 120) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        ' The export form takes the proposal key from wn_auxchaveproposta.
        wn_auxchaveproposta = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("chaveproposta")
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        frmExportarProposta.ShowDialog()
    End Sub
    Private Sub NavBarItem12_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem12.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        ' Digital files are filed under origin type EmissaoApolice with the proposal key; the
        ' title is the client name from the focused row of frmInicial's grid, and the subtitle is
        ' this row's DESCRICAO.
        wn_digitalorigem = enumTipoDigital.EmissaoApolice
        wn_digitalcodorigem = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("chaveproposta")
        wc_formdigital = Me.Name
        wc_tituloarqdigital = frmInicial.DsDevClientes.clientes.Rows(wn_linhadev(frmInicial.GridView1)).Item("nome")
        wc_subarqdigital = Trim(DsDevSeguros.proposta.Rows(wn_linhaaux).Item("DESCRICAO"))
        If Not verifica_usuario_produtor_proposta(wn_digitalcodorigem, stUsuario.CODPRODUTOR) Then Exit Sub
        frmArqDigital.ShowDialog()
    End Sub
    Private Sub NavBarItem25_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem25.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        ' The holders' digital-file form reads the proposal key from wn_digitalcodorigem.
        wn_digitalcodorigem = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("chaveproposta")
        If Not verifica_usuario_produtor_proposta(wn_digitalcodorigem, stUsuario.CODPRODUTOR) Then Exit Sub
        frmDigitalTitulares.ShowDialog()
    End Sub
    ''' <summary>
    ''' Toggles the emitted flag for an unlocked proposal: the new value goes first into
    ''' dsPropostas, then into seg_proposta, then into the grid table, with no reload, so the focus
    ''' stays where it is.
    ''' </summary>
    Private Sub NavBarItem16_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem16.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        If proposta_bloqueada(wn_linhaaux) Then Exit Sub
        wn_auxchaveproposta = dsPropostas.Tables(0).Rows(wn_linhaaux).Item("chaveproposta")
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        Dim wl_emitido As Boolean = False
        Dim cmd As New OleDb.OleDbCommand
        cmd.CommandText = "update seg_proposta set emitido=@pemitido where chaveproposta=@pchaveproposta"
        cmd.Connection = cn
        ' OleDb binds parameters in the order they are added, so pemitido must come before
        ' pchaveproposta to match the order in the SQL text.
        cmd.Parameters.Add("pemitido", OleDb.OleDbType.TinyInt)
        cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        Try
            With dsPropostas.Tables(0).Rows(wn_linhaaux)
                If .Item("emitido") = 0 Then
                    .Item("emitido") = 1
                    cmd.Parameters("pemitido").Value = 1
                    wl_emitido = True
                Else
                    .Item("emitido") = 0
                    cmd.Parameters("pemitido").Value = 0
                    wl_emitido = False
                End If
                cmd.Parameters("pchaveproposta").Value = .Item("chaveproposta")
            End With
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            DsDevSeguros.proposta.Rows(wn_linhaaux).Item("EMITIDO") = wl_emitido
            ' AcceptChanges marks the edited grid row as unchanged after the in-place update.
            DsDevSeguros.proposta.AcceptChanges()
        Catch exc As Exception
            erro_comum()
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the lock flag and is limited to TIPOUSUARIO 1, the administrators named in the
    ''' message; the order of steps matches the emitted toggle. A locked row makes
    ''' proposta_bloqueada stop the edit, status change, delete and emitted-toggle links.
    ''' </summary>
    Private Sub NavBarItem17_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem17.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        If stUsuario.TIPOUSUARIO <> 1 Then
            mensagem("Opção disponível apenas para usuários Administradores.")
            Exit Sub
        End If

        Dim wl_bloqueio As Boolean = False
        Dim cmd As New OleDb.OleDbCommand
        cmd.CommandText = "update seg_proposta set bloqueio=@pbloqueio where chaveproposta=@pchaveproposta"
        cmd.Connection = cn
        cmd.Parameters.Add("pbloqueio", OleDb.OleDbType.TinyInt)
        cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        Try
            With dsPropostas.Tables(0).Rows(wn_linhaaux)
                If .Item("bloqueio") = 0 Then
                    .Item("bloqueio") = 1
                    cmd.Parameters("pbloqueio").Value = 1
                    wl_bloqueio = True
                Else
                    .Item("bloqueio") = 0
                    cmd.Parameters("pbloqueio").Value = 0
                    wl_bloqueio = False
                End If
                cmd.Parameters("pchaveproposta").Value = .Item("chaveproposta")
            End With
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            DsDevSeguros.proposta.Rows(wn_linhaaux).Item("BLOQUEIO") = wl_bloqueio
            DsDevSeguros.proposta.AcceptChanges()
        Catch exc As Exception
            erro_comum()
        End Try
    End Sub
    Private Sub NavBarItem11_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem11.LinkClicked
        ' Prints the grid as it is shown, in landscape with side margins of 40, through a
        ' DevExpress printable link. Link_CreateMarginalHeaderArea handles the header, and
        ' wc_auxtitulogrid carries its title.
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        link.Component = GridControl1
        ' Needs at least one row in parametros, which carrega_dataset loads once.
        wc_auxtitulogrid = "Relação de Propostas" & vbCrLf & ds.Tables("parametros").Rows(0).Item("nome")
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        wl_landscape = True
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()

    End Sub
    ''' <summary>
    ''' Financial entry for the proposal. For branch "R", an existing row in faturas for the
    ''' proposal blocks it with the message; other branches go straight to a freshly created
    ''' financial form.
    ''' </summary>
    Private Sub NavBarItem20_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem20.LinkClicked
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        If Not Libera_Acesso(1000, 110) Then Exit Sub
        Dim wn_linhaaux As Integer = GridView1.FocusedRowHandle
        Dim wr_linhadsaux As DataRow = dsPropostas.Tables(0).Rows(wn_linhaaux)
        wn_auxchaveproposta = wr_linhadsaux.Item("chaveproposta")
        wr_linhadsaux = Nothing
        If Not verifica_usuario_produtor_proposta(wn_auxchaveproposta, stUsuario.CODPRODUTOR) Then Exit Sub
        Dim wl_fincompra As Boolean = True
        If stRamo.tiporamo = "R" Then
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "select chaveproposta from faturas where chaveproposta=@pchaveproposta"
            cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            cmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta
            Dim dr As OleDb.OleDbDataReader
            abrir_cn()
            ' Only the existence of a row matters; the reader and the connection are closed right
            ' after.
            dr = cmd.ExecuteReader
            If dr.Read Then
                wl_fincompra = False
            End If
            dr.Close()
            cn.Close()

        End If
        If wl_fincompra Then
            frmFinanceiroProposta.Dispose()
            frmFinanceiroProposta.ShowDialog()
        Else
            mensagem("Foi lançada fatura para esta proposta. Não pode haver lançamento de prêmio para a mesma proposta.")
        End If
    End Sub
    ''' <summary>
    ''' Reads bloqueio from the grid table, where carrega_grid_completo stored it as a Boolean, and
    ''' shows the message itself, so callers simply exit when it returns True.
    ''' </summary>
    Function proposta_bloqueada(ByVal wn_linhaaux As Integer) As Boolean
        If DsDevSeguros.proposta.Rows(wn_linhaaux).Item("bloqueio") = True Then
            mensagem("Proposta com bloqueio. Operação não permitida.")
            Return True
        End If
        Return False
    End Function
End Class
