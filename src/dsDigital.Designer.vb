<Global.System.ComponentModel.DesignerCategory("code")> _
Partial Public Class dsDigital
    Inherits Global.System.Data.DataSet

    Private tablearquivodigital As arquivodigitalDataTable
    Private tabledigital_doc As digital_docDataTable
    Private tableemail As emailDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsDigital"
        Me.tablearquivodigital = New arquivodigitalDataTable()
        MyBase.Tables.Add(Me.tablearquivodigital)
        Me.tabledigital_doc = New digital_docDataTable()
        MyBase.Tables.Add(Me.tabledigital_doc)
        Me.tableemail = New emailDataTable()
        MyBase.Tables.Add(Me.tableemail)
    End Sub

    Public ReadOnly Property arquivodigital() As arquivodigitalDataTable
        Get
            Return Me.tablearquivodigital
        End Get
    End Property

    Public ReadOnly Property digital_doc() As digital_docDataTable
        Get
            Return Me.tabledigital_doc
        End Get
    End Property

    Public ReadOnly Property email() As emailDataTable
        Get
            Return Me.tableemail
        End Get
    End Property

    Public Class arquivodigitalDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "arquivodigital"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("chave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("chaveextensao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("extensaodesconhecida", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("origem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("codorigem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("coddoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("extensao", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("programa", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("programapadrao", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("tipodoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("descricaodoc", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("nomearquivo", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("localarmazenamento", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("descricaoseguro", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class

    Public Class digital_docDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "digital_doc"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("tipouso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ordem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class

    Public Class emailDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "email"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("anexar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TIPODOC", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DESCRICAO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ARQUIVO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NOMECOMPLETO", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class

End Class
