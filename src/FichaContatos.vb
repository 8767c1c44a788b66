Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The addresses, phones and internet contacts of an insurer (enderecosseguradora, fonesseguradora,
''' internetseguradora, by codseg) or of a producer (the same tables ending in produtor, by codprod),
''' as their record screens keep them: read into dsetCadastro's tables, changed there through
''' frmEnderecoDev, frmTelefone and frmInternet as frmFichaCliente changes a client's, and written
''' back, deleted and inserted again, when the record is confirmed.
''' </summary>
Module FichaContatos

    Function carrega_contatos(ByVal ds As dsetCadastro, ByVal wc_sufixo As String, ByVal wc_chave As String, ByVal wn_codigo As Integer) As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.Parameters.Add("pcodigo", OleDbType.Integer).Value = wn_codigo
        Dim da As New OleDbDataAdapter(cmd)
        Dim tbEnderecos As DataTable = ds.Tables("enderecos" & wc_sufixo)
        Dim tbFones As DataTable = ds.Tables("fones" & wc_sufixo)
        Dim tbInternet As DataTable = ds.Tables("internet" & wc_sufixo)
        tbEnderecos.Rows.Clear() : tbFones.Rows.Clear() : tbInternet.Rows.Clear()

        cmd.CommandText = "select apoioendereco.descricao as TIPOENDERECO, e.* from enderecos" & wc_sufixo & " e left join apoioendereco on e.codtipoendereco=apoioendereco.codigo where e." & wc_chave & "=@pcodigo order by e.chave"
        da.Fill(tbEnderecos)
        cmd.CommandText = "select apoiofone.descricao as TIPOTELEFONE, f.* from fones" & wc_sufixo & " f left join apoiofone on f.codtipotelefone=apoiofone.codigo where f." & wc_chave & "=@pcodigo order by f.chave"
        da.Fill(tbFones)
        cmd.CommandText = "select apoiointernet.descricao as TIPOINTERNET, i.* from internet" & wc_sufixo & " i left join apoiointernet on i.codtipointernet=apoiointernet.codigo where i." & wc_chave & "=@pcodigo order by i.chave"
        da.Fill(tbInternet)

        ' The grids show the default row checked, and the address as one text, as frmFichaCliente does.
        For Each row As DataRow In tbEnderecos.Rows
            row("unb_check") = (row("padrao").ToString = "S")
            row("endereco_completo") = endereco_completo(row)
        Next
        For Each row As DataRow In tbInternet.Rows
            row("unb_check") = (row("padrao").ToString = "S")
        Next
        ds.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Adds an address to tb (wc_operacao "I") or alters the one focused in gv ("A") through
    ''' frmEnderecoDev. The first address of the list starts as the default one.
    ''' </summary>
    Function endereco_contato(ByVal tb As DataTable, ByVal gv As GridView, ByVal wc_operacao As String) As Boolean
        Dim row As DataRow = Nothing
        If wc_operacao = "A" Then
            If gv.RowCount = 0 Or gv.FocusedRowHandle < 0 Then Return False
            row = tb.Rows(wn_linhadev(gv))
            stEndereco.tipoendereco = row("codtipoendereco")
            stEndereco.cep = row("cep")
            stEndereco.tipologradouro = row("tipologradouro")
            stEndereco.logradouro = row("logradouro")
            stEndereco.numero = row("numero")
            stEndereco.complemento = row("complemento")
            stEndereco.bairro = row("bairro")
            stEndereco.cidade = row("cidade")
            stEndereco.estado = row("estado")
        End If
        stEndereco.operacao = wc_operacao
        stEndereco.confirma = False
        frmEnderecoDev.ShowDialog()
        If Not stEndereco.confirma Then Return False

        If row Is Nothing Then
            row = tb.NewRow
            row("unb_check") = (tb.Rows.Count = 0)
            tb.Rows.Add(row)
        End If
        row("TIPOENDERECO") = stEndereco.tipoenderecodescr
        row("codtipoendereco") = stEndereco.tipoendereco
        row("cep") = stEndereco.cep
        row("tipologradouro") = stEndereco.tipologradouro
        row("logradouro") = stEndereco.logradouro
        row("numero") = stEndereco.numero
        row("complemento") = stEndereco.complemento
        row("bairro") = stEndereco.bairro
        row("cidade") = stEndereco.cidade
        row("estado") = stEndereco.estado
        row("endereco_completo") = endereco_completo(row)
        Return True
    End Function

    ''' <summary>The address as one text, as the grids show it.</summary>
    Private Function endereco_completo(ByVal row As DataRow) As String
        Return row("tipologradouro") & " " & row("logradouro") & " " & row("numero") & " " & row("complemento") & " " & row("bairro") & " " & row("cidade") & " " & row("estado") & " " & row("cep")
    End Function

    ''' <summary>Adds a phone to tb ("I") or alters the one focused in gv ("A") through frmTelefone.</summary>
    Function telefone_contato(ByVal tb As DataTable, ByVal gv As GridView, ByVal wc_operacao As String) As Boolean
        Dim row As DataRow = Nothing
        If wc_operacao = "A" Then
            If gv.RowCount = 0 Or gv.FocusedRowHandle < 0 Then Return False
            row = tb.Rows(wn_linhadev(gv))
            stTelefone.codtipotelefone = row("codtipotelefone")
            stTelefone.telefone = row("telefone")
            stTelefone.obs = row("obs")
        End If
        stTelefone.operacao = wc_operacao
        stTelefone.confirma = False
        frmTelefone.ShowDialog()
        If Not stTelefone.confirma Then Return False

        If row Is Nothing Then
            row = tb.NewRow
            tb.Rows.Add(row)
        End If
        row("TIPOTELEFONE") = stTelefone.tipotelefone
        row("codtipotelefone") = stTelefone.codtipotelefone
        row("telefone") = stTelefone.telefone
        row("obs") = stTelefone.obs
        Return True
    End Function

    ''' <summary>
    ''' Adds an internet contact to tb ("I") or alters the one focused in gv ("A") through
    ''' frmInternet. The first contact of the list starts as the default one.
    ''' </summary>
    Function internet_contato(ByVal tb As DataTable, ByVal gv As GridView, ByVal wc_operacao As String) As Boolean
        Dim row As DataRow = Nothing
        If wc_operacao = "A" Then
            If gv.RowCount = 0 Or gv.FocusedRowHandle < 0 Then Return False
            row = tb.Rows(wn_linhadev(gv))
            stInternet.codtipointernet = row("codtipointernet")
            stInternet.internet = row("internet")
            stInternet.obs = row("obs")
        End If
        stInternet.operacao = wc_operacao
        stInternet.confirma = False
        frmInternet.ShowDialog()
        If Not stInternet.confirma Then Return False

        If row Is Nothing Then
            row = tb.NewRow
            row("unb_check") = (tb.Rows.Count = 0)
            tb.Rows.Add(row)
        End If
        row("TIPOINTERNET") = stInternet.tipointernet
        row("codtipointernet") = stInternet.codtipointernet
        row("internet") = stInternet.internet
        row("obs") = stInternet.obs
        Return True
    End Function

    ''' <summary>Takes the row focused in gv out of tb, when the user confirms (wc_nome: "o telefone", say).</summary>
    Function exclui_contato(ByVal tb As DataTable, ByVal gv As GridView, ByVal wc_campo As String, ByVal wc_nome As String) As Boolean
        If gv.RowCount = 0 Or gv.FocusedRowHandle < 0 Then Return False
        If MsgBox("Pode excluir " & wc_nome & " " & tb.Rows(wn_linhadev(gv))(wc_campo) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Return False
        tb.Rows.Remove(tb.Rows(wn_linhadev(gv)))
        tb.AcceptChanges()
        Return True
    End Function

    ''' <summary>The row focused in gv becomes tb's only checked (default) row.</summary>
    Function marca_padrao(ByVal tb As DataTable, ByVal gv As GridView) As Boolean
        If gv.FocusedRowHandle < 0 Then Return False
        For Each row As DataRow In tb.Rows
            row("unb_check") = False
        Next
        tb.Rows(wn_linhadev(gv))("unb_check") = True
        Return True
    End Function

    ''' <summary>
    ''' Writes the three lists of the record wn_codigo through cmd (open, in the record's
    ''' transaction): one default address and e-mail, the first when none is checked.
    ''' </summary>
    Function grava_contatos(ByVal cmd As OleDbCommand, ByVal ds As dsetCadastro, ByVal wc_sufixo As String, ByVal wc_chave As String, ByVal wn_codigo As Integer) As Boolean
        corrige_padrao(ds.Tables("enderecos" & wc_sufixo))
        corrige_padrao(ds.Tables("internet" & wc_sufixo))
        grava_lista(cmd, ds.Tables("enderecos" & wc_sufixo), wc_chave, wn_codigo, "codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,padrao")
        grava_lista(cmd, ds.Tables("fones" & wc_sufixo), wc_chave, wn_codigo, "codtipotelefone,telefone,obs")
        grava_lista(cmd, ds.Tables("internet" & wc_sufixo), wc_chave, wn_codigo, "codtipointernet,internet,obs,padrao")
        Return True
    End Function

    Private Sub grava_lista(ByVal cmd As OleDbCommand, ByVal tb As DataTable, ByVal wc_chave As String, ByVal wn_codigo As Integer, ByVal wc_campos As String)
        cmd.Parameters.Clear()
        cmd.CommandText = "delete from " & tb.TableName & " where " & wc_chave & "=@pcodigo"
        cmd.Parameters.Add("pcodigo", OleDbType.Integer).Value = wn_codigo
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into " & tb.TableName & " (" & wc_chave & "," & wc_campos & ") values (@pcodigo,@p" & Replace(wc_campos, ",", ",@p") & ")"
        For Each row As DataRow In tb.Rows
            cmd.Parameters.Clear()
            cmd.Parameters.Add("pcodigo", OleDbType.Integer).Value = wn_codigo
            For Each wc_campo As String In Split(wc_campos, ",")
                ' padrao is the grid's check, stored as "S" or "N".
                If wc_campo = "padrao" Then row("padrao") = IIf(row("unb_check") = True, "S", "N")
                cmd.Parameters.AddWithValue("p" & wc_campo, row(wc_campo))
            Next
            cmd.ExecuteNonQuery()
        Next
    End Sub

End Module
