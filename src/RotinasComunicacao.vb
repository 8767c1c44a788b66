' Moves supplier bank accounts, phone numbers and internet contacts between in-memory DataSet
' tables and the database, and fills DataGridViews from the shared dsContato tables "fones" and
' "internet". Each save routine works in the same order: it sets up a parameterized insert on one
' command, uses a second command to delete every existing row for the owning code, then runs the
' insert once per DataSet row. The phone and internet savers take the table and key column names
' as arguments, so one routine can serve several owner tables.
Imports CydeVel.VariaveisPublicas

Module RotinasComunicacao


#Region "    FORNECEDOR"

    ''' <summary>
    ''' Replaces all bank accounts of supplier wn_codigofor with the rows of DataSet table wc_tbds.
    ''' It returns True whenever it finishes, because a database error surfaces as an exception
    ''' rather than as False.
    ''' </summary>
    Function grava_conta_fornecedor(ByVal wn_codigofor As Integer, ByVal cm As OleDb.OleDbCommand, ByVal cmD As OleDb.OleDbCommand, ByVal ds As DataSet, ByVal wc_tbds As String) As Boolean

        ' Gravando as contas

        cm.CommandText = "insert into contasfor (codfor,codbanco,agencia,conta,pessoa,cpf,cnpj,obs) values (@pcodfor,@pcodbanco,@pagencia,@pconta,@ppessoa,@pcpf,@pcnpj,@pobs)"
        ' OleDb binds parameters by position, not by name, so these Add calls must stay in the
        ' same order as the placeholders in the values list.
        cm.Parameters.Add("pcodfor", OleDb.OleDbType.Integer)
        cm.Parameters.Add("pcodbanco", OleDb.OleDbType.Integer)
        cm.Parameters.Add("pagencia", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("pconta", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("ppessoa", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("pcpf", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("pcnpj", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("pobs", OleDb.OleDbType.VarChar)

        ' Deleting before inserting turns the save into a full replacement. Accounts removed from
        ' the DataSet disappear from the table, and an empty DataSet table leaves the supplier
        ' with no accounts.
        cmD.CommandText = "delete from contasfor where codfor=@pcodfor"
        cmD.Parameters.Add("pcodfor", OleDb.OleDbType.Integer)
        cmD.Parameters("pcodfor").Value = wn_codigofor
        cmD.ExecuteNonQuery()

        For i As Integer = 0 To ds.Tables(wc_tbds).Rows.Count - 1
            Dim dr As DataRow = ds.Tables(wc_tbds).Rows(i)
            cm.Parameters("pcodfor").Value = wn_codigofor
            cm.Parameters("pcodbanco").Value = dr.Item("CODBANCO")
            cm.Parameters("pagencia").Value = dr.Item("agencia")
            cm.Parameters("pconta").Value = dr.Item("conta")
            cm.Parameters("ppessoa").Value = dr.Item("pessoa")
            ' Only pessoa "F" keeps the CPF. Any other value stores the CNPJ instead and writes an
            ' empty string to the other document column.
            If dr.Item("pessoa") = "F" Then
                cm.Parameters("pcpf").Value = dr.Item("CPF")
                cm.Parameters("pcnpj").Value = ""
            Else
                cm.Parameters("pcpf").Value = ""
                cm.Parameters("pcnpj").Value = dr.Item("CNPJ")
            End If
            cm.Parameters("pobs").Value = dr.Item("OBS")
            dr = Nothing
            cm.ExecuteNonQuery()
        Next
        Return True

    End Function

#End Region

#Region " TELEFONE E INTERNET "

    ''' <summary>
    ''' Clears the grid and adds one row per "fones" row, so grid row i always matches DataSet row
    ''' i. The grid must have columns named TIPOFONE, FONE and OBS.
    ''' </summary>
    Function carrega_grid_fone(ByVal dbg As System.Windows.Forms.DataGridView) As Boolean

        dbg.Rows.Clear()
        For i As Integer = 0 To dsContato.Tables.Item("fones").Rows.Count - 1
            Dim dr As DataRow = dsContato.Tables.Item("fones").Rows(i)
            dbg.Rows.Add()
            dbg.Item("TIPOFONE", i).Value = dr.Item("TIPOTELEFONE")
            dbg.Item("FONE", i).Value = dr.Item("TELEFONE")
            dbg.Item("OBS", i).Value = dr.Item("OBS")
            dr = Nothing
        Next i
        Return True

    End Function

    Function carrega_grid_internet(ByVal dbg As System.Windows.Forms.DataGridView) As Boolean

        dbg.Rows.Clear()
        For i As Integer = 0 To dsContato.Tables.Item("internet").Rows.Count - 1
            Dim dr As DataRow = dsContato.Tables.Item("internet").Rows(i)
            dbg.Rows.Add()
            ' PADRAO "S" becomes a checked box, and any other value, such as "N", shows unchecked.
            dbg.Item("PADRAOINTERNET", i).Value = IIf(dr.Item("PADRAO") = "S", True, False)
            dbg.Item("TIPOINTERNET", i).Value = dr.Item("TIPOINTERNET")
            dbg.Item("INTERNET", i).Value = dr.Item("INTERNET")
            dbg.Item("OBSINTERNET", i).Value = dr.Item("OBS")
            dr = Nothing
        Next i
        Return True

    End Function

    ''' <summary>
    ''' Replaces every phone of owner wn_codcampo in table wc_auxtabela, keyed by column
    ''' wc_auxcampo, with the rows of dsContato "fones".
    ''' </summary>
    Public Function grava_comunicacao_f(ByVal wc_auxtabela As String, ByVal wc_auxcampo As String, ByVal wn_codcampo As Integer, ByVal cm As OleDb.OleDbCommand, ByVal cmD As OleDb.OleDbCommand) As Boolean

        ' Objetivo.......: Gravar os telefones

        cm.CommandText = "insert into " & wc_auxtabela & "(" & wc_auxcampo & ",codtipotelefone,telefone,obs) values (@pcodgenerico,@pcodtipotelefone,@ptelefone,@pobs)"
        cm.Parameters.Add("pcodgenerico", OleDb.OleDbType.Integer)
        cm.Parameters.Add("pcodtipotelefone", OleDb.OleDbType.Integer)
        cm.Parameters.Add("ptelefone", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("pobs", OleDb.OleDbType.VarChar)

        ' The delete uses the same key column as the insert, so only the rows of this one owner
        ' are removed before the new ones are written.
        cmD.CommandText = "delete from " & wc_auxtabela & " where " & wc_auxcampo & "=@pcodgenerico"
        cmD.Parameters.Add("pcodgenerico", OleDb.OleDbType.Integer)
        cmD.Parameters("pCodgenerico").Value = wn_codcampo
        cmD.ExecuteNonQuery()

        For i As Integer = 0 To dsContato.Tables.Item("fones").Rows.Count - 1
            Dim dr As DataRow = dsContato.Tables.Item("fones").Rows(i)
            cm.Parameters("pcodgenerico").Value = wn_codcampo
            ' The save reads CODTIPOTELEFONE while the grid loader shows TIPOTELEFONE, so the
            ' "fones" table needs both columns.
            cm.Parameters("pcodtipotelefone").Value = dr.Item("CODTIPOTELEFONE")
            cm.Parameters("ptelefone").Value = dr.Item("TELEFONE")
            cm.Parameters("pobs").Value = dr.Item("OBS")
            dr = Nothing
            cm.ExecuteNonQuery()
        Next

        Return True

    End Function


    ''' <summary>
    ''' Follows the same replace pattern for internet contacts from dsContato "internet", also
    ''' storing the PADRAO flag.
    ''' </summary>
    Public Function grava_comunicacao_i(ByVal wc_auxtabela As String, ByVal wc_auxcampo As String, ByVal wn_codcampo As Integer, ByVal cm As OleDb.OleDbCommand, ByVal cmD As OleDb.OleDbCommand) As Boolean

        ' Gravar os internet
        cm.CommandText = "insert into " & wc_auxtabela & "(" & wc_auxcampo & ",codtipointernet,internet,obs,padrao) values (@pcodgenerico,@pcodtipointernet,@pinternet,@pobs,@ppadrao)"
        cm.Parameters.Add("pcodgenerico", OleDb.OleDbType.Integer)
        cm.Parameters.Add("pcodtipointernet", OleDb.OleDbType.Integer)
        cm.Parameters.Add("pinternet", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("pobs", OleDb.OleDbType.VarChar)
        cm.Parameters.Add("ppadrao", OleDb.OleDbType.VarChar)

        cmD.CommandText = "delete from " & wc_auxtabela & " where " & wc_auxcampo & "=@pcodgenerico"
        cmD.Parameters.Add("pcodgenerico", OleDb.OleDbType.Integer)
        cmD.Parameters("pCodgenerico").Value = wn_codcampo
        cmD.ExecuteNonQuery()

        For i As Integer = 0 To dsContato.Tables.Item("internet").Rows.Count - 1
            Dim dr As DataRow = dsContato.Tables.Item("internet").Rows(i)
            cm.Parameters("pcodgenerico").Value = wn_codcampo
            cm.Parameters("pcodtipointernet").Value = dr.Item("CODTIPOINTERNET")
            cm.Parameters("pinternet").Value = dr.Item("INTERNET")
            cm.Parameters("pobs").Value = dr.Item("OBS")
            ' Values come from the DataSet row, not from the grid, so a checkbox changed in the
            ' grid is saved only after it is copied back into dsContato as "S" or another value.
            cm.Parameters("ppadrao").Value = dr.Item("PADRAO")
            dr = Nothing

            cm.ExecuteNonQuery()

        Next
        Return True
    End Function

#End Region

End Module
