' Handles the main form's toolbar, license panel, grid font and agenda buttons. Most handlers set
' shared variables (wc_pendps, wl_confirma, wc_auxpendencia, wn_usuarioagenda, wc_usuarioagenda)
' just before opening a dialog or form, so each assignment has to come before the ShowDialog or
' Show call that follows it. The grid font size is stored per user in usuarios.letragrid.
' muda_letra_grid reads it, moves it one step within 7 to 11, writes it back, then has letra_grid
' apply it to three grid columns. Several buttons open web pages in the default browser and show a
' message when that fails.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmInicial
    Inherits System.Windows.Forms.Form


    Private Sub tcmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcmdSair.Click

        ' Dispose closes the form and releases it, rather than only hiding it.
        Me.Dispose()


    End Sub


    Private Sub tcmdResolver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcmdResolver.Click

        ' The modal dialog opens with wc_pendps set to "P". tcmdAguardando opens the same dialog
        ' and differs only by setting "S".
        wc_pendps = "P"
        frmConsultaPendencia.ShowDialog()

    End Sub


    Private Sub tcmdAguardando_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcmdAguardando.Click

        wc_pendps = "S"
        frmConsultaPendencia.ShowDialog()

    End Sub


    Private Sub tcmdNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcmdNovo.Click

        ' In demo mode, limites_demo is called with pen_pedido, chavepedido and a cap of 30. When
        ' it returns False, the include dialog never opens.
        If wl_demo Then
            If Not limites_demo("pen_pedido", "chavepedido", 30, "Esta versão do RensaRa é apenas para avaliação, e o limite máximo de pendências já foi cadastrado. Na vesão completa do sistema não há limite de cadastros.") Then
                Exit Sub
            End If
        End If

        ' wl_confirma is reset so that only a confirmation made during this dialog triggers the
        ' reload. Without the reset, a True left over from an earlier dialog would cause a
        ' needless refresh.
        wl_confirma = False
        wc_auxpendencia = ""
        frmIncluirPendencia.ShowDialog()

        If wl_confirma Then
            atualizar_pendencias(True)
        End If

    End Sub


    Private Sub tcmdAtualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcmdAtualizar.Click

        atualizar_pendencias(True)

    End Sub


    Private Sub cmdBuscaCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaCliente.Click

        ' When Libera_Acesso returns False, the handler returns without opening the search dialog.
        If Not Libera_Acesso(10, 120) Then
            Exit Sub
        End If

        frmBuscaCliente.ShowDialog()

    End Sub


    Private Sub cmdTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTodos.Click

        ' The client text box is emptied before the list is reloaded in "FILTRO" mode.
        txtCliente.Text = ""
        carrega_clientes("FILTRO")

    End Sub


    Private Sub tcmdVersao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcmdVersao.Click

        If MsgBox("O sistema será fechado e você será direcionado para página de atualização do RensaRa, na internet. Confirma operação ?", MsgBoxStyle.YesNo, "Atualizar Software") = MsgBoxResult.Yes Then
            ' On Yes, the form is disposed before the browser is launched. If the launch throws,
            ' the message still gives the address to type by hand.
            Me.Dispose()
            Try
                System.Diagnostics.Process.Start("http://www.product-site.example/suporte_atualiza.htm")
            Catch ex As Exception
                Rotinas.mensagem("Não foi possível abrir seu navegador. Para atualização acesse: http://www.product-site.example/suporte_atualiza.htm")
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Builds a page address from wc_video and opens it. It returns True even when the browser
    ''' fails to start, so a caller cannot detect the failure. With no As clause, the return type is
    ''' Object.
    ''' </summary>
    Public Function carrega_video(ByVal wc_video As String)

        Try
            System.Diagnostics.Process.Start("http://www.vendor-site.example/produto/" & wc_video & ".htm")
        Catch ex As Exception
            mensagem("Não foi possível abrir seu navegador.")
        End Try

        Return True

    End Function


    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click

        Try
            System.Diagnostics.Process.Start("http://www.vendor-site.example")
        Catch ex As Exception
            mensagem("Não foi possível abrir seu navegador.")
        End Try

    End Sub


    Private Sub tcmdSiteRensaRa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcmdSiteRensaRa.Click

        Try
            System.Diagnostics.Process.Start("http://www.product-site.example")
        Catch ex As Exception
            mensagem("Não foi possível abrir seu navegador. Acesse: http://www.product-site.example")
        End Try

    End Sub


    Private Sub pnlLicenca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlLicenca.Click

        ' The license form opens only outside demo mode. The two label handlers below apply the
        ' same rule, so clicking anywhere on the license panel behaves alike.
        If Not wl_demo Then
            frmLicenca.ShowDialog()
        End If

    End Sub

    Private Sub lblClique_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClique.Click

        If Not wl_demo Then
            frmLicenca.ShowDialog()
        End If

    End Sub


    Private Sub lblLicenca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLicenca.Click

        If Not wl_demo Then
            frmLicenca.ShowDialog()
        End If

    End Sub


    Private Sub cmdLetraMais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLetraMais.Click

        muda_letra_grid("+")

    End Sub

    Private Sub cmdLetraMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLetraMenos.Click

        muda_letra_grid("-")

    End Sub


    ''' <summary>
    ''' Creates a new Tahoma font at the given point size for each of the nome, codigocliente and
    ''' pessoa columns. There is no Return, so the Boolean result is always False. The callers shown
    ''' ignore it.
    ''' </summary>
    Public Function letra_grid(ByVal wn_tamanholetra As Integer) As Boolean

        GridView1.Columns("nome").AppearanceCell.Font = (New Font("Tahoma", wn_tamanholetra))
        GridView1.Columns("codigocliente").AppearanceCell.Font = (New Font("Tahoma", wn_tamanholetra))
        GridView1.Columns("pessoa").AppearanceCell.Font = (New Font("Tahoma", wn_tamanholetra))

    End Function


    ''' <summary>
    ''' Any wc_tipo other than "+" is treated as a decrease.
    ''' </summary>
    Public Function muda_letra_grid(ByVal wc_tipo As String) As Boolean

        Dim cm_letraatual As New OleDb.OleDbCommand
        cm_letraatual.Connection = cn
        cm_letraatual.CommandText = "select letragrid from usuarios where codusuario=@pcodusuario"
        cm_letraatual.Parameters.Add("pcodusuario", OleDb.OleDbType.Integer)
        cm_letraatual.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO

        Dim cm_letrapassou As New OleDb.OleDbCommand
        cm_letrapassou.Connection = cn
        cm_letrapassou.CommandText = "update usuarios set letragrid=@pletragrid where codusuario=@pcodusuario"
        cm_letrapassou.Parameters.Add("pletragrid", OleDb.OleDbType.Integer)
        cm_letrapassou.Parameters.Add("pcodusuario", OleDb.OleDbType.Integer)
        cm_letrapassou.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO

        Dim dr As OleDb.OleDbDataReader
        ' 7 is the starting size if no usuarios row matches the current user.
        Dim wn_letraatual As Integer = 7
        Dim wn_letraproxima As Integer = 7

        Try

            abrir_cn()
            dr = cm_letraatual.ExecuteReader()
            If dr.Read() Then
                wn_letraatual = dr.GetValue(0)
            End If
            dr.Close()

            ' Sizes move one step within 7 to 11. For example, 9 becomes 10 with "+" and 8 with
            ' "-". At 7, "-" stays at 7, and at 11, "+" stays at 11. A stored value outside 7 to
            ' 11 matches no case, so wn_letraproxima stays at 7 and the font drops to 7.
            Select Case wn_letraatual
                Case 7
                    If wc_tipo = "+" Then
                        wn_letraproxima = 8
                    Else
                        wn_letraproxima = 7
                    End If
                Case 8
                    If wc_tipo = "+" Then
                        wn_letraproxima = 9
                    Else
                        wn_letraproxima = 7
                    End If
                Case 9
                    If wc_tipo = "+" Then
                        wn_letraproxima = 10
                    Else
                        wn_letraproxima = 8
                    End If
                Case 10
                    If wc_tipo = "+" Then
                        wn_letraproxima = 11
                    Else
                        wn_letraproxima = 9
                    End If
                Case 11
                    If wc_tipo = "+" Then
                        wn_letraproxima = 11
                    Else
                        wn_letraproxima = 10
                    End If
            End Select

            ' The new size is saved before it is applied. If the read or the update throws, the
            ' grid font and stUsuario.LETRAGRID keep their old values and the error is shown.
            cm_letrapassou.Parameters("pletragrid").Value = wn_letraproxima
            cm_letrapassou.ExecuteNonQuery()
            ' The connection is closed before the font is applied, because applying the font needs
            ' no database access.
            cn.Close()
            letra_grid(wn_letraproxima)

            stUsuario.LETRAGRID = wn_letraproxima

        Catch ex As Exception

            ' The exception may have come before or after the connection opened, so it is closed
            ' only if it is still open.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            mensagem("Não foi possível alterar o tamanho da letra: " & ex.Message)

        End Try

    End Function


    Private Sub cmdAgenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgenda.Click

        ' The agenda owner is set to the logged-in user before the agenda form is created.
        wn_usuarioagenda = stUsuario.CODUSUARIO
        wc_usuarioagenda = stUsuario.NOMEUSUARIO

        ' The form's default instance is disposed first, so the next reference creates a fresh
        ' form and its load code runs again. Otherwise an already open form would just be shown
        ' again.
        frmAgenda.Dispose()
        frmAgenda.Show()

    End Sub

    Private Sub cmdAgendaTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgendaTelefone.Click

        ' When Libera_Acesso returns False, the phone agenda does not open.
        If Not Libera_Acesso(1200, 10) Then
            Exit Sub
        End If

        frmAgendaTelefone.Dispose()
        frmAgendaTelefone.Show()

    End Sub


    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        ' If the grid is empty, nothing is printed and no confirmation is asked.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If MsgBox("Confirma a impressão da relação de clientes ?", MsgBoxStyle.YesNo, "Imprimir") = MsgBoxResult.No Then
            Exit Sub
        End If

        botao_imprimir(GridControl1, "Relação de Clientes", False)

    End Sub


    Private Sub txtCliente_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCliente.EditValueChanged

    End Sub


End Class
