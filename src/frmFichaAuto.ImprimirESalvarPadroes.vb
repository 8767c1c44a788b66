Imports DevExpress.XtraEditors
Imports System.Data.OleDb

Partial Public Class frmFichaAuto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the sheet first. When chkSalvar is ticked, it then stores the current choices and
    ''' title as the print defaults. If imprime_ficha throws, nothing is saved.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        imprime_ficha()

        If chkSalvar.Checked = True Then

            Dim oleCmd As New System.Data.OleDb.OleDbCommand

            With oleCmd

                .Connection = cn
                ' With no WHERE clause, every row of padroesimpressao gets these values.
                .CommandText = "update padroesimpressao " & _
                    "set A_COR=@pA_COR," & _
                    "A_CLIENTEPF=@pA_CLIENTEPF," & _
                    "A_CLIENTEPJ=@pA_CLIENTEPJ," & _
                    "A_ENDERECO=@pA_ENDERECO," & _
                    "A_TELEFONES=@pA_TELEFONES," & _
                    "A_INTERNET=@pA_INTERNET," & _
                    "A_PARCELAS=@pA_PARCELAS," & _
                    "A_PREMIOS=@pA_PREMIOS," & _
                    "A_COMISSOES=@pA_COMISSOES," & _
                    "A_EXTRAPROPOSTA=@pA_EXTRAPROPOSTA," & _
                    "A_OBSPROPOSTA=@pA_OBSPROPOSTA," & _
                    "A_COBERTURAS=@pA_COBERTURAS," & _
                    "A_CLAUSULAS=@pA_CLAUSULAS," & _
                    "A_CONDUTORES=@pA_CONDUTORES," & _
                    "A_PERFIL=@pA_PERFIL," & _
                    "A_ACESSORIOS=@pA_ACESSORIOS," & _
                    "A_OBSITEM=@pA_OBSITEM," & _
                    "A_EXTRAITEM=@pA_EXTRAITEM," & _
                    "A_TITULO=@pA_TITULO," & _
                    "A_ASSINA=@pA_ASSINA," & _
                    "A_SINISTRO=@pA_SINISTRO"

                ' OleDb binds parameters by position, not by name, so these Add calls must stay in
                ' the same order as the placeholders in the UPDATE text. Adding or moving a column
                ' means changing both lists together.
                .Parameters.Add("pA_COR", OleDbType.VarChar)
                .Parameters.Add("pA_CLIENTEPF", OleDbType.VarChar)
                .Parameters.Add("pA_CLIENTEPJ", OleDbType.VarChar)
                .Parameters.Add("pA_ENDERECO", OleDbType.VarChar)
                .Parameters.Add("pA_TELEFONES", OleDbType.VarChar)
                .Parameters.Add("pA_INTERNET", OleDbType.VarChar)
                .Parameters.Add("pA_PARCELAS", OleDbType.VarChar)
                .Parameters.Add("pA_PREMIOS", OleDbType.VarChar)
                .Parameters.Add("pA_COMISSOES", OleDbType.VarChar)
                .Parameters.Add("pA_EXTRAPROPOSTA", OleDbType.VarChar)
                .Parameters.Add("pA_OBSPROPOSTA", OleDbType.VarChar)
                .Parameters.Add("pA_COBERTURAS", OleDbType.VarChar)
                .Parameters.Add("pA_CLAUSULAS", OleDbType.VarChar)
                .Parameters.Add("pA_CONDUTORES", OleDbType.VarChar)
                .Parameters.Add("pA_PERFIL", OleDbType.VarChar)
                .Parameters.Add("pA_ACESSORIOS", OleDbType.VarChar)
                .Parameters.Add("pA_OBSITEM", OleDbType.VarChar)
                .Parameters.Add("pA_EXTRAITEM", OleDbType.VarChar)
                .Parameters.Add("pA_TITULO", OleDbType.VarChar)
                .Parameters.Add("pA_ASSINA", OleDbType.VarChar)
                .Parameters.Add("pA_SINISTRO", OleDbType.VarChar)

                ' Each checkbox is stored as the text "S" when ticked and "N" when not. Whatever
                ' reads these defaults back has to use the same letters.
                .Parameters("pA_COR").Value = IIf(chkCor.Checked, "S", "N")
                .Parameters("pA_CLIENTEPF").Value = IIf(chkClientePF.Checked, "S", "N")
                .Parameters("pA_CLIENTEPJ").Value = IIf(chkClientePJ.Checked, "S", "N")

                Select Case True
                    Case optEnderecoPadrao.Checked
                        .Parameters("pA_ENDERECO").Value = "P"
                    Case optEnderecoTodos.Checked
                        .Parameters("pA_ENDERECO").Value = "T"
                    Case optEnderecoNao.Checked
                        .Parameters("pA_ENDERECO").Value = "N"
                End Select

                .Parameters("pA_TELEFONES").Value = IIf(chkTelefones.Checked, "S", "N")

                Select Case True
                    Case optInternetPadrao.Checked
                        .Parameters("pA_INTERNET").Value = "P"
                    Case optInternetTodos.Checked
                        .Parameters("pA_INTERNET").Value = "T"
                    Case optInternetNao.Checked
                        .Parameters("pA_INTERNET").Value = "N"
                End Select

                .Parameters("pA_PARCELAS").Value = IIf(chkParcelas.Checked, "S", "N")
                .Parameters("pA_PREMIOS").Value = IIf(chkPremios.Checked, "S", "N")
                .Parameters("pA_COMISSOES").Value = IIf(chkComissoes.Checked, "S", "N")
                .Parameters("pA_EXTRAPROPOSTA").Value = IIf(chkExtraProposta.Checked, "S", "N")
                .Parameters("pA_OBSPROPOSTA").Value = IIf(chkObsProposta.Checked, "S", "N")
                .Parameters("pA_COBERTURAS").Value = IIf(chkCoberturas.Checked, "S", "N")
                .Parameters("pA_CLAUSULAS").Value = IIf(chkClausulas.Checked, "S", "N")
                .Parameters("pA_CONDUTORES").Value = IIf(chkCondutores.Checked, "S", "N")
                .Parameters("pA_PERFIL").Value = IIf(chkPerfil.Checked, "S", "N")
                .Parameters("pA_ACESSORIOS").Value = IIf(chkAcessorios.Checked, "S", "N")

                .Parameters("pA_OBSITEM").Value = IIf(chkObsItem.Checked, "S", "N")
                .Parameters("pA_EXTRAITEM").Value = IIf(chkExtraItem.Checked, "S", "N")

                ' The title is saved without leading or trailing spaces. An all-blank title is
                ' saved as an empty string.
                .Parameters("pA_TITULO").Value = Trim(txtTitulo.Text)

                .Parameters("pA_ASSINA").Value = IIf(chkAssina.Checked, "S", "N")
                .Parameters("pA_SINISTRO").Value = IIf(chkSinistro.Checked, "S", "N")

                Try

                    ' The shared connection cn is opened just for this update and closed right
                    ' after.
                    Call abrir_cn()
                    .ExecuteNonQuery()
                    cn.Close()

                Catch ex As Exception
                    ' A failed update is not reported or retried. The connection is closed only if
                    ' the failure left it open, so the next abrir_cn call starts from a closed
                    ' state.
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try

            End With

        End If

    End Sub

End Class
