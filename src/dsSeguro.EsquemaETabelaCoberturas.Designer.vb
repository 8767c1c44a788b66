Partial Public Class dsSeguro
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecoberturas = CType(MyBase.Tables("coberturas"),coberturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturas) Is Nothing) Then
                Me.tablecoberturas.InitVars
            End If
        End If
        Me.tableclausulas = CType(MyBase.Tables("clausulas"),clausulasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclausulas) Is Nothing) Then
                Me.tableclausulas.InitVars
            End If
        End If
        Me.tablecapa = CType(MyBase.Tables("capa"),capaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecapa) Is Nothing) Then
                Me.tablecapa.InitVars
            End If
        End If
        Me.tableclientepf = CType(MyBase.Tables("clientepf"),clientepfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientepf) Is Nothing) Then
                Me.tableclientepf.InitVars
            End If
        End If
        Me.tableclientepj = CType(MyBase.Tables("clientepj"),clientepjDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientepj) Is Nothing) Then
                Me.tableclientepj.InitVars
            End If
        End If
        Me.tablecontatos = CType(MyBase.Tables("contatos"),contatosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontatos) Is Nothing) Then
                Me.tablecontatos.InitVars
            End If
        End If
        Me.tableparcelas = CType(MyBase.Tables("parcelas"),parcelasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparcelas) Is Nothing) Then
                Me.tableparcelas.InitVars
            End If
        End If
        Me.tablepremios = CType(MyBase.Tables("premios"),premiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepremios) Is Nothing) Then
                Me.tablepremios.InitVars
            End If
        End If
        Me.tablecomissoes = CType(MyBase.Tables("comissoes"),comissoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoes) Is Nothing) Then
                Me.tablecomissoes.InitVars
            End If
        End If
        Me.tableextraproposta = CType(MyBase.Tables("extraproposta"),extrapropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextraproposta) Is Nothing) Then
                Me.tableextraproposta.InitVars
            End If
        End If
        Me.tableobsproposta = CType(MyBase.Tables("obsproposta"),obspropostaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobsproposta) Is Nothing) Then
                Me.tableobsproposta.InitVars
            End If
        End If
        Me.tableitens = CType(MyBase.Tables("itens"),itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitens) Is Nothing) Then
                Me.tableitens.InitVars
            End If
        End If
        Me.tablecondutores = CType(MyBase.Tables("condutores"),condutoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecondutores) Is Nothing) Then
                Me.tablecondutores.InitVars
            End If
        End If
        Me.tableperfil = CType(MyBase.Tables("perfil"),perfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableperfil) Is Nothing) Then
                Me.tableperfil.InitVars
            End If
        End If
        Me.tableacessorios = CType(MyBase.Tables("acessorios"),acessoriosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacessorios) Is Nothing) Then
                Me.tableacessorios.InitVars
            End If
        End If
        Me.tableextraitem = CType(MyBase.Tables("extraitem"),extraitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextraitem) Is Nothing) Then
                Me.tableextraitem.InitVars
            End If
        End If
        Me.tableobsitem = CType(MyBase.Tables("obsitem"),obsitemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobsitem) Is Nothing) Then
                Me.tableobsitem.InitVars
            End If
        End If
        Me.tableassina = CType(MyBase.Tables("assina"),assinaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableassina) Is Nothing) Then
                Me.tableassina.InitVars
            End If
        End If
        Me.tableitenspessoas = CType(MyBase.Tables("itenspessoas"),itenspessoasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitenspessoas) Is Nothing) Then
                Me.tableitenspessoas.InitVars
            End If
        End If
        Me.tablecoberturasp = CType(MyBase.Tables("coberturasp"),coberturaspDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturasp) Is Nothing) Then
                Me.tablecoberturasp.InitVars
            End If
        End If
        Me.tableclausulasp = CType(MyBase.Tables("clausulasp"),clausulaspDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclausulasp) Is Nothing) Then
                Me.tableclausulasp.InitVars
            End If
        End If
        Me.tablecomissoespessoas = CType(MyBase.Tables("comissoespessoas"),comissoespessoasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomissoespessoas) Is Nothing) Then
                Me.tablecomissoespessoas.InitVars
            End If
        End If
        Me.tabledependentes = CType(MyBase.Tables("dependentes"),dependentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledependentes) Is Nothing) Then
                Me.tabledependentes.InitVars
            End If
        End If
        Me.tablealteracoes = CType(MyBase.Tables("alteracoes"),alteracoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealteracoes) Is Nothing) Then
                Me.tablealteracoes.InitVars
            End If
        End If
        Me.tablebeneficiarios = CType(MyBase.Tables("beneficiarios"),beneficiariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebeneficiarios) Is Nothing) Then
                Me.tablebeneficiarios.InitVars
            End If
        End If
        Me.tableextraitemp = CType(MyBase.Tables("extraitemp"),extraitempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextraitemp) Is Nothing) Then
                Me.tableextraitemp.InitVars
            End If
        End If
        Me.tableobsitemp = CType(MyBase.Tables("obsitemp"),obsitempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobsitemp) Is Nothing) Then
                Me.tableobsitemp.InitVars
            End If
        End If
        Me.tableitensre = CType(MyBase.Tables("itensre"),itensreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitensre) Is Nothing) Then
                Me.tableitensre.InitVars
            End If
        End If
        Me.tablecoberturasr = CType(MyBase.Tables("coberturasr"),coberturasrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecoberturasr) Is Nothing) Then
                Me.tablecoberturasr.InitVars
            End If
        End If
        Me.tableclausulasr = CType(MyBase.Tables("clausulasr"),clausulasrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclausulasr) Is Nothing) Then
                Me.tableclausulasr.InitVars
            End If
        End If
        Me.tableextraitemr = CType(MyBase.Tables("extraitemr"),extraitemrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableextraitemr) Is Nothing) Then
                Me.tableextraitemr.InitVars
            End If
        End If
        Me.tableobsitemr = CType(MyBase.Tables("obsitemr"),obsitemrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobsitemr) Is Nothing) Then
                Me.tableobsitemr.InitVars
            End If
        End If
        Me.relationitens_coberturas = Me.Relations("itens_coberturas")
        Me.relationitens_clausulas = Me.Relations("itens_clausulas")
        Me.relationitens_condutores = Me.Relations("itens_condutores")
        Me.relationitens_perfil = Me.Relations("itens_perfil")
        Me.relationitens_acessorios = Me.Relations("itens_acessorios")
        Me.relationitens_extraitem = Me.Relations("itens_extraitem")
        Me.relationitens_obsitem = Me.Relations("itens_obsitem")
        Me.relationitenspessoas_coberturasp = Me.Relations("itenspessoas_coberturasp")
        Me.relationitenspessoas_clausulasp = Me.Relations("itenspessoas_clausulasp")
        Me.relationitenspessoas_dependentes = Me.Relations("itenspessoas_dependentes")
        Me.relationitenspessoas_alteracoes = Me.Relations("itenspessoas_alteracoes")
        Me.relationitenspessoas_beneficiarios = Me.Relations("itenspessoas_beneficiarios")
        Me.relationitenspessoas_extraitemp = Me.Relations("itenspessoas_extraitemp")
        Me.relationitenspessoas_obsitemp = Me.Relations("itenspessoas_obsitemp")
        Me.relationitensre_coberturasr = Me.Relations("itensre_coberturasr")
        Me.relationitensre_clausulasr = Me.Relations("itensre_clausulasr")
        Me.relationitensre_extraitemr = Me.Relations("itensre_extraitemr")
        Me.relationitensre_obsitemr = Me.Relations("itensre_obsitemr")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSeguro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSeguro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecoberturas = New coberturasDataTable()
        MyBase.Tables.Add(Me.tablecoberturas)
        Me.tableclausulas = New clausulasDataTable()
        MyBase.Tables.Add(Me.tableclausulas)
        Me.tablecapa = New capaDataTable()
        MyBase.Tables.Add(Me.tablecapa)
        Me.tableclientepf = New clientepfDataTable()
        MyBase.Tables.Add(Me.tableclientepf)
        Me.tableclientepj = New clientepjDataTable()
        MyBase.Tables.Add(Me.tableclientepj)
        Me.tablecontatos = New contatosDataTable()
        MyBase.Tables.Add(Me.tablecontatos)
        Me.tableparcelas = New parcelasDataTable()
        MyBase.Tables.Add(Me.tableparcelas)
        Me.tablepremios = New premiosDataTable()
        MyBase.Tables.Add(Me.tablepremios)
        Me.tablecomissoes = New comissoesDataTable()
        MyBase.Tables.Add(Me.tablecomissoes)
        Me.tableextraproposta = New extrapropostaDataTable()
        MyBase.Tables.Add(Me.tableextraproposta)
        Me.tableobsproposta = New obspropostaDataTable()
        MyBase.Tables.Add(Me.tableobsproposta)
        Me.tableitens = New itensDataTable()
        MyBase.Tables.Add(Me.tableitens)
        Me.tablecondutores = New condutoresDataTable()
        MyBase.Tables.Add(Me.tablecondutores)
        Me.tableperfil = New perfilDataTable()
        MyBase.Tables.Add(Me.tableperfil)
        Me.tableacessorios = New acessoriosDataTable()
        MyBase.Tables.Add(Me.tableacessorios)
        Me.tableextraitem = New extraitemDataTable()
        MyBase.Tables.Add(Me.tableextraitem)
        Me.tableobsitem = New obsitemDataTable()
        MyBase.Tables.Add(Me.tableobsitem)
        Me.tableassina = New assinaDataTable()
        MyBase.Tables.Add(Me.tableassina)
        Me.tableitenspessoas = New itenspessoasDataTable()
        MyBase.Tables.Add(Me.tableitenspessoas)
        Me.tablecoberturasp = New coberturaspDataTable()
        MyBase.Tables.Add(Me.tablecoberturasp)
        Me.tableclausulasp = New clausulaspDataTable()
        MyBase.Tables.Add(Me.tableclausulasp)
        Me.tablecomissoespessoas = New comissoespessoasDataTable()
        MyBase.Tables.Add(Me.tablecomissoespessoas)
        Me.tabledependentes = New dependentesDataTable()
        MyBase.Tables.Add(Me.tabledependentes)
        Me.tablealteracoes = New alteracoesDataTable()
        MyBase.Tables.Add(Me.tablealteracoes)
        Me.tablebeneficiarios = New beneficiariosDataTable()
        MyBase.Tables.Add(Me.tablebeneficiarios)
        Me.tableextraitemp = New extraitempDataTable()
        MyBase.Tables.Add(Me.tableextraitemp)
        Me.tableobsitemp = New obsitempDataTable()
        MyBase.Tables.Add(Me.tableobsitemp)
        Me.tableitensre = New itensreDataTable()
        MyBase.Tables.Add(Me.tableitensre)
        Me.tablecoberturasr = New coberturasrDataTable()
        MyBase.Tables.Add(Me.tablecoberturasr)
        Me.tableclausulasr = New clausulasrDataTable()
        MyBase.Tables.Add(Me.tableclausulasr)
        Me.tableextraitemr = New extraitemrDataTable()
        MyBase.Tables.Add(Me.tableextraitemr)
        Me.tableobsitemr = New obsitemrDataTable()
        MyBase.Tables.Add(Me.tableobsitemr)
        Me.relationitens_coberturas = New Global.System.Data.DataRelation("itens_coberturas", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablecoberturas.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_coberturas)
        Me.relationitens_clausulas = New Global.System.Data.DataRelation("itens_clausulas", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableclausulas.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_clausulas)
        Me.relationitens_condutores = New Global.System.Data.DataRelation("itens_condutores", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablecondutores.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_condutores)
        Me.relationitens_perfil = New Global.System.Data.DataRelation("itens_perfil", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableperfil.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_perfil)
        Me.relationitens_acessorios = New Global.System.Data.DataRelation("itens_acessorios", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableacessorios.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_acessorios)
        Me.relationitens_extraitem = New Global.System.Data.DataRelation("itens_extraitem", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableextraitem.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_extraitem)
        Me.relationitens_obsitem = New Global.System.Data.DataRelation("itens_obsitem", New Global.System.Data.DataColumn() {Me.tableitens.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableobsitem.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitens_obsitem)
        Me.relationitenspessoas_coberturasp = New Global.System.Data.DataRelation("itenspessoas_coberturasp", New Global.System.Data.DataColumn() {Me.tableitenspessoas.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablecoberturasp.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitenspessoas_coberturasp)
        Me.relationitenspessoas_clausulasp = New Global.System.Data.DataRelation("itenspessoas_clausulasp", New Global.System.Data.DataColumn() {Me.tableitenspessoas.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableclausulasp.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitenspessoas_clausulasp)
        Me.relationitenspessoas_dependentes = New Global.System.Data.DataRelation("itenspessoas_dependentes", New Global.System.Data.DataColumn() {Me.tableitenspessoas.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tabledependentes.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitenspessoas_dependentes)
        Me.relationitenspessoas_alteracoes = New Global.System.Data.DataRelation("itenspessoas_alteracoes", New Global.System.Data.DataColumn() {Me.tableitenspessoas.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablealteracoes.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitenspessoas_alteracoes)
        Me.relationitenspessoas_beneficiarios = New Global.System.Data.DataRelation("itenspessoas_beneficiarios", New Global.System.Data.DataColumn() {Me.tableitenspessoas.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablebeneficiarios.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitenspessoas_beneficiarios)
        Me.relationitenspessoas_extraitemp = New Global.System.Data.DataRelation("itenspessoas_extraitemp", New Global.System.Data.DataColumn() {Me.tableitenspessoas.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableextraitemp.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitenspessoas_extraitemp)
        Me.relationitenspessoas_obsitemp = New Global.System.Data.DataRelation("itenspessoas_obsitemp", New Global.System.Data.DataColumn() {Me.tableitenspessoas.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableobsitemp.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitenspessoas_obsitemp)
        Me.relationitensre_coberturasr = New Global.System.Data.DataRelation("itensre_coberturasr", New Global.System.Data.DataColumn() {Me.tableitensre.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tablecoberturasr.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitensre_coberturasr)
        Me.relationitensre_clausulasr = New Global.System.Data.DataRelation("itensre_clausulasr", New Global.System.Data.DataColumn() {Me.tableitensre.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableclausulasr.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitensre_clausulasr)
        Me.relationitensre_extraitemr = New Global.System.Data.DataRelation("itensre_extraitemr", New Global.System.Data.DataColumn() {Me.tableitensre.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableextraitemr.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitensre_extraitemr)
        Me.relationitensre_obsitemr = New Global.System.Data.DataRelation("itensre_obsitemr", New Global.System.Data.DataColumn() {Me.tableitensre.chaveitemColumn}, New Global.System.Data.DataColumn() {Me.tableobsitemr.chaveitemColumn}, false)
        Me.Relations.Add(Me.relationitensre_obsitemr)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoberturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclausulas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecapa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientepf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclientepj() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecontatos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeparcelas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepremios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecomissoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeextraproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeobsproposta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeitens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecondutores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperfil() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeacessorios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeextraitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeobsitem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeassina() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeitenspessoas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoberturasp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclausulasp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecomissoespessoas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedependentes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializealteracoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebeneficiarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeextraitemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeobsitemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeitensre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecoberturasr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeclausulasr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeextraitemr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeobsitemr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSeguro = New dsSeguro()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class coberturasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchaveitem As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        Private columnvalorsegurado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "coberturas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chaveitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaveitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valorseguradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorsegurado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As coberturasRow
            Get
                Return CType(Me.Rows(index),coberturasRow)
            End Get
        End Property
        
        Public Event coberturasRowChanging As coberturasRowChangeEventHandler
        
        Public Event coberturasRowChanged As coberturasRowChangeEventHandler
        
        Public Event coberturasRowDeleting As coberturasRowChangeEventHandler
        
        Public Event coberturasRowDeleted As coberturasRowChangeEventHandler
        
    End Class
    
End Class
