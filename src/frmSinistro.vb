''' <summary>
''' Lists the proposals of one folder, chosen by the shared key wn_auxchavepasta, in a grid bound to
''' DsDevSeguros.proposta. On load, the grid's image combo editors copy their items from two
''' standalone editors. monta_tela then opens the shared connection cn, and carrega_dataset fills
''' dsPropostas with the raw rows and reads the folder's branch into stRamo. Next,
''' carrega_grid_completo turns each raw row into a display row, and colchetes_origem marks where
''' each row sits among the rows that share its ORIGEM value. dsPropostas stays filled afterwards so
''' the navigation link can tell whether there is anything to open.
''' </summary>
Public Class frmSinistro
    ''' <summary>
    ''' Raw query result, kept after loading. It is read again by NavBarItem1_LinkClicked, so it
    ''' must be filled before that link is used.
    ''' </summary>
    Public dsPropostas As New DataSet

    Private Sub frmSinistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = New System.Drawing.Point(wn_widthform, wn_heightform)
        Me.CenterToParent()

        Me.Text = "Propostas"

        Me.RepositoryItemImageComboBox1.LargeImages = Me.ImageCollection1
        Me.RepositoryItemImageComboBox2.LargeImages = Me.ImageCollection2
        ' The first editor must hold at least five items and the second at least four, or these
        ' index reads throw while the form loads.
        Me.RepositoryItemImageComboBox1.Items.Add(Me.ImageComboBoxEdit1.Properties.Items(0))
        Me.RepositoryItemImageComboBox1.Items.Add(Me.ImageComboBoxEdit1.Properties.Items(1))
        Me.RepositoryItemImageComboBox1.Items.Add(Me.ImageComboBoxEdit1.Properties.Items(2))
        Me.RepositoryItemImageComboBox1.Items.Add(Me.ImageComboBoxEdit1.Properties.Items(3))
        Me.RepositoryItemImageComboBox1.Items.Add(Me.ImageComboBoxEdit1.Properties.Items(4))
        Me.RepositoryItemImageComboBox2.Items.Add(Me.ImageComboBoxEdit2.Properties.Items(0))
        Me.RepositoryItemImageComboBox2.Items.Add(Me.ImageComboBoxEdit2.Properties.Items(1))
        Me.RepositoryItemImageComboBox2.Items.Add(Me.ImageComboBoxEdit2.Properties.Items(2))
        Me.RepositoryItemImageComboBox2.Items.Add(Me.ImageComboBoxEdit2.Properties.Items(3))

        Me.DsDevSeguros.proposta.Rows.Clear()

        Dim wl_retorno As Boolean = monta_tela()

        ' A failed load closes the form while it is still loading, so it never stays open.
        If wl_retorno = False Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The connection is closed on every path: a Finally block closes it even if building the grid
    ''' throws, though that exception still propagates to the caller. A failed dataset load returns
    ''' False, and the Load handler then closes the form.
    ''' </summary>
    Function monta_tela() As Boolean
        Call Rotinas.abrir_cn()

        If carrega_dataset() Then
            Try
                carrega_grid_completo()
            Finally
                cn.Close()
            End Try
            Return True
        End If

        cn.Close()
        Return False
    End Function

    ''' <summary>
    ''' Both commands filter by the same folder key. Any exception is reported through mensagem_erro
    ''' and yields False, including a branch query that returns no row or a null branch field,
    ''' because GetInt32 and GetString then throw.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim cmSearchGrid As New OleDb.OleDbCommand
        Dim dataReaderGeral As OleDb.OleDbDataReader
        cmSearchGrid.CommandText = "select CHAVEPROPOSTA,EMITIDO,TIPOPROPOSTA,NPROPOSTA,NAPOLICE,NENDOSSO,DTINICIOVIG,DTFINALVIG,CMPENDOSSO,TIPOENDOSSO,ORIGEM,STATUS,AUTOMATICA,seguradoras.descricao as nome_seguradora,desccorretor,comissaotrab,seg_proposta.tipomovimento,seg_proposta.bloqueio from seg_proposta inner join seguradoras on seg_proposta.codseg=seguradoras.codseg where seg_proposta.chavepasta=@pchavepasta order by dtiniciovig desc,chaveproposta desc"
        cmSearchGrid.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        cmSearchGrid.Parameters("pchavepasta").Value = wn_auxchavepasta
        cmSearchGrid.Connection = cn

        Dim cmRamo As New OleDb.OleDbCommand
        cmRamo.Connection = cn
        cmRamo.CommandText = "select ramos.codramo,ramos.tiporamo,ramos.tiporamoitem,ramos.nomeramo from ramos inner join seg_pasta on ramos.codramo=seg_pasta.codramo where chavepasta=@pchavepasta"
        cmRamo.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        cmRamo.Parameters("pchavepasta").Value = wn_auxchavepasta

        Try
            ' Clearing first keeps a repeated load from appending to the previous rows.
            dsPropostas.Clear()
            Dim adapterPropostas As New OleDb.OleDbDataAdapter(cmSearchGrid)
            adapterPropostas.Fill(dsPropostas)

            'RAMOS_COBERTURAS
            dataReaderGeral = cmRamo.ExecuteReader
            dataReaderGeral.Read()

            stRamo.codramo = dataReaderGeral.GetInt32(0)
            stRamo.tiporamo = dataReaderGeral.GetString(1)
            stRamo.tiporamoitem = dataReaderGeral.GetString(2)
            stRamo.nomeramo = dataReaderGeral.GetString(3)
            dataReaderGeral.Close()

            Return True
        Catch ex As Exception
            mensagem_erro(ex.Message, 0)
            Return False
        End Try
    End Function

    Function carrega_grid_completo()
        Me.DsDevSeguros.proposta.Rows.Clear()
        Dim wl_conectou As Boolean = False

        If cn.State = ConnectionState.Closed Then
            Call Rotinas.abrir_cn()
            wl_conectou = True
        End If

        Dim linha As DataRow
        Dim I As Integer

        For I = 0 To dsPropostas.Tables(0).Rows.Count - 1
            linha = dsPropostas.Tables(0).Rows(I)

            Me.DsDevSeguros.proposta.Rows.Add()

            ' The stored flag becomes True only when it equals 1, and any other value becomes
            ' False.
            If linha("EMITIDO") = 1 Then
                Me.DsDevSeguros.proposta.Rows(I).Item("EMITIDO") = True
            Else
                Me.DsDevSeguros.proposta.Rows(I).Item("EMITIDO") = False
            End If

            If linha("BLOQUEIO") = 1 Then
                Me.DsDevSeguros.proposta.Rows(I).Item("BLOQUEIO") = True
            Else
                Me.DsDevSeguros.proposta.Rows(I).Item("BLOQUEIO") = False
            End If

            Me.DsDevSeguros.proposta.Rows(I).Item("DTINICIOVIG") = formatdate(linha.Item("DTINICIOVIG"))

            ' When automatic renewal is "S", the end date is replaced by text, so this column
            ' holds a string rather than a date.
            If linha("AUTOMATICA") = "S" Then
                Me.DsDevSeguros.proposta.Rows(I).Item("DTFINALVIG") = "Renovação Automática"
            Else
                Me.DsDevSeguros.proposta.Rows(I).Item("DTFINALVIG") = formatdate(linha.Item("DTFINALVIG"))
            End If

            Me.DsDevSeguros.proposta.Rows(I).Item("seguradora") = linha.Item("nome_seguradora").ToString

            ' A non-empty endorsement complement is added under the type text on a new line, using
            ' CR LF.
            If linha("cmpendosso").ToString <> "" Then
                Me.DsDevSeguros.proposta.Rows(I).Item("TIPOPROPOSTA") = gerar_tipo_proposta(linha("TIPOPROPOSTA"), linha("TIPOENDOSSO")) & Chr(13) & Chr(10) & linha("cmpendosso").ToString
            Else
                Me.DsDevSeguros.proposta.Rows(I).Item("TIPOPROPOSTA") = gerar_tipo_proposta(linha("TIPOPROPOSTA"), linha("TIPOENDOSSO"))
            End If

            Me.DsDevSeguros.proposta.Rows(I).Item("DESCRICAO") = gerar_nome_pastaproposta(stRamo.tiporamo, linha("CHAVEPROPOSTA"), False, False)

            ' Only type 3 rows show a third line with the endorsement number.
            If linha("TIPOPROPOSTA") = 3 Then
                Me.DsDevSeguros.proposta.Rows(I).Item("DOCUMENTOS") = "PROPOSTA: " & linha.Item("NPROPOSTA").ToString & Chr(13) & Chr(10) & "APOLICE: " & linha.Item("NAPOLICE").ToString & Chr(13) & Chr(10) & "ENDOSSO: " & linha.Item("NENDOSSO").ToString
            Else
                Me.DsDevSeguros.proposta.Rows(I).Item("DOCUMENTOS") = "PROPOSTA: " & linha.Item("NPROPOSTA").ToString & Chr(13) & Chr(10) & "APOLICE: " & linha.Item("NAPOLICE").ToString
            End If

            ' The stored status is shifted down by one, so a stored 1 becomes 0 and a stored 3
            ' becomes 2.
            Me.DsDevSeguros.proposta.Rows(I).Item("STATUS") = linha.Item("status") - 1

            Me.DsDevSeguros.proposta.Rows(I).Item("DIGITAL") = 4

            Me.DsDevSeguros.proposta.Rows(I).Item("ORIGEM") = linha.Item("ORIGEM")

            Me.DsDevSeguros.proposta.Rows(I).Item("SINISTROS") = qtd_sinistro(linha("CHAVEPROPOSTA"))

            linha = Nothing
        Next

        If wl_conectou = True Then
            cn.Close()
        End If

        ' colchetes_origem runs once per row, so a group of n rows with the same ORIGEM is marked
        ' n times. Each pass gives the same result.
        For I = 0 To Me.DsDevSeguros.proposta.Rows.Count - 1
            colchetes_origem(Me.DsDevSeguros.proposta.Rows(I).Item("ORIGEM"))
        Next

        Return True
    End Function

    ''' <summary>
    ''' Two passes are used: the first counts the rows with this ORIGEM, and the second numbers them
    ''' in grid order. A single row gets 2, the first gets 1, the last gets 0 and any row between
    ''' gets 3. For example, three rows with the same ORIGEM get 1, 3, 0, and two rows get 1, 0.
    ''' </summary>
    Function colchetes_origem(ByVal wn_origem As Integer)
        Dim wn_qtd_processos As Integer = 0
        Dim wn_start As Integer = 0
        Dim I As Integer

        For I = 0 To Me.DsDevSeguros.proposta.Rows.Count - 1
            If Me.DsDevSeguros.proposta.Rows(I).Item("ORIGEM") = wn_origem Then
                wn_qtd_processos = wn_qtd_processos + 1
            End If
        Next

        For I = 0 To Me.DsDevSeguros.proposta.Rows.Count - 1
            If Me.DsDevSeguros.proposta.Rows(I).Item("ORIGEM") = wn_origem Then
                wn_start = wn_start + 1
                If wn_qtd_processos = 1 Then
                    Me.DsDevSeguros.proposta.Rows(I).Item("CODCHAVE") = 2
                ElseIf wn_start = 1 Then
                    Me.DsDevSeguros.proposta.Rows(I).Item("CODCHAVE") = 1
                ElseIf wn_qtd_processos = wn_start Then
                    Me.DsDevSeguros.proposta.Rows(I).Item("CODCHAVE") = 0
                Else
                    Me.DsDevSeguros.proposta.Rows(I).Item("CODCHAVE") = 3
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' The three exit links share this handler, and Dispose closes the form.
    ''' </summary>
    Private Sub cmdPSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdPSair.LinkClicked, NavBarItem22.LinkClicked, NavBarItem24.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdPAjuda_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdPAjuda.LinkClicked, NavBarItem21.LinkClicked, NavBarItem23.LinkClicked
        ' The form's name is placed in the shared wc_formhelp so that frmHelp knows which help to
        ' show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub NavBarItem1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        ' With no proposals loaded, the items dialog is not opened. Otherwise it opens modally.
        If dsPropostas.Tables(0).Rows.Count = 0 Then Exit Sub
        frmItensSinistro.ShowDialog()
    End Sub
End Class
