' Copies the application's folders under wc_curdir into an "off" folder under the process's
' current directory, building a local copy. On load, the form prepares two in-memory tables:
' "arquivos" lists each source file with its destination and a digital flag, and "arquivosoff"
' lists the names already in the local Documentos and Imagens folders. On confirmation,
' cmdAtualizar_Click creates the off folders, rebuilds both lists through carrega_arquivos_grid,
' stamps a date in padroesimpressao, and copies each listed file. In partial mode,
' ja_existe_arquivo skips digital files that are already present locally. The buttons are disabled
' during the run, and the form is disposed when it ends.
Imports System.IO
Imports System.Data.OleDb
Public Class frmAtualizaLocal
    Public wc_pasta As String
    Dim directories As Long = 0
    Dim files As Long = 0
    ''' <summary>
    ''' Shared by carrega_arquivos and carrega_arquivosoff, and overwritten on every call.
    ''' </summary>
    Dim infos As FileSystemInfo()
    Dim dir As DirectoryInfo
    Dim i As FileSystemInfo
    ''' <summary>
    ''' Holds the "arquivos" and "arquivosoff" tables used to plan the copy.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmAtualizaLocal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        optParcialDigital.Checked = True
        Call criar_tabela("arquivos", ds)
        Call criar_tabela("arquivosoff", ds)
        ' Columns are added only when criar_tabela returned a table with no columns, so they are
        ' not added twice.
        If ds.Tables("arquivos").Columns.Count = 0 Then
            ds.Tables("arquivos").Columns.Add("origem", Type.GetType("System.String"))
            ds.Tables("arquivos").Columns.Add("destino", Type.GetType("System.String"))
            ds.Tables("arquivos").Columns.Add("digital", Type.GetType("System.String"))
            ds.Tables("arquivos").Columns.Add("nome", Type.GetType("System.String"))
        End If
        If ds.Tables("arquivosoff").Columns.Count = 0 Then
            ds.Tables("arquivosoff").Columns.Add("nome", Type.GetType("System.String"))
        End If
        Call bloqueia_botoes(True)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Clears and refills both lists from the current disk state, and always returns True.
    ''' Documentos and Imagens get the digital flag "S" and are scanned only in the total or
    ''' partial-digital modes. The other folders are always scanned, with flag "N".
    ''' </summary>
    Function carrega_arquivos_grid()
        ds.Tables("arquivos").Rows.Clear()

        Call carrega_arquivos(wc_curdir & "\AssinaturaProdutor", "\AssinaturaProdutor", "N")
        Call carrega_arquivos(wc_curdir & "\DB", "\DB", "N")
        If optTotal.Checked Or optParcialDigital.Checked Then
            Call carrega_arquivos(wc_curdir & "\Documentos", "\Documentos", "S")
            Call carrega_arquivos(wc_curdir & "\Imagens", "\Imagens", "S")
        End If
        Call carrega_arquivos(wc_curdir & "\LogoCorretora", "\LogoCorretora", "N")
        Call carrega_arquivos(wc_curdir & "\Suporte", "\Suporte", "N")

        ds.Tables("arquivosoff").Rows.Clear()
        If optTotal.Checked Or optParcialDigital.Checked Then
            ' The off names are collected flat, without their folder, so a name found in either
            ' off\Documentos or off\Imagens counts as present.
            Call carrega_arquivosoff(CurDir() & "\off\Documentos")
            Call carrega_arquivosoff(CurDir() & "\off\Imagens")
        End If
        carrega_arquivos_grid = True
    End Function
    ''' <summary>
    ''' Returns False after showing the message when creation throws. A folder that already exists
    ''' does not raise an error, so repeated runs pass.
    ''' </summary>
    Function criar_diretorio(ByVal wc_pathcompleta As String) As Boolean
        Dim wc_dir As DirectoryInfo
        Dim wc_msg As String = "Falha ao criar pasta " & wc_pathcompleta & "."
        wc_msg &= vbCrLf & "Verifique se a você tem permissão para acessar o local escolhido, se existe espaço disponível e se a unidade aceita gravação de arquivos."
        wc_msg &= vbCrLf & vbCrLf
        wc_msg &= "A atualização não será efetuada."

        Try
            wc_dir = New DirectoryInfo(wc_pathcompleta)
            wc_dir.Create()
            criar_diretorio = True
        Catch ex As Exception
            Call mensagem(wc_msg)
            criar_diretorio = False
        End Try
    End Function
    ''' <summary>
    ''' GetFiles reads only the top level of the folder. For example, DB\a.mdb becomes the row
    ''' origem=full path, destino="\DB\a.mdb", digital="N", nome="a.mdb". Only ceps.mdb in Suporte
    ''' is filtered: it is skipped once a local copy exists.
    ''' </summary>
    Function carrega_arquivos(ByVal wc_origem As String, ByVal wc_destino As String, ByVal wc_digital As String) As Boolean
        dir = New DirectoryInfo(wc_origem)
        infos = dir.GetFiles("*")
        Dim wl_carrega As Boolean
        Dim wc_arquivo As IO.FileInfo

        For Each Me.i In infos
            wl_carrega = True
            If wc_destino = "\Suporte" Then
                If i.Name = "ceps.mdb" Then
                    wc_arquivo = New IO.FileInfo(CurDir() & "\off" & wc_destino & "\" & i.Name)
                    If wc_arquivo.Exists Then wl_carrega = False
                End If
            End If
            If wl_carrega Then
                ds.Tables("arquivos").Rows.Add()
                ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1)("origem") = i.FullName
                ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1)("destino") = wc_destino & "\" & i.Name
                ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1)("digital") = wc_digital
                ds.Tables("arquivos").Rows(ds.Tables("arquivos").Rows.Count - 1)("nome") = i.Name
                ' Commits each new row right away, so the row states stay Unchanged.
                ds.Tables("arquivos").acceptchanges()
            End If
        Next
    End Function
    Function carrega_arquivosoff(ByVal wc_origem As String) As Boolean
        dir = New DirectoryInfo(wc_origem)
        ' GetFileSystemInfos also returns subfolder names, and these enter the list like file
        ' names.
        infos = dir.GetFileSystemInfos("*")
        For Each Me.i In infos
            ds.Tables("arquivosoff").Rows.Add()
            ds.Tables("arquivosoff").Rows(ds.Tables("arquivosoff").Rows.Count - 1)("nome") = i.Name
            ds.Tables("arquivosoff").acceptchanges()
        Next
    End Function

    Private Sub cmdAtualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAtualizar.Click
        Dim wc_origem As IO.FileInfo
        Dim wcmd As OleDbCommand
        Dim wl_atualiza, wl_resp As Boolean
        Dim wn_linha, wn_erros As Integer

        ' Partial mode relies on an earlier local database, so it is refused until off\DB\sfdb.mdb
        ' exists.
        If optParcialDigital.Checked Then
            Dim wc_arquivo As New IO.FileInfo(CurDir() & "\off\DB\sfdb.mdb")
            If Not wc_arquivo.Exists Then
                Call mensagem("Está estação nunca fez atualização local. Selecione a opção SOMENTE BANCO DE DADOS ou COMPLETA para fazer a primeira atualização.")
                Exit Sub
            End If
        End If
        If MsgBox("Pode fazer a atualização local ?", MsgBoxStyle.YesNo, "Atualizar Local") = vbNo Then Exit Sub
        Call bloqueia_botoes(False)

        ' The folders are created in this fixed order. The first failure re-enables the buttons
        ' and stops before anything is copied.
        wl_resp = criar_diretorio(CurDir() & "\off")
        If Not wl_resp Then
            Call bloqueia_botoes(True)
            Exit Sub
        End If
        wl_resp = criar_diretorio(CurDir() & "\off\AssinaturaProdutor")
        If Not wl_resp Then
            Call bloqueia_botoes(True)
            Exit Sub
        End If

        wl_resp = criar_diretorio(CurDir() & "\off\DB")
        If Not wl_resp Then
            Call bloqueia_botoes(True)
            Exit Sub
        End If

        wl_resp = criar_diretorio(CurDir() & "\off\Documentos")
        If Not wl_resp Then
            Call bloqueia_botoes(True)
            Exit Sub
        End If

        wl_resp = criar_diretorio(CurDir() & "\off\Imagens")
        If Not wl_resp Then
            Call bloqueia_botoes(True)
            Exit Sub
        End If

        wl_resp = criar_diretorio(CurDir() & "\off\LogoCorretora")
        If Not wl_resp Then
            Call bloqueia_botoes(True)
            Exit Sub
        End If

        wl_resp = criar_diretorio(CurDir() & "\off\Suporte")
        If Not wl_resp Then
            Call bloqueia_botoes(True)
            Exit Sub
        End If

        ' The lists are rebuilt here, after the folders exist, so the off-name list reflects what
        ' is on disk now.
        Call carrega_arquivos_grid()

        wn_erros = 0
        barra.Value = 0
        ' The bar advances once per row, including rows that end up not copied, so it always
        ' reaches its maximum.
        barra.Maximum = ds.Tables("arquivos").Rows.Count
        wcmd = New OleDbCommand
        wcmd.Connection = cn
        ' The update has no WHERE clause, so every padroesimpressao row gets today's date. Any
        ' error is ignored, and the connection is closed in Finally.
        wcmd.CommandText = "update padroesimpressao set " & _
                             "datalocal=@pdatalocal"
        wcmd.Parameters.Add("pdatalocal", OleDbType.Date)
        wcmd.Parameters.Item("pdatalocal").Value = Today
        Try
            Call abrir_cn()
            wcmd.ExecuteNonQuery()
        Catch ex As Exception
        Finally
            cn.Close()
        End Try

        For wn_linha = 0 To (ds.Tables("arquivos").Rows.Count - 1)
            barra.Value += 1
            wl_atualiza = False

            With ds.Tables("arquivos").Rows(wn_linha)
                ' Partial mode always copies "N" files, but copies "S" files only when their name
                ' is absent locally. The other modes copy everything.
                If optParcialDigital.Checked Then
                    If .Item("digital") = "N" Then
                        wl_atualiza = True
                    ElseIf Not ja_existe_arquivo(.Item("nome")) Then
                        wl_atualiza = True
                    End If
                Else
                    wl_atualiza = True
                End If

                If wl_atualiza Then

                    wc_origem = New IO.FileInfo(.Item("origem"))
                    Try
                        ' Existing files are overwritten. A failed copy only adds to the error
                        ' count, and the loop goes on.
                        wc_origem.CopyTo(CurDir() & "\off" & .Item("destino"), True)
                    Catch ex As Exception
                        wn_erros += 1
                    End Try
                End If
            End With
        Next

        ' The form is disposed in both outcomes. Only the message differs.
        If wn_erros = 0 Then
            Call mensagem("Operação concluída sem erros.")
            Me.Dispose()
        Else
            Call mensagem("Operação concluída com " & wn_erros & " erro(s).")
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The match ignores case and surrounding spaces, so " Foto.JPG" matches "foto.jpg". A matched
    ''' row is deleted, so each local name can excuse only one source file. If two sources share a
    ''' name and there is a single local entry, the second one is still copied.
    ''' </summary>
    Function ja_existe_arquivo(ByVal wc_nomearquivo As String) As Boolean
        Dim wl_existe As Boolean = False
        Dim wn_linha As Integer

        For wn_linha = 0 To (ds.Tables("arquivosoff").Rows.Count - 1)
            With ds.Tables("arquivosoff").Rows(wn_linha)
                If Trim(UCase(.Item("nome"))) = Trim(UCase(wc_nomearquivo)) Then
                    wl_existe = True
                    ds.Tables("arquivosoff").Rows(wn_linha).Delete()
                    ds.Tables("arquivosoff").AcceptChanges()
                    Exit For
                End If
            End With
        Next
        ja_existe_arquivo = wl_existe
    End Function
    ''' <summary>
    ''' True enables both buttons and False disables them. The return value is always True.
    ''' </summary>
    Function bloqueia_botoes(ByVal wl_var As Boolean) As Boolean
        cmdAtualizar.Enabled = wl_var
        cmdCancela.Enabled = wl_var
        bloqueia_botoes = True
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp receives this form's name before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
