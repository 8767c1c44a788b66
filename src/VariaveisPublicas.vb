' Shared state for the whole program: OleDb connections, datasets, many scalar globals and single
' instances of record structures that any form can read or write, plus a DevExpress grid printing
' routine. botao_imprimir builds a printable link for a grid and stores the page title and
' orientation in the module fields wc_auxtitulogrid and wl_landscape. DevExpress then calls
' Link_CreateMarginalHeaderArea while the document is created, and that handler reads those same
' fields to draw the header. The fields must therefore be set before CreateDocument runs.
' dsParametros must already hold a "parametros" table with at least one row before printing.
Imports System.Net.Mail
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports Microsoft.Win32

Module VariaveisPublicas


    'Conexões
    Public cn As New OleDb.OleDbConnection
    Public cnCEP As New OleDb.OleDbConnection
    Public cnSuporte As New OleDb.OleDbConnection
    Public cnPendencias As New OleDb.OleDbConnection
    Public cnConection As New OleDb.OleDbConnection

    'Datasets
    Public dsParametros As New DataSet
    Public dsImportaMemoria As New dsetImporta
    Public dsCliente As New DataSet
    Public dsCEP As New DataSet
    Public dsContato As New DataSet


    Public wc_auxpessoa As String = "F"
    Public wc_tipodemaquina As String
    Public wc_subtituloatalhorapido As String = ""
    Public wc_nomedamaquina As String = ""

    Public wc_tipoapoio As String
    Public wc_tituloapoio As String
    Public wn_codcli As Integer
    Public wl_confirma As Boolean
    Public wl_confirmanivel2 As Boolean
    Public wl_confirmanivel3 As Boolean
    Public wd_dataescolhida As String
    Public wn_campoajuda As Integer
    Public wc_camposajuda As String
    Public wn_indexcombo As Integer
    Public wn_auxvarint As Integer
    Public wc_auxvarchar As String
    Public wc_auxvarchar2 As String
    Public wc_auxtipocampo As String
    Public wc_auxoperacao As String
    Public wc_auxoperacao2 As String
    Public wc_auxoperacao3 As String
    Public wn_atalhosInicial As Integer
    Public wn_codaux As Integer
    Public wn_segbradesco As Integer = 13
    Public wn_tipoetiqueta As Integer = 0     'wn_tipoetiqueta = 1  >>  Etiqueta 1 coluna pimaco
    'wn_tipoetiqueta = 0  >>  Etiqueta 2 colunas pimaco
    Public wn_digitalorigem As Integer
    Public wn_digitalcodorigem As Integer
    Public wc_digital_selecionado As String
    Public wc_auxdescricaodigital As String
    Public wn_auxcodigodigital As Integer
    Public wn_auxchavepasta As Integer
    Public wn_auxchaveproposta As Integer
    Public wn_auxpropostaorigem As Integer
    Public wn_auxchavefatura As Integer
    Public wn_auxcodprodutor As Integer
    Public wc_auxnomeprodutor As String
    Public wn_auxcomissaoprodutor As Single
    Public wn_widthform As Integer
    Public wn_heightform As Integer
    Public wn_auxtipoproposta As Byte
    Public wc_arquivohelp As String
    Public wd_vigenciaminima As Date
    Public wd_vigenciamaxima As Date
    Public wn_statusproposta As Byte
    Public wc_auxtipoendosso As String
    Public wc_tipocamposeguro As String
    Public wc_pendps As String
    Public wn_ultimologin As Integer = 0
    Public wn_reg_move As Integer
    Public wl_demo As Boolean
    Public wc_versao As String
    Public wc_release As String
    Public wl_camtasia As Boolean = False
    Public wc_ordempadrao As String = "D"
    Public wl_avisosenha As Boolean
    Public wc_pathfile As String
    Public wc_pathfile_temp As String
    Public wc_pathfile_ldb As String
    Public wc_formdigital As String
    Public wc_auxpendencia As String
    Public wc_tituloarqdigital As String
    Public wc_subarqdigital As String
    Public wc_titulosinistro As String
    Public wc_smtp1 As String
    Public wc_uconta1 As String
    Public wc_pconta1 As String
    Public wn_porta1 As Integer
    Public wl_ssl1 As Boolean
    Public wn_tipocarta As Integer
    Public htm As String
    Public wn_envlargura As Integer
    Public wn_envaltura As Integer
    Public wc_envimprimelogo As String
    Public wc_envimprimerodape As String
    Public wc_envimprimenome As String
    Public wc_envusacorretora As String
    Public wc_envcorretora As String
    Public wc_envendereco As String
    Public wl_orientacao As Boolean
    Public wn_subir As Integer
    Public wn_primeiraetiqueta As Byte
    Public wc_formhelp As String
    Public wc_versaoservidor As String
    Public wc_emaildemo As String
    Public wn_chaveitemsinistro As Integer
    Public wn_chavepropostasinistro As Integer
    Public wn_chavesinistro As Integer
    Public wc_nomeform As String
    Public wc_versaomdb As String
    Public wn_auxconta As Integer
    Public wn_auxgrupo As Integer
    Public wn_auxcodfor As Integer
    Public wn_auxchavecpagar As Integer
    Public wn_auxchavedpagar As Integer
    Public wn_tipolanca As Integer
    Public wn_valororiginal As Single
    Public wc_nomebanco As String
    Public wc_nomeempresa As String
    Public wc_formqchamou As String
    Public wc_novafantasia As String
    Public wl_confirmafornecedor As Boolean
    Public wn_formveiculos As Byte
    Public wn_mesfipeaux As Integer
    Public wn_anofipeaux As Integer
    Public wn_anomodfipeaux As Integer
    Public wc_veiculofipeaux As String
    Public wc_portasfipeaux As String
    Public wn_codigofipeaux As Integer
    Public wc_zerofipeaux As String
    Public wc_consultaproposta As String
    Public wc_mensagem_1 As String
    Public wc_link_1 As String
    Public wc_link_2 As String
    Public wc_auxtitulogrid As String
    Public wl_landscape As Boolean
    Public wc_lblparcela As String
    Public wc_titparcela As String
    Public wd_dataparcela As Date
    Public wd_dataparcelapadrao As Date
    Public wc_baixacomissaoproposta As String


    Public wc_conexaolocal As String
    Public wd_datalocal As Date

    Public wn_usuarioagenda As Integer
    Public wc_usuarioagenda As String

    ''' <summary>
    ''' Base folder for the logo path built in Link_CreateMarginalHeaderArea, which appends
    ''' "\LogoCorretora\" and the file name to it.
    ''' </summary>
    Public wc_curdir As String = ""

    Public wc_tipocampoextra As String

    '----------------------------------------
    ' DEFINIÇÃO DA ESTRUTURA DO USUÁRIO
    '----------------------------------------
    Public Structure StructureUsuario
        Dim CODUSUARIO As Integer
        Dim NOMEUSUARIO As String
        Dim TIPOUSUARIO As Integer
        Dim CODPRODUTOR As Integer
        Dim LETRAGRID As Integer
        Dim AUTOAGENDA As String
        Dim VISUALAGENDA As String
    End Structure
    Public stUsuario As StructureUsuario
    '-----------------------------------------

    '-----------------------------------------
    ' DEFINIÇÃO DA ESTRUTURA DO RAMO
    '-----------------------------------------
    Public Structure StructureRamo
        Dim codramo As Integer
        Dim nomeramo As String
        Dim tiporamo As String
        Dim tiporamoitem As String
    End Structure
    Public stRamo As StructureRamo
    '-----------------------------------------
    '-----------------------------------------
    ' DEFINIÇÃO DA ESTRUTURA DO CALCULO FORM PAGAMENTO/RECEBIMENTO
    '-----------------------------------------
    Public Structure StructureCalcular
        Dim valororiginal As Single
        Dim valorcalculado As Single
        Dim vencimento As Date
        Dim pagamento As Date
    End Structure
    Public stCalcular As StructureCalcular
    '-----------------------------------------
    '-----------------------------------------
    ' DEFINIÇÃO DA ESTRUTURA DA PROPOSTA
    '-----------------------------------------
    Public Structure StructureProposta
        Dim nomecliente As String
        Dim nomeformulario As String
    End Structure
    Public stProposta As StructureProposta
    '-----------------------------------------

    '-----------------------------------------
    ' DEFINIÇÃO DA ESTRUTURA DO Endereco
    '-----------------------------------------
    Public Structure structureEndereco
        Dim operacao As String
        Dim tipoendereco As Integer
        Dim tipoenderecodescr As String
        Dim cep As String
        Dim tipologradouro As String
        Dim logradouro As String
        Dim numero As String
        Dim complemento As String
        Dim bairro As String
        Dim cidade As String
        Dim estado As String
        Dim confirma As Boolean
    End Structure
    Public stEndereco As structureEndereco
    '-----------------------------------------

    '-----------------------------------------
    ' DEFINIÇÃO DA ESTRUTURA DO INTERNET
    '-----------------------------------------
    Public Structure structureInternet
        Dim operacao As String
        Dim tipointernet As String
        Dim codtipointernet As Integer
        Dim internet As String
        Dim obs As String
        Dim confirma As Boolean
    End Structure
    Public stInternet As structureInternet
    '----------------------------------------- 

    '-----------------------------------------
    ' DEFINIÇÃO DA ESTRUTURA DOS TELEFONES
    '-----------------------------------------
    Public Structure structureTelefone
        Dim operacao As String
        Dim codtipotelefone As Integer
        Dim tipotelefone As String
        Dim telefone As String
        Dim obs As String
        Dim confirma As Boolean
    End Structure
    Public stTelefone As structureTelefone
    '-----------------------------------------


    Public Structure structureImportacao
        Dim local As String
        Dim ramo As String
        Dim susepseguradora As String
        Dim versao As String
        Dim codseg As Integer
        Dim codsegdestino As Integer
        Dim seguradora As String
        Dim nomecliente As String
        Dim pessoa As String
        Dim descricaoseguro As String
        Dim texto As String
        Dim confirma As Boolean
        Dim caminhoproposta As String
        Dim tipoproposta As String
        Dim cpfcnpj As String
    End Structure

    Public stImporta As structureImportacao
    '-----------------------------------------


    Public Function botao_imprimir(ByVal objGridDev As DevExpress.XtraGrid.GridControl, ByVal wc_titulogridp As String, ByVal wl_orientacao As Boolean)
        ' A new PrintingSystem and link are built on every call, so the handler attached below
        ' belongs only to this print job.
        Dim linkGrid As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())

        linkGrid.Component = objGridDev
        ' The title is passed through a module field because the header handler has only the event
        ' arguments. For example, "Clientes" with a "nome" of " ABC " becomes "Clientes", a line
        ' break, then "ABC".
        wc_auxtitulogrid = wc_titulogridp & vbNewLine & Trim(dsParametros.Tables("parametros").Rows(0)("nome"))

        ' Attaching the handler before CreateDocument is required, because the header area is
        ' generated while the document is being created.
        AddHandler linkGrid.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        linkGrid.Margins.Left = 40
        linkGrid.Margins.Right = 40
        ' The value is copied into wl_landscape because the handler cannot see this parameter and
        ' needs the orientation to place the logo.
        wl_landscape = wl_orientacao

        linkGrid.Landscape = wl_orientacao  'False '--> Retrato para paisagem    
        ' CreateDocument builds the pages and raises CreateMarginalHeaderArea. ShowPreview then
        ' opens the preview of that finished document.
        linkGrid.CreateDocument()
        linkGrid.ShowPreview()
        Return True
    End Function


    ''' <summary>
    ''' Draws the same header block on the pages. The title occupies a 630 by 40 box at y 20, and
    ''' the page counter and print date sit side by side at y 60. The logo is drawn only when an
    ''' option check returns "S".
    ''' </summary>
    Public Sub Link_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        Dim g As BrickGraphics = e.Graph
        Dim r As RectangleF

        r = New RectangleF(0, 20, 630, 40)
        Dim textoTitulo As TextBrick = g.DrawString(wc_auxtitulogrid, Color.Black, r, BorderSide.None)
        textoTitulo.Font = New Font("Tahoma", 9)
        textoTitulo.StringFormat = New BrickStringFormat(StringAlignment.Near)

        Dim formatoPagina As String = "Página {0} de {1}"

        ' NumberOfTotal fills {0} with the current page and {1} with the page count, so page 2 of
        ' 5 reads "Página 2 de 5". AutoWidth lets the text grow beyond the 100-unit box.
        Dim Cabecalho As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.NumberOfTotal, formatoPagina, Color.Black, New RectangleF(0, 60, 100, 15), BorderSide.None)
        Cabecalho.Alignment = BrickAlignment.Near
        Cabecalho.AutoWidth = True
        Cabecalho.Font = New Font("Tahoma", 8)

        ' The date box starts at x 100, right where the 100-wide page counter box ends, and spans
        ' 110 units to x 210.
        Dim PrintDate As TextBrick = e.Graph.DrawString(Trim(data_completa()), Color.Black, New RectangleF(100, 60, 110, 15), BorderSide.None)
        PrintDate.Font = New Font("Tahoma", 8)
        PrintDate.StringFormat = New BrickStringFormat(StringAlignment.Near)

        ' The logo depends on confere_parametros_opcoes(110, True) returning exactly "S"; any
        ' other result leaves the header without an image.
        If confere_parametros_opcoes(110, True) = "S" Then
            ' Any failure here is swallowed, including a missing file, a missing "nomelogo" value
            ' or an unreadable image, so the header is still produced, just without the logo.
            Try
                Dim logo As Image
                ' Copying the loaded image into a new Bitmap lets the Using block dispose the
                ' file-backed image, so the logo file is not kept open after drawing.
                Using arquivoLogo As Image = Image.FromFile(wc_curdir & "\LogoCorretora\" & dsParametros.Tables("parametros").Rows(0)("nomelogo"))
                    logo = New Bitmap(arquivoLogo)
                End Using
                ' Both branches draw a 110 by 55 box at y 20 that differs only in x. A landscape
                ' page puts it at 867, while portrait uses 627, so its right edge falls at 737.
                If wl_landscape = True Then
                    Dim imagemLogo As ImageBrick = e.Graph.DrawImage(logo, New RectangleF(867, 20, 110, 55))
                    imagemLogo.BorderColor = Color.White
                Else
                    Dim imagemLogo As ImageBrick = e.Graph.DrawImage(logo, New RectangleF(627, 20, 110, 55))
                    imagemLogo.BorderColor = Color.White
                End If
            Catch ex As Exception
            End Try
        End If

    End Sub
End Module
