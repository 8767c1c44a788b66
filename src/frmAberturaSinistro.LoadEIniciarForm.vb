' Prepares the claim-opening form on load: it builds the working tables, resets every input, fills
' the combos and header data, and loads an existing process when wc_auxoperacao is "A".
' wl_primeira is True only while this loading runs.
Imports System.Data.OleDb
Partial Public Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

    Private Sub frmAberturaSinistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wl_primeira = True
        ' These tables are created before iniciar_form, which clears the rows of
        ' ds.Tables("cabec").
        Rotinas.criar_tabela("cabec", ds)
        Rotinas.criar_tabela("sinistro", ds)
        Rotinas.criar_tabela("tipoendereco", ds)
        Rotinas.criar_tabela("estado", ds)
        Rotinas.criar_tabela("tipologradouro", ds)
        Rotinas.criar_tabela("fones", ds)
        Rotinas.criar_tabela("prejuizo", ds)
        iniciar_form()
        carrega_combos()
        ' Called after iniciar_form, whose reset empties the cabec table.
        carrega_cabec()
        condutor_segurado()
        If wc_auxoperacao = "A" Then
            carrega_processo()
        End If
        wl_primeira = False
        ' When wc_consultaproposta is "S", the workshop and confirm buttons are disabled; any
        ' other value enables both.
        If wc_consultaproposta = "S" Then
            Me.cmdOficina.Enabled = False
            Me.cmdConfirma.Enabled = False
        Else
            Me.cmdOficina.Enabled = True
            Me.cmdConfirma.Enabled = True

        End If
        wl_primeira = False

        posiciona_oficina()

    End Sub

    ''' <summary>
    ''' Resets the form to a blank claim. Dates become today, the time and document dates become
    ''' Nothing, and the defaults are culprit undefined, no tow, male driver and AP insured. It also
    ''' clears the cabec rows and the client address rows, and always returns True.
    ''' </summary>
    Function iniciar_form()
        dteData.DateTime = Today
        Me.txtAviso.Text = ""
        Me.txtVistoria.Text = ""
        txtObs.Clear()
        dteAviso.DateTime = Today
        timeSinistro.EditValue = Nothing
        txtNumeroBO.Text = ""
        txtLocalBO.Text = ""
        optCulpadoIndefinido.Checked = True
        optGuinchoNao.Checked = True
        txtLocalSinistro.Text = ""
        txtDescricaoSinistro.Text = ""
        txtDanosSinistro.Text = ""
        ds.Tables("cabec").Rows.Clear()


        txtCondutor.Text = ""
        txtCNH.Text = ""
        dteCNH.EditValue = Nothing
        txtCategoria.Text = ""
        dteNascimento.EditValue = Nothing
        optMasculino.Checked = True
        optFeminino.Checked = False
        txtFonesCondutor.Text = ""
        txtContatoOficina.Text = ""

        optAPSegurado.Checked = True
        mskCPF.Text = ""
        txtOrgaodoc.Text = ""
        dteEmissaoRG.EditValue = Nothing
        txtNumdoc.Text = ""


        DsetCliente.enderecoscliente.Rows.Clear()

        Return True


    End Function


End Class
