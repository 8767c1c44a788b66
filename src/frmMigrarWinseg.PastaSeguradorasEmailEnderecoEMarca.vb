' Lets the user pick a WinSeg folder, reads its dados.mdb with OleDb, reports how many clients and
' policies it holds and fills the dbg grid with each insurer that has policies beside a matching
' entry from the seguradoras_rensara table. cmdWinSeg_Click drives the whole flow: it fills
' dsWinSeg's seguradoras table, then for each row calls either preencher_seguradora_rensara_v0
' (name-prefix matching) or preencher_seguradora_rensara (fixed code pairs), chosen by the
' wn_versaoseg field. The other helpers normalize migrated data: e-mail text is split at the first
' "@", street names get a leading type word replaced by an abbreviation into the shared fields
' wc_endparte1 and wc_endparte2, and numeric make codes become make names.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class frmMigrarWinseg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns wc_retornopadrao only when wc_variavel is the VariantType.Null enum member; any
    ''' other member comes back unchanged.
    ''' </summary>
    Public Function valor_valido(ByVal wc_variavel As VariantType, ByVal wc_retornopadrao As VariantType) As VariantType

        If wc_variavel = VariantType.Null Then
            Return wc_retornopadrao
        Else
            Return wc_variavel
        End If


    End Function

    ''' <summary>
    ''' Works in a fixed order: choose folder, open connection, fill the insurer table, count
    ''' clients and policies, read the version, close, check the version, then build the grid. Any
    ''' exit before the grid loop leaves the grid empty and chkVerificado unchecked.
    ''' </summary>
    Private Sub cmdWinSeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWinSeg.Click

        Dim cmd_versao As OleDbCommand, rs_seg As OleDbDataReader, da_SEGW As OleDbDataAdapter, cn_WinSeg As OleDbConnection, cmd_cli_w, cmd_seg_w, cmd_segs_seg As OleDbCommand, wc_versaoseg As String, wn_contador, wn_seguro, wn_linha As Integer, fi As FileInfo
        wc_pasta = ""
        'LEITURA DA PASTA DO WINSEG
        Do
            ' An empty return means the dialog was cancelled, which ends the handler; a folder
            ' without dados.mdb re-opens the dialog until a valid folder or a cancel.
            wc_pasta = Me.selecionar_pasta_winseg("Seleção da Pasta WinSeg do Servidor. Localize seu Servidor WinSeg e então selecione a pasta WinSeg. Após selecionar, clique no botão Abrir/Ok.")
            If wc_pasta = "" Then
                Me.lblPasta.Text = "PASTA NÃO SELECIONADA"
                Exit Sub
            End If
            fi = New FileInfo(wc_pasta & "\dados.mdb")
            If fi.Exists = True Then
                Exit Do
            Else
                Rotinas.mensagem("A pasta que você selecionou não é uma pasta válida. Você deve selecionar a pasta WinSeg de seu Servidor.")
            End If
        Loop

        Me.lblPasta.Text = wc_pasta

        'CONFIGURAÇÃO DA CONEXÃO
        cn_WinSeg = New OleDbConnection
        ' The connection points straight at dados.mdb inside the chosen folder through the Jet OLE
        ' DB provider.
        cn_WinSeg.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & wc_pasta & "\dados.mdb"

        'LEITURA PARA VER QUANTOS CLIENTES E SEGUROS ESTÃO REGISTRADOS
        wn_contador = 0
        wn_seguro = 0
        cmd_cli_w = New OleDbCommand
        cmd_cli_w.Connection = cn_WinSeg
        cmd_cli_w.CommandText = "select count(codigo) as total from clientes"
        cmd_seg_w = New OleDbCommand
        cmd_seg_w.Connection = cn_WinSeg
        cmd_seg_w.CommandText = "select count(codigo) as total from seguros"
        cmd_segs_seg = New OleDbCommand
        cmd_segs_seg.Connection = cn_WinSeg
        ' Only insurers referenced by at least one seguros row are loaded, ordered by nome, so
        ' grid rows follow name order.
        cmd_segs_seg.CommandText = "select * from seguradoras where codigo in (select seguradora from seguros) order by nome"
        cmd_versao = New OleDbCommand
        cmd_versao.Connection = cn_WinSeg
        cmd_versao.CommandText = "select versao from parametros"
        Try
            cn_WinSeg.Open()
            da_SEGW = New OleDbDataAdapter(cmd_segs_seg)
            ' Clearing before Fill keeps a second click from appending the same insurers again.
            Me.dsWinSeg.Tables("seguradoras").Clear()
            Call da_SEGW.Fill(Me.dsWinSeg.Tables("seguradoras"))

            rs_seg = cmd_cli_w.ExecuteReader
            If rs_seg.Read = True Then
                wn_contador = rs_seg.GetInt32(0)
            Else
                wn_contador = 0
            End If
            ' The reader is closed before the next ExecuteReader because an OleDb connection
            ' carries only one open data reader at a time.
            rs_seg.Close()

            rs_seg = cmd_seg_w.ExecuteReader
            If rs_seg.Read = True Then
                wn_seguro = rs_seg.GetInt32(0)
            Else
                wn_seguro = 0
            End If
            rs_seg.Close()

            ' The version is read as a single scalar from the first parametros row and converted
            ' to String for the trimmed comparison below.
            wc_versaoseg = cmd_versao.ExecuteScalar
            cn_WinSeg.Close()

            ' Only three exact version strings, after Trim, pass; anything else resets the folder
            ' label, checkbox and grid and leaves before any insurer is listed.
            If Trim(wc_versaoseg) = "2.14" Or Trim(wc_versaoseg) = "2.15" Or Trim(wc_versaoseg) = "2.16" Then
            Else
                Call Rotinas.mensagem("Seu programa WinSeg não está atualizado. Antes de fazer a migração, acesse nosso site (www.atualizacoes-seguros.example) e atualize a versão do WinSeg para 2.16.")
                lblPasta.Text = "PASTA NÃO SELECIONADA"
                Me.chkVerificado.Checked = False
                Me.dbg.Rows.Clear()
                Exit Sub

            End If

            ' With no clients the labels and grid are reset, but there is no Exit Sub, so the loop
            ' below still rebuilds the grid from the seguradoras table.
            If wn_contador = 0 Then
                Me.lblClientes.Text = "Não existem clientes cadastrados para serem migrados."
                Me.lblPasta.Text = ""
                Me.chkVerificado.Checked = False
                Me.dbg.Rows.Clear()
            Else
                ' The progress bar is sized to the client count, so each migrated client is one
                ' step.
                Me.barra.Maximum = wn_contador
                Me.lblClientes.Text = "Serão migrados " & wn_contador & " cliente(s) e " & wn_seguro & " seguro(s)."
            End If


        Catch ex As Exception
            ' The reader may still be open if the failure came while it was reading, so it is
            ' closed along with the connection before the UI is reset.
            If rs_seg IsNot Nothing Then rs_seg.Close()
            cn_WinSeg.Close()
            Call Rotinas.erro_comum()
            Me.lblPasta.Text = ""
            Me.chkVerificado.Checked = False
            Me.dbg.Rows.Clear()
            Exit Sub
        End Try

        ' Resetting to 0 here picks the prefix matching in the loop below. In
        ' preencher_seguradora_rensara the value 211 changes where WinSeg code 8 maps.
        Me.wn_versaoseg = 0

        'LEITURA DAS SEGURADORAS CADASTRADAS NO WINSEG
        Me.dbg.Rows.Clear()
        Me.chkVerificado.Checked = False
        Dim rows As DataRow
        For wn_linha = 0 To Me.dsWinSeg.Tables("seguradoras").Rows.Count - 1
            rows = Me.dsWinSeg.Tables("seguradoras").Rows(wn_linha)
            ' The new row's index equals wn_linha only because the grid was cleared just before
            ' the loop.
            Me.dbg.Rows.Add()
            Me.dbg.Item("WINSEG", wn_linha).Value = rows("nome")
            Me.dbg.Item("CODSEGW", wn_linha).Value = rows("codigo")

            If wn_versaoseg = 0 Then 'VERSÃO MAIS RECENTE DO RENSARA
                ' Each rule fixes a search prefix and how many leading characters of the RENSARA
                ' descricao are compared. "AGF..." looks for descricao starting "ALL", and
                ' "Tokyo..." looks for "TOKIO". Any other name uses its first 4 characters.
                If UCase(Mid(rows("nome"), 1, 3)) = "AGF" Then
                    Call preencher_seguradora_rensara_v0("ALL", wn_linha, 3)
                ElseIf UCase(Mid(rows("nome"), 1, 5)) = "TOKYO" Then
                    Call preencher_seguradora_rensara_v0("TOKIO", wn_linha, 5)
                ElseIf UCase(Mid(rows("nome"), 1, 6)) = "INTERM" Or UCase(Mid(rows("nome"), 1, 6)) = "INTERC" Then
                    ' The two INTER variants pass their own first 6 characters, so INTERM and
                    ' INTERC names each find a different RENSARA row.
                    Call preencher_seguradora_rensara_v0(Mid(rows("nome"), 1, 6), wn_linha, 6)
                ElseIf UCase(Mid(rows("nome"), 1, 3)) = "YAS" Then
                    Call preencher_seguradora_rensara_v0("YAS", wn_linha, 3)
                Else
                    ' The fallback prefix is the name's first 4 characters with its real length:
                    ' "Abcd Seguros" searches "Abcd" with length 4, while a two-letter name "Xy"
                    ' gives "Xy" with length 2.
                    Call preencher_seguradora_rensara_v0(Mid(rows("nome"), 1, 4), wn_linha, Len(Mid(rows("nome"), 1, 4)))
                End If

            Else
                ' This branch maps by the WinSeg codigo through the fixed table instead of by
                ' name.
                Call preencher_seguradora_rensara(rows("codigo"), wn_linha)
            End If
            rows = Nothing
        Next

    End Sub
    ''' <summary>
    ''' The first RENSARA row whose leading wn_len characters match wins. With no match, the RENSARA
    ''' and CODSEGS cells stay empty for that grid row. wn_len is a Byte, so prefixes are limited to
    ''' 255 characters.
    ''' </summary>
    Function preencher_seguradora_rensara_v0(ByVal wc_midnome As String, ByVal wn_linhagrid As Integer, ByVal wn_len As Byte)
        ' Reads dsWinSeg's seguradoras_rensara table, which nothing here fills, so it must already
        ' hold rows; with an empty table every grid row keeps blank RENSARA cells.
        Dim rows As DataRow, wn_contador As Integer

        ' seguradoras RENSARA versão 0

        For wn_contador = 0 To Me.dsWinSeg.Tables("seguradoras_rensara").Rows.Count - 1
            rows = Me.dsWinSeg.Tables("seguradoras_rensara").Rows(wn_contador)
            ' Both sides are uppercased and passed through Rotinas.acentos, so the match ignores
            ' case and treats both strings alike. A descricao shorter than wn_len gives a shorter
            ' Mid result and cannot match a longer prefix.
            If Rotinas.acentos(UCase(Mid(rows("descricao"), 1, wn_len))) = Rotinas.acentos(UCase(wc_midnome)) Then
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = rows("descricao")
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = rows("codseg")
                Exit For
            End If
            rows = Nothing
        Next


        ' Always returns True; the result carries no match information.
        Return True
    End Function

    ''' <summary>
    ''' Linear scan of seguradoras_rensara. Returns an empty string when no row has this codseg.
    ''' </summary>
    Function nome_Seguradora(ByVal wn_codseg As Integer) As String
        Dim rows As DataRow, wn_contador As Integer

        For wn_contador = 0 To Me.dsWinSeg.Tables("seguradoras_rensara").Rows.Count - 1
            rows = Me.dsWinSeg.Tables("seguradoras_rensara").Rows(wn_contador)
            ' The codseg cell is compared with late binding against the integer code; the first
            ' equal row's descricao is returned.
            If rows("codseg") = wn_codseg Then
                Return rows("descricao")
            End If
            rows = Nothing
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Fixed pairs of WinSeg insurer code and RENSARA codseg. WinSeg codes with no Case, such as
    ''' 15, 22 and 31, leave the row's RENSARA cells empty. CODSEGS is filled even when
    ''' nome_Seguradora finds no description.
    ''' </summary>
    Function preencher_seguradora_rensara(ByVal wn_codsegwinseg As Integer, ByVal wn_linhagrid As Integer)

        ' Each Case writes the same code to CODSEGS that it passes to nome_Seguradora, so the two
        ' cells stay in step.
        Select Case wn_codsegwinseg
            Case 1
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(22)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 22
            Case 2
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(19)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 19
            Case 3
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(4)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 4
            Case 4
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(13)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 13
            Case 5
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(34)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 34
            Case 6
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(6)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 6
            Case 7
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(91)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 91
            Case 8
                ' Code 8 is the only case that depends on wn_versaoseg: 211 gives codseg 32, any
                ' other value gives 30, the same codseg that code 20 receives.
                If wn_versaoseg = 211 Then
                    Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(32)
                    Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 32
                Else
                    Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(30)
                    Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 30
                End If
            Case 9
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(12)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 12
            Case 10
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(18)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 18
            Case 11
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(1)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 1
            Case 12
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(14)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 14
            Case 13
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(16)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 16
            Case 14
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(23)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 23
            Case 16
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(26)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 26
            Case 17
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(21)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 21
            Case 18
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(11)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 11
            Case 19
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(7)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 7
            Case 20
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(30)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 30
            Case 21
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(28)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 28
            Case 23
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(5)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 5
            Case 24
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(25)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 25
            Case 25
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(31)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 31
            Case 26
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(78)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 78
            Case 27
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(75)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 75
            Case 28
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(77)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 77
            Case 29
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(76)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 76
            Case 30
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(84)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 84
            Case 32
                Me.dbg.Item("RENSARA", wn_linhagrid).Value = nome_Seguradora(82)
                Me.dbg.Item("CODSEGS", wn_linhagrid).Value = 82
        End Select

        ' Always returns True, whether or not a Case matched.
        Return True
    End Function
    Public Function selecionar_pasta_winseg(ByVal wc_titulo As String) As String
        ' The new-folder button is hidden so only an existing folder can be chosen.
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        Me.FolderBrowserDialog1.Description = wc_titulo
        Dim ret_select As Windows.Forms.DialogResult
        ret_select = Me.FolderBrowserDialog1.ShowDialog
        If ret_select = Windows.Forms.DialogResult.OK Then
            Return Me.FolderBrowserDialog1.SelectedPath
        End If
        ' Cancel or any other dialog result returns an empty string, which cmdWinSeg_Click treats
        ' as no folder chosen.
        Return ""
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

    Function valida_email(ByVal wc_email As String) As String
        Dim wc_pre, wc_provedor As String
        wc_email = Trim(wc_email)

        If Len(wc_email) < 5 Then
            Return ""
        End If

        wc_pre = pega_pre(wc_email)

        If Mid(wc_pre, 1, 4) = "www." Then
            wc_pre = Mid(wc_pre, 5, Len(wc_pre) - 4)
        End If

        wc_provedor = pega_provedor(wc_email)

        ' An "@" at either end leaves one side empty, so "@mail.com" and "abc@" both return an
        ' empty string.
        If wc_pre = "" Or wc_provedor = "" Then
            Return ""
        End If

        wc_email = wc_pre & "@" & wc_provedor

        Return wc_email
    End Function
    Function pega_provedor(ByVal wc_provedor As String) As String
        Dim wn_c As Integer, wl_arroba As Boolean
        wl_arroba = False

        wc_provedor = Trim(wc_provedor)

        ' The loop stops at the first "@", leaving wn_c at its 1-based position.
        For wn_c = 1 To Len(wc_provedor)
            If Mid(wc_provedor, wn_c, 1) = "@" Then
                wl_arroba = True
                Exit For
            End If
        Next

        If wl_arroba = True Then
            wc_provedor = Mid(wc_provedor, wn_c + 1, Len(wc_provedor) - wn_c)
        Else
            ' With no "@" the provider is empty, which makes valida_email reject the address.
            wc_provedor = ""
        End If

        Return wc_provedor
    End Function
    Function pega_pre(ByVal wc_pre As String) As String
        Dim wn_c As Integer, wl_arroba As Boolean
        wl_arroba = False

        wc_pre = Trim(wc_pre)

        For wn_c = 1 To Len(wc_pre)
            If Mid(wc_pre, wn_c, 1) = "@" Then
                wl_arroba = True
                Exit For
            End If
        Next

        If wl_arroba = True Then
            wc_pre = Mid(wc_pre, 1, wn_c - 1)
        Else
            wc_pre = ""
        End If

        Return wc_pre
    End Function
    ''' <summary>
    ''' Tries each known street-type prefix in turn through substitui_endereco, and each step runs
    ''' only while wc_endparte1 is still empty, so the first matching prefix in this list wins.
    ''' Returns True when a prefix matched and False when none did, in which case both shared fields
    ''' remain empty.
    ''' </summary>
    Function separa_endereco(ByVal wc_end As String) As Boolean

        ' The shared results are reset first so a value left by an earlier address cannot count as
        ' a match.
        wc_endparte1 = ""
        wc_endparte2 = ""

        If wc_endparte1 = "" Then
            Call substitui_endereco("RUA ", "RUA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("RUA ", "RUA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            ' Example: "R. Flores 10" fails "RUA " and then matches "R.", giving wc_endparte1
            ' "RUA" and wc_endparte2 " Flores 10" with its leading space kept.
            Call substitui_endereco("R.", "RUA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("R ", "RUA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("AVENIDA", "AV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("AVE.", "AV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            ' Example: "Av. Central 5" fails "AVENIDA" and "AVE." and then matches "AV.", giving
            ' "AV" and " Central 5".
            Call substitui_endereco("AV.", "AV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("AV ", "AV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("ESTRADA", "EST", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("EST.", "EST", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("EST ", "EST", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("LARGO", "LGO", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("LGO.", "LGO", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("LGO ", "LGO", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("LG.", "LGO", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("LG ", "LGO", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("PRAÇA", "PÇA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("PRACA", "PÇA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("PC ", "PÇA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("PÇ ", "PÇA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("PC.", "PÇA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("PÇ.", "PÇA", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("TRAVESSA", "TRAV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("TRAV.", "TRAV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("TRAV ", "TRAV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("TR.", "TRAV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("TR ", "TRAV", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("ALAMEDA", "AL", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("AL.", "AL", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("AL ", "AL", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("RODOVIA", "ROD", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("ROD.", "ROD", wc_end)
        Else
            Return True
        End If

        If wc_endparte1 = "" Then
            Call substitui_endereco("ROD ", "ROD", wc_end)
        Else
            Return True
        End If

        ' Reached after the last prefix has been tried; a match from that final "ROD " step is
        ' reported here.
        If wc_endparte1 <> "" Then
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' Writes wc_endparte1 and wc_endparte2 only on a match and leaves them untouched otherwise;
    ''' the trimmed address is a local copy and the function always returns True.
    ''' </summary>
    Function substitui_endereco(ByVal wc_origem As String, ByVal wc_destino As String, ByVal wc_end As String)
        Dim wn_posi As Integer, wn_posf As Integer
        wc_end = Trim(wc_end)
        wn_posi = Len(wc_end)
        wn_posf = Len(wc_origem)

        ' The comparison is case-insensitive. An address shorter than the prefix yields a shorter
        ' Mid result and cannot match.
        If UCase(Mid(wc_end, 1, wn_posf)) = UCase(wc_origem) Then
            wc_endparte1 = wc_destino
            ' The remainder length is address length minus prefix length, so an address equal to
            ' the prefix gives an empty wc_endparte2.
            wc_endparte2 = Mid(wc_end, wn_posf + 1, wn_posi - wn_posf)
        End If

        Return True
    End Function
    ''' <summary>
    ''' Maps numeric make codes 1 to 41 and 43 to fixed make names; 42 and any other code return an
    ''' empty string.
    ''' </summary>
    Function marca_winseg(ByVal wn_codmarca As Integer) As String

        Select Case wn_codmarca
            Case 1
                Return "Audi"
            Case 2
                Return "Chevrolet"
            Case 3
                Return "Citroem"
            Case 4
                Return "Fiat"
            Case 5
                Return "Ford"
            Case 6
                Return "Harley Davidson"
            Case 7
                Return "Honda"
            Case 8
                Return "Hyundai"
            Case 9
                Return "Kawasaki"
            Case 10
                Return "Kia"
            Case 11
                Return "Land Rover"
            Case 12
                Return "Mercedes Benz"
            Case 13
                Return "Mitsubishi"
            Case 14
                Return "Peugeot"
            Case 15
                Return "Renault"
            Case 16
                Return "Rondon"
            Case 17
                Return "Scania"
            Case 18
                Return "Suzuki"
            Case 19
                Return "Volkswagen"
            Case 20
                Return "Alfa Romeo"
            Case 21
                Return "Chrysler"
            Case 22
                Return "Ferrari"
            Case 23
                Return "Jaguar"
            Case 24
                Return "Jeep"
            Case 25
                Return "Lexus"
            Case 26
                Return "Nissan"
            Case 27
                Return "Toyota"
            Case 28
                Return "Troller"
            Case 29
                Return "Volvo"
            Case 30
                Return "Yamaha"
            Case 31
                Return "Daelim"
            Case 32
                Return "Porshe"
            Case 33
                Return "Daewoo"
            Case 34
                Return "Daihatsu"
            Case 35
                Return "Dodge"
            Case 36
                Return "Gurgel"
            Case 37
                Return "Lada"
            Case 38
                Return "Mazda"
            Case 39
                Return "Saab"
            Case 40
                Return "Seat"
            Case 41
                Return "Subaru"
            Case 43
                Return "BMW"
        End Select
        Return ""
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's trimmed name is stored in VariaveisPublicas.wc_formhelp before frmHelp is
        ' shown, so the value is already set when that form opens.
        VariaveisPublicas.wc_formhelp = Trim(Me.Name)
        Call frmHelp.Show()
    End Sub

    Private Sub dbg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbg.Click

        ' With an empty grid there is nothing to edit, so the compatibility dialog opens modally
        ' only when dbg has at least one row.
        If Me.dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        Call frmCompatibilidadeSeguradora.ShowDialog()


    End Sub
End Class
