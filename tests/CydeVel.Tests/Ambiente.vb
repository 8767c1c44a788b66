' Test helper: builds a data folder from the schema scripts, upgrades it through the program's own
' chain, and sets up what a user who got past the login and the licence check has (the connections,
' the user, the globals that frmLogin sets). It also answers the program's message boxes and the
' dialogs a test expects, so that modal windows do not stop a test. Nothing in the program calls it.
Imports System.Reflection
Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

Public Module Ambiente

    Public ReadOnly Mensagens As New List(Of String)
    Public ReadOnly Respostas As New Queue(Of DialogResult)
    Private ReadOnly Dialogos As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private WithEvents Relogio As New System.Windows.Forms.Timer With {.Interval = 50}
    Private _modelo As String
    Private ReadOnly Esperando As New Dictionary(Of Form, Date)

    Public ReadOnly Property Raiz As String
        Get
            Return Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", ".."))
        End Get
    End Property

    Private Sub Script(ByVal arquivo As String, ByVal nome As String)
        Dim p As New ProcessStartInfo("sqlite3", """" & arquivo & """") With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using pr As Process = Process.Start(p)
            pr.StandardInput.Write(File.ReadAllText(Path.Combine(Raiz, "src", "schema", nome & ".sql")))
            pr.StandardInput.Close()
            pr.WaitForExit()
            If pr.ExitCode <> 0 Then Throw New Exception("sqlite3 " & nome & " falhou")
        End Using
    End Sub

    ''' The data folder's layout, as ./start makes it: the program spells some folders in two cases.
    Private Function Estrutura() As String
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "cydevel-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        For Each d As String In {"DB", "Suporte", "Documentos", "Imagens", "AssinaturaProdutor", "LogoCorretora"}
            Directory.CreateDirectory(Path.Combine(pasta, d))
        Next
        For Each d As String In {"DB db", "Documentos documentos", "Imagens imagens", "Suporte suporte"}
            Dim p As New ProcessStartInfo("ln", "-s " & d) With {.UseShellExecute = False, .WorkingDirectory = pasta}
            Process.Start(p).WaitForExit()
        Next
        Return pasta
    End Function

    ''' A new data folder with the four databases as a fresh installation has them (version 3.00).
    Public Function PastaNova() As String
        FecharTelas()
        Dim pasta As String = Estrutura()
        Script(Path.Combine(pasta, "db", "sfdb.mdb"), "sfdb")
        Script(Path.Combine(pasta, "suporte", "ceps.mdb"), "ceps")
        Script(Path.Combine(pasta, "suporte", "suporte.mdb"), "suporte")
        Script(Path.Combine(pasta, "conection.mdb"), "conection")
        Return pasta
    End Function

    ''' The program's own default form instances (My.Forms).
    Friend ReadOnly Property Telas As CydeVel.My.MyProject.MyForms
        Get
            Return CydeVel.My.MyProject.Forms
        End Get
    End Property

    ''' Points the program at a folder as frmLogin does for a server machine, and loads the tables
    ''' that procedimentos_entrada loads before the upgrade and the screens.
    Public Sub Conectar(ByVal pasta As String)
        Directory.SetCurrentDirectory(pasta)
        wc_versao = "4.70"
        Telas.frmLogin.define_conexoes(pasta, "S")
        For Each t As String In {"parametros", "controle", "usuarios", "parametros_opcoes"}
            criar_tabela(t, dsParametros)
        Next
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", dsParametros)
        carrega_tabela("controle", "controle", "primeira", dsParametros)
        carrega_tabela("usuarios", "usuarios", "ordem", dsParametros)
        carrega_tabela("parametros_opcoes", "parametros_opcoes", "codigo", dsParametros)
        cn.Close()
    End Sub

    ''' A data folder upgraded to 4.70 by the program's chain (made once, then copied).
    Public Function PastaAtualizada() As String
        If _modelo Is Nothing Then
            Dim m As String = PastaNova()
            Conectar(m)
            If Not Telas.frmAtualizacao.atualiza_versao() Then Throw New Exception("a atualização da base falhou")
            ' The registration number, as frmRegistro stores it on the first access.
            Dim r As frmRegistro = Telas.frmRegistro
            r.Show()
            r.txtRegistro.Text = "1300000170"
            r.cmdConfirma.PerformClick()
            _modelo = m
        End If
        FecharTelas()
        Dim pasta As String = Estrutura()
        For Each f As String In {"db/sfdb.mdb", "suporte/ceps.mdb", "suporte/suporte.mdb", "conection.mdb"}
            File.Copy(Path.Combine(_modelo, f), Path.Combine(pasta, f))
        Next
        Return pasta
    End Function

    ''' What a user who passed the login and the licence check has, on an upgraded folder: the
    ''' connections, the administrator as the user, and the globals that frmLogin sets.
    Public Function Entrar() As String
        Dim pasta As String = PastaAtualizada()
        Conectar(pasta)
        If Not valida_usuario(1, "1234") Then Throw New Exception("o administrador não entrou")
        wn_widthform = Screen.PrimaryScreen.WorkingArea.Width - 40
        wn_heightform = Screen.PrimaryScreen.WorkingArea.Height - 40
        Mensagens.Clear()
        Respostas.Clear()
        Dialogos.Clear()
        Relogio.Start()
        RemoveHandler Application.ThreadException, AddressOf Falha
        AddHandler Application.ThreadException, AddressOf Falha
        Return pasta
    End Function

    ''' An exception that a form lets escape (from its Load, say) goes into Mensagens. Mono's own
    ''' handling of it disposes the dialog before its loop runs and loses the open windows from
    ''' Application.OpenForms, so that no dialog is answered and the test waits for ever.
    Private Sub Falha(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        Mensagens.Add("(erro: " & e.Exception.Message & ")")
    End Sub

    ''' Closes what earlier tests left open, so that each test starts from no open screen.
    Public Sub FecharTelas()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' Enters (see Entrar) and opens frmInicial, the program's main screen, as the login does.
    Public Function AbrirInicial() As frmInicial
        Entrar()
        Dim f As frmInicial = Telas.frmInicial
        f.Show()
        Ocioso()
        Return f
    End Function

    ''' Picks the item of that tag in one of the program's menu lists and clicks it, as the user does.
    Public Sub Escolher(ByVal lista As ListView, ByVal tag As String)
        For Each it As ListViewItem In lista.Items
            it.Selected = (CStr(it.Tag) = tag)
        Next
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Ocioso()
    End Sub

    ''' One value read from the main database (the connection is left as it was found).
    Public Function Valor(ByVal sql As String) As Object
        Dim c As Common.DbCommand = CType(cn, Common.DbConnection).CreateCommand()
        c.CommandText = sql
        Dim aberta As Boolean = cn.State = ConnectionState.Open
        If Not aberta Then cn.Open()
        Try
            Return c.ExecuteScalar()
        Finally
            If Not aberta Then cn.Close()
        End Try
    End Function

    ''' What the desktop's opener (or the program of that name) was handed while acao ran: it stands on
    ''' the PATH and writes its arguments into aberto.txt (Nothing when it was not started).
    Public Function Aberto(ByVal acao As Action, Optional ByVal programa As String = "xdg-open") As String
        Dim bin As String = Path.Combine(CurDir(), "bin")
        Directory.CreateDirectory(bin)
        File.Delete("aberto.txt")
        File.WriteAllText(Path.Combine(bin, programa), "#!/bin/sh" & vbLf & "echo ""$@"" > aberto.txt" & vbLf)
        Process.Start(New ProcessStartInfo("chmod", "+x bin/" & programa) With {.UseShellExecute = False}).WaitForExit()
        Dim caminho As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & ":" & caminho)
        Try
            acao()
        Finally
            Environment.SetEnvironmentVariable("PATH", caminho)
        End Try
        For i As Integer = 1 To 50
            If File.Exists("aberto.txt") AndAlso File.ReadAllText("aberto.txt") <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(File.Exists("aberto.txt"), File.ReadAllText("aberto.txt").Trim(), Nothing)
    End Function

    ''' Lets the program's message loop run, as between a user's actions (its Idle work included).
    Public Sub Ocioso()
        Application.DoEvents()
        Application.RaiseIdle(EventArgs.Empty)
    End Sub

    ''' Runs acao on the next form of that name that opens (a modal dialog the test expects).
    Public Sub AoAbrir(ByVal nome As String, ByVal acao As Action(Of Form))
        Dialogos.Add(New KeyValuePair(Of String, Action(Of Form))(nome, acao))
        Relogio.Start()
    End Sub

    Private Sub Relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Relogio.Tick
        ' Only the last modal window shown waits for an answer; one under it waits for that one,
        ' however long a slow machine takes.
        Dim topo As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Modal)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Mensagens.Add(CStr(campo.GetValue(f)))
                f.DialogResult = If(Respostas.Count > 0, Respostas.Dequeue(), DialogResult.OK)
                Exit For
            End If
            Dim i As Integer = Dialogos.FindIndex(Function(d) d.Key = f.Name)
            If i >= 0 Then
                Dim acao As Action(Of Form) = Dialogos(i).Value
                Dialogos.RemoveAt(i)
                ' Run from the dialog's own message loop, not inside Tick, so that the timer goes on
                ' answering the message boxes that the action raises.
                f.BeginInvoke(acao, f)
                Exit For
            End If
            ' A modal window that no test expects is closed after a while, so that the test fails
            ' instead of waiting for ever; its name goes into Mensagens.
            If f.Modal AndAlso f IsNot topo Then Esperando.Remove(f)
            If f Is topo Then
                If Not Esperando.ContainsKey(f) Then Esperando(f) = Now
                If Now.Subtract(Esperando(f)).TotalSeconds > 3 Then
                    Esperando.Remove(f)
                    Mensagens.Add("(janela não esperada: " & f.Name & ")")
                    f.Close()
                    Exit For
                End If
            End If
        Next
    End Sub

End Module
