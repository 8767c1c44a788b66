' Restores a backup by replacing five application folders under wc_curdir (AssinaturaProdutor, DB,
' Documentos, Imagens, LogoCorretora) with the files in a backup folder the user picks. Picking a
' folder checks that all five subfolders exist and fills the "arquivos" table with one
' source/destination pair per file. Restoring first moves the current folders into wc_curdir\TEMP
' and recreates them empty. It then copies each listed file, and on abort it deletes the new
' folders and moves the TEMP ones back. On completion it writes today's date to
' parametros.databackup, deletes TEMP, sets wl_confirma and closes; wc_pasta must hold a validated
' folder before restoring.
Imports System
Imports System.Data.OleDb
Imports System.Data.DataSet
Imports System.IO
Imports Microsoft.VisualBasic
Public Class frmRestore

    Dim directories As Long = 0
    Dim files As Long = 0
    ''' <summary>
    ''' Trimmed backup root without a trailing backslash; an empty string means no valid folder is
    ''' selected, which cmdRestore_Click and carrega_arquivos_grid both check.
    ''' </summary>
    Public wc_pasta As String
    ''' <summary>
    ''' Form-level scratch used by carrega_arquivos; i is its For Each loop variable, so these hold
    ''' whatever the last listed folder left in them.
    ''' </summary>
    Dim infos As System.IO.FileSystemInfo()
    Dim dir As System.IO.DirectoryInfo
    Dim i As System.IO.FileSystemInfo
    ''' <summary>
    ''' Holds the "arquivos" table whose rows drive both the file copy loop and the progress bar's
    ''' maximum.
    ''' </summary>
    Dim ds As New System.Data.DataSet

    Private Sub frmRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        barra.Value = 0

        bloqueia_botoes(True)

        criar_tabela("arquivos", ds)

        ' Columns are added only when the table has none, so running this again does not try to
        ' add "origem" and "destino" twice.
        If ds.Tables("arquivos").Columns.Count = 0 Then
            ds.Tables("arquivos").Columns.Add("origem", GetType(String))
            ds.Tables("arquivos").Columns.Add("destino", GetType(String))
        End If

    End Sub

    Private Sub cmdPasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPasta.Click
        ' Cancelling the dialog hands back the current wc_pasta, so the same folder is simply
        ' validated and listed again.
        nome_da_pasta_backup(selecionar_pasta_trabalho("Selecione a pasta onde esta backup."))
    End Sub
    ''' <summary>
    ''' Returns True for an empty path or a valid folder and False when a required subfolder is
    ''' missing. With no declared return type, the result is an Object.
    ''' </summary>
    Public Function nome_da_pasta_backup(ByVal wc_pastabackup As String)
        If wc_pastabackup = "" Then

            wc_pasta = ""
        Else

            ' Example: " C:\Bkp\ " trims to "C:\Bkp\", whose length is 7 and last character "\",
            ' so wc_pasta becomes "C:\Bkp" and the subfolder paths below get a single separator.
            wc_pasta = Trim(wc_pastabackup)
            Dim wn_len As Integer = Len(Trim(wc_pasta))

            If Mid(wc_pasta, wn_len, 1) = "\" Then
                wc_pasta = Mid(wc_pasta, 1, wn_len - 1)
            End If

            ' The first missing subfolder clears the selection and the label and returns at once.
            ' The file list is therefore built only from a backup that has all five folders.
            If Not verifica_diretorio_existe(wc_pasta & "\" & "AssinaturaProdutor") Then
                mensagem("A pasta escolhida não contem a estrutura correta de Backup. Faça a seleção novamente.")
                wc_pasta = ""
                lblPasta.Text = "Pasta:"
                Return False
            End If

            If Not verifica_diretorio_existe(wc_pasta & "\" & "DB") Then
                mensagem("A pasta escolhida não contem a estrutura correta de Backup. Faça a seleção novamente.")
                wc_pasta = ""
                lblPasta.Text = "Pasta:"
                Return False
            End If

            If Not verifica_diretorio_existe(wc_pasta & "\" & "Documentos") Then
                mensagem("A pasta escolhida não contem a estrutura correta de Backup. Faça a seleção novamente.")
                wc_pasta = ""
                lblPasta.Text = "Pasta:"
                Return False
            End If

            If Not verifica_diretorio_existe(wc_pasta & "\" & "Imagens") Then
                mensagem("A pasta escolhida não contem a estrutura correta de Backup. Faça a seleção novamente.")
                wc_pasta = ""
                lblPasta.Text = "Pasta:"
                Return False
            End If

            If Not verifica_diretorio_existe(wc_pasta & "\" & "LogoCorretora") Then
                mensagem("A pasta escolhida não contem a estrutura correta de Backup. Faça a seleção novamente.")
                wc_pasta = ""
                lblPasta.Text = "Pasta:"
                Return False
            End If

            ' Reached only after all five checks pass, so the grid never lists files from a
            ' partial backup.
            carrega_arquivos_grid()

            lblPasta.Text = "Local onde está o Backup: " & wc_pasta

        End If

        Return True

    End Function

    ''' <summary>
    ''' Returns the chosen path on OK; otherwise it returns the current wc_pasta, which is empty
    ''' when nothing was chosen before.
    ''' </summary>
    Public Function selecionar_pasta_trabalho(ByVal wc_titulo As String) As String

        FolderBrowserDialog1.ShowNewFolderButton = False
        FolderBrowserDialog1.Description = wc_titulo

        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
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
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Rows are cleared first so picking another folder replaces the list instead of appending to
    ''' it. Each backup subfolder maps to the same-named folder under wc_curdir.
    ''' </summary>
    Public Function carrega_arquivos_grid()

        If wc_pasta = "" Then
            Return False
        End If

        ds.Tables("arquivos").Rows.Clear()

        carrega_arquivos(wc_pasta & "\" & "AssinaturaProdutor", wc_curdir & "\" & "AssinaturaProdutor")
        carrega_arquivos(wc_pasta & "\" & "DB", wc_curdir & "\" & "DB")
        carrega_arquivos(wc_pasta & "\" & "Documentos", wc_curdir & "\" & "Documentos")
        carrega_arquivos(wc_pasta & "\" & "Imagens", wc_curdir & "\" & "Imagens")
        carrega_arquivos(wc_pasta & "\" & "LogoCorretora", wc_curdir & "\" & "LogoCorretora")

        Return True

    End Function

    ''' <summary>
    ''' Builds the error text before trying, with an extra hint to use the server when
    ''' wc_tipodemaquina is not "S". DirectoryInfo.Create does nothing when the folder already
    ''' exists, so an existing folder counts as success.
    ''' </summary>
    Public Function criar_diretorio(ByVal wc_pathcompleta As String) As Boolean

        Dim dirinfo As DirectoryInfo
        Dim erro As Exception
        Dim wc_MsgErro As String

        wc_MsgErro = "Falha ao criar pasta " & wc_pathcompleta & "."
        wc_MsgErro &= vbCrLf & "Verifique se a você tem permissão para acessar o local escolhido, se existe espaço disponível e se a unidade aceita gravação de arquivos."

        If wc_tipodemaquina <> "S" Then
            wc_MsgErro &= vbCrLf & vbCrLf & "Opcionalmente, tente repetir a operação utilizando o Servidor."
        End If

        wc_MsgErro &= vbCrLf & vbCrLf & "A Restauração não será efetuada."

        Try
            dirinfo = New DirectoryInfo(wc_pathcompleta)
            dirinfo.Create()
            Return True
        Catch erro
            Call mensagem(wc_MsgErro)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Renames or moves the folder with DirectoryInfo.MoveTo. That call throws when the source is
    ''' missing or the destination already exists, and either case shows the message and returns
    ''' False.
    ''' </summary>
    Public Function mover_diretorio(ByVal wc_pathcompleta As String, ByVal wc_subdir As String) As Boolean

        Dim dirinfo As DirectoryInfo
        Dim erro As Exception
        Dim wc_MsgErro As String

        wc_MsgErro = "Falha ao fazer cópia de segurança da pasta " & wc_pathcompleta & "."
        wc_MsgErro &= vbCrLf & "Verifique se a você tem permissão para acessar o local escolhido, se existe espaço disponível e se a unidade aceita gravação de arquivos."

        If wc_tipodemaquina <> "S" Then
            wc_MsgErro &= vbCrLf & vbCrLf & "Opcionalmente, tente repetir a operação utilizando o Servidor."
        End If

        wc_MsgErro &= vbCrLf & vbCrLf & "A Restauração não será efetuada."

        Try
            dirinfo = New DirectoryInfo(wc_pathcompleta)
            dirinfo.MoveTo(wc_subdir)
            Return True
        Catch erro
            Call mensagem(wc_MsgErro)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' A folder that does not exist counts as success. An existing one is deleted recursively with
    ''' all its contents.
    ''' </summary>
    Public Function apagar_diretorio(ByVal wc_pathcompleta As String) As Boolean

        Dim dirinfo As DirectoryInfo
        Dim erro As Exception
        Dim wc_MsgErro As String

        wc_MsgErro = "Falha ao apagar pasta " & wc_pathcompleta & "."
        wc_MsgErro &= vbCrLf & "Verifique se a você tem permissão para acessar o local escolhido, se existe espaço disponível e se a unidade aceita gravação de arquivos."

        If wc_tipodemaquina <> "S" Then
            wc_MsgErro &= vbCrLf & vbCrLf & "Opcionalmente, tente repetir a operação utilizando o Servidor."
        End If

        Try
            dirinfo = New DirectoryInfo(wc_pathcompleta)
            If dirinfo.Exists Then
                dirinfo.Delete(True)
            End If
            Return True
        Catch erro
            mensagem(wc_MsgErro)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Any exception, for example from a malformed path, is reported as "does not exist".
    ''' </summary>
    Public Function verifica_diretorio_existe(ByVal wc_pathcompleta As String) As Boolean

        Dim dirinfo As DirectoryInfo
        Dim erro As Exception

        Try
            dirinfo = New DirectoryInfo(wc_pathcompleta)
            If dirinfo.Exists Then
                Return True
            Else
                Return False
            End If
        Catch erro
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Lists only the files directly in wc_origem; a subfolder would fail its copy as a file.
    ''' Each file gets one row, with its destination under wc_destino.
    ''' </summary>
    Public Function carrega_arquivos(ByVal wc_origem As String, ByVal wc_destino As String) As Boolean

        ' Rows are appended to whatever the table already holds. Callers clear it first so the
        ' five folders accumulate into one list.
        dir = New System.IO.DirectoryInfo(wc_origem)
        infos = dir.GetFiles("*")

        For Each i In infos

            ' Adds an empty row, then fills the last row by index. Example: source
            ' "D:\Bkp\DB\x.mdb" with wc_destino "C:\App\DB" gives destino "C:\App\DB\x.mdb".
            ds.Tables("arquivos").Rows.Add()
            ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1)("origem") = i.FullName
            ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1)("destino") = wc_destino & "\" & i.Name

            ' Commits each new row so the table holds no pending changes.
            ds.Tables("arquivos").AcceptChanges()

        Next

    End Function

    ''' <summary>
    ''' All three buttons switch together. They are disabled while a restore runs so it cannot be
    ''' started again or the form closed midway.
    ''' </summary>
    Public Function bloqueia_botoes(ByVal wl_var As Boolean) As Boolean

        cmdPasta.Enabled = wl_var
        cmdRestore.Enabled = wl_var
        cmdCancela.Enabled = wl_var

        Return True

    End Function

    Private Sub cmdRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestore.Click

        If wc_pasta = "" Then
            mensagem("Você deve selecionar uma pasta onde está o Backup !")
            Exit Sub
        End If

        ' The restore refuses to start while the file at wc_pathfile_ldb exists.
        If File.Exists(wc_pathfile_ldb) Then
            mensagem("O banco de dados do RensaRa está aberto. Feche o sistema em todas as estações antes de utilizar esta rotina.")
            Exit Sub
        End If

        If MsgBox("Pode fazer a restauração ?", MsgBoxStyle.YesNo, "Restaurar Backup") = MsgBoxResult.No Then Exit Sub

        bloqueia_botoes(False)

        ' TEMP must exist before the moves, because MoveTo into TEMP\<folder> needs the parent
        ' folder in place.
        If Not criar_diretorio(wc_curdir & "\" & "TEMP") Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        ' On failure, Mover_todas_pastas has already tried to move back whatever it moved, so only
        ' the buttons need restoring here.
        If Not Mover_todas_pastas() Then
            bloqueia_botoes(True)
            Exit Sub
        End If

        ' If recreating fails, the partly created folders are deleted before the originals are
        ' moved back, since MoveTo fails when the destination exists.
        If Not Criar_todas_pastas() Then
            If Not Apagar_todas_pastas() Then
                bloqueia_botoes(True)
                Exit Sub
            Else
                Voltar_todas_pastas()
                bloqueia_botoes(True)
                Exit Sub
            End If
        End If

        Dim arquivo As System.IO.FileInfo
        Dim erro As System.Exception
        Dim cm As System.Data.OleDb.OleDbCommand
        Dim wn_erros As Integer = 0
        Dim wc_msg As String

        barra.Value = 0
        ' One progress step per listed file, so the bar ends full when every row has been tried.
        barra.Maximum = ds.Tables("arquivos").Rows.Count

        ' A failed copy is counted and the user decides: Yes skips the file and continues, No
        ' rolls back to the original folders.
        For n As Integer = 0 To ds.Tables("arquivos").Rows.Count - 1
            barra.Value += 1
            With ds.Tables("arquivos").Rows(n)
                Try
                    arquivo = New System.IO.FileInfo(.Item("origem"))
                    ' Overwrite is True, although the target folders were just recreated empty.
                    arquivo.CopyTo(.Item("destino"), True)
                Catch erro
                    wn_erros = wn_erros + 1
                    wc_msg = "Falha ao copiar arquivo " & .Item("destino") & ". Verifique se a você tem permissão para acessar o local escolhido, se existe espaço disponível e se a unidade aceita gravação de arquivos."
                    wc_msg &= vbCrLf & vbCrLf & "Deseja continuar a restauração sem este arquivo ?"
                    If MsgBox(wc_msg, MsgBoxStyle.YesNo, "Erro na Cópia") = MsgBoxResult.No Then
                        ' Rollback order matters: the new folders must be gone before
                        ' Voltar_todas_pastas can move the originals from TEMP back to the same
                        ' names.
                        If Not Apagar_todas_pastas() Then
                            bloqueia_botoes(True)
                            Exit Sub
                        Else
                            If Not Voltar_todas_pastas() Then
                                bloqueia_botoes(True)
                                Exit Sub
                            Else
                                barra.Value = 0
                                bloqueia_botoes(True)
                                Exit Sub
                            End If
                        End If
                    End If
                End Try
            End With
        Next

        ' Binds the single parameter to the one placeholder in the UPDATE, which has no WHERE
        ' clause and so sets databackup on every parametros row.
        cm = New OleDbCommand

        With cm
            .Connection = cn
            .CommandText = "update parametros set databackup=@pdatabackup"
            .Parameters.Add("pdatabackup", OleDbType.Date)
            .Parameters("pdatabackup").Value = Today
        End With

        ' Any database error is swallowed. The cached dsParametros row is updated only after
        ' ExecuteNonQuery succeeds, so the cache never shows a date the database did not get.
        Try
            Call abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            dsParametros.Tables("parametros").Rows(0).Item("databackup") = Today
            dsParametros.Tables("parametros").AcceptChanges()
        Catch erro
        Finally
            cn.Close()
        End Try

        ' The originals kept in TEMP are deleted only after every copy and the date update have
        ' been attempted.
        apagar_diretorio(wc_curdir & "\" & "TEMP")

        ' Set whether or not some files failed. Both outcome messages then tell the user the
        ' system will close.
        wl_confirma = True

        If wn_erros = 0 Then
            mensagem("Operação concluída sem erros. O sistema será fechado para carregar as informações restauradas.")
            Me.Dispose()
        Else
            mensagem("Operação concluída com " & wn_erros & " erro(s). O sistema será fechado para carregar as informações restauradas.")
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Moves the five folders into TEMP in a fixed order. If the k-th move fails, the k-1 already
    ''' moved are moved back in the same order and TEMP is deleted. For example, a failure on
    ''' Documentos moves AssinaturaProdutor and DB back. If a move back fails, it returns False with
    ''' TEMP and the remaining moved folders left in place.
    ''' </summary>
    Public Function Mover_todas_pastas() As Boolean

        If Not mover_diretorio(wc_curdir & "\" & "AssinaturaProdutor", wc_curdir & "\" & "TEMP\AssinaturaProdutor") Then
            ' Nothing has been moved yet at this point, so deleting the empty TEMP is the whole
            ' undo.
            apagar_diretorio(wc_curdir & "\" & "TEMP")
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "DB", wc_curdir & "\" & "TEMP\DB") Then
            If Not mover_diretorio(wc_curdir & "\TEMP\AssinaturaProdutor", wc_curdir & "\" & "AssinaturaProdutor") Then
                Return False
            End If
            apagar_diretorio(wc_curdir & "\" & "TEMP")
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "Documentos", wc_curdir & "\" & "TEMP\Documentos") Then
            If Not mover_diretorio(wc_curdir & "\TEMP\AssinaturaProdutor", wc_curdir & "\" & "AssinaturaProdutor") Then
                Return False
            End If
            If Not mover_diretorio(wc_curdir & "\TEMP\DB", wc_curdir & "\" & "DB") Then
                Return False
            End If
            apagar_diretorio(wc_curdir & "\" & "TEMP")
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "Imagens", wc_curdir & "\" & "TEMP\Imagens") Then
            If Not mover_diretorio(wc_curdir & "\TEMP\AssinaturaProdutor", wc_curdir & "\" & "AssinaturaProdutor") Then
                Return False
            End If
            If Not mover_diretorio(wc_curdir & "\TEMP\DB", wc_curdir & "\" & "DB") Then
                Return False
            End If
            If Not mover_diretorio(wc_curdir & "\TEMP\Documentos", wc_curdir & "\" & "Documentos") Then
                Return False
            End If
            apagar_diretorio(wc_curdir & "\" & "TEMP")
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "LogoCorretora", wc_curdir & "\" & "TEMP\LogoCorretora") Then
            If Not mover_diretorio(wc_curdir & "\TEMP\AssinaturaProdutor", wc_curdir & "\" & "AssinaturaProdutor") Then
                Return False
            End If
            If Not mover_diretorio(wc_curdir & "\TEMP\DB", wc_curdir & "\" & "DB") Then
                Return False
            End If
            If Not mover_diretorio(wc_curdir & "\TEMP\Documentos", wc_curdir & "\" & "Documentos") Then
                Return False
            End If
            If Not mover_diretorio(wc_curdir & "\TEMP\Imagens", wc_curdir & "\" & "Imagens") Then
                Return False
            End If
            apagar_diretorio(wc_curdir & "\" & "TEMP")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Moves the five folders from TEMP back under wc_curdir and stops at the first failure,
    ''' leaving the later folders in TEMP. TEMP is deleted only after all five are back, and each
    ''' destination must not exist beforehand.
    ''' </summary>
    Public Function Voltar_todas_pastas() As Boolean

        If Not mover_diretorio(wc_curdir & "\" & "TEMP\AssinaturaProdutor", wc_curdir & "\" & "AssinaturaProdutor") Then
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "TEMP\DB", wc_curdir & "\" & "DB") Then
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "TEMP\Documentos", wc_curdir & "\" & "Documentos") Then
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "TEMP\Imagens", wc_curdir & "\" & "Imagens") Then
            Return False
        End If

        If Not mover_diretorio(wc_curdir & "\" & "TEMP\LogoCorretora", wc_curdir & "\" & "LogoCorretora") Then
            Return False
        End If

        apagar_diretorio(wc_curdir & "\" & "TEMP")

        Return True
    End Function

    ''' <summary>
    ''' Exit Function returns the default False. Folders created before the failing one stay in
    ''' place, which is why the caller deletes them before rolling back.
    ''' </summary>
    Public Function Criar_todas_pastas() As Boolean

        If Not criar_diretorio(wc_curdir & "\" & "AssinaturaProdutor") Then Exit Function

        If Not criar_diretorio(wc_curdir & "\" & "DB") Then Exit Function

        If Not criar_diretorio(wc_curdir & "\" & "Documentos") Then Exit Function

        If Not criar_diretorio(wc_curdir & "\" & "Imagens") Then Exit Function

        If Not criar_diretorio(wc_curdir & "\" & "LogoCorretora") Then Exit Function

        Return True

    End Function

    ''' <summary>
    ''' Stops at the first folder that cannot be deleted. Each folder is deleted together with
    ''' its contents; when a deletion raises, this returns False.
    ''' </summary>
    Public Function Apagar_todas_pastas()

        ' A folder that is already missing passes, so this works after a partial
        ' Criar_todas_pastas.
        If Not apagar_diretorio(wc_curdir & "\" & "AssinaturaProdutor") Then
            Return False
        End If

        If Not apagar_diretorio(wc_curdir & "\" & "DB") Then
            Return False
        End If

        If Not apagar_diretorio(wc_curdir & "\" & "Documentos") Then
            Return False
        End If

        If Not apagar_diretorio(wc_curdir & "\" & "Imagens") Then
            Return False
        End If

        If Not apagar_diretorio(wc_curdir & "\" & "LogoCorretora") Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Stores this form's name in wc_formhelp before showing frmHelp.
    ''' </summary>
    Private Sub pctHelp_Click(sender As System.Object, e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
