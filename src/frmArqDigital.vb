''' <summary>
''' Lists the digital files attached to one record, or searches all of them, and lets the user open,
''' add, edit, delete, e-mail or scan them. The record comes from the globals wn_digitalorigem and
''' wn_digitalcodorigem. On load, the file-extension table is read into dsDigital and turned into a
''' file-dialog pattern list. The grid is then filled by origin, and each row's file name and folder
''' are worked out. Every action first calls Libera_Acesso and then reloads through carrega_grid, so
''' the grid reflects the database after each change. Database work shares the global connection cn,
''' which each step opens with abrir_cn and closes itself. The description dialog exchanges its
''' values through global variables.
''' </summary>
Public Class frmArqDigital
    ''' <summary>
    ''' Holds the "extensoes" table, created at load and filled by carrega_combos; cmdIncluir looks
    ''' up the chosen file's extension here to get its key and target folder.
    ''' </summary>
    Public dsDigital As New DataSet
    ''' <summary>
    ''' Set per grid row in carrega_grid_digital; origins that match no Case keep the letter from
    ''' the previous row.
    ''' </summary>
    Public wc_prefixoarq As String = ""
    ''' <summary>
    ''' Semicolon-separated "*.ext;" patterns built in carrega_combos and used as the open-file
    ''' dialog filter.
    ''' </summary>
    Private wc_stringextensao As String
    Private Sub frmArqDigital_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Puts keyboard focus on the file list each time the form becomes active.
        GridView1.Focus()
    End Sub
    Private Sub frmArqDigital_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        ' The table must exist before carrega_combos fills it through carrega_tabela.
        criar_tabela("extensoes", dsDigital)
        ' Clears any grid filter left from an earlier use, so every loaded row is shown.
        GridView1.ActiveFilter.Clear()

        carrega_combos()
        carrega_grid()
        ' All buttons start enabled; the checks below then turn some off depending on origin and
        ' calling form.
        cmdIncluir.Enabled = True
        cmdAlterar.Enabled = True
        cmdExcluir.Enabled = True
        cmdEnviar.Enabled = True
        cmdScanner.Enabled = True
        ' For the all-tables search (origin 100), include, alter and scanner are turned off, while
        ' delete and send keep the enabled state set just above.
        If wn_digitalorigem = 100 Then 'Pesquisa de arquivos de todas as tabelas
            'Desativar os btoes de manipulação
            cmdIncluir.Enabled = False
            cmdAlterar.Enabled = False
            cmdScanner.Enabled = False
        Else
            cmdIncluir.Enabled = True
            cmdAlterar.Enabled = True
            cmdScanner.Enabled = True
            ' Insurance-emission files can only be changed when the window was opened from
            ' frmSegPropostas; from any other caller all five buttons are off.
            If wn_digitalorigem = enumTipoDigital.EmissaoApolice Then 'Seguros
                'Somente na tela de propostas pode manipular arquivo registros de seguros
                If wc_formdigital = "frmSegPropostas" Then
                    cmdIncluir.Enabled = True
                    cmdAlterar.Enabled = True
                    cmdExcluir.Enabled = True
                    cmdEnviar.Enabled = True
                    cmdScanner.Enabled = True
                Else
                    'Desativar os btoes de manipulação
                    cmdIncluir.Enabled = False
                    cmdAlterar.Enabled = False
                    cmdExcluir.Enabled = False
                    cmdEnviar.Enabled = False
                    cmdScanner.Enabled = False
                End If
            Else
                ' For every other origin, every change button is off only when the caller is
                ' frmExtratoDetalhado.
                If wc_formdigital = "frmExtratoDetalhado" Then
                    'Desativar os btoes de manipulação
                    cmdIncluir.Enabled = False
                    cmdAlterar.Enabled = False
                    cmdExcluir.Enabled = False
                    cmdEnviar.Enabled = False
                    cmdScanner.Enabled = False
                Else
                    cmdIncluir.Enabled = True
                    cmdAlterar.Enabled = True
                    cmdExcluir.Enabled = True
                    cmdEnviar.Enabled = True
                    cmdScanner.Enabled = True
                End If

            End If

        End If

    End Sub
    ''' <summary>
    ''' Returns True in all cases; the result is not checked by the Load handler.
    ''' </summary>
    Function carrega_combos()
        Dim wn_contador As Integer

        'Carrega Combo de Extensão (extensoes)
        abrir_cn()
        ' The connection is opened just for this load and closed right after.
        carrega_tabela("extensoes", "digital_extensao", "extensao", dsDigital)
        cn.Close()

        wc_stringextensao = ""
        For wn_contador = 0 To dsDigital.Tables("extensoes").Rows.Count - 1
            ' For rows "PDF" and "JPG" this gives "*.PDF;*.JPG;".
            wc_stringextensao = wc_stringextensao + "*." + Trim(dsDigital.Tables("extensoes").Rows(wn_contador).Item("extensao")) + ";"
        Next
        ' Appends a lower-case copy, so the example becomes "*.PDF;*.JPG;*.pdf;*.jpg;".
        wc_stringextensao = wc_stringextensao + LCase(wc_stringextensao)
        Return True
    End Function

    ''' <summary>
    ''' Reloads DsDigital1.arquivodigital for the current origin, then fills the derived columns.
    ''' Origins with no Case leave the table as it was last filled.
    ''' </summary>
    Function carrega_grid() As Boolean
        lblTitulo.Text = wc_tituloarqdigital
        lblSubTitulo.Text = wc_subarqdigital

        'Carrega GridView1
        Select Case wn_digitalorigem
            Case 1
                ' The adapter is pointed at the shared cn; a DataAdapter Fill opens a closed
                ' connection and closes it again afterwards.
                Me.ArquivodigitalTableAdapter.Connection = cn
                Me.ArquivodigitalTableAdapter.Fill(Me.DsDigital1.arquivodigital)
            Case 2, 4, 30, 31, _
                 5, 6, _
                 7, 8
                Me.ArquivodigitalTableAdapter.Connection = cn
                ' Only the files of the given origin and record code.
                Me.ArquivodigitalTableAdapter.FillBy_Geral(Me.DsDigital1.arquivodigital, wn_digitalorigem, wn_digitalcodorigem)
            Case 100 'Pesquisa de arquivos de todas as tabelas
                Me.ArquivodigitalTableAdapter.Connection = cn
                ' Files of every origin for the given code, used by the search mode.
                Me.ArquivodigitalTableAdapter.FillBy_Tudo(Me.DsDigital1.arquivodigital, wn_digitalcodorigem)
        End Select


        ' The name and folder columns are not filled by the query, so they must be computed after
        ' every fill.
        carrega_grid_digital()
    End Function

    ''' <summary>
    ''' Fills nomearquivo, localarmazenamento and, in search mode, descricaoseguro for each loaded
    ''' row. Returns True.
    ''' </summary>
    Function carrega_grid_digital()
        Dim wn_contador As Integer
        If wn_digitalorigem = 100 Then
            ' In search mode, cn stays open across the loop because descricao_seguro and
            ' descricao_sinistro run commands on it; it is closed after the loop.
            abrir_cn()
            ' The storage folder column is shown per origin; in search mode the insurance
            ' description is shown instead.
            GridView1.Columns("localarmazenamento").Visible = False
            GridView1.Columns("descricaoseguro").Visible = True
        Else
            GridView1.Columns("localarmazenamento").Visible = True
            GridView1.Columns("descricaoseguro").Visible = False
        End If
        For wn_contador = 0 To DsDigital1.arquivodigital.Rows.Count - 1
            With DsDigital1.arquivodigital.Rows(wn_contador)

                ' Same letter mapping as in cmdIncluir_Click, so the name rebuilt here matches the
                ' name given to the copied file.
                Select Case .Item("origem")
                    Case 1
                        wc_prefixoarq = "G"
                    Case 2
                        wc_prefixoarq = "S"
                    Case 30, 31, 32
                        wc_prefixoarq = "C"
                    Case 4
                        wc_prefixoarq = "P"
                    Case 5
                        wc_prefixoarq = "X"
                    Case 6
                        wc_prefixoarq = "Z"
                    Case 7
                        wc_prefixoarq = "R"
                    Case 8
                        wc_prefixoarq = "T"
                End Select
                ' A non-empty extensaodesconhecida is used instead of the registered extension.
                ' For origin 2 and extension "PDF", the name is "S" & strzeron(chave, 8) & ".PDF".
                If Trim(.Item("extensaodesconhecida").ToString) <> "" Then
                    .Item("nomearquivo") = wc_prefixoarq & strzeron(.Item("chave"), 8) & "." & Trim(.Item("extensaodesconhecida").ToString)
                Else
                    .Item("nomearquivo") = wc_prefixoarq & strzeron(.Item("chave"), 8) & "." & Trim(.Item("extensao").ToString)
                End If
                ' tipodoc 1 means the documentos folder under wc_curdir; any other value means
                ' imagens. This is the same split cmdIncluir uses when copying.
                .Item("localarmazenamento") = wc_curdir + "\" & IIf(.Item("tipodoc") = 1, "documentos", "imagens")
                Dim wn_chaveproposta As Integer
                ' Origin 31 rows carry a proposal key in codorigem. For origin 5, codorigem is
                ' first resolved to its proposal key through sinistro_processo, then described the
                ' same way.
                If wn_digitalorigem = 100 Then
                    Select Case .Item("origem")
                        Case 31
                            .Item("descricaoseguro") = descricao_seguro(.Item("codorigem"))
                        Case 5
                            wn_chaveproposta = descricao_sinistro(.Item("codorigem"))
                            .Item("descricaoseguro") = descricao_seguro(wn_chaveproposta)
                    End Select
                End If
            End With
        Next
        If wn_digitalorigem = 100 Then
            cn.Close()
        End If
        Return True
    End Function
    ''' <summary>
    ''' Needs cn already open; this holds because it is called only inside carrega_grid_digital's
    ''' search-mode block. Reads the proposal's tiporamo through the pasta and ramos joins and
    ''' passes it to gerar_nome_pastaproposta.
    ''' </summary>
    Function descricao_seguro(ByVal wn_codigoproposta As Object) As Object
        Dim wc_codigoramo As String
        Dim comando As New OleDb.OleDbCommand
        Dim wc_nomepasta As String = ""
        With comando
            .Connection = cn
            .CommandText = "select tiporamo from (seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo where seg_proposta.chaveproposta=@pchaveproposta"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters.Item("pchaveproposta").Value = wn_codigoproposta
            wc_codigoramo = .ExecuteScalar()
        End With
        wc_nomepasta = gerar_nome_pastaproposta(wc_codigoramo, wn_codigoproposta, False, False)
        Return wc_nomepasta

    End Function
    ''' <summary>
    ''' Needs cn open, like descricao_seguro. Returns the claim's chaveproposta from
    ''' sinistro_processo, which the caller then passes to descricao_seguro.
    ''' </summary>
    Function descricao_sinistro(ByVal wn_codigosinistro As Object) As Object
        Dim wc_codigoproposta As String = 0
        Dim comando As New OleDb.OleDbCommand
        With comando
            .Connection = cn
            .CommandText = "select chaveproposta from sinistro_processo where chavesinistro=@pchavesinistro"
            .Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
            .Parameters.Item("pchavesinistro").Value = wn_codigosinistro
            wc_codigoproposta = .ExecuteScalar()
        End With
        Return wc_codigoproposta
    End Function
    Private Sub cmdAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbrir.Click
        ' Each action checks Libera_Acesso with 1100 and its own code: 10 open, 20 include, 30
        ' alter, 40 delete, 50 send, 60 scanner.
        If Not Libera_Acesso(1100, 10) Then
            Exit Sub
        End If
        ' Nothing to act on when the grid is empty or no row has focus.
        If GridView1.RowCount = 0 Then
            Return
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        ' wn_linhadev gives the data-table index of the focused grid row, and all columns below
        ' are read from it.
        With DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1))
            Dim wc_nome As String = ""
            Dim wc_filename As String = Trim(.Item("localarmazenamento")) & "\" & Trim(.Item("nomearquivo"))
            Dim myfile As New System.IO.FileInfo(wc_filename)
            If myfile.Exists Then
                wc_nome = wc_filename
            Else
                Dim wc_enderecopasta As String
                Dim wc_nomearquivo As String
                wc_nomearquivo = Mid(Trim(.Item("nomearquivo")), 2, Len(Trim(.Item("nomearquivo"))) - 1)
                wc_enderecopasta = Trim(.Item("localarmazenamento") & "\" & wc_nomearquivo)
                Dim servidor As New System.IO.FileInfo(wc_enderecopasta)
                If servidor.Exists Then
                    servidor.MoveTo(wc_filename)
                    wc_nome = wc_filename
                Else
                    mensagem("Arquivo não encontrado no Servidor.")
                    Exit Sub
                End If
            End If
            Try
                ' Opens the file with its registered Windows program. On failure, the row's
                ' programapadrao, when present, is shown as the suggested program.
                System.Diagnostics.Process.Start(wc_nome)

            Catch ex As Exception
                If Trim(.Item("programapadrao").ToString) = "" Then
                    mensagem("Não foi possivel abrir o arquivo.")
                Else
                    mensagem("Não foi possivel abrir o arquivo. Para abrir este tipo de documento você deve ter instalado o programa compatível. Programa sugerido: " + Trim(.Item("programapadrao")))
                End If
            End Try

        End With

    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Not Libera_Acesso(1100, 40) Then
            Exit Sub
        End If
        If GridView1.RowCount = 0 Then
            Return
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim wn_integrador As Integer = 4

        wn_integrador = 5
        If MsgBox("Pode excluir arquivo " & DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1)).Item("nomearquivo") & " ?", MsgBoxStyle.YesNo, "Excluir Arquivo") = MsgBoxResult.No Then
            Exit Sub
        End If
        wn_integrador = 6
        wn_integrador = 7
        ' The physical path is built from the same two computed columns used to open the file.
        Dim nomearquivo As New System.IO.FileInfo(DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1)).Item("localarmazenamento") & "\" & DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1)).Item("nomearquivo"))
        wn_integrador = 8
        Try
            wn_integrador = 9
            ' A missing file does not stop the delete; the database row is removed either way.
            If nomearquivo.Exists Then
                wn_integrador = 10
                nomearquivo.Delete()
                wn_integrador = 11
            End If
            wn_integrador = 12


            Dim comando As New OleDb.OleDbCommand
            wn_integrador = 13
            comando.CommandText = "delete from digital where chave=@pChave"
            wn_integrador = 14
            comando.Connection = cn
            wn_integrador = 15
            comando.Parameters.Add("pChave", OleDb.OleDbType.Integer)
            wn_integrador = 16
            comando.Parameters.Item("pChave").Value = DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1)).Item("chave")
            wn_integrador = 17
            ' The file is removed before the row; both steps sit in one Try, so any failure goes
            ' to erro_comum.
            abrir_cn()
            wn_integrador = 18
            comando.ExecuteNonQuery()
            wn_integrador = 19
            cn.Close()
            wn_integrador = 20
            ' Reloading drops the deleted row from the grid.
            carrega_grid()
            wn_integrador = 21
        Catch ex As Exception
            wn_integrador = 22
            erro_comum()
            wn_integrador = 23
        End Try
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        If Not Libera_Acesso(1100, 20) Then
            Exit Sub
        End If
        Dim wc_prefixo As String
        ' Origin letter for the new file's name, matching carrega_grid_digital. Origin 100 has no
        ' letter, and include is disabled in that mode.
        Select Case wn_digitalorigem
            Case 1 'Geral
                wc_prefixo = "G"
            Case 2 'Saude
                wc_prefixo = "S"
            Case 30, 31, 32 '30-Proposta, 31-Minhas Propostas, 32-Consultas
                wc_prefixo = "C"
            Case 4 'Proposta de Credito
                wc_prefixo = "P"
            Case 5 'Cadastros Gerais
                wc_prefixo = "X"
            Case 6 'digital de Relatorios
                wc_prefixo = "Z"
            Case 7 'Registro de retorno por Email
                wc_prefixo = "R"
            Case 8 'Tarefas
                wc_prefixo = "T"
        End Select
        Dim wn_integrador As Integer = 1

        'criar tela e trazer o campo wc_auxoperacao = "I"
        wc_auxoperacao = "I"
        wn_integrador = 2
        wc_auxdescricaodigital = ""
        wn_integrador = 3
        wn_auxcodigodigital = 0
        wn_integrador = 4
        wl_confirma = False
        wn_integrador = 5
        ' The description dialog exchanges data only through wc_auxoperacao,
        ' wc_auxdescricaodigital, wn_auxcodigodigital and wl_confirma. They are reset first so
        ' values from an earlier use don't carry over.
        frmDescricaoArquivoDigital.ShowDialog()
        wn_integrador = 6
        ' Nothing is saved if the description dialog was not confirmed.
        If Not wl_confirma Then
            Exit Sub
        End If

        wn_integrador = 7
        wn_integrador = 8
        wn_integrador = 9
        wn_integrador = 10
        Dim wc_stringarquivo As String
        Dim wc_nome As String
        Dim wc_extensao As String
        Dim wc_erro As String
        wc_nome = ""


        ' When wc_digital_selecionado already holds a path, it is used directly and the file
        ' dialog is skipped.
        If wc_digital_selecionado = "" Then
            wn_integrador = 12

            OpenFileDialog1.InitialDirectory = nome_pasta_digital()
            wn_integrador = 13
            OpenFileDialog1.Filter = "Documentos e Imagens|(" + wc_stringextensao + ")"
            wn_integrador = 14
            OpenFileDialog1.FilterIndex = 2
            wn_integrador = 15
            OpenFileDialog1.FileName = ""
            wn_integrador = 16
            OpenFileDialog1.ShowDialog()
            wn_integrador = 17
            ' FileName was cleared before the dialog, so an empty value here means no file was
            ' chosen.
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If
            wn_integrador = 19


            wc_stringarquivo = Trim(OpenFileDialog1.FileName)
        Else
            wc_stringarquivo = wc_digital_selecionado
        End If
        wn_integrador = 20
        ' Only 3- or 4-character extensions are accepted. "C:\a\b.pdf" has length 10, position 7
        ' is ".", so the extension is "pdf". For "x.jpeg", position 3 is not "." but position 2
        ' is, giving "jpeg". Anything else is rejected.
        If Mid(wc_stringarquivo, Len(wc_stringarquivo) - 3, 1) = "." Then
            wn_integrador = 21
            wc_extensao = Mid(wc_stringarquivo, Len(wc_stringarquivo) - 2, 3)
            wn_integrador = 22
        Else
            wn_integrador = 23
            If Mid(wc_stringarquivo, Len(wc_stringarquivo) - 4, 1) = "." Then
                wn_integrador = 24
                wc_extensao = Mid(wc_stringarquivo, Len(wc_stringarquivo) - 3, 4)
                wn_integrador = 25
            Else
                wn_integrador = 26
                mensagem("Tipo de arquivo não reconhecido")
                wn_integrador = 27
                Exit Sub
            End If
            wn_integrador = 29
        End If
        wn_integrador = 30


        wn_integrador = 31
        wn_integrador = 32
        wn_integrador = 33
        Dim myfile As New System.IO.FileInfo(wc_stringarquivo)
        wn_integrador = 34
        Dim comando As New OleDb.OleDbCommand
        wn_integrador = 35
        comando.CommandText = "insert into digital (chaveextensao,extensaodesconhecida,origem,codorigem,descricao,data,coddoc) values (@pchaveextensao,@pextensaodesconhecida,@porigem,@pcodorigem,@pdescricao,@pdata,@pcoddoc)"
        wn_integrador = 36
        comando.Connection = cn
        wn_integrador = 37

        ' OleDb matches parameters by position, not by name, so these Adds must stay in the order
        ' of the placeholders in the insert.
        comando.Parameters.Add("pchaveextensao", OleDb.OleDbType.Integer)
        wn_integrador = 38
        comando.Parameters.Add("pextensaodesconhecida", OleDb.OleDbType.VarChar)
        wn_integrador = 39
        comando.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        wn_integrador = 40
        comando.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
        wn_integrador = 41
        comando.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        wn_integrador = 42
        comando.Parameters.Add("pdata", OleDb.OleDbType.Date)
        wn_integrador = 43
        comando.Parameters.Add("pcoddoc", OleDb.OleDbType.Integer)
        wn_integrador = 44

        wn_integrador = 45
        ' 0 means the extension is not registered; in that case the file goes to documentos.
        Dim wn_contadorextensao As Integer = 0
        wn_integrador = 46
        wc_nome = wc_curdir + "\documentos\"
        wn_integrador = 47
        Dim wn_contador As Integer
        For wn_contador = 0 To dsDigital.Tables("extensoes").Rows.Count - 1
            wn_integrador = 48
            ' The picked extension is upper-cased, but the table value is only trimmed, so only
            ' table entries stored in upper case can match.
            If Trim(UCase(wc_extensao)) = Trim(dsDigital.Tables("extensoes").Rows(wn_contador).Item("extensao")) Then
                wn_integrador = 49
                wn_contadorextensao = dsDigital.Tables("extensoes").Rows(wn_contador).Item("chaveextensao")
                wn_integrador = 50
                If dsDigital.Tables("extensoes").Rows(wn_contador).Item("tipodoc") = 1 Then 'Documento digitado
                    wn_integrador = 51
                    wc_nome = wc_curdir + "\documentos\"
                    wn_integrador = 52
                Else
                    wn_integrador = 53
                    wc_nome = wc_curdir + "\imagens\"
                    wn_integrador = 54
                End If
                wn_integrador = 55
                Exit For
            End If
            wn_integrador = 57
        Next
        wn_integrador = 58
        wn_integrador = 59
        comando.Parameters.Item("pchaveextensao").Value = wn_contadorextensao
        wn_integrador = 60
        ' For an unregistered "xyz", chaveextensao is 0 and extensaodesconhecida is "XYZ". For a
        ' registered one, the text is empty and the key is stored.
        comando.Parameters.Item("pextensaodesconhecida").Value = IIf(wn_contadorextensao = 0, Trim(UCase(wc_extensao)), "")
        wn_integrador = 61
        comando.Parameters.Item("porigem").Value = wn_digitalorigem
        wn_integrador = 62
        comando.Parameters.Item("pcodorigem").Value = wn_digitalcodorigem
        wn_integrador = 63
        comando.Parameters.Item("pdescricao").Value = wc_auxdescricaodigital
        wn_integrador = 64
        ' Today stores the date only, with no time part.
        comando.Parameters.Item("pdata").Value = Today
        wn_integrador = 65
        comando.Parameters.Item("pcoddoc").Value = wn_auxcodigodigital
        wn_integrador = 66
        'Procura o codigo do digital incluido
        wn_integrador = 67
        Dim comando_identity As New OleDb.OleDbCommand
        wn_integrador = 68

        wn_integrador = 69
        ' The key that the insert just generated on this connection. The file copy below is named
        ' after it, so it must run right after the insert on the same connection.
        comando_identity.CommandText = "select @@IDENTITY"
        wn_integrador = 70
        comando_identity.Connection = cn
        wn_integrador = 71

        wn_integrador = 72

        wn_integrador = 73

        Dim resultado As OleDb.OleDbDataReader
        Try
            wn_integrador = 74
            abrir_cn()
            wn_integrador = 75
            comando.ExecuteNonQuery()
            wn_integrador = 76
            resultado = comando_identity.ExecuteReader
            wn_integrador = 77
            ' Target file name; it stays "erro.txt" if the identity query returns no row.
            wc_erro = "erro.txt"
            wn_integrador = 78
            If resultado.Read Then
                wn_integrador = 79
                ' Same form carrega_grid_digital rebuilds: origin letter, strzeron of the new key
                ' with 8, a dot and the upper-cased extension.
                wc_erro = wc_prefixo & strzeron(resultado.GetInt32(0), 8) & "." & Trim(UCase(wc_extensao))
                wn_integrador = 80
            End If
            wn_integrador = 81
            ' Copies rather than moves, overwriting any file of the same name; the source file
            ' stays where it was.
            myfile.CopyTo(wc_nome & wc_erro, True)
            wn_integrador = 82
            cn.Close()
            wn_integrador = 83
        Catch ex As Exception
            wn_integrador = 84
            erro_comum()
            wn_integrador = 85
        End Try


        wn_integrador = 87
        ' Runs even after an error, so the grid shows whatever was actually saved.
        carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Not Libera_Acesso(1100, 30) Then
            Exit Sub
        End If
        If GridView1.RowCount = 0 Then
            Return
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        'criar tela e trazer o campo wc_auxoperacao = "A"
        wc_auxoperacao = "A"

        ' The dialog opens with the focused row's current description and document code.
        wc_auxdescricaodigital = CStr(DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1)).Item("descricao"))
        wn_auxcodigodigital = CInt(DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1)).Item("coddoc"))

        wl_confirma = False
        frmDescricaoArquivoDigital.ShowDialog()
        If Not wl_confirma Then
            Exit Sub
        End If

        Dim comando As New OleDb.OleDbCommand
        ' Only descricao and coddoc change; the file on disk and its name stay as they are.
        comando.CommandText = "update digital set descricao=@pdescricao,coddoc=@pcoddoc where chave=@pchave"
        comando.Connection = cn
        comando.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        comando.Parameters.Add("pcoddoc", OleDb.OleDbType.Integer)
        comando.Parameters.Add("pchave", OleDb.OleDbType.Integer)
        comando.Parameters.Item("pdescricao").Value = wc_auxdescricaodigital
        comando.Parameters.Item("pcoddoc").Value = wn_auxcodigodigital
        comando.Parameters.Item("pchave").Value = DsDigital1.arquivodigital.Rows(wn_linhadev(GridView1)).Item("chave")

        'Valores que serao alterados: coddoc,descricao
        Try
            abrir_cn()
            comando.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        carrega_grid()
    End Sub

    Private Sub cmdEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviar.Click
        If Not Libera_Acesso(1100, 50) Then
            Exit Sub
        End If
        If GridView1.RowCount = 0 Then
            Return
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        ' Opens the e-mail window modally; the grid is not reloaded afterwards.
        frmArqDigitalEmail.ShowDialog()
    End Sub

    Private Sub cmdScanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScanner.Click
        If Not Libera_Acesso(1100, 60) Then
            Exit Sub
        End If
        ' Set beforehand, so the grid is reloaded unless the scanner dialog leaves wl_confirma
        ' False.
        wl_confirma = True
        frmScanner.ShowDialog()
        If wl_confirma Then
            carrega_grid()
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp is set to this form's name before the help window is shown non-modally.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
