Option Strict Off
Option Explicit On

Partial Public Class dsetPropostas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class propostaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipomovimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipomovimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property premioliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpremioliquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comissaotrabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomissaotrab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property impostoretidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpostoretido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtdparccomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdparccomissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtparccomissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtparccomissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtdparcseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdparcseguro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipovencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipovencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property motivonaorenovaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmotivonaorenova
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prospectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprospect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataprospectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataprospect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obsprospectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobsprospect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusprospectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusprospect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadicional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property visivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisivel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeropastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeropasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bloqueioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbloqueio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigogrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigogrupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datacadastropropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatacadastroproposta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As propostaRow
            Get
                Return CType(Me.Rows(index),propostaRow)
            End Get
        End Property
        
        Public Event propostaRowChanging As propostaRowChangeEventHandler
        
        Public Event propostaRowChanged As propostaRowChangeEventHandler
        
        Public Event propostaRowDeleting As propostaRowChangeEventHandler
        
        Public Event propostaRowDeleted As propostaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpropostaRow(ByVal row As propostaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpropostaRow( _
                    ByVal origem As Integer,  _
                    ByVal parentseg_pastaRowByseg_pastaseg_proposta As seg_pastaRow,  _
                    ByVal codseg As Integer,  _
                    ByVal codprod As Integer,  _
                    ByVal tipoproposta As Integer,  _
                    ByVal tipoendosso As Integer,  _
                    ByVal cmpendosso As String,  _
                    ByVal dtemissao As Date,  _
                    ByVal automatica As String,  _
                    ByVal dtiniciovig As Date,  _
                    ByVal dtfinalvig As Date,  _
                    ByVal nproposta As String,  _
                    ByVal napolice As String,  _
                    ByVal nendosso As String,  _
                    ByVal desccorretor As Single,  _
                    ByVal emitido As Byte,  _
                    ByVal frota As String,  _
                    ByVal obs As String,  _
                    ByVal tipomovimento As Integer,  _
                    ByVal premioliquido As Double,  _
                    ByVal comissaotrab As Single,  _
                    ByVal impostoretido As Single,  _
                    ByVal qtdparccomissao As Byte,  _
                    ByVal dtparccomissao As Date,  _
                    ByVal qtdparcseguro As Byte,  _
                    ByVal tipovencimento As Byte,  _
                    ByVal status As Byte,  _
                    ByVal motivonaorenova As Integer,  _
                    ByVal prospect As String,  _
                    ByVal dataprospect As Date,  _
                    ByVal obsprospect As String,  _
                    ByVal statusprospect As Integer,  _
                    ByVal ca As Single,  _
                    ByVal adicional As Single,  _
                    ByVal iof As Single,  _
                    ByVal visivel As Byte,  _
                    ByVal numeropasta As String,  _
                    ByVal bloqueio As Integer,  _
                    ByVal codigogrupo As Integer,  _
                    ByVal datacadastroproposta As Date) As propostaRow
            Dim rowpropostaRow As propostaRow = CType(Me.NewRow,propostaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, origem, Nothing, codseg, codprod, tipoproposta, tipoendosso, cmpendosso, dtemissao, automatica, dtiniciovig, dtfinalvig, nproposta, napolice, nendosso, desccorretor, emitido, frota, obs, tipomovimento, premioliquido, comissaotrab, impostoretido, qtdparccomissao, dtparccomissao, qtdparcseguro, tipovencimento, status, motivonaorenova, prospect, dataprospect, obsprospect, statusprospect, ca, adicional, iof, visivel, numeropasta, bloqueio, codigogrupo, datacadastroproposta}
            If (Not (parentseg_pastaRowByseg_pastaseg_proposta) Is Nothing) Then
                columnValuesArray(2) = parentseg_pastaRowByseg_pastaseg_proposta(0)
            End If
            rowpropostaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpropostaRow)
            Return rowpropostaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBychaveproposta(ByVal chaveproposta As Integer) As propostaRow
            Return CType(Me.Rows.Find(New Object() {chaveproposta}),propostaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As propostaDataTable = CType(MyBase.Clone,propostaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New propostaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchaveproposta = MyBase.Columns("chaveproposta")
            Me.columnorigem = MyBase.Columns("origem")
            Me.columnchavepasta = MyBase.Columns("chavepasta")
            Me.columncodseg = MyBase.Columns("codseg")
            Me.columncodprod = MyBase.Columns("codprod")
            Me.columntipoproposta = MyBase.Columns("tipoproposta")
            Me.columntipoendosso = MyBase.Columns("tipoendosso")
            Me.columncmpendosso = MyBase.Columns("cmpendosso")
            Me.columndtemissao = MyBase.Columns("dtemissao")
            Me.columnautomatica = MyBase.Columns("automatica")
            Me.columndtiniciovig = MyBase.Columns("dtiniciovig")
            Me.columndtfinalvig = MyBase.Columns("dtfinalvig")
            Me.columnnproposta = MyBase.Columns("nproposta")
            Me.columnnapolice = MyBase.Columns("napolice")
            Me.columnnendosso = MyBase.Columns("nendosso")
            Me.columndesccorretor = MyBase.Columns("desccorretor")
            Me.columnemitido = MyBase.Columns("emitido")
            Me.columnfrota = MyBase.Columns("frota")
            Me.columnobs = MyBase.Columns("obs")
            Me.columntipomovimento = MyBase.Columns("tipomovimento")
            Me.columnpremioliquido = MyBase.Columns("premioliquido")
            Me.columncomissaotrab = MyBase.Columns("comissaotrab")
            Me.columnimpostoretido = MyBase.Columns("impostoretido")
            Me.columnqtdparccomissao = MyBase.Columns("qtdparccomissao")
            Me.columndtparccomissao = MyBase.Columns("dtparccomissao")
            Me.columnqtdparcseguro = MyBase.Columns("qtdparcseguro")
            Me.columntipovencimento = MyBase.Columns("tipovencimento")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnmotivonaorenova = MyBase.Columns("motivonaorenova")
            Me.columnprospect = MyBase.Columns("prospect")
            Me.columndataprospect = MyBase.Columns("dataprospect")
            Me.columnobsprospect = MyBase.Columns("obsprospect")
            Me.columnstatusprospect = MyBase.Columns("statusprospect")
            Me.columnca = MyBase.Columns("ca")
            Me.columnadicional = MyBase.Columns("adicional")
            Me.columniof = MyBase.Columns("iof")
            Me.columnvisivel = MyBase.Columns("visivel")
            Me.columnnumeropasta = MyBase.Columns("numeropasta")
            Me.columnbloqueio = MyBase.Columns("bloqueio")
            Me.columncodigogrupo = MyBase.Columns("codigogrupo")
            Me.columndatacadastroproposta = MyBase.Columns("datacadastroproposta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchaveproposta = New Global.System.Data.DataColumn("chaveproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveproposta)
            Me.columnorigem = New Global.System.Data.DataColumn("origem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorigem)
            Me.columnchavepasta = New Global.System.Data.DataColumn("chavepasta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchavepasta)
            Me.columncodseg = New Global.System.Data.DataColumn("codseg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodseg)
            Me.columncodprod = New Global.System.Data.DataColumn("codprod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodprod)
            Me.columntipoproposta = New Global.System.Data.DataColumn("tipoproposta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoproposta)
            Me.columntipoendosso = New Global.System.Data.DataColumn("tipoendosso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoendosso)
            Me.columncmpendosso = New Global.System.Data.DataColumn("cmpendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpendosso)
            Me.columndtemissao = New Global.System.Data.DataColumn("dtemissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtemissao)
            Me.columnautomatica = New Global.System.Data.DataColumn("automatica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautomatica)
            Me.columndtiniciovig = New Global.System.Data.DataColumn("dtiniciovig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtiniciovig)
            Me.columndtfinalvig = New Global.System.Data.DataColumn("dtfinalvig", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtfinalvig)
            Me.columnnproposta = New Global.System.Data.DataColumn("nproposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnproposta)
            Me.columnnapolice = New Global.System.Data.DataColumn("napolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnapolice)
            Me.columnnendosso = New Global.System.Data.DataColumn("nendosso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnendosso)
            Me.columndesccorretor = New Global.System.Data.DataColumn("desccorretor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesccorretor)
            Me.columnemitido = New Global.System.Data.DataColumn("emitido", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemitido)
            Me.columnfrota = New Global.System.Data.DataColumn("frota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrota)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columntipomovimento = New Global.System.Data.DataColumn("tipomovimento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipomovimento)
            Me.columnpremioliquido = New Global.System.Data.DataColumn("premioliquido", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremioliquido)
            Me.columncomissaotrab = New Global.System.Data.DataColumn("comissaotrab", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissaotrab)
            Me.columnimpostoretido = New Global.System.Data.DataColumn("impostoretido", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimpostoretido)
            Me.columnqtdparccomissao = New Global.System.Data.DataColumn("qtdparccomissao", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdparccomissao)
            Me.columndtparccomissao = New Global.System.Data.DataColumn("dtparccomissao", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtparccomissao)
            Me.columnqtdparcseguro = New Global.System.Data.DataColumn("qtdparcseguro", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdparcseguro)
            Me.columntipovencimento = New Global.System.Data.DataColumn("tipovencimento", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipovencimento)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnmotivonaorenova = New Global.System.Data.DataColumn("motivonaorenova", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivonaorenova)
            Me.columnprospect = New Global.System.Data.DataColumn("prospect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprospect)
            Me.columndataprospect = New Global.System.Data.DataColumn("dataprospect", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataprospect)
            Me.columnobsprospect = New Global.System.Data.DataColumn("obsprospect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobsprospect)
            Me.columnstatusprospect = New Global.System.Data.DataColumn("statusprospect", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusprospect)
            Me.columnca = New Global.System.Data.DataColumn("ca", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnca)
            Me.columnadicional = New Global.System.Data.DataColumn("adicional", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadicional)
            Me.columniof = New Global.System.Data.DataColumn("iof", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniof)
            Me.columnvisivel = New Global.System.Data.DataColumn("visivel", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisivel)
            Me.columnnumeropasta = New Global.System.Data.DataColumn("numeropasta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeropasta)
            Me.columnbloqueio = New Global.System.Data.DataColumn("bloqueio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbloqueio)
            Me.columncodigogrupo = New Global.System.Data.DataColumn("codigogrupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigogrupo)
            Me.columndatacadastroproposta = New Global.System.Data.DataColumn("datacadastroproposta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatacadastroproposta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchaveproposta}, true))
            Me.columnchaveproposta.AutoIncrement = true
            Me.columnchaveproposta.AllowDBNull = false
            Me.columnchaveproposta.Unique = true
            Me.columnorigem.DefaultValue = CType(0,Integer)
            Me.columnchavepasta.DefaultValue = CType(0,Integer)
            Me.columncodseg.DefaultValue = CType(0,Integer)
            Me.columncodprod.DefaultValue = CType(0,Integer)
            Me.columntipoproposta.DefaultValue = CType(0,Integer)
            Me.columntipoendosso.DefaultValue = CType(0,Integer)
            Me.columncmpendosso.DefaultValue = CType("",String)
            Me.columncmpendosso.MaxLength = 20
            Me.columnautomatica.DefaultValue = CType("N",String)
            Me.columnautomatica.MaxLength = 1
            Me.columnnproposta.DefaultValue = CType("",String)
            Me.columnnproposta.MaxLength = 25
            Me.columnnapolice.DefaultValue = CType("",String)
            Me.columnnapolice.MaxLength = 20
            Me.columnnendosso.DefaultValue = CType("",String)
            Me.columnnendosso.MaxLength = 20
            Me.columndesccorretor.DefaultValue = CType(0,Single)
            Me.columnemitido.DefaultValue = CType(0,Byte)
            Me.columnfrota.DefaultValue = CType("N",String)
            Me.columnfrota.MaxLength = 1
            Me.columnobs.DefaultValue = CType("",String)
            Me.columnobs.MaxLength = 536870910
            Me.columntipomovimento.DefaultValue = CType(4,Integer)
            Me.columnpremioliquido.DefaultValue = CType(0,Double)
            Me.columncomissaotrab.DefaultValue = CType(0,Single)
            Me.columnimpostoretido.DefaultValue = CType(0,Single)
            Me.columnqtdparccomissao.DefaultValue = CType(1,Byte)
            Me.columnqtdparcseguro.DefaultValue = CType(1,Byte)
            Me.columntipovencimento.DefaultValue = CType(1,Byte)
            Me.columnstatus.DefaultValue = CType(1,Byte)
            Me.columnmotivonaorenova.DefaultValue = CType(0,Integer)
            Me.columnprospect.DefaultValue = CType("",String)
            Me.columnprospect.MaxLength = 1
            Me.columnobsprospect.DefaultValue = CType("",String)
            Me.columnobsprospect.MaxLength = 100
            Me.columnstatusprospect.DefaultValue = CType(1,Integer)
            Me.columnca.DefaultValue = CType(0,Single)
            Me.columnadicional.DefaultValue = CType(0,Single)
            Me.columniof.DefaultValue = CType(0,Single)
            Me.columnvisivel.DefaultValue = CType(0,Byte)
            Me.columnnumeropasta.DefaultValue = CType("",String)
            Me.columnnumeropasta.MaxLength = 10
            Me.columnbloqueio.DefaultValue = CType(0,Integer)
            Me.columncodigogrupo.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpropostaRow() As propostaRow
            Return CType(Me.NewRow,propostaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New propostaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(propostaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.propostaRowChangedEvent) Is Nothing) Then
                RaiseEvent propostaRowChanged(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.propostaRowChangingEvent) Is Nothing) Then
                RaiseEvent propostaRowChanging(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.propostaRowDeletedEvent) Is Nothing) Then
                RaiseEvent propostaRowDeleted(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.propostaRowDeletingEvent) Is Nothing) Then
                RaiseEvent propostaRowDeleting(Me, New propostaRowChangeEvent(CType(e.Row,propostaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepropostaRow(ByVal row As propostaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsetPropostas = New dsetPropostas
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "propostaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub propostaDataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.dtiniciovigColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class seg_pastaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchavepasta As Global.System.Data.DataColumn
        
        Private columncodramo As Global.System.Data.DataColumn
        
        Private columncodcli As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seg_pasta"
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
        Public ReadOnly Property chavepastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchavepasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodcli
            End Get
        End Property
        
    End Class
    
End Class
