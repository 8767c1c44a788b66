' Stand-in for the CEP web service (webdne), written from the program's use (Rotinas.popular_tabela_cep
' and frmPreferencias' test): a small SOAP server on this machine that answers consulta_cep from its
' own data file (ceps.txt: one address per line, tab-separated, CEP digits first).
' Usage: mono webdne.exe [prefix]   (default http://127.0.0.1:8089/webdne/, as in My.Settings)
Imports System.Net
Imports System.Text

Module Service

    Sub Main(ByVal args() As String)
        Dim prefixo As String = If(args.Length > 0, args(0), "http://127.0.0.1:8089/webdne/")
        Dim dados As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ceps.txt")
        Dim l As New HttpListener()
        l.Prefixes.Add(prefixo)
        l.Start()
        Console.WriteLine("webdne: " & prefixo)
        Do
            Dim ctx As HttpListenerContext = l.GetContext()
            Try
                Dim pedido As New XmlDocument()
                pedido.Load(ctx.Request.InputStream)
                Dim resposta As String = Responder(pedido, dados)
                Dim b() As Byte = Encoding.UTF8.GetBytes(resposta)
                ctx.Response.ContentType = "text/xml; charset=utf-8"
                ctx.Response.OutputStream.Write(b, 0, b.Length)
            Catch ex As Exception
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Function Responder(ByVal pedido As XmlDocument, ByVal dados As String) As String
        Dim cep As Integer = CInt(pedido.GetElementsByTagName("wn_cep")(0).InnerText)
        Dim ds As New DataSet("NewDataSet")
        Dim t As DataTable = ds.Tables.Add("cep")
        Dim linhas() As String = File.ReadAllLines(dados, Encoding.UTF8)
        For Each c As String In linhas(0).Split(ControlChars.Tab)
            t.Columns.Add(c)
        Next
        For Each linha As String In linhas.Skip(1)
            Dim v() As String = linha.Split(ControlChars.Tab)
            If v.Length = t.Columns.Count AndAlso Val(v(0)) = cep Then t.Rows.Add(v)
        Next
        ds.AcceptChanges()
        Dim sw As New StringWriter()
        ds.WriteXmlSchema(sw)
        Dim esquema As String = sw.ToString()
        esquema = esquema.Substring(esquema.IndexOf("<xs:schema"))
        sw = New StringWriter()
        ds.WriteXml(sw, XmlWriteMode.DiffGram)
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
            "<consulta_cepResponse xmlns=""http://tempuri.org/""><consulta_cepResult>" & esquema & sw.ToString().Replace("<NewDataSet>", "<NewDataSet xmlns="""">") &
            "</consulta_cepResult></consulta_cepResponse></soap:Body></soap:Envelope>"
    End Function

End Module
