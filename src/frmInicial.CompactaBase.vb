Partial Public Class frmInicial

    ' Item "lstCompactar" of the maintenance list (the other items are handled in lstManutencao_MouseClick).
    Private Sub lstCompactar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstManutencao.MouseClick
        If item_clicado(lstManutencao) <> "lstCompactar" Then Exit Sub
        If Not Libera_Acesso(50, 30) Then Exit Sub
        compacta_base()
    End Sub

    ''' <summary>
    ''' Returns False when the user declines or any step throws, and True only after the compacted
    ''' copy has replaced sfdb.mdb.
    ''' </summary>
    Function compacta_base() As Boolean
        If MsgBox("O banco de dados será compactado. Todas as estações devem estar fora do sistema durante a operação. Confirma operação ?", MsgBoxStyle.YesNo, "Compactar") = MsgBoxResult.No Then
            Return False
        End If
        ' Jet compacts into a new file, which then replaces the database.
        Dim wc_compactado As String = wc_curdir & "\db\compactado.mdb"
        ' Stays 0 when sfdb.mdb is missing, which later drops the size part from the message.
        Dim wn_antes As Long = 0
        Dim arq As New System.IO.FileInfo(wc_curdir & "\db\sfdb.mdb")
        If arq.Exists Then wn_antes = arq.Length
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The connection is closed first because Jet cannot compact a database this connection
            ' still holds open.
            If cn.State = ConnectionState.Open Then cn.Close()
            ' Jet refuses to compact into an existing file, so a leftover copy is removed first.
            If System.IO.File.Exists(wc_compactado) Then System.IO.File.Delete(wc_compactado)
            Dim jro As Object = CreateObject("JRO.JetEngine")
            jro.CompactDatabase(cn.ConnectionString, Replace(cn.ConnectionString, "\db\sfdb.mdb", "\db\compactado.mdb"))
            ' Reached only when compaction succeeded, since an exception jumps to Catch before the
            ' original is deleted.
            System.IO.File.Delete(wc_curdir & "\db\sfdb.mdb")
            System.IO.File.Move(wc_compactado, wc_curdir & "\db\sfdb.mdb")
            Me.Cursor = Cursors.Default
            ' FileInfo caches its length, so without Refresh the old size would be shown. Example:
            ' 2,048,000 bytes divided by 1024 shows as 2,000 KB.
            arq.Refresh()
            mensagem("Banco de dados compactado." & IIf(wn_antes > 0 And arq.Exists, " Tamanho: de " & Format(wn_antes / 1024, "#,##0") & " KB para " & Format(arq.Length / 1024, "#,##0") & " KB.", ""))
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            mensagem_erro(ex.Message, 0)
            Return False
        End Try
        Return True
    End Function

End Class
