' Routines in the shared Rotinas module turn caught error messages into guidance dialogs, build
' and fill DataSet tables from select statements, fill combo boxes and compute ages. They also
' swap the order values of two neighbouring records, refresh the pending-request counters on
' frmInicial and filter key presses. The loaders expect the target table to exist in the DataSet
' already, which criar_tabela provides, and each loader clears the table's rows before filling it.
' The four move functions read two neighbouring rows, run abrir_cn and pass a prepared update
' command to troca_ordem, which writes both values in one transaction and then closes cn. Module
' fields carry the shared state: cn; wc_mensagem_1, wc_link_1 and wc_link_2, which are set before
' frmInstalaRed is shown; and wn_reg_move, which records the index of the row that was moved.
Option Explicit On
Option Strict On

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.DXValidator
Imports System.Security.Cryptography
Imports System.Drawing.Printing


Partial Module Rotinas

    ''' <summary>
    ''' Always returns True, whatever path runs. In demo mode (wl_demo) the raw message goes to
    ''' mensagem. Otherwise the message selects a text for wc_mensagem_1 and links for wc_link_1 and
    ''' wc_link_2, and frmInstalaRed is then shown modally.
    ''' </summary>
    Function mensagem_erro2(ByVal wc_mensagem As String, ByVal wc_completo As String, ByVal wn_numeroerro As Integer, ByVal wc_detalhe As String) As Object
        If wl_demo = True Then
            mensagem("Não foi possível executar a operação. O erro gerado foi: " & vbCr & vbCr & wc_mensagem)
        Else
            ' Exact matches are tried first against the trimmed message, and a Case can list the
            ' Portuguese and English wordings of the same error as alternatives. Any other message
            ' falls through to the substring checks under Case Else.
            Select Case Trim(wc_mensagem)
                Case "A operação deve usar uma consulta atualizável."
                    wc_mensagem_1 = "Ocorreu um erro ao gravar no Banco de Dados."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "A provável causa deste erro é que você está em uma Estação e não tem permissão para salvar dados no Servidor."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Nas configurações do compartilhamento de seu Servidor você deverá liberar para que os usuários possam fazer gravações no Servidor."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Caso precise de ajuda para fazer esta configuração, entre em contato com nosso suporte via CHAT ou Telefone. Acesse: www.empresa.example"
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Veja em nosso site a documentação passo-a-passo sobre como fazer o compartilhamento. Acesse: www.empresa.example/instalarede.htm"
                    wc_link_1 = "http://www.empresa.example"
                    wc_link_2 = "http://www.empresa.example/instalarede.htm"

                    ' ShowDialog blocks until the dialog closes, so the shared fields have to be
                    ' assigned before this call, as every branch does.
                    frmInstalaRed.ShowDialog()
                Case "Not a legal OleAut date.", "Data de OleAut inválida."
                    wc_mensagem_1 = "Ocorreu um erro ao gravar um valor no Banco de Dados."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "A provável causa deste erro é que alguma data informada está com valor errado."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Altere a(s) data(s) e tente novamente."
                    wc_link_1 = "http://www.empresa.example"
                    ' wc_link_2 is written in every branch, so a second link left by an earlier
                    ' call does not carry over into this one.
                    wc_link_2 = ""
                    frmInstalaRed.ShowDialog()
                Case "Nenhum valor foi fornecido para um ou mais parâmetros necessários."
                    wc_mensagem_1 = "Ocorreu um erro ao gravar no Banco de Dados."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Sugerimos que você entre na guia MANUTENÇÃO e utilize a opção COMPACTAR ARQUIVO. Este procedimento deverá resolver este problema."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Caso o erro persista após este procedimento, entre em contato com nosso suporte via telefone ou CHAT."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "É aconselhável que você faça um BACKUP antes de utilizar a COMPACTAÇÃO DE ARQUIVOS."
                    wc_link_1 = "http://www.empresa.example"
                    wc_link_2 = ""
                    frmInstalaRed.ShowDialog()
                Case "A seqüência de caracteres especificada não está no formato necessário para um endereço de email.", "The specified string is not in the form required for an e-mail address."
                    wc_mensagem_1 = "Um ou mais endereços de email especificados não estão com formato compatível com um endereço de email."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Os endereços de email devem estar no formato compatível como o exemplo: nome@provedor.com.br."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Verifique os endereços de email que estão sendo utilizados e tente novamente."
                    wc_link_1 = "http://www.empresa.example"
                    wc_link_2 = ""
                    frmInstalaRed.ShowDialog()
                Case "Marcador inválido."
                    wc_mensagem_1 = "Ocorreu um erro ao gravar no Banco de Dados."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Sugerimos que você entre na guia MANUTENÇÃO e utilize a opção COMPACTAR ARQUIVO. Este procedimento deverá resolver este problema."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "Caso o erro persista após este procedimento, entre em contato com nosso suporte via telefone ou CHAT."
                    wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                    wc_mensagem_1 = wc_mensagem_1 & "É aconselhável que você faça um BACKUP antes de utilizar a COMPACTAÇÃO DE ARQUIVOS."
                    wc_link_1 = "http://www.empresa.example"
                    wc_link_2 = ""
                    frmInstalaRed.ShowDialog()
                Case Else
                    ' Case Else searches the untrimmed message for fragments with InStr, which
                    ' returns 0 when the fragment is absent. The checks run in this order and the
                    ' first match wins.
                    If InStr(wc_mensagem, "não é um caminho válido") <> 0 Then
                        wc_mensagem_1 = "Ocorreu um erro ao acessar no Banco de Dados."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "Se você está em uma estação, verifique se sua estação está conectada ao Sevidor no momento."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "Caso o erro persista após este procedimento, entre em contato com nosso suporte via telefone ou CHAT."
                        wc_link_1 = "http://www.empresa.example"
                        wc_link_2 = ""
                        frmInstalaRed.ShowDialog()
                        ' The early Return stops the code below from running. Without it, the
                        ' generic text would replace this message and the dialog would be shown a
                        ' second time.
                        Return True
                    End If
                    ' Both the Portuguese and the English wording of the locked-file message lead
                    ' to this branch.
                    If InStr(wc_mensagem, "O processo não pode acessar o arquivo") <> 0 Or
                        InStr(wc_mensagem, "The process cannot access the file") <> 0 Then
                        wc_mensagem_1 = "Ocorreu um erro ao acessar o arquivo desejado."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "O arquivo pode estar aberto ou você pode não ter permissão para apagá-lo."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "Tente repetir a operação diretamente no Servidor."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "Caso o erro persista após este procedimento, entre em contato com nosso suporte via telefone ou CHAT."
                        wc_link_1 = "http://www.empresa.example"
                        wc_link_2 = ""
                        frmInstalaRed.ShowDialog()
                        Return True
                    End If
                    If InStr(wc_mensagem, "Não foi possível localizar o arquivo") <> 0 Then
                        wc_mensagem_1 = "Não foi possível localizar o arquivo desejado."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "O arquivo que você está acessando não se encontra no local informado."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "Certifique-se que o arquivo está na pasta informada."
                        wc_mensagem_1 = wc_mensagem_1 & vbCrLf & vbCrLf
                        wc_mensagem_1 = wc_mensagem_1 & "Caso o erro persista após este procedimento, entre em contato com nosso suporte via telefone ou CHAT."
                        wc_link_1 = "http://www.empresa.example"
                        wc_link_2 = ""
                        frmInstalaRed.ShowDialog()
                        Return True
                    End If
                    ' This is the fallback for any message not recognised above. The raw error
                    ' text is placed inside the dialog text, between blank lines and before the
                    ' contact text.
                    wc_mensagem_1 = "Não foi possível executar a operação. O erro gerado foi: " & vbCr & vbCr & wc_mensagem & vbCr & vbCr & "Entre em contato com nosso suporte via email (suporte@empresa.example) ou pelo nosso chat (www.empresa.example)."
                    wc_link_1 = "http://www.empresa.example"
                    wc_link_2 = ""
                    frmInstalaRed.ShowDialog()
            End Select
        End If

        Return True
    End Function

    ''' <summary>
    ''' Makes sure dsAux holds an empty table named wc_nometabela and always returns True. An
    ''' existing table keeps its columns and loses only its rows through Clear. A missing table is
    ''' added with no columns, and the loaders below then get its columns from Fill. Example: two
    ''' calls with the same name add the table once, and the second call only empties it.
    ''' </summary>
    Function criar_tabela(ByVal wc_nometabela As String, ByVal dsAux As DataSet) As Boolean

        Dim t As DataTable

        If dsAux.Tables.Contains(wc_nometabela) = True Then
            dsAux.Tables(wc_nometabela).Clear()
            Return True
        End If

        t = New DataTable
        t.TableName = wc_nometabela
        dsAux.Tables.Add(t)

        Return True

    End Function

    ''' <summary>
    ''' Fills the existing DataSet table wc_tabds with every row of wc_tbdb, sorted by wc_order when
    ''' wc_order is not empty. wc_tabds must already be in dsAux, for example after criar_tabela;
    ''' otherwise the Tables lookup yields Nothing and the Rows access throws. The table and order
    ''' names are pasted unquoted into the SQL text, so they must be valid for the database.
    ''' </summary>
    Function carrega_tabela(ByVal wc_tabds As String, ByVal wc_tbdb As String,
                            ByVal wc_order As String,
                            ByVal dsAux As DataSet) As Boolean

        Dim cmAux As New OleDb.OleDbCommand
        Dim adpAux As OleDb.OleDbDataAdapter

        ' Clearing first stops repeated loads from stacking duplicate rows, because Fill appends
        ' to whatever the table already holds.
        dsAux.Tables(wc_tabds).Rows.Clear()

        cmAux.Connection = cn
        If wc_order = "" Then
            cmAux.CommandText = "select * from " & wc_tbdb
        Else
            cmAux.CommandText = "select * from " & wc_tbdb & " order by " & wc_order
        End If
        ' Fill opens the command's connection itself when it is closed and closes it again
        ' afterwards. If the connection is already open, Fill leaves it open.
        adpAux = New OleDb.OleDbDataAdapter(cmAux)
        adpAux.Fill(dsAux.Tables(wc_tabds))

        Return True

    End Function


    ''' <summary>
    ''' Does the same load as carrega_tabela, but on the connection passed in. The order by clause
    ''' is always appended here, so wc_order must not be empty.
    ''' </summary>
    Function carrega_tabela_cn(ByVal wc_tabds As String, ByVal wc_tbdb As String, ByVal wc_order As String, ByVal dsAux As DataSet, ByVal cnPadrao As OleDb.OleDbConnection) As Boolean


        Dim cmAux As New OleDb.OleDbCommand
        Dim adpAux As OleDb.OleDbDataAdapter

        dsAux.Tables(wc_tabds).Rows.Clear()

        cmAux.Connection = cnPadrao
        cmAux.CommandText = "select * from " & wc_tbdb & " order by " & wc_order
        adpAux = New OleDb.OleDbDataAdapter(cmAux)
        adpAux.Fill(dsAux.Tables(wc_tabds))

        Return True

    End Function

    ''' <summary>
    ''' Loads only the rows of wc_tbdb whose column wc_nomecampo equals the integer wn_parametro,
    ''' sorted by wc_order, into the existing table wc_tabds. The value goes through a typed
    ''' parameter, while the column, table and order names are concatenated into the text.
    ''' </summary>
    Function carrega_tabela_pint(ByVal wc_tabds As String, ByVal wc_tbdb As String, ByVal wc_order As String, ByVal dsAux As DataSet, ByVal wc_nomecampo As String, ByVal wn_parametro As Integer) As Boolean

        Dim cmAux As New OleDb.OleDbCommand
        Dim adpAux As OleDb.OleDbDataAdapter

        dsAux.Tables(wc_tabds).Rows.Clear()

        cmAux.Connection = cn
        cmAux.CommandText = "select * from " & wc_tbdb & " where " & wc_nomecampo & "=@parametro order by " & wc_order
        ' OleDb binds parameters by position, so this single parameter fills the one placeholder
        ' in the text.
        cmAux.Parameters.Add("parametro", OleDb.OleDbType.Integer)

        cmAux.Parameters("parametro").Value = wn_parametro
        adpAux = New OleDb.OleDbDataAdapter(cmAux)
        adpAux.Fill(dsAux.Tables(wc_tabds))

        Return True

    End Function

    ''' <summary>
    ''' Works like carrega_tabela_pint, except that the filter value is bound as VarChar.
    ''' wc_parametro is therefore compared as text: a value of '0012' matches only that exact string
    ''' and not '12'.
    ''' </summary>
    Function carrega_tabela_pchar(ByVal wc_tabds As String, ByVal wc_tbdb As String,
                            ByVal wc_order As String,
                            ByVal dsAux As DataSet, ByVal wc_nomecampo As String, ByVal wc_parametro As String) As Boolean

        Dim cmAux As New OleDb.OleDbCommand
        Dim adpAux As OleDb.OleDbDataAdapter

        dsAux.Tables(wc_tabds).Rows.Clear()

        cmAux.Connection = cn
        cmAux.CommandText = "select * from " & wc_tbdb & " where " & wc_nomecampo & "=@parametro order by " & wc_order
        cmAux.Parameters.Add("parametro", OleDb.OleDbType.VarChar)

        cmAux.Parameters("parametro").Value = wc_parametro
        adpAux = New OleDb.OleDbDataAdapter(cmAux)
        adpAux.Fill(dsAux.Tables(wc_tabds))

        Return True

    End Function

    ''' <summary>
    ''' Behaves the same as carrega_tabela_cn: it replaces the rows of wc_tabds with all rows of
    ''' wc_tbdb read through cnPadrao, always ordered by wc_order, so wc_order must not be empty.
    ''' </summary>
    Function carrega_tabela_suporte(ByVal wc_tabds As String, ByVal wc_tbdb As String,
                            ByVal wc_order As String,
                            ByVal dsAux As DataSet, ByVal cnPadrao As OleDb.OleDbConnection) As Boolean

        Dim cmAux As New OleDb.OleDbCommand
        Dim adpAux As OleDb.OleDbDataAdapter

        dsAux.Tables(wc_tabds).Rows.Clear()

        cmAux.Connection = cnPadrao
        cmAux.CommandText = "select * from " & wc_tbdb & " order by " & wc_order
        adpAux = New OleDb.OleDbDataAdapter(cmAux)
        adpAux.Fill(dsAux.Tables(wc_tabds))

        Return True

    End Function

    ''' <summary>
    ''' Does the integer-filtered load of carrega_tabela_pint, but runs it on cnPadrao instead of
    ''' cn. Fill opens and closes cnPadrao only when cnPadrao was closed beforehand.
    ''' </summary>
    Function carrega_tabela_pint_conexao(ByVal wc_tabds As String, ByVal wc_tbdb As String, ByVal wc_order As String, ByVal dsAux As DataSet, ByVal wc_nomecampo As String, ByVal wn_parametro As Integer, ByVal cnPadrao As OleDb.OleDbConnection) As Boolean

        Dim cmAux As New OleDb.OleDbCommand
        Dim adpAux As OleDb.OleDbDataAdapter

        dsAux.Tables(wc_tabds).Rows.Clear()

        cmAux.Connection = cnPadrao
        cmAux.CommandText = "select * from " & wc_tbdb & " where " & wc_nomecampo & "=@parametro order by " & wc_order
        cmAux.Parameters.Add("parametro", OleDb.OleDbType.Integer)

        cmAux.Parameters("parametro").Value = wn_parametro
        adpAux = New OleDb.OleDbDataAdapter(cmAux)
        adpAux.Fill(dsAux.Tables(wc_tabds))

        Return True

    End Function

    ''' <summary>
    ''' Replaces the rows of wc_tabds with the result of the complete SQL text in wc_cm, run on cn.
    ''' Nothing is added to that text, so wc_cm must carry its own filter and ordering.
    ''' </summary>
    Function carrega_tabela_cm(ByVal wc_tabds As String, ByVal wc_tbdb As String,
                        ByVal wc_order As String,
                        ByVal dsAux As DataSet, ByVal wc_cm As String) As Boolean

        Dim cmAux As New OleDb.OleDbCommand
        Dim adpAux As OleDb.OleDbDataAdapter

        dsAux.Tables(wc_tabds).Rows.Clear()

        cmAux.Connection = cn

        cmAux.CommandText = wc_cm

        adpAux = New OleDb.OleDbDataAdapter(cmAux)

        adpAux.Fill(dsAux.Tables(wc_tabds))

        Return True

    End Function


    ''' <summary>
    ''' Removes the old items, then lists the wc_campo value of each row of table wc_tbds in cmbAux,
    ''' in row order. The items are the raw cell values, not strings. The function returns True as
    ''' an Object.
    ''' </summary>
    Function preenche_combo(ByVal cmbAux As System.Windows.Forms.ComboBox, ByVal wc_tbds As String,
                            ByVal wc_campo As String,
                            ByVal dsAux As DataSet) As Object
        Dim wn_i As Integer
        Dim drDadosAux As DataRow

        cmbAux.Items.Clear()
        For wn_i = 0 To dsAux.Tables(wc_tbds).Rows.Count - 1
            drDadosAux = dsAux.Tables(wc_tbds).Rows(wn_i)
            cmbAux.Items.Add(drDadosAux(wc_campo))
        Next

        ' Index 0 is selected only when rows exist, because setting SelectedIndex to 0 on an empty
        ' list throws. Setting it also raises the combo's SelectedIndexChanged event.
        If dsAux.Tables(wc_tbds).Rows.Count > 0 Then
            cmbAux.SelectedIndex = 0
        End If

        preenche_combo = True

    End Function

    ''' <summary>
    ''' Returns the age in whole years as of today. It returns 0 when data_1_menorigual_2 does not
    ''' accept wd_data as on or before today. The year difference is reduced by one when this year's
    ''' anniversary has not yet come, judged by month first and then by day.
    ''' </summary>
    Function calcula_idade(ByVal wd_data As Date) As Integer
        Dim intAux As Integer
        Dim bynAux As Byte

        intAux = -1

        If IsDate(wd_data) Then
            If data_1_menorigual_2(wd_data, Today) = True Then
                ' Example: with a birth month of 8 and day 20, today in month 8 day 15 and a year
                ' difference of 30, bynAux becomes 1 and the age is 29. With today in month 9
                ' instead, bynAux stays 0 and the age is 30.
                bynAux = 0
                If Month(Today) = Month(wd_data) Then
                    If DateAndTime.Day(Today) < DateAndTime.Day(wd_data) Then
                        bynAux = 1
                    End If
                Else
                    If Month(Today) < Month(wd_data) Then
                        bynAux = 1
                    End If
                End If
                intAux = Year(Today) - Year(wd_data) - bynAux
            End If
        End If

        ' -1 marks a rejected date and is turned into 0, so a caller cannot tell a rejected date
        ' from an age of zero.
        If intAux = -1 Then
            intAux = 0
        End If

        Return intAux

    End Function

    ''' <summary>
    ''' Writes the two order values of a move: code wn_codigo2 gets wn_ordem1 and code wn_codigo1
    ''' gets wn_ordem2, in one transaction on the open connection, which it closes.
    ''' </summary>
    Private Sub troca_ordem(ByVal clsAux As OleDb.OleDbCommand, ByVal wn_ordem1 As Integer, ByVal wn_codigo2 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer)
        Dim trAux As OleDb.OleDbTransaction = Nothing
        Try
            ' BeginTransaction needs an open connection; every caller in this module runs abrir_cn
            ' just before calling troca_ordem.
            trAux = cn.BeginTransaction()
            ' The command must be attached to the transaction, because OleDb refuses to execute a
            ' command on a connection with a pending transaction unless the command's Transaction
            ' is set.
            clsAux.Transaction = trAux
            clsAux.Parameters("pOrdem").Value = wn_ordem1
            clsAux.Parameters("pCodigo").Value = wn_codigo2
            clsAux.ExecuteNonQuery()
            clsAux.Parameters("pOrdem").Value = wn_ordem2
            clsAux.Parameters("pCodigo").Value = wn_codigo1
            clsAux.ExecuteNonQuery()
            trAux.Commit()
        Catch
            ' Rolling back undoes the first update when the second one fails, so a failure leaves
            ' both rows as they were. Throw then passes the original exception on to the caller.
            If trAux IsNot Nothing Then trAux.Rollback()
            Throw
        Finally
            ' Finally closes cn on every path, including after the rethrow, so callers must not
            ' expect cn to be open afterwards.
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the order values of the grid's current row and the row above it, records the original
    ''' row index in wn_reg_move and returns True. It returns False with no database change when the
    ''' grid is empty or the first row is current. The grid itself is not changed here, so it shows
    ''' the swap only after it is reloaded. A grid that has rows but no current row throws on
    ''' CurrentRow.Index.
    ''' </summary>
    Function move_para_cima(ByVal dbgAux As System.Windows.Forms.DataGridView, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wc_nometabela As String) As Boolean
        Dim clsAux As OleDb.OleDbCommand
        Dim wn_codigo1, wn_codigo2, wn_ordem1, wn_ordem2 As Integer
        Dim wn_reg_aux As Integer

        If dbgAux.Rows.Count = 0 Then
            Return False
        End If
        If dbgAux.CurrentRow.Index > 0 Then
            wn_reg_aux = dbgAux.CurrentRow.Index
            wn_ordem1 = CInt(dbgAux(wc_campoordem, dbgAux.CurrentRow.Index).Value)
            wn_codigo1 = CInt(dbgAux(wc_campocodigo, dbgAux.CurrentRow.Index).Value)
            wn_ordem2 = CInt(dbgAux(wc_campoordem, dbgAux.CurrentRow.Index - 1).Value)
            wn_codigo2 = CInt(dbgAux(wc_campocodigo, dbgAux.CurrentRow.Index - 1).Value)


            clsAux = New OleDb.OleDbCommand
            ' The table and column names are concatenated into the text. The two values go through
            ' integer parameters that troca_ordem fills in later.
            clsAux.CommandText = "update " & wc_nometabela & " set " & wc_campoordem & "=@pOrdem where " & wc_campocodigo & "=@pCodigo"
            clsAux.Connection = cn
            clsAux.Parameters.Add("pOrdem", OleDb.OleDbType.Integer)
            clsAux.Parameters.Add("PCodigo", OleDb.OleDbType.Integer)

            abrir_cn()
            ' Example: the current row has code 12 and order 5, and the row above has code 7 and
            ' order 4. This sets code 7 to order 5, then code 12 to order 4. The two updates run
            ' in one transaction, one after the other.
            troca_ordem(clsAux, wn_ordem1, wn_codigo2, wn_ordem2, wn_codigo1)

            wn_reg_move = wn_reg_aux
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Mirrors move_para_cima toward the row below and returns False when the last row is current.
    ''' Example: a current row with code 12 and order 5 and a row below with code 9 and order 6 end
    ''' up as code 9 with order 5 and code 12 with order 6.
    ''' </summary>
    Function move_para_baixo(ByVal dbgAux As System.Windows.Forms.DataGridView, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wc_nometabela As String) As Boolean
        Dim clsAux As OleDb.OleDbCommand
        Dim wn_codigo1, wn_codigo2, wn_ordem1, wn_ordem2 As Integer
        Dim wn_reg_aux As Integer

        If dbgAux.Rows.Count = 0 Then
            Return False
        End If
        If dbgAux.CurrentRow.Index < dbgAux.Rows.Count - 1 Then
            wn_reg_aux = dbgAux.CurrentRow.Index
            wn_ordem1 = CInt(dbgAux(wc_campoordem, dbgAux.CurrentRow.Index).Value)
            wn_codigo1 = CInt(dbgAux(wc_campocodigo, dbgAux.CurrentRow.Index).Value)
            wn_ordem2 = CInt(dbgAux(wc_campoordem, dbgAux.CurrentRow.Index + 1).Value)
            wn_codigo2 = CInt(dbgAux(wc_campocodigo, dbgAux.CurrentRow.Index + 1).Value)

            clsAux = New OleDb.OleDbCommand
            clsAux.CommandText = "update " & wc_nometabela & " set " & wc_campoordem & "=@pOrdem where " & wc_campocodigo & "=@pCodigo"
            clsAux.Connection = cn
            clsAux.Parameters.Add("pOrdem", OleDb.OleDbType.Integer)
            clsAux.Parameters.Add("PCodigo", OleDb.OleDbType.Integer)

            abrir_cn()
            troca_ordem(clsAux, wn_ordem1, wn_codigo2, wn_ordem2, wn_codigo1)

            wn_reg_move = wn_reg_aux
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Performs the same swap as move_para_cima, but takes the rows from dsTabela at indexes
    ''' wn_linha and wn_linha - 1, so the DataTable's row order must match the order the user sees.
    ''' The &gt; 0 test also rejects a negative wn_linha. An index past the last row throws.
    ''' </summary>
    Function move_para_cima_dev(ByVal dsTabela As DataTable, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wc_nometabela As String, ByVal wn_linha As Integer) As Boolean
        Dim clsAux As OleDb.OleDbCommand
        Dim wn_codigo1, wn_codigo2, wn_ordem1, wn_ordem2 As Integer
        Dim wn_reg_aux As Integer

        If dsTabela.Rows.Count = 0 Then
            Return False
        End If
        If wn_linha > 0 Then
            wn_reg_aux = wn_linha
            wn_ordem1 = CInt(dsTabela.Rows(wn_linha).Item(wc_campoordem))
            wn_codigo1 = CInt(dsTabela.Rows(wn_linha).Item(wc_campocodigo))
            wn_ordem2 = CInt(dsTabela.Rows(wn_linha - 1).Item(wc_campoordem))
            wn_codigo2 = CInt(dsTabela.Rows(wn_linha - 1).Item(wc_campocodigo))

            clsAux = New OleDb.OleDbCommand
            clsAux.CommandText = "update " & wc_nometabela & " set " & wc_campoordem & "=@pOrdem where " & wc_campocodigo & "=@pCodigo"
            clsAux.Connection = cn
            clsAux.Parameters.Add("pOrdem", OleDb.OleDbType.Integer)
            clsAux.Parameters.Add("PCodigo", OleDb.OleDbType.Integer)

            abrir_cn()
            troca_ordem(clsAux, wn_ordem1, wn_codigo2, wn_ordem2, wn_codigo1)

            wn_reg_move = wn_reg_aux
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' DataTable counterpart of move_para_baixo: it swaps row wn_linha with row wn_linha + 1 and
    ''' returns False when wn_linha is the last index or beyond it.
    ''' </summary>
    Function move_para_baixo_dev(ByVal dsTabela As DataTable, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wc_nometabela As String, ByVal wn_linha As Integer) As Boolean
        Dim clsAux As OleDb.OleDbCommand
        Dim wn_codigo1, wn_codigo2, wn_ordem1, wn_ordem2 As Integer
        Dim wn_reg_aux As Integer

        If dsTabela.Rows.Count = 0 Then
            Return False
        End If
        If wn_linha < dsTabela.Rows.Count - 1 Then
            wn_reg_aux = wn_linha
            wn_ordem1 = CInt(dsTabela.Rows(wn_linha).Item(wc_campoordem))
            wn_codigo1 = CInt(dsTabela.Rows(wn_linha).Item(wc_campocodigo))
            wn_ordem2 = CInt(dsTabela.Rows(wn_linha + 1).Item(wc_campoordem))
            wn_codigo2 = CInt(dsTabela.Rows(wn_linha + 1).Item(wc_campocodigo))

            clsAux = New OleDb.OleDbCommand
            clsAux.CommandText = "update " & wc_nometabela & " set " & wc_campoordem & "=@pOrdem where " & wc_campocodigo & "=@pCodigo"
            clsAux.Connection = cn
            clsAux.Parameters.Add("pOrdem", OleDb.OleDbType.Integer)
            clsAux.Parameters.Add("PCodigo", OleDb.OleDbType.Integer)

            abrir_cn()
            troca_ordem(clsAux, wn_ordem1, wn_codigo2, wn_ordem2, wn_codigo1)

            wn_reg_move = wn_reg_aux
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Counts requests in pen_pedido for the user in stUsuario.CODUSUARIO, writes the counts to two
    ''' buttons on frmInicial and always returns True. wl_abre decides who handles cn. When it is
    ''' True, this function opens and closes cn. When it is False, the caller must already have cn
    ''' open, and cn stays open.
    ''' </summary>
    Function atualizar_pendencias(ByVal wl_abre As Boolean) As Object

        Dim wn_resolver As Integer = 0
        Dim wn_aguardando_retorno As Integer = 0
        Dim wn_replica_aguardando As Integer = 0

        Dim cmdPendencia As New OleDb.OleDbCommand
        Dim cmdPendenciaAguardando As New OleDb.OleDbCommand
        Dim cmdPendenciaReplica As New OleDb.OleDbCommand

        cmdPendencia.Connection = cn
        cmdPendencia.CommandText = ""
        ' Requests addressed to this user with status 1 supply the Resolver count.
        cmdPendencia.CommandText = "select count(chavepedido) as total from pen_pedido where destinatario=@pdestinatario and status=1"
        cmdPendencia.Parameters.Add("pdestinatario", OleDb.OleDbType.Integer)
        cmdPendencia.Parameters.Item("pdestinatario").Value = stUsuario.CODUSUARIO

        cmdPendenciaAguardando.Connection = cn
        cmdPendenciaAguardando.CommandText = ""
        ' Requests this user sent with status 1 supply the Aguardando Retorno text. The replica
        ' count below only sets that button's colour.
        cmdPendenciaAguardando.CommandText = "select count(chavepedido) as total from pen_pedido where remetente=@premetente and status=1"
        cmdPendenciaAguardando.Parameters.Add("premetente", OleDb.OleDbType.Integer)
        cmdPendenciaAguardando.Parameters.Item("premetente").Value = stUsuario.CODUSUARIO

        cmdPendenciaReplica.Connection = cn
        cmdPendenciaReplica.CommandText = "select count(chavepedido) as total from pen_pedido where remetente=@premetente and replica='S'"
        cmdPendenciaReplica.Parameters.Add("premetente", OleDb.OleDbType.Integer)
        cmdPendenciaReplica.Parameters.Item("premetente").Value = stUsuario.CODUSUARIO

        Try
            If wl_abre Then
                abrir_cn()
            End If
            ' ExecuteScalar returns the single count as an Object, which CInt converts to an
            ' Integer.
            wn_resolver = CInt(cmdPendencia.ExecuteScalar)
            wn_aguardando_retorno = CInt(cmdPendenciaAguardando.ExecuteScalar)
            wn_replica_aguardando = CInt(cmdPendenciaReplica.ExecuteScalar)
            If wl_abre Then
                cn.Close()
            End If
            frmInicial.tcmdResolver.Text = "Resolver: " & wn_resolver.ToString
            frmInicial.tcmdAguardando.Text = "Aguardando Retorno: " & wn_aguardando_retorno
            ' Gold highlights a non-zero count, and Transparent clears the colour left by an
            ' earlier refresh.
            If wn_resolver > 0 Then
                frmInicial.tcmdResolver.BackColor = System.Drawing.Color.Gold
            Else
                frmInicial.tcmdResolver.BackColor = System.Drawing.Color.Transparent
            End If

            ' This colour follows wn_replica_aguardando, the count of requests with replica 'S',
            ' not the waiting count shown in the button's text.
            If wn_replica_aguardando > 0 Then
                frmInicial.tcmdAguardando.BackColor = System.Drawing.Color.Gold
            Else
                frmInicial.tcmdAguardando.BackColor = System.Drawing.Color.Transparent
            End If

        Catch ex As Exception
            ' After any failure the button texts and colours stay as they were and nothing is
            ' reported. cn is closed only if this call opened it.
            If wl_abre Then
                cn.Close()
            End If
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Returns True when the typed character is not one of the accepted ones: a digit, backspace
    ''' (code 8), the period (code 46 or '.') or the comma. Char.IsNumber also accepts Unicode
    ''' numeric characters other than 0 to 9. Example: 'a' gives True, while '5' or ',' gives False.
    ''' </summary>
    Function teclas_campo_numerico(ByVal mye As System.Windows.Forms.KeyPressEventArgs) As Boolean
        If Not Char.IsNumber(mye.KeyChar) And Not Convert.ToInt32(mye.KeyChar) = 8 And
            Not Convert.ToInt32(mye.KeyChar) = 46 And mye.KeyChar <> "." And mye.KeyChar <> "," Then
            Return True
        End If
        Return False
    End Function


End Module
