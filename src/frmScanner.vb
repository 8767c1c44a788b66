' Scans a document through a TWAIN source, previews it, and stores it as a row in the digital
' table plus a file named after that row's generated key. Load calls carrega_combos, which fills
' the document-type lookup and sets wc_prefixoarq from the shared origin wn_digitalorigem.
' cmdScanner_Click then runs ScanWithUI to fill pictureBox1. cmdSalvar_Click needs that image. It
' inserts the row, reads the new key, builds the file name from prefix, key and extension, and
' saves the file. If saving fails after the insert, it deletes the row again.
Imports System.Data.OleDb
Imports Vintasoft.Twain
Public Class frmScanner
    ''' <summary>
    ''' File-name prefix taken from the origin; it stays empty for any origin that carrega_combos
    ''' does not match.
    ''' </summary>
    Public wc_prefixoarq As String = ""
    Public Sub New()


        Dim registro As TwainGlobalSettings

        ' Registration runs before InitializeComponent and before VsTwain1 is created.
        registro = New Vintasoft.Twain.TwainGlobalSettings()
        registro.Register("USUARIO LICENCIADO", "licenca@empresa.example", "YOUR_VINTASOFT_REGISTRATION_KEY")

        'Inicializa o componente aqui
        InitializeComponent()

        ' Replaces whatever VsTwain1 the designer code assigned with a fresh component instance.
        VsTwain1 = New VSTwain()

    End Sub
    Private Sub frmScanner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbTipoImagem.SelectedIndex = 0
        cmbQualidade.SelectedIndex = 0
        txtDescricao.Text = ""

        fraDoc.Enabled = True
        fraConfiguracao.Enabled = True
        Me.pictureBox1.Image = Nothing

        carrega_combos()

    End Sub

    ''' <summary>
    ''' Requires Fill to return at least one row, because the first row's codigo becomes the
    ''' lookup's initial selection. For example, an origin of 1 gives prefix "G", and so a file name
    ''' beginning with "G".
    ''' </summary>
    Public Function carrega_combos()
        Digital_docTableAdapter.Connection = cn
        Digital_docTableAdapter.Fill(DsDigital1.digital_doc, wn_digitalorigem)
        LookUpEdit1.EditValue = DsDigital1.digital_doc.Rows(0).Item("codigo")

        Select Case wn_digitalorigem
            Case 1
                wc_prefixoarq = "G"
            Case 2
                wc_prefixoarq = "S"
            Case 30 To 32
                wc_prefixoarq = "C"
            Case 4
                wc_prefixoarq = "P"
            Case 5
                wc_prefixoarq = "X"
            Case 6
                wc_prefixoarq = "Z"
            Case 7
                wc_prefixoarq = "R"
        End Select

        Return True

    End Function

    ''' <summary>
    ''' The frames are disabled so that quality and type cannot change while the TWAIN dialog is
    ''' open; ScanWithUI enables them again.
    ''' </summary>
    Private Sub cmdScanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScanner.Click
        fraDoc.Enabled = False
        fraConfiguracao.Enabled = False
        Me.ScanWithUI()

    End Sub

    Public Sub ScanWithUI()
        ' Set as your company name (used in the TWAIN dialog)
        VsTwain1.AppProductName = "MyTwainApplication"

        Try

            VsTwain1.StartDevice()

            ' Select a source
            VsTwain1.SelectSource()

            ' Determine if we will use the built-in GUI.
            VsTwain1.ShowUI = True

            VsTwain1.OpenDataSource()

            ' Get the page in inches (versus the standard modifier of pixels)
            VsTwain1.UnitOfMeasure = UnitOfMeasure.Inches

            ' Quality index to resolution: 0 gives 150, 1 gives 100, 2 gives 300, all per inch
            ' because of the unit set just above.
            Select Case cmbQualidade.SelectedIndex
                Case 0 : VsTwain1.Resolution = 150
                Case 1 : VsTwain1.Resolution = 100
                Case 2 : VsTwain1.Resolution = 300
            End Select

            Select Case cmbTipoImagem.SelectedIndex
                Case 0 : VsTwain1.FileFormat = FileFormat.Gif
                Case 1 : VsTwain1.FileFormat = FileFormat.Jpeg
                Case 2 : VsTwain1.FileFormat = FileFormat.Pdf
            End Select

            ' Each acquired page replaces the preview and disposes the previous bitmap, so after a
            ' multi-page scan only the last page is shown.
            Do While VsTwain1.AcquireModal

                If (Not Me.pictureBox1.Image Is Nothing) Then
                    Me.pictureBox1.Image.Dispose()
                    Me.pictureBox1.Image = Nothing
                End If

                'mostra o que foi scaneado.
                Me.pictureBox1.Image = VsTwain1.GetCurrentImage

            Loop

        Catch ex1 As TwainException
            mensagem("Falha ao executar o programa do Scanner. Para utilizar esta rotina é necessário que um Scanner esteja instalado e funcionando neste computador.")
        Catch ex2 As ImagingException
            mensagem("Falha ao executar o programa do Scanner. Para utilizar esta rotina é necessário que um Scanner esteja instalado e funcionando neste computador.")
        Finally
            ' The source closes whether acquisition succeeded or raised one of the two caught
            ' exceptions.
            VsTwain1.CloseDataSource()
        End Try

        fraDoc.Enabled = True
        fraConfiguracao.Enabled = True

    End Sub


    Private Sub frmScanner_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Runs whenever the form is disposed, including after a successful save and after
        ' cancelling.
        VsTwain1.StopDevice()
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then Me.Dispose()
    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click

        'verifica se existe uma imagem para ser salva
        If Me.pictureBox1.Image Is Nothing Then
            mensagem("Scanneie o documento antes de salvar.")
            Exit Sub
        End If

        Dim xcmd, ycmd As OleDbCommand
        Dim dtr As OleDbDataReader
        Dim wc_extensao, wc_seq, wc_nomearquivo, wc_caminho As String

        xcmd = New OleDbCommand
        xcmd.CommandText = "insert into digital (chaveextensao,extensaodesconhecida,origem,codorigem,descricao,data,coddoc) values (@pchaveextensao,@pextensaodesconhecida,@porigem,@pcodorigem,@pdescricao,@pdata,@pcoddoc)"
        xcmd.Connection = cn
        ' OleDb binds parameters by position, so they are added in the same order as the
        ' placeholders in the insert text.
        xcmd.Parameters.Add("pchaveextensao", OleDbType.Integer)
        xcmd.Parameters.Add("pextensaodesconhecida", OleDbType.VarChar)
        xcmd.Parameters.Add("porigem", OleDbType.Integer)
        xcmd.Parameters.Add("pcodorigem", OleDbType.Integer)
        xcmd.Parameters.Add("pdescricao", OleDbType.VarChar)
        xcmd.Parameters.Add("pdata", OleDbType.Date)
        xcmd.Parameters.Add("pcoddoc", OleDbType.Integer)

        ' Uses the same combo index as the file format chosen in ScanWithUI, so the stored key
        ' matches the saved type.
        Select Case cmbTipoImagem.SelectedIndex
            Case 0
                xcmd.Parameters("pchaveextensao").Value = 13
            Case 1
                xcmd.Parameters("pchaveextensao").Value = 11
            Case 2
                xcmd.Parameters("pchaveextensao").Value = 5
        End Select

        xcmd.Parameters("pextensaodesconhecida").Value = ""
        xcmd.Parameters("porigem").Value = wn_digitalorigem
        xcmd.Parameters("pcodorigem").Value = wn_digitalcodorigem
        xcmd.Parameters("pdescricao").Value = txtDescricao.Text
        xcmd.Parameters("pdata").Value = Today
        xcmd.Parameters("pcoddoc").Value = LookUpEdit1.EditValue

        ycmd = New OleDbCommand
        ' Executed after the insert on the same connection, and the key generated by that insert
        ' names the file.
        ycmd.CommandText = "select @@IDENTITY"
        ycmd.Connection = cn

        wc_caminho = ""
        wc_extensao = ""
        ' GIF and JPG files go under imagens and PDF files under documentos, both beneath
        ' wc_curdir.
        Select Case cmbTipoImagem.SelectedIndex
            Case 0
                wc_extensao = "GIF"
                wc_caminho = wc_curdir & "\imagens\"
            Case 1
                wc_extensao = "JPG"
                wc_caminho = wc_curdir & "\imagens\"
            Case 2
                wc_extensao = "PDF"
                wc_caminho = wc_curdir & "\documentos\"
        End Select

        ' The default "00000000" marks that no key was read; the Catch block relies on it.
        wc_seq = "00000000"
        wc_nomearquivo = "erro.txt"

        Try
            abrir_cn()

            xcmd.ExecuteNonQuery()
            dtr = ycmd.ExecuteReader

            If dtr.Read Then
                wc_seq = strzeron(dtr.GetInt32(0), 8)
            End If

            dtr.Close()
            ' The row is already inserted at this point, so a failure in SaveImage removes that
            ' digital row again in the Catch below.
            cn.Close()

            wc_nomearquivo = wc_prefixoarq & wc_seq & "." & wc_extensao

            ' Saves the acquired image at index 0 through the TWAIN component, not the bitmap in
            ' pictureBox1.
            VsTwain1.SaveImage(0, wc_caminho & wc_nomearquivo)
            ' Set only after the file is written, so the caller can tell a completed save from a
            ' cancel.
            wl_confirma = True

            Me.Dispose()

        Catch ex As Exception
            ' A changed sequence means the insert succeeded and its key is known, so only then is
            ' the orphan row removed. If the insert itself failed, there is nothing to delete.
            If wc_seq <> "00000000" Then
                ycmd.CommandText = "delete from digital where chave=@pchave"
                ycmd.Parameters.Add("pchave", OleDbType.Integer)
                ycmd.Parameters("pchave").Value = CInt(wc_seq)
                abrir_cn()
                ycmd.ExecuteNonQuery()
                cn.Close()
            End If
            mensagem("Falha ao salvar o arquivo. " & ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads wc_formhelp to choose the help for this form.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
