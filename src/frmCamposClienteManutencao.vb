' Edits one customer-field definition in apoiocamposcliente: its description, person type (F, J or
' A) and value type (T or D). The shared flag wc_auxoperacao decides the mode: "I" inserts and "A"
' alters. In alter mode, load reads the row selected in frmCamposCliente's grid and keeps its code
' in wn_codigo. It then locks the type frame and the unchecked person options if any camposcliente
' row already uses the field, or if that check fails. Confirm trims and requires a description,
' rejects a description held by another code, then writes inside a transaction, and on success
' sets wl_confirmanivel2 and disposes the form.
Imports System.Data.OleDb

Public Class frmCamposClienteManutencao
    ''' <summary>
    ''' Code of the row being altered. It stays 0 on insert and serves both to exclude the row
    ''' itself from the duplicate check and as the update key.
    ''' </summary>
    Dim wn_codigo As Integer
    Private Sub frmCamposClienteManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtDescricao.Text = ""
        optPF.Checked = True
        optTexto.Checked = True
        'Permite alterar o cmbtabela para alterações
        fraTipo.Enabled = True
        optPF.Enabled = True
        optPJ.Enabled = True

        ' Only "A" loads the grid row; any other mode keeps the defaults set above.
        If wc_auxoperacao = "A" Then
            Dim dr As DataRow
            dr = frmCamposCliente.DsetCliente.apoiocamposcliente.Rows(Rotinas.wn_linhadev(frmCamposCliente.GridView1))
            wn_codigo = dr("codigo")
            txtDescricao.Text = dr("descricao")
            ' A pessoa or tipo letter outside the listed cases leaves the defaults (PF, Texto)
            ' checked.
            Select Case dr("pessoa")
                Case "F"
                    optPF.Checked = True
                Case "J"
                    optPJ.Checked = True
                Case "A"
                    optAmbas.Checked = True
            End Select
            Select Case dr("tipo")
                Case "T"
                    optTexto.Checked = True
                Case "D"
                    optData.Checked = True
            End Select
            Dim cmd As New OleDbCommand
            Dim dtr As OleDbDataReader
            Dim ex As Exception
            'Bloqueia alteração do Tipo de Pessoa e Variável
            cmd.Connection = cn
            cmd.CommandText = "select top 1 chave from camposcliente where codcampo=@pcodcampo"
            cmd.Parameters.Add("pcodcampo", OleDbType.Integer)
            cmd.Parameters("pcodcampo").Value = dr("codigo")
            Try
                abrir_cn()
                dtr = cmd.ExecuteReader
                ' A row found means values already exist for this field, so its type and person
                ' may no longer change.
                If dtr.Read Then
                    'Permite apenas alterar o cmbtabela para inclusões
                    fraTipo.Enabled = False
                    ' Each option stays enabled only if it is the checked one.
                    optPF.Enabled = optPF.Checked
                    optPJ.Enabled = optPJ.Checked
                End If
                dtr.Close()
                cn.Close()
            Catch ex
                ' On failure the same lock is applied, so a failed check never leaves the options
                ' editable.
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
                'Permite apenas alterar o cmbtabela para inclusões
                fraTipo.Enabled = False
                optPF.Enabled = optPF.Checked
                optPJ.Enabled = optPJ.Checked
            End Try
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        ' Closes the form without saving anything.
        Me.Dispose()

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        'Tratamentos de controle
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Descrição deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim cmd As OleDbCommand
        Dim dtr As OleDbDataReader
        Dim wl_existe As Boolean = False
        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select codigo from apoiocamposcliente where descricao=@pdescricao and codigo<>@pcodigo"
        cmd.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmd.Parameters.Add("pcodigo", OleDbType.Integer)

        cmd.Parameters("pdescricao").Value = txtDescricao.Text
        ' On insert, 0 excludes no code, so any row with the same description counts. When
        ' altering code 7 to a description already held by code 3, the check finds code 3 and
        ' stops.
        If wc_auxoperacao = "I" Then
            cmd.Parameters("pcodigo").Value = 0
        Else
            cmd.Parameters("pcodigo").Value = wn_codigo
        End If
        Dim ex As Exception
        Try
            abrir_cn()
            dtr = cmd.ExecuteReader
            If dtr.Read() Then
                wl_existe = True
            End If
            dtr.Close()
            ' The connection is closed before the message, so the early exit leaves it closed.
            cn.Close()
            If wl_existe Then
                mensagem("Nome do Campo: " & txtDescricao.Text & " já cadastrado.")
                Exit Sub
            End If

        Catch ex
            erro_comum()
            Exit Sub
        End Try
        'fim tratamentos
        cmd = New OleDbCommand
        cmd.Connection = cn
        ' Insert sets excluir to 'S'; update changes only the row keyed by codigo.
        If wc_auxoperacao = "I" Then
            cmd.CommandText = "insert into apoiocamposcliente (descricao,tipo,pessoa,excluir) values (@pDescricao,@pTipoVariavel,@pPessoa,'S')"
        Else
            cmd.CommandText = "update apoiocamposcliente set descricao=@pDescricao,tipo=@pTipoVariavel,pessoa=@pPessoa where codigo=@pCodigo"
        End If

        cmd.Parameters.Add("pDescricao", OleDbType.VarChar)
        cmd.Parameters.Add("pTipoVariavel", OleDbType.Char)
        cmd.Parameters.Add("pPessoa", OleDbType.Char)
        ' pCodigo is added last to match its place in the update text, because OleDb binds
        ' parameters by position, not by name.
        If wc_auxoperacao = "A" Then
            cmd.Parameters.Add("pCodigo", OleDbType.Integer)
            cmd.Parameters("pCodigo").Value = wn_codigo
        End If
        cmd.Parameters("pDescricao").Value = txtDescricao.Text
        If optTexto.Checked = True Then
            cmd.Parameters("pTipoVariavel").Value = "T"
        Else
            cmd.Parameters("pTipoVariavel").Value = "D"
        End If

        ' Select Case True takes the first checked person option.
        Select Case True
            Case optPF.Checked
                cmd.Parameters("pPessoa").Value = "F"
            Case optPJ.Checked
                cmd.Parameters("pPessoa").Value = "J"
            Case optAmbas.Checked
                cmd.Parameters("pPessoa").Value = "A"
        End Select
        'Adicionado saveid e ordenação padrão em ordem = código
        'na inclusão se atribui a ordem o próprio codigo gerado
        Dim cmdid, cmdupdordem As OleDbCommand
        cmdid = New OleDbCommand
        cmdid.Connection = cn
        cmdid.CommandText = "select top 1 codigo from apoiocamposcliente order by codigo desc"
        cmdupdordem = New OleDbCommand
        cmdupdordem.Connection = cn
        cmdupdordem.CommandText = "update apoiocamposcliente set ordem=@pcodigo where codigo=@pcodigo"
        cmdupdordem.Parameters.Add("pcodigo", OleDbType.Integer)
        Try
            ' BeginTransaction needs an open connection, so the connection is opened first; all
            ' three commands then join the same transaction.
            abrir_cn()
        Catch ex
            erro_comum()
            Exit Sub
        End Try
        Dim tran As OleDb.OleDbTransaction = cn.BeginTransaction()
        cmd.Transaction = tran
        cmdupdordem.Transaction = tran
        cmdid.Transaction = tran
        Try
            cmd.ExecuteNonQuery()
            If wc_auxoperacao = "I" Then
                'Atribuição da ordem equivalente ao codigo
                cmdupdordem.Parameters("pcodigo").Value = cmdid.ExecuteScalar()
                cmdupdordem.ExecuteNonQuery()
            End If
            tran.Commit()
            cn.Close()
            ' Tells the calling form that a change was saved.
            wl_confirmanivel2 = True
            Me.Dispose()
        Catch ex
            ' Nothing is committed here and the form stays open.
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name to frmHelp through the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
