' Sets up the WinSeg migration screen and starts the migration when asked. On load it resizes and
' centers the form, resets the grids and labels, and builds the working tables in dsWinSeg. It
' then reads the controle flag and the existing clients and producers through cn to decide whether
' the migration controls stay enabled. The migrate button checks the folder label, every insurer
' mapping row in dbg and the confirmation checkbox. It then copies the mapped code pairs into
' dbgSeguradoras and calls iniciar_migracao with the controls locked.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Partial Public Class frmMigrarWinseg
    Inherits System.Windows.Forms.Form

    Private Sub frmMigrarWinseg_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim rst As OleDbDataReader
        Dim mysqlcliente, mysqlprodutor, mysqlmigracao As OleDbCommand
        Dim qtd_prod As Integer
        Size = New Point(800, wn_heightform)
        Me.CenterToParent()
        trava_grid(dbg)

        chkVerificado.Checked = False

        lblPasta.Text = "PASTA NÃO SELECIONADA"
        lblClientes.Text = ""
        barra.Value = 0

        ' Leaves the producer grid with exactly one row whose PRODW and PRODS cells are both 1.
        dbgProdutores.Rows.Clear()
        With dbgProdutores
            .Rows.Add()
            .Item("PRODW", .Rows.Count - 1).Value = 1
            .Item("PRODS", .Rows.Count - 1).Value = 1
        End With

        criar_tabela("clientes", dsWinSeg)
        criar_tabela("seguros", dsWinSeg)
        criar_tabela("produtores", dsWinSeg)
        criar_tabela("seguradoras", dsWinSeg)
        criar_tabela("seguradoras_rensara", dsWinSeg)
        criar_tabela("parametros", dsWinSeg)
        criar_tabela("regularizaprodutor", dsWinSeg)
        criar_tabela("produtorespossiveis", dsWinSeg)

        mysqlmigracao = New OleDbCommand
        mysqlmigracao.Connection = cn
        mysqlmigracao.CommandText = "select migrouwinseg from controle"
        mysqlcliente = New OleDbCommand
        mysqlcliente.Connection = cn
        mysqlcliente.CommandText = "select top 1 codcli from clientes"
        mysqlprodutor = New OleDbCommand
        mysqlprodutor.Connection = cn
        mysqlprodutor.CommandText = "select count(codprod) as total from produtores"

        ' The connection stays open through all three commands and carrega_tabela, and is closed
        ' only after them.
        abrir_cn()
        wn_qtdmigracao = mysqlmigracao.ExecuteScalar
        qtd_prod = mysqlprodutor.ExecuteScalar

        ' A nonzero controle value means a migration is already recorded, so the else branch
        ' blocks it. For example, a stored 1 shows the "already migrated" warning.
        If wn_qtdmigracao = 0 Then
            ' The reader only tests whether any client row exists, and top 1 keeps that to a
            ' single row.
            rst = mysqlcliente.ExecuteReader

            If rst.Read = True Then
                lblAviso.Text = "ATENÇÃO! JÁ EXISTEM CLIENTES CADASTRADOS. A MIGRAÇÃO NÃO PODE SER FEITA."
                pnlAviso.Visible = True
                cmdMigrar.Enabled = False
                cmdWinSeg.Enabled = False
                dbg.Enabled = False
                cmdVoltar.Enabled = True
            ElseIf qtd_prod > 1 Then
                lblAviso.Text = "ATENÇÃO! JÁ EXISTEM PRODUTORES CADASTRADOS. A MIGRAÇÃO NÃO PODE SER FEITA."
                pnlAviso.Visible = True
                cmdMigrar.Enabled = False
                cmdWinSeg.Enabled = False
                dbg.Enabled = False
                cmdVoltar.Enabled = True
            Else
                pnlAviso.Visible = False
                cmdMigrar.Enabled = True
                cmdWinSeg.Enabled = True
                dbg.Enabled = True
                cmdVoltar.Enabled = True
            End If

            ' The reader is closed before cn runs any further command.
            rst.Close()

        Else
            lblAviso.Text = "ATENÇÃO! VOCÊ JÁ FEZ A MIGRAÇÃO 1 VEZ. NÃO É POSSÍVEL FAZER NOVAMENTE."
            pnlAviso.Visible = True
            cmdMigrar.Enabled = False
            cmdWinSeg.Enabled = False
            dbg.Enabled = False
            cmdVoltar.Enabled = True

        End If

        carrega_tabela("seguradoras_rensara", "seguradoras", "descricao", dsWinSeg)
        cn.Close()

    End Sub

    Private Sub cmdMigrar_Click(sender As System.Object, e As System.EventArgs) Handles cmdMigrar.Click
        Dim linha As Integer

        ' A folder counts as chosen only once this label no longer holds the placeholder text set
        ' on load.
        If lblPasta.Text = "PASTA NÃO SELECIONADA" Then
            mensagem("Selecione a pasta WINSEG do seu Servidor para fazer a migração.")
            Exit Sub
        End If

        With dbg
            For linha = 0 To .Rows.Count - 1
                ' Each row must name a RensaRa insurer unless NOVA is checked. The first row that
                ' fails aborts the whole run.
                If Trim(.Item("RENSARA", linha).Value) = "" And .Item("NOVA", linha).Value = False Then
                    mensagem("Não foi determinada a seguradora do RensaRa que será usada para migração quando a seguradora do WinSeg for " & Trim(.Item("WINSEG", linha).Value) & ".")
                    Exit Sub
                End If
            Next linha
        End With

        If chkVerificado.Checked = False Then
            mensagem("Se você já verificou a compatibilidade entre as seguradoras do WinSeg e RensaRa, marque a opção acima confirmando esta informação.")
            Exit Sub
        End If

        If MsgBox("Confirma migração dos dados do sistema WINSEG ?", MsgBoxStyle.YesNo, "Migrar WinSeg") = MsgBoxResult.Yes Then
            ' All four controls stay locked while iniciar_migracao runs and are re-enabled once it
            ' returns.
            cmdMigrar.Enabled = False
            cmdWinSeg.Enabled = False
            dbg.Enabled = False
            cmdVoltar.Enabled = False

            ' The grid is cleared first so repeated runs don't pile up pairs. Only rows not marked
            ' NOVA contribute a CODSEGW/CODSEGS pair.
            dbgSeguradoras.Rows.Clear()
            With dbg
                For linha = 0 To .Rows.Count - 1
                    If .Item("NOVA", linha).Value = False Then
                        dbgSeguradoras.Rows.Add()
                        dbgSeguradoras.Item("CODSEGWW", dbgSeguradoras.Rows.Count - 1).Value = .Item("CODSEGW", linha).Value
                        dbgSeguradoras.Item("CODSEGSS", dbgSeguradoras.Rows.Count - 1).Value = .Item("CODSEGS", linha).Value
                    End If
                Next linha
            End With

            iniciar_migracao()

            cmdMigrar.Enabled = True
            cmdWinSeg.Enabled = True
            dbg.Enabled = True
            cmdVoltar.Enabled = True
        End If

    End Sub

End Class
