' Calls two operations of a SOAP web service over HTTP: one sends three integers and gets back a
' DataSet, the other takes no arguments and returns a Date. Each operation can be called blocking,
' returning the value directly, or through its Async method, whose reply reaches a private
' callback that raises a Completed event with a typed argument object. The endpoint is read from
' an application setting in the constructor. The Url and UseDefaultCredentials properties share a
' flag so that default credentials switched on for a local endpoint are dropped when the address
' moves elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace webdne

    ''' <summary>
    ''' Client for one service binding; each instance keeps its own endpoint, credential flag and
    ''' async callbacks, and takes SOAP serialization and HTTP transport from the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.7905"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Callback handed to InvokeAsync for consulta_cep; it is created on the first asynchronous
        ''' call and reused afterwards.
        ''' </summary>
        Private consulta_cepOperationCompleted As System.Threading.SendOrPostCallback

        Private hora_atual_servidorOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials, or when the constructor found a
        ''' non-local endpoint; only while it is false may the Url setter switch default credentials
        ''' off on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New
            ' Assigns through the shadowing Url setter below, not straight to the base property.
            Me.Url = My.MySettings.Default.RensaRa_webdne_Service
            ' For a local endpoint, default credentials are turned on but marked as not chosen by
            ' the caller; the flag must be reset after the property call, because that setter sets
            ' it to true.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as an explicit choice, so later Url changes leave
                ' the credential setting alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Shadows the base Url so that every address change can check whether automatically
        ''' enabled credentials should be dropped.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the constructor found a local address on port 8080 and enabled default
                ' credentials; assigning a non-local address then turns them off before storing
                ' it. If the caller had set UseDefaultCredentials, or if the new address were also
                ' local, the setting would stay as it is.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, so the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows the base property only to record that the caller chose the value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        Public Event consulta_cepCompleted As consulta_cepCompletedEventHandler

        Public Event hora_atual_servidorCompleted As hora_atual_servidorCompletedEventHandler

        ''' <summary>
        ''' Blocking call: the three integers go into the SOAP body in this order, and the thread
        ''' waits for the reply. A SOAP fault or transport error surfaces as an exception from
        ''' Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consulta_cep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consulta_cep(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("consulta_cep", New Object() {wn_sistema, wn_origem, wn_cep})
            ' The reply arrives as an array whose first element is the result. With Option Strict
            ' Off, CType throws InvalidCastException if that element is not a DataSet, and yields
            ' Nothing if the element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as the userState.
        ''' </summary>
        Public Overloads Sub consulta_cepAsync(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer)
            Me.consulta_cepAsync(wn_sistema, wn_origem, wn_cep, Nothing)
        End Sub

        ''' <summary>
        ''' Returns at once. When the reply or an error arrives, the base class calls the stored
        ''' callback with an InvokeCompletedEventArgs holding the results, the error, the cancel
        ''' flag and the userState.
        ''' </summary>
        Public Overloads Sub consulta_cepAsync(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer, ByVal userState As Object)
            ' Every call uses the same delegate, so concurrent replies are told apart only by
            ' their userState.
            If (Me.consulta_cepOperationCompleted Is Nothing) Then
                Me.consulta_cepOperationCompleted = AddressOf Me.Onconsulta_cepOperationCompleted
            End If
            Me.InvokeAsync("consulta_cep", New Object() {wn_sistema, wn_origem, wn_cep}, Me.consulta_cepOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when an asynchronous consulta_cep finishes. With no handler attached the reply is
        ''' dropped; otherwise the outcome is copied into a typed argument object whose Result
        ''' yields the DataSet.
        ''' </summary>
        Private Sub Onconsulta_cepOperationCompleted(ByVal arg As Object)
            ' consulta_cepCompletedEvent is the hidden delegate field VB creates for the event;
            ' testing it skips building arguments that nobody would read.
            If (Not (Me.consulta_cepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent consulta_cepCompleted(Me, New consulta_cepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call with no arguments: New Object(-1) {} is an empty array, so the request
        ''' carries no parameters, and the first reply element is cast to Date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/hora_atual_servidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function hora_atual_servidor() As Date
            Dim results() As Object = Me.Invoke("hora_atual_servidor", New Object(-1) {})
            Return CType(results(0),Date)
        End Function

        Public Overloads Sub hora_atual_servidorAsync()
            Me.hora_atual_servidorAsync(Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy-callback pattern as consulta_cepAsync, with an empty argument array.
        ''' </summary>
        Public Overloads Sub hora_atual_servidorAsync(ByVal userState As Object)
            If (Me.hora_atual_servidorOperationCompleted Is Nothing) Then
                Me.hora_atual_servidorOperationCompleted = AddressOf Me.Onhora_atual_servidorOperationCompleted
            End If
            Me.InvokeAsync("hora_atual_servidor", New Object(-1) {}, Me.hora_atual_servidorOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises hora_atual_servidorCompleted only when a handler is attached; the Date is read
        ''' later through the argument object's Result.
        ''' </summary>
        Private Sub Onhora_atual_servidorOperationCompleted(ByVal arg As Object)
            If (Not (Me.hora_atual_servidorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent hora_atual_servidorCompleted(Me, New hora_atual_servidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The base class cancels the pending asynchronous call that was started with this same
        ''' userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Decides whether an address points at this machine. Nothing or an empty string gives
        ''' False; any other text is parsed as an absolute Uri, which throws UriFormatException for
        ''' a relative or malformed address.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    ''' <summary>
    ''' Signature a handler must have to subscribe to consulta_cepCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.7905")>  _
    Public Delegate Sub consulta_cepCompletedEventHandler(ByVal sender As Object, ByVal e As consulta_cepCompletedEventArgs)

    ''' <summary>
    ''' Typed outcome of one consulta_cepAsync call; the error, cancel flag and userState live in
    ''' the base class, and the reply array is kept here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.7905"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consulta_cepCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply values in service order; only element 0 is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly creates instances, as the completion callback
        ''' above does.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' RaiseExceptionIfNecessary runs first, so a failed or cancelled call throws here instead
        ''' of indexing a reply array.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.7905")>  _
    Public Delegate Sub hora_atual_servidorCompletedEventHandler(ByVal sender As Object, ByVal e As hora_atual_servidorCompletedEventArgs)

    ''' <summary>
    ''' Typed outcome of one hora_atual_servidorAsync call, built the same way as the consulta_cep
    ''' arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.7905"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class hora_atual_servidorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' A Nothing element converts to the Date default value instead of raising an error.
        ''' </summary>
        Public ReadOnly Property Result() As Date
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
End Namespace
