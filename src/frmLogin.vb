''' <summary>
''' Starts a session: it finds the data folder, sets the shared connection strings, lists the users,
''' checks the password, records the last login and opens the main form. The folder is read from
''' nomepasta in conection.mdb in the current directory. If db\sfdb.mdb exists there, the machine
''' counts as server ("S") when that folder is the current directory and as station ("E") otherwise;
''' if not, frmLocal decides. define_conexoes must run before carrega_usuarios, because the user
''' list is read through cn. A server keeps the last login in parametros, and a station keeps it in
''' conection.mdb's tabela.
''' </summary>
Public Class frmLogin
    Dim dtUsuarios As New DataTable

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reabilita_formularios()
        wc_versao = "4.70"
        wl_demo = False
        lblVersao.Text = "Versão " & wc_versao
        ' If no folder is settled, the form closes before any user query runs.
        If Not conecta_pasta() Then
            Me.Close()
            Exit Sub
        End If
        Try
            carrega_usuarios()
        Catch ex As Exception
            mensagem_erro(ex.Message, 0)
            Me.Close()
        End Try
    End Sub

    Private Sub frmLogin_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtSenha.Focus()
    End Sub

    Function conecta_pasta() As Boolean
        Dim wc_pasta As String = ""
        Dim cmd As New OleDb.OleDbCommand
        cnConection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CurDir() & "\conection.mdb"
        cmd.Connection = cnConection
        cmd.CommandText = "select nomepasta from tabela"
        Try
            cnConection.Open()
            ' Convert.ToString yields an empty string for both a missing row and a DBNull. Either
            ' case falls through to the frmLocal choice below.
            wc_pasta = Trim(Convert.ToString(cmd.ExecuteScalar()))
            cnConection.Close()
        Catch ex As Exception
            If cnConection.State = ConnectionState.Open Then cnConection.Close()
            mensagem("Não foi possível acessar o arquivo " & CurDir() & "\conection.mdb.")
            Return False
        End Try

        If wc_pasta <> "" AndAlso New IO.FileInfo(wc_pasta & "\db\sfdb.mdb").Exists Then
            ' Both paths are expanded by GetFullPath and compared case-insensitively, so "c:\app"
            ' and "C:\App" match and the machine is treated as server.
            If String.Compare(IO.Path.GetFullPath(wc_pasta), IO.Path.GetFullPath(CurDir()), True) = 0 Then
                define_conexoes(wc_pasta, "S")
            Else
                define_conexoes(wc_pasta, "E")
            End If
            Return True
        End If

        'pasta do servidor não encontrada: escolher a forma de acesso
        wl_confirma = False
        frmLocal.ShowDialog()
        Me.Enabled = True 'Close is ignored on a disabled form (Mono, see reabilita_formularios)
        Return wl_confirma
    End Function

    ''' <summary>
    ''' Every database path is built from wc_pasta. cn and cnPendencias are separate connections to
    ''' the same db\sfdb.mdb, and the CEP and support databases sit under suporte. cnConection
    ''' always stays in the current directory. The function also records the machine type and folder
    ''' in globals and always returns True.
    ''' </summary>
    Public Function define_conexoes(ByVal wc_pasta As String, ByVal wc_tipo As String) As Boolean
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<MAIN_DB_PASSWORD>;Data Source=" & wc_pasta & "\db\sfdb.mdb"
        cnCEP.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<CEP_DB_PASSWORD>;Data Source=" & wc_pasta & "\suporte\ceps.mdb"
        cnSuporte.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<SUPPORT_DB_PASSWORD>;Data Source=" & wc_pasta & "\suporte\suporte.mdb"
        cnPendencias.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<MAIN_DB_PASSWORD>;Data Source=" & wc_pasta & "\db\sfdb.mdb"
        cnConection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CurDir() & "\conection.mdb"
        wc_tipodemaquina = wc_tipo
        wc_curdir = wc_pasta
        wc_pathfile_ldb = wc_pasta & "\db\sfdb.ldb" ' Jet's lock file, present while sfdb.mdb is open somewhere
        Return True
    End Function

    Function carrega_usuarios() As Boolean
        Dim cm As New OleDb.OleDbCommand
        ' A station reads usuariologin from its local conection.mdb, so each station remembers its
        ' own last user. A server reads it from parametros in the main database.
        cm.Connection = IIf(wc_tipodemaquina = "S", cn, cnConection)
        cm.CommandText = IIf(wc_tipodemaquina = "S", "select usuariologin from parametros", "select usuariologin from tabela")
        cm.Connection.Open()
        ' Val turns an empty or non-numeric value into 0, so a missing record preselects no user
        ' unless one has code 0.
        wn_ultimologin = Val(Convert.ToString(cm.ExecuteScalar()))
        cm.Connection.Close()

        cm = New OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select codusuario,nomeusuario from usuarios order by nomeusuario"
        Dim da As New OleDb.OleDbDataAdapter(cm)
        ' The combo items are added in table order, so a combo index is also a row index into
        ' dtUsuarios; cmdConfirma relies on this to get the user code.
        dtUsuarios.Rows.Clear()
        da.Fill(dtUsuarios)
        cmbUsuario.Items.Clear()
        For Each dr As DataRow In dtUsuarios.Rows
            cmbUsuario.Items.Add(Trim(dr("nomeusuario").ToString))
            If dr("codusuario") = wn_ultimologin Then cmbUsuario.SelectedIndex = cmbUsuario.Items.Count - 1
        Next
        If cmbUsuario.SelectedIndex < 0 And cmbUsuario.Items.Count > 0 Then cmbUsuario.SelectedIndex = 0
        Return True
    End Function

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If cmbUsuario.SelectedIndex < 0 Then
            mensagem("Selecione o Usuário.")
            cmbUsuario.Focus()
            Exit Sub
        End If
        Dim wn_codusuario As Integer = dtUsuarios.Rows(cmbUsuario.SelectedIndex)("codusuario")
        If Not valida_usuario(wn_codusuario, txtSenha.Text) Then
            mensagem("Senha incorreta.")
            txtSenha.SelectAll()
            txtSenha.Focus()
            Exit Sub
        End If
        ' These sizes are the screen working area minus 40 pixels, kept in globals for later
        ' forms; frmMalaAniversario takes its height from wn_heightform.
        wn_widthform = Screen.PrimaryScreen.WorkingArea.Width - 40
        wn_heightform = Screen.PrimaryScreen.WorkingArea.Height - 40

        Dim cm As New OleDb.OleDbCommand
        cm.Connection = IIf(wc_tipodemaquina = "S", cn, cnConection)
        cm.CommandText = IIf(wc_tipodemaquina = "S", "update parametros set usuariologin=@pusuariologin", "update tabela set usuariologin=@pusuariologin")
        cm.Parameters.Add("pusuariologin", OleDb.OleDbType.Integer)
        cm.Parameters("pusuariologin").Value = wn_codusuario
        Dim wl_entrada As Boolean = False
        Try
            cm.Connection.Open()
            cm.ExecuteNonQuery()
            cm.Connection.Close()
            ' Entry procedures run only after the last-login update succeeds. Any exception leaves
            ' wl_entrada False, and the login form then closes.
            wl_entrada = procedimentos_entrada()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            mensagem_erro(ex.Message, 0)
        End Try
        Me.Enabled = True
        If Not wl_entrada Then
            Me.Close()
            Exit Sub
        End If
        abre_inicial()
    End Sub

    'closing frmInicial (FormClosed, or Dispose as tcmdSair does) closes this main form and ends the program
    Sub abre_inicial()
        Me.Hide()
        ' The handler is attached before Show, so disposing frmInicial always reaches
        ' frmInicial_Disposed.
        AddHandler frmInicial.Disposed, AddressOf frmInicial_Disposed
        frmInicial.Show()
        ' the backup reminder (option 70), when the last backup is older than today
        If confere_parametros_opcoes(70, True) = "S" AndAlso IsDate(dsParametros.Tables("parametros").Rows(0).Item("databackup")) AndAlso dsParametros.Tables("parametros").Rows(0).Item("databackup") < Today Then frmAvisoBackup.ShowDialog()
        ' frmConfiguraAgenda's "open the agenda when the program starts"
        If stUsuario.AUTOAGENDA = "S" Then frmInicial.cmdAgenda.PerformClick()
    End Sub

    Private Sub frmInicial_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The IsDisposed check keeps an already disposed login form from being closed a second
        ' time.
        If Not Me.IsDisposed Then Me.Close()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Close()
    End Sub

    Private Sub txtSenha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSenha.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' Marking the key handled stops the text box from processing Enter itself before the
            ' confirm click runs.
            e.Handled = True
            cmdConfirma.PerformClick()
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
