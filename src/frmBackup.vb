' Copies every file from five fixed subfolders of wc_curdir into a backup folder the user picks,
' then records the backup date and folder in the database. Loading reads the saved folder into the
' "local" table and sets wc_pasta, then fills the "arquivos" table with one source/destination
' pair per file. Picking a folder resets wc_pasta and rebuilds that list. The backup click creates
' the folder tree, copies each listed file, runs two updates, reports the error count and closes
' the form. wc_pasta and ds are the state shared by all steps.
Imports System.Data.OleDb
Imports System.IO

Public Class frmBackup

    ''' <summary>
    ''' Backup root, kept without a trailing backslash when set through nome_da_pasta_backup. While
    ''' it is empty, the file list is not built and the backup refuses to start.
    ''' </summary>
    Public wc_pasta As String

    Dim directories As Long = 0
    Dim files As Long = 0
    ''' <summary>
    ''' These are form-level and reused by carrega_arquivos, so each call overwrites them with the
    ''' current folder's listing.
    ''' </summary>
    Dim infos() As FileSystemInfo
    Dim dir As DirectoryInfo
    Dim i As FileSystemInfo

    ''' <summary>
    ''' Holds "local" (the saved backup folder) and "arquivos" (one row per file to copy, with
    ''' origem and destino).
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Created before the Try so the row checks below can read ds.Tables("local") even when
        ' loading fails.
        criar_tabela("local", ds)

        Try
            abrir_cn()

            carrega_tabela("local", "padroesimpressao", "localbackup", ds)

            cn.Close()
        Catch ex As Exception
            ' Load errors are swallowed, so the form opens as if no folder had been saved.
            If cn.State = ConnectionState.Open Then cn.Close()
        End Try

        lblPasta.Text = "Local para backup ainda não foi selecionado."

        ' Only the first row is read. A missing, null or empty value keeps the "not selected"
        ' label and leaves wc_pasta empty.
        If ds.Tables("local").Rows.Count <> 0 Then
            If Not IsDBNull(ds.Tables("local").Rows(0).Item("localbackup")) Then
                If ds.Tables("local").Rows(0).Item("localbackup") <> "" Then
                    ' Unlike nome_da_pasta_backup, a trailing backslash is not stripped here.
                    wc_pasta = Trim(ds.Tables("local").Rows(0).Item("localbackup"))
                    lblPasta.Text = "Local para Backup: " & wc_pasta
                End If
            End If
        End If

        optPadrao.Checked = True
        ' Set explicitly because the CheckedChanged handler only runs if Checked actually changes.
        lblArquivo.Text = "RENSARA_BAK"

        barra.Value = 0

        bloqueia_botoes(True)

        criar_tabela("arquivos", ds)

        ' Columns are added only when the table has none yet.
        If ds.Tables("arquivos").Columns.Count = 0 Then
            ds.Tables("arquivos").Columns.Add("origem", GetType(System.String))
            ds.Tables("arquivos").Columns.Add("destino", GetType(System.String))
        End If

        ' Returns without filling anything when no saved folder was found.
        carrega_arquivos_grid()

    End Sub

    Private Sub cmdPasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPasta.Click
        ' On cancel the dialog wrapper returns the current wc_pasta, so the choice is kept rather
        ' than cleared.
        nome_da_pasta_backup(selecionar_pasta_trabalho("Selecione a pasta para fazer o backup."))
    End Sub

    ''' <summary>
    ''' An empty argument clears wc_pasta but leaves the label text as it was. A non-empty one also
    ''' rebuilds the file list. The return value is always True.
    ''' </summary>
    Public Function nome_da_pasta_backup(ByVal wc_pastabackup As String)

        If wc_pastabackup = "" Then
            wc_pasta = ""
        Else
            wc_pasta = Trim(wc_pastabackup)
            Dim length As Integer = Len(Trim(wc_pasta))
            ' Drops one trailing backslash so the later "\" joins don't double it, e.g. "D:\Bak\"
            ' becomes "D:\Bak", giving "D:\Bak\RENSARA_BAK".
            If Mid(wc_pasta, length, 1) = "\" Then
                wc_pasta = Mid(wc_pasta, 1, length - 1)
            End If

            carrega_arquivos_grid()

            lblPasta.Text = "Local para Backup: " & wc_pasta
        End If

        Return True

    End Function

    Public Function selecionar_pasta_trabalho(ByVal wc_titulo As String) As String
        ' Without the new-folder button, only an existing folder can be chosen.
        FolderBrowserDialog1.ShowNewFolderButton = False

        FolderBrowserDialog1.Description = wc_titulo
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Return FolderBrowserDialog1.SelectedPath
        Else
            If wc_pasta = "" Then
                Return ""
            Else
                Return wc_pasta
            End If
        End If

    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Destinations are relative to the backup folder and keep the subfolder name, matching the
    ''' folders cmdBackup_Click creates. Returns False without touching the list when no folder is
    ''' set.
    ''' </summary>
    Public Function carrega_arquivos_grid()
        If wc_pasta = "" Then
            Return False
        End If

        ' Cleared first so choosing a folder again does not duplicate rows.
        ds.Tables("arquivos").Rows.Clear()

        carrega_arquivos(wc_curdir & "\AssinaturaProdutor", "\AssinaturaProdutor")
        carrega_arquivos(wc_curdir & "\DB", "\DB")
        carrega_arquivos(wc_curdir & "\Documentos", "\Documentos")
        carrega_arquivos(wc_curdir & "\Imagens", "\Imagens")
        carrega_arquivos(wc_curdir & "\LogoCorretora", "\LogoCorretora")

        Return True
    End Function

    Private Sub cmdBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackup.Click
        If wc_pasta = "" Then
            mensagem("Você deve selecionar uma pasta onde será feito o Backup !")
            Exit Sub
        End If

        ' The message treats the existence of that file as the database being open elsewhere.
        If IO.File.Exists(wc_pathfile_ldb) Then
            mensagem("O banco de dados do RensaRa está aberto. Feche o sistema em todas as estações antes de utilizar esta rotina.")
            Exit Sub
        End If

        If MsgBox("Pode fazer o backup ?", MsgBoxStyle.YesNo, "Fazer Backup") = MsgBoxResult.No Then Exit Sub

        ' Buttons are re-enabled only when folder creation fails. Otherwise the form is disposed
        ' at the end.
        bloqueia_botoes(False)

        ' The parent folder is created first, then the same five subfolders listed in
        ' carrega_arquivos_grid. The first failure stops before any file is copied.
        If criar_diretorio(wc_pasta & "\" & lblArquivo.Text) = False Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        If criar_diretorio(wc_pasta & "\" & lblArquivo.Text & "\AssinaturaProdutor") = False Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        If criar_diretorio(wc_pasta & "\" & lblArquivo.Text & "\DB") = False Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        If criar_diretorio(wc_pasta & "\" & lblArquivo.Text & "\Documentos") = False Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        If criar_diretorio(wc_pasta & "\" & lblArquivo.Text & "\Imagens") = False Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        If criar_diretorio(wc_pasta & "\" & lblArquivo.Text & "\LogoCorretora") = False Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        Dim qtde_erros As Integer = 0
        barra.Value = 0
        ' One step per row makes the bar end full. With zero rows the loop is skipped.
        barra.Maximum = ds.Tables("arquivos").Rows.Count

        For x As Integer = 0 To ds.Tables("arquivos").Rows.Count - 1
            barra.Value += 1

            With ds.Tables("arquivos").Rows(x)
                ' E.g. origem "...\DB\a.txt" with destino "\DB\a.txt" and wc_pasta "D:\Bak" copies
                ' to "D:\Bak\RENSARA_BAK\DB\a.txt".
                Dim fi As New FileInfo(.Item("origem"))
                Try
                    ' Overwrite is on, so a repeated backup into the same folder replaces files. A
                    ' failed copy is counted and the loop moves on.
                    fi.CopyTo(wc_pasta & "\" & lblArquivo.Text & .Item("destino"), True)
                Catch ex As Exception
                    qtde_erros += 1
                End Try
            End With
        Next

        Dim cm_updparametros As OleDbCommand = New OleDbCommand
        cm_updparametros.Connection = cn
        cm_updparametros.CommandText = _
            "update parametros set databackup=@pdatabackup"
        cm_updparametros.Parameters.Add("pdatabackup", OleDbType.Date)
        cm_updparametros.Parameters.Add("plocalbackup", OleDbType.VarChar)
        cm_updparametros.Parameters("pdatabackup").Value = Today
        cm_updparametros.Parameters("plocalbackup").Value = Trim(wc_pasta)

        ' The stored folder is what the Load handler reads back next time.
        Dim cm_updpadroesimpressao As OleDbCommand = New OleDbCommand
        cm_updpadroesimpressao.Connection = cn
        cm_updpadroesimpressao.CommandText = _
            "update padroesimpressao set localbackup=@plocalbackup"
        cm_updpadroesimpressao.Parameters.Add("plocalbackup", OleDbType.VarChar)
        cm_updpadroesimpressao.Parameters("plocalbackup").Value = Trim(wc_pasta)

        Try
            abrir_cn()
            cm_updparametros.ExecuteNonQuery()
            cm_updpadroesimpressao.ExecuteNonQuery()
            cn.Close()
            ' The cached row changes only after both updates succeed. Otherwise the error is
            ' counted and reported.
            dsParametros.Tables("parametros").Rows(0).Item("databackup") = Today
            dsParametros.Tables("parametros").AcceptChanges()
        Catch Exx As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            qtde_erros += 1
        End Try

        ' Both branches close the form. The count covers failed copies plus one for a failed
        ' database step.
        If qtde_erros = 0 Then
            mensagem("Operação concluída sem erros.")
            Dispose()
        Else
            mensagem("Operação concluída com " & qtde_erros & " erro(s).")
            Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The message is built up front and gains an extra hint unless wc_tipodemaquina is "S".
    ''' Returns True on success, or False after showing the message.
    ''' </summary>
    Public Function criar_diretorio(ByVal wc_pathcompleta As String) As Boolean
        Dim wc_Mensagem As String

        wc_Mensagem = "Falha ao criar pasta " & wc_pathcompleta & "."
        wc_Mensagem = wc_Mensagem & vbNewLine & "Verifique se a você tem permissão para acessar o local escolhido, se existe espaço disponível e se a unidade aceita gravação de arquivos."

        If Not wc_tipodemaquina = "S" Then
            wc_Mensagem = wc_Mensagem & vbNewLine & vbNewLine & _
              "Opcionalmente, tente repetir a operação utilizando o Servidor."
        End If

        wc_Mensagem = wc_Mensagem & vbNewLine & vbNewLine & _
            "O Backup não será efetuado."

        Try
            Dim di As DirectoryInfo = New DirectoryInfo(wc_pathcompleta)
            ' Create does not fail when the folder already exists, so later backups reuse the
            ' tree.
            di.Create()

            Return True
        Catch ex As Exception
            mensagem(wc_Mensagem)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lists only files directly inside wc_origem, not subfolders. E.g. wc_origem wc_curdir &amp;
    ''' "\Imagens" with file "a.png" adds destino "\Imagens\a.png".
    ''' </summary>
    Public Function carrega_arquivos(ByVal wc_origem As String, ByVal wc_destino As String) As Boolean
        dir = New DirectoryInfo(wc_origem)
        infos = dir.GetFiles("*")
        For Each i In infos
            ds.Tables("arquivos").Rows.Add()
            ' The row just added is the last one, so Count - 1 addresses it.
            ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1).Item("origem") = i.FullName
            ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1).Item("destino") = wc_destino & "\" & i.Name
            ds.Tables("arquivos").AcceptChanges()
        Next
    End Function

    Private Sub optPadrao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPadrao.CheckedChanged
        ' A disabled option always yields the fixed folder name.
        If Not optPadrao.Enabled Then
            lblArquivo.Text = "RENSARA_BAK"
        Else
            If optPadrao.Checked Then
                lblArquivo.Text = "RENSARA_BAK"
            Else
                ' On a Monday this gives "RENSARA_BAK_SEGUNDA", so seven folders rotate through
                ' the week.
                lblArquivo.Text = "RENSARA_BAK_" & dia_da_semana(Today)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A single flag enables or disables all three buttons together.
    ''' </summary>
    Public Function bloqueia_botoes(ByVal wl_var As Boolean) As Boolean
        cmdPasta.Enabled = wl_var
        cmdBackup.Enabled = wl_var
        cmdCancela.Enabled = wl_var

        Return True
    End Function

    Public Function dia_da_semana(ByVal wd_data As Date) As String
        ' With Sunday as first day, Weekday yields 1 for Sunday through 7 for Saturday. The names
        ' carry no accents, e.g. "TERCA".
        Select Case Weekday(wd_data, FirstDayOfWeek.Sunday)
            Case 1
                Return "DOMINGO"
            Case 2
                Return "SEGUNDA"
            Case 3
                Return "TERCA"
            Case 4
                Return "QUARTA"
            Case 5
                Return "QUINTA"
            Case 6
                Return "SEXTA"
            Case 7
                Return "SABADO"
            Case Else
                Return ""
        End Select
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is passed through the shared wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
